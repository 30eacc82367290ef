' Four SOAP-serializable data classes model parts of a sales order: shipment lines, a shipment
' that holds arrays of lines, tracks and comments, status-history entries, and payment details.
' Every scalar value, including ids, dates, flags, quantities and money amounts, is held as an
' unparsed String, so any conversion or validation is left to the calling code. Each property
' setter stores the value in its private backing field and then calls the class's own
' RaisePropertyChanged with the property's name, which raises the INotifyPropertyChanged event to
' any subscribers. The classes share no state; a shipment only holds references to the item, track
' and comment arrays it is given.
Option Strict On
Option Explicit On


Namespace MagentoSyncService

    ''' <summary>
    ''' SoapTypeAttribute places the class's SOAP-encoded type in the urn:Magento namespace.
    ''' SerializableAttribute permits runtime serialization of its fields.
    ''' DebuggerStepThroughAttribute makes the debugger step over the accessors instead of stopping
    ''' inside them. No member carries an element-name override, so the serializer uses the property
    ''' names exactly as written, and renaming a property changes its name on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class salesOrderShipmentItemEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields start as Nothing and stay Nothing until a setter runs, because nothing
        ''' here assigns defaults. A consumer must therefore expect Nothing for any value that was
        ''' never assigned.
        ''' </summary>
        Private increment_idField As String

        Private parent_idField As String

        ''' <summary>
        ''' Timestamps are kept as text, not as DateTime, so their format and time zone are whatever
        ''' the supplier used. Sorting them as strings gives time order only if that format happens
        ''' to sort character by character.
        ''' </summary>
        Private created_atField As String

        Private updated_atField As String

        Private is_activeField As String

        Private skuField As String

        Private nameField As String

        Private order_item_idField As String

        Private product_idField As String

        ''' <summary>
        ''' Weight, price and quantity arrive as text and are never parsed here. Turning them into
        ''' numbers, and choosing the culture for the decimal separator, is up to the caller; for
        ''' example, "1.5" parsed under a culture that uses commas for decimals could be misread.
        ''' </summary>
        Private weightField As String

        Private priceField As String

        Private qtyField As String

        Private item_idField As String

        '''<remarks/>
        Public Property increment_id() As String
            Get
                ' The getter returns the field as stored, with no trimming or fallback, so an
                ' unset value comes back as Nothing rather than as an empty string.
                Return Me.increment_idField
            End Get
            Set(ByVal value As String)
                ' The field is assigned before the event is raised, so a handler that reads
                ' increment_id back sees the new value. Swapping the two lines would hand
                ' listeners the old value.
                Me.increment_idField = value
                ' The event fires on every assignment, even when the new value equals the old one,
                ' so setting increment_id to the same string twice raises PropertyChanged twice.
                ' The name passed must match the property name exactly, because listeners that
                ' react to one particular property identify it only by this string.
                Me.RaisePropertyChanged("increment_id")
            End Set
        End Property

        '''<remarks/>
        Public Property parent_id() As String
            Get
                Return Me.parent_idField
            End Get
            Set(ByVal value As String)
                Me.parent_idField = value
                Me.RaisePropertyChanged("parent_id")
            End Set
        End Property

        '''<remarks/>
        Public Property created_at() As String
            Get
                Return Me.created_atField
            End Get
            Set(ByVal value As String)
                Me.created_atField = value
                Me.RaisePropertyChanged("created_at")
            End Set
        End Property

        '''<remarks/>
        Public Property updated_at() As String
            Get
                Return Me.updated_atField
            End Get
            Set(ByVal value As String)
                Me.updated_atField = value
                Me.RaisePropertyChanged("updated_at")
            End Set
        End Property

        '''<remarks/>
        Public Property is_active() As String
            Get
                Return Me.is_activeField
            End Get
            Set(ByVal value As String)
                Me.is_activeField = value
                Me.RaisePropertyChanged("is_active")
            End Set
        End Property

        '''<remarks/>
        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set(ByVal value As String)
                Me.skuField = value
                Me.RaisePropertyChanged("sku")
            End Set
        End Property

        '''<remarks/>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property

        '''<remarks/>
        Public Property order_item_id() As String
            Get
                Return Me.order_item_idField
            End Get
            Set(ByVal value As String)
                Me.order_item_idField = value
                Me.RaisePropertyChanged("order_item_id")
            End Set
        End Property

        '''<remarks/>
        Public Property product_id() As String
            Get
                Return Me.product_idField
            End Get
            Set(ByVal value As String)
                Me.product_idField = value
                Me.RaisePropertyChanged("product_id")
            End Set
        End Property

        '''<remarks/>
        Public Property weight() As String
            Get
                ' Because weight is returned as text, comparing two weights as strings puts "10"
                ' before "9"; they must be parsed before numeric comparison or sorting.
                Return Me.weightField
            End Get
            Set(ByVal value As String)
                Me.weightField = value
                Me.RaisePropertyChanged("weight")
            End Set
        End Property

        '''<remarks/>
        Public Property price() As String
            Get
                Return Me.priceField
            End Get
            Set(ByVal value As String)
                Me.priceField = value
                Me.RaisePropertyChanged("price")
            End Set
        End Property

        '''<remarks/>
        Public Property qty() As String
            Get
                Return Me.qtyField
            End Get
            Set(ByVal value As String)
                Me.qtyField = value
                Me.RaisePropertyChanged("qty")
            End Set
        End Property

        '''<remarks/>
        Public Property item_id() As String
            Get
                Return Me.item_idField
            End Get
            Set(ByVal value As String)
                Me.item_idField = value
                Me.RaisePropertyChanged("item_id")
            End Set
        End Property

        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work without
            ' subscribers and need no null check. Handlers run synchronously inside the setter. If
            ' one throws, the exception reaches the code that assigned the property, and by then
            ' the field already holds the new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class salesOrderShipmentEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' These fields repeat the line entity's scalar fields and add store, shipping, order and
        ''' total fields, all as strings. Three arrays at the end hold the child entities of the
        ''' shipment.
        ''' </summary>
        Private increment_idField As String

        Private parent_idField As String

        Private store_idField As String

        Private created_atField As String

        Private updated_atField As String

        Private is_activeField As String

        Private shipping_address_idField As String

        Private shipping_firstnameField As String

        Private shipping_lastnameField As String

        Private order_idField As String

        Private order_increment_idField As String

        Private order_created_atField As String

        ''' <summary>
        ''' total_qty is stored independently of items, and no code here sums the line quantities.
        ''' The two can disagree if only one of them is updated.
        ''' </summary>
        Private total_qtyField As String

        Private shipment_idField As String

        ''' <summary>
        ''' The array fields start as Nothing, not as empty arrays. Code that walks items, tracks or
        ''' comments must check for Nothing first, because For Each or Length on Nothing throws a
        ''' NullReferenceException.
        ''' </summary>
        Private itemsField() As salesOrderShipmentItemEntity

        Private tracksField() As salesOrderShipmentTrackEntity

        Private commentsField() As salesOrderShipmentCommentEntity

        '''<remarks/>
        Public Property increment_id() As String
            Get
                Return Me.increment_idField
            End Get
            Set(ByVal value As String)
                Me.increment_idField = value
                Me.RaisePropertyChanged("increment_id")
            End Set
        End Property

        '''<remarks/>
        Public Property parent_id() As String
            Get
                Return Me.parent_idField
            End Get
            Set(ByVal value As String)
                Me.parent_idField = value
                Me.RaisePropertyChanged("parent_id")
            End Set
        End Property

        '''<remarks/>
        Public Property store_id() As String
            Get
                Return Me.store_idField
            End Get
            Set(ByVal value As String)
                Me.store_idField = value
                Me.RaisePropertyChanged("store_id")
            End Set
        End Property

        '''<remarks/>
        Public Property created_at() As String
            Get
                Return Me.created_atField
            End Get
            Set(ByVal value As String)
                Me.created_atField = value
                Me.RaisePropertyChanged("created_at")
            End Set
        End Property

        '''<remarks/>
        Public Property updated_at() As String
            Get
                Return Me.updated_atField
            End Get
            Set(ByVal value As String)
                Me.updated_atField = value
                Me.RaisePropertyChanged("updated_at")
            End Set
        End Property

        '''<remarks/>
        Public Property is_active() As String
            Get
                Return Me.is_activeField
            End Get
            Set(ByVal value As String)
                Me.is_activeField = value
                Me.RaisePropertyChanged("is_active")
            End Set
        End Property

        '''<remarks/>
        Public Property shipping_address_id() As String
            Get
                Return Me.shipping_address_idField
            End Get
            Set(ByVal value As String)
                Me.shipping_address_idField = value
                Me.RaisePropertyChanged("shipping_address_id")
            End Set
        End Property

        '''<remarks/>
        Public Property shipping_firstname() As String
            Get
                ' The first and last names are separate fields and no combined name is built here,
                ' so callers must join them themselves.
                Return Me.shipping_firstnameField
            End Get
            Set(ByVal value As String)
                Me.shipping_firstnameField = value
                Me.RaisePropertyChanged("shipping_firstname")
            End Set
        End Property

        '''<remarks/>
        Public Property shipping_lastname() As String
            Get
                Return Me.shipping_lastnameField
            End Get
            Set(ByVal value As String)
                Me.shipping_lastnameField = value
                Me.RaisePropertyChanged("shipping_lastname")
            End Set
        End Property

        '''<remarks/>
        Public Property order_id() As String
            Get
                Return Me.order_idField
            End Get
            Set(ByVal value As String)
                Me.order_idField = value
                Me.RaisePropertyChanged("order_id")
            End Set
        End Property

        '''<remarks/>
        Public Property order_increment_id() As String
            Get
                Return Me.order_increment_idField
            End Get
            Set(ByVal value As String)
                Me.order_increment_idField = value
                Me.RaisePropertyChanged("order_increment_id")
            End Set
        End Property

        '''<remarks/>
        Public Property order_created_at() As String
            Get
                Return Me.order_created_atField
            End Get
            Set(ByVal value As String)
                Me.order_created_atField = value
                Me.RaisePropertyChanged("order_created_at")
            End Set
        End Property

        '''<remarks/>
        Public Property total_qty() As String
            Get
                Return Me.total_qtyField
            End Get
            Set(ByVal value As String)
                Me.total_qtyField = value
                Me.RaisePropertyChanged("total_qty")
            End Set
        End Property

        '''<remarks/>
        Public Property shipment_id() As String
            Get
                Return Me.shipment_idField
            End Get
            Set(ByVal value As String)
                Me.shipment_idField = value
                Me.RaisePropertyChanged("shipment_id")
            End Set
        End Property

        '''<remarks/>
        Public Property items() As salesOrderShipmentItemEntity()
            Get
                ' The getter hands out the stored array itself. Writing into one of its element
                ' slots changes the shipment's contents without raising PropertyChanged.
                Return Me.itemsField
            End Get
            Set(ByVal value As salesOrderShipmentItemEntity())
                ' Assigning stores the array reference without copying it, so later changes made
                ' through the caller's variable also show up here. Only replacing the whole array
                ' raises the items notification; an edit to an individual item raises that item's
                ' own event, not the shipment's.
                Me.itemsField = value
                Me.RaisePropertyChanged("items")
            End Set
        End Property

        '''<remarks/>
        Public Property tracks() As salesOrderShipmentTrackEntity()
            Get
                Return Me.tracksField
            End Get
            Set(ByVal value As salesOrderShipmentTrackEntity())
                ' tracks follows the same rule as items: the reference is kept as given, and
                ' Nothing is accepted.
                Me.tracksField = value
                Me.RaisePropertyChanged("tracks")
            End Set
        End Property

        '''<remarks/>
        Public Property comments() As salesOrderShipmentCommentEntity()
            Get
                Return Me.commentsField
            End Get
            Set(ByVal value As salesOrderShipmentCommentEntity())
                ' comments likewise keeps the given array reference, and reassigning it is the
                ' only change the shipment announces.
                Me.commentsField = value
                Me.RaisePropertyChanged("comments")
            End Set
        End Property

        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaisePropertyChanged is Protected rather than Private, so a derived class can raise
            ' the event for properties it adds. Each class in this file has its own copy of this
            ' method and event, since they share no base class other than Object.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class salesOrderStatusHistoryEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' status and comment are free text, and is_customer_notified is a string rather than a
        ''' Boolean. Any test of it must compare text values chosen by whatever supplied the data.
        ''' </summary>
        Private increment_idField As String

        Private parent_idField As String

        Private created_atField As String

        Private updated_atField As String

        Private is_activeField As String

        Private is_customer_notifiedField As String

        Private statusField As String

        Private commentField As String

        '''<remarks/>
        Public Property increment_id() As String
            Get
                Return Me.increment_idField
            End Get
            Set(ByVal value As String)
                Me.increment_idField = value
                Me.RaisePropertyChanged("increment_id")
            End Set
        End Property

        '''<remarks/>
        Public Property parent_id() As String
            Get
                Return Me.parent_idField
            End Get
            Set(ByVal value As String)
                Me.parent_idField = value
                Me.RaisePropertyChanged("parent_id")
            End Set
        End Property

        '''<remarks/>
        Public Property created_at() As String
            Get
                Return Me.created_atField
            End Get
            Set(ByVal value As String)
                Me.created_atField = value
                Me.RaisePropertyChanged("created_at")
            End Set
        End Property

        '''<remarks/>
        Public Property updated_at() As String
            Get
                Return Me.updated_atField
            End Get
            Set(ByVal value As String)
                Me.updated_atField = value
                Me.RaisePropertyChanged("updated_at")
            End Set
        End Property

        '''<remarks/>
        Public Property is_active() As String
            Get
                Return Me.is_activeField
            End Get
            Set(ByVal value As String)
                Me.is_activeField = value
                Me.RaisePropertyChanged("is_active")
            End Set
        End Property

        '''<remarks/>
        Public Property is_customer_notified() As String
            Get
                Return Me.is_customer_notifiedField
            End Get
            Set(ByVal value As String)
                Me.is_customer_notifiedField = value
                ' Setting is_customer_notified changes only this object; nothing in the class
                ' sends or records a notification.
                Me.RaisePropertyChanged("is_customer_notified")
            End Set
        End Property

        '''<remarks/>
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As String)
                Me.statusField = value
                ' No check limits status to a known set, so any string, including Nothing or an
                ' empty string, is stored and announced.
                Me.RaisePropertyChanged("status")
            End Set
        End Property

        '''<remarks/>
        Public Property comment() As String
            Get
                Return Me.commentField
            End Get
            Set(ByVal value As String)
                Me.commentField = value
                Me.RaisePropertyChanged("comment")
            End Set
        End Property

        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each PropertyChangedEventArgs carries only the property name, so a handler must read
            ' the new value back from the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class salesOrderPaymentEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each payment amount is kept in two forms, with and without the base_ prefix, and both
        ''' are text. No code here relates or converts one to the other.
        ''' </summary>
        Private increment_idField As String

        Private parent_idField As String

        Private created_atField As String

        Private updated_atField As String

        Private is_activeField As String

        Private amount_orderedField As String

        Private shipping_amountField As String

        Private base_amount_orderedField As String

        Private base_shipping_amountField As String

        Private methodField As String

        Private po_numberField As String

        Private cc_typeField As String

        ''' <summary>
        ''' cc_number_enc is stored and returned exactly as assigned; the class applies no
        ''' encryption, masking or decoding of its own.
        ''' </summary>
        Private cc_number_encField As String

        Private cc_last4Field As String

        Private cc_ownerField As String

        ''' <summary>
        ''' Month and year values get no range or format check, so "13" or an empty string is
        ''' accepted as readily as a valid month.
        ''' </summary>
        Private cc_exp_monthField As String

        Private cc_exp_yearField As String

        Private cc_ss_start_monthField As String

        Private cc_ss_start_yearField As String

        ''' <summary>
        ''' payment_id and increment_id are separate strings, and nothing here enforces that either
        ''' is unique or that they agree.
        ''' </summary>
        Private payment_idField As String

        '''<remarks/>
        Public Property increment_id() As String
            Get
                Return Me.increment_idField
            End Get
            Set(ByVal value As String)
                Me.increment_idField = value
                Me.RaisePropertyChanged("increment_id")
            End Set
        End Property

        '''<remarks/>
        Public Property parent_id() As String
            Get
                Return Me.parent_idField
            End Get
            Set(ByVal value As String)
                Me.parent_idField = value
                Me.RaisePropertyChanged("parent_id")
            End Set
        End Property

        '''<remarks/>
        Public Property created_at() As String
            Get
                Return Me.created_atField
            End Get
            Set(ByVal value As String)
                Me.created_atField = value
                Me.RaisePropertyChanged("created_at")
            End Set
        End Property

        '''<remarks/>
        Public Property updated_at() As String
            Get
                Return Me.updated_atField
            End Get
            Set(ByVal value As String)
                Me.updated_atField = value
                Me.RaisePropertyChanged("updated_at")
            End Set
        End Property

        '''<remarks/>
        Public Property is_active() As String
            Get
                Return Me.is_activeField
            End Get
            Set(ByVal value As String)
                Me.is_activeField = value
                Me.RaisePropertyChanged("is_active")
            End Set
        End Property

        '''<remarks/>
        Public Property amount_ordered() As String
            Get
                Return Me.amount_orderedField
            End Get
            Set(ByVal value As String)
                ' Setting amount_ordered does not change base_amount_ordered or raise a
                ' notification for it. Each value of the pair must be set and watched separately.
                Me.amount_orderedField = value
                Me.RaisePropertyChanged("amount_ordered")
            End Set
        End Property

        '''<remarks/>
        Public Property shipping_amount() As String
            Get
                Return Me.shipping_amountField
            End Get
            Set(ByVal value As String)
                Me.shipping_amountField = value
                Me.RaisePropertyChanged("shipping_amount")
            End Set
        End Property

        '''<remarks/>
        Public Property base_amount_ordered() As String
            Get
                Return Me.base_amount_orderedField
            End Get
            Set(ByVal value As String)
                Me.base_amount_orderedField = value
                Me.RaisePropertyChanged("base_amount_ordered")
            End Set
        End Property

        '''<remarks/>
        Public Property base_shipping_amount() As String
            Get
                Return Me.base_shipping_amountField
            End Get
            Set(ByVal value As String)
                Me.base_shipping_amountField = value
                Me.RaisePropertyChanged("base_shipping_amount")
            End Set
        End Property

        '''<remarks/>
        Public Property method() As String
            Get
                Return Me.methodField
            End Get
            Set(ByVal value As String)
                Me.methodField = value
                Me.RaisePropertyChanged("method")
            End Set
        End Property

        '''<remarks/>
        Public Property po_number() As String
            Get
                Return Me.po_numberField
            End Get
            Set(ByVal value As String)
                Me.po_numberField = value
                Me.RaisePropertyChanged("po_number")
            End Set
        End Property

        '''<remarks/>
        Public Property cc_type() As String
            Get
                Return Me.cc_typeField
            End Get
            Set(ByVal value As String)
                Me.cc_typeField = value
                Me.RaisePropertyChanged("cc_type")
            End Set
        End Property

        '''<remarks/>
        Public Property cc_number_enc() As String
            Get
                Return Me.cc_number_encField
            End Get
            Set(ByVal value As String)
                Me.cc_number_encField = value
                Me.RaisePropertyChanged("cc_number_enc")
            End Set
        End Property

        '''<remarks/>
        Public Property cc_last4() As String
            Get
                Return Me.cc_last4Field
            End Get
            Set(ByVal value As String)
                ' cc_last4 is independent of cc_number_enc, so setting one leaves the other
                ' unchanged.
                Me.cc_last4Field = value
                Me.RaisePropertyChanged("cc_last4")
            End Set
        End Property

        '''<remarks/>
        Public Property cc_owner() As String
            Get
                Return Me.cc_ownerField
            End Get
            Set(ByVal value As String)
                Me.cc_ownerField = value
                Me.RaisePropertyChanged("cc_owner")
            End Set
        End Property

        '''<remarks/>
        Public Property cc_exp_month() As String
            Get
                Return Me.cc_exp_monthField
            End Get
            Set(ByVal value As String)
                Me.cc_exp_monthField = value
                Me.RaisePropertyChanged("cc_exp_month")
            End Set
        End Property

        '''<remarks/>
        Public Property cc_exp_year() As String
            Get
                Return Me.cc_exp_yearField
            End Get
            Set(ByVal value As String)
                Me.cc_exp_yearField = value
                Me.RaisePropertyChanged("cc_exp_year")
            End Set
        End Property

        '''<remarks/>
        Public Property cc_ss_start_month() As String
            Get
                Return Me.cc_ss_start_monthField
            End Get
            Set(ByVal value As String)
                Me.cc_ss_start_monthField = value
                Me.RaisePropertyChanged("cc_ss_start_month")
            End Set
        End Property

        '''<remarks/>
        Public Property cc_ss_start_year() As String
            Get
                Return Me.cc_ss_start_yearField
            End Get
            Set(ByVal value As String)
                Me.cc_ss_start_yearField = value
                Me.RaisePropertyChanged("cc_ss_start_year")
            End Set
        End Property

        '''<remarks/>
        Public Property payment_id() As String
            Get
                Return Me.payment_idField
            End Get
            Set(ByVal value As String)
                Me.payment_idField = value
                Me.RaisePropertyChanged("payment_id")
            End Set
        End Property

        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaisePropertyChanged is the only place this class raises the event. Any property
            ' added here needs a matching call in its setter, or listeners will not learn of
            ' changes to it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
