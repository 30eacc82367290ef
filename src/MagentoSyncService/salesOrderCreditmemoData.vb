' Defines five SOAP-encoded data types for stock items, credit-memo comments, credit-memo
' requests, requested item quantities and credit-memo line items, each mapped by the XML
' serializer's SOAP attributes to the urn namespace declared on the type. Every public property is
' backed by one private field, and its setter stores the value first and then calls the class's
' own RaisePropertyChanged with the property's name, so a listener reading the property inside its
' handler already sees the new value. salesOrderCreditmemoData is the only type that nests
' another: its qtys array carries orderItemIdQty entries, and its three Double amounts are each
' paired with a Boolean flag that decides whether the amount is written at all. No member
' validates, parses or converts anything, so text values arrive and leave exactly as assigned.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace MagentoSyncService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class catalogInventoryStockItemEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All four values of the stock item are held as String, so the quantity and the stock flag
        ''' stay text here. Each field is Nothing until assigned, and any parsing into numbers or
        ''' Booleans is left to the caller.
        ''' </summary>
        Private product_idField As String
        
        Private skuField As String
        
        Private qtyField As String
        
        Private is_in_stockField As String
        
        '''<remarks/>
        Public Property product_id() As String
            Get
                ' The getter substitutes no default: a property that was never set returns Nothing
                ' rather than an empty string.
                Return Me.product_idField
            End Get
            Set
                ' The field is assigned before the notification fires, so a handler that reads
                ' product_id sees the new value rather than the old one.
                Me.product_idField = value
                ' The event fires even when the value does not change, so assigning "42" twice in
                ' a row raises two notifications.
                Me.RaisePropertyChanged("product_id")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set
                ' An sku is compared as plain text wherever it is used, so "ab1" and "AB1" are
                ' different values under ordinary String equality.
                Me.skuField = value
                Me.RaisePropertyChanged("sku")
            End Set
        End Property
        
        '''<remarks/>
        Public Property qty() As String
            Get
                Return Me.qtyField
            End Get
            Set
                ' This qty is text, whereas orderItemIdQty.qty is a Double; nothing in these types
                ' converts between the two forms.
                Me.qtyField = value
                Me.RaisePropertyChanged("qty")
            End Set
        End Property
        
        '''<remarks/>
        Public Property is_in_stock() As String
            Get
                Return Me.is_in_stockField
            End Get
            Set
                ' The stock flag is kept as received, with no check that it holds any particular
                ' set of values.
                Me.is_in_stockField = value
                Me.RaisePropertyChanged("is_in_stock")
            End Set
        End Property
        
        ''' <summary>
        ''' For this event Visual Basic declares a hidden delegate field named PropertyChangedEvent,
        ''' which RaisePropertyChanged reads directly. Adding and removing handlers go through the
        ''' event's default accessors.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class funnels through this method. It is Protected, so only this
        ''' class and classes that derive from it can raise the event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means that a handler removed on another
            ' thread between the check and the call cannot leave a null delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the assignment completes silently
            ' with no event and no error.
            If (Not (propertyChanged) Is Nothing) Then
                ' The name string must match the property name exactly; a misspelled name would
                ' notify a property that does not exist, and bound views would not refresh the
                ' real one.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class salesOrderCreditmemoCommentEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All six comment values, including the two identifiers, are strings. Comparing them is
        ''' therefore a text comparison, so "10" and "010" count as different identifiers even
        ''' though they look like the same number.
        ''' </summary>
        Private parent_idField As String
        
        ''' <summary>
        ''' created_at stays a string rather than a DateTime, so no time-zone conversion or date
        ''' parsing happens here. Sorting on it sorts by text order.
        ''' </summary>
        Private created_atField As String
        
        Private commentField As String
        
        Private is_customer_notifiedField As String
        
        Private comment_idField As String
        
        Private is_visible_on_frontField As String
        
        '''<remarks/>
        Public Property parent_id() As String
            Get
                ' An unset parent_id returns Nothing, which the serializer handles differently
                ' from an empty string, so callers should not treat the two as interchangeable.
                Return Me.parent_idField
            End Get
            Set
                ' Linking a comment to its parent relies only on this value; the type holds no
                ' reference to any parent object.
                Me.parent_idField = value
                Me.RaisePropertyChanged("parent_id")
            End Set
        End Property
        
        '''<remarks/>
        Public Property created_at() As String
            Get
                Return Me.created_atField
            End Get
            Set
                ' The value is stored verbatim, so its format is whatever the producer sent.
                Me.created_atField = value
                Me.RaisePropertyChanged("created_at")
            End Set
        End Property
        
        '''<remarks/>
        Public Property comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                ' The comment text may hold any characters; escaping for XML is the serializer's
                ' job when the object is written, not the setter's.
                Me.commentField = value
                Me.RaisePropertyChanged("comment")
            End Set
        End Property
        
        '''<remarks/>
        Public Property is_customer_notified() As String
            Get
                Return Me.is_customer_notifiedField
            End Get
            Set
                ' The notification flag is kept as raw text and never interpreted as a Boolean
                ' inside this class.
                Me.is_customer_notifiedField = value
                Me.RaisePropertyChanged("is_customer_notified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property comment_id() As String
            Get
                Return Me.comment_idField
            End Get
            Set
                ' comment_id follows the same text-identifier rule as parent_id, so string
                ' equality decides whether two comments match.
                Me.comment_idField = value
                Me.RaisePropertyChanged("comment_id")
            End Set
        End Property
        
        '''<remarks/>
        Public Property is_visible_on_front() As String
            Get
                Return Me.is_visible_on_frontField
            End Get
            Set
                ' The storefront visibility flag is also kept as raw text; a caller that needs a
                ' Boolean must parse it.
                Me.is_visible_on_frontField = value
                Me.RaisePropertyChanged("is_visible_on_front")
            End Set
        End Property
        
        ''' <summary>
        ''' This is a separate event field from the other classes' events; subscribing to one entity
        ''' never delivers another entity's changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The logic matches the other classes' RaisePropertyChanged; each class keeps its own copy
        ''' because the classes share no common base beyond Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' When no handler is attached, the setters still store their values and simply skip
            ' notification.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class salesOrderCreditmemoData
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' qtys holds the per-item quantities to refund and is Nothing until assigned. The setter
        ''' keeps the caller's array reference rather than copying it, so later edits to its
        ''' elements show through here without raising qtys notifications; only assigning a whole
        ''' new array raises one.
        ''' </summary>
        Private qtysField() As orderItemIdQty
        
        ''' <summary>
        ''' A Double defaults to 0, so without the paired flag an unset amount could not be told
        ''' apart from an explicit zero.
        ''' </summary>
        Private shipping_amountField As Double
        
        ''' <summary>
        ''' Under the XML serializer's Specified convention, shipping_amount is written only while
        ''' this flag is True. It starts False, so a new object sends no shipping amount at all.
        ''' </summary>
        Private shipping_amountFieldSpecified As Boolean
        
        Private adjustment_positiveField As Double
        
        Private adjustment_positiveFieldSpecified As Boolean
        
        Private adjustment_negativeField As Double
        
        Private adjustment_negativeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property qtys() As orderItemIdQty()
            Get
                ' The getter returns the same array instance that was stored, so a caller that
                ' modifies it changes this object's data directly.
                Return Me.qtysField
            End Get
            Set
                ' Assigning Nothing is accepted and stored as is; nothing here replaces it with an
                ' empty array.
                Me.qtysField = value
                ' The qtys notification concerns the array reference only; each orderItemIdQty
                ' entry raises its own events for its own fields.
                Me.RaisePropertyChanged("qtys")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipping_amount() As Double
            Get
                ' The getter returns 0 when nothing was assigned, whatever the state of
                ' shipping_amountSpecified.
                Return Me.shipping_amountField
            End Get
            Set
                ' Setting the amount does not set its Specified flag. Assigning 5.0 while
                ' shipping_amountSpecified is still False leaves 5.0 unsent, so callers must set
                ' both properties.
                Me.shipping_amountField = value
                Me.RaisePropertyChanged("shipping_amount")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property shipping_amountSpecified() As Boolean
            Get
                ' SoapIgnore keeps the flag itself out of the message; the serializer reads it
                ' only through the naming convention to decide whether to write shipping_amount.
                Return Me.shipping_amountFieldSpecified
            End Get
            Set
                ' Setting the flag to True with the amount left at 0 sends an explicit 0, which
                ' differs from leaving the element out.
                Me.shipping_amountFieldSpecified = value
                ' The flag raises its own notification, separate from shipping_amount, so
                ' listeners see two events when a caller sets both.
                Me.RaisePropertyChanged("shipping_amountSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property adjustment_positive() As Double
            Get
                ' As with shipping, the getter returns the stored Double, or 0 if nothing was
                ' assigned.
                Return Me.adjustment_positiveField
            End Get
            Set
                ' The amount is stored with no range or sign check; whether it is written depends
                ' only on adjustment_positiveSpecified.
                Me.adjustment_positiveField = value
                Me.RaisePropertyChanged("adjustment_positive")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property adjustment_positiveSpecified() As Boolean
            Get
                ' This flag controls serialization of adjustment_positive alone; the other two
                ' amounts are governed by their own flags.
                Return Me.adjustment_positiveFieldSpecified
            End Get
            Set
                ' Setting this to False after an amount was assigned keeps the amount in memory
                ' but drops it from the next serialized message.
                Me.adjustment_positiveFieldSpecified = value
                Me.RaisePropertyChanged("adjustment_positiveSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property adjustment_negative() As Double
            Get
                ' The getter returns the stored value even when adjustment_negativeSpecified is
                ' False and the value would not be sent.
                Return Me.adjustment_negativeField
            End Get
            Set
                ' The value is kept exactly as given: -2.5 stays -2.5 and 2.5 stays 2.5, because
                ' the setter neither flips nor checks the sign.
                Me.adjustment_negativeField = value
                Me.RaisePropertyChanged("adjustment_negative")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property adjustment_negativeSpecified() As Boolean
            Get
                ' Like the other two flags, this one starts False, so a new request carries none
                ' of the three amounts until the caller opts each one in.
                Return Me.adjustment_negativeFieldSpecified
            End Get
            Set
                ' The amount's value and this flag are independent fields, and the caller may set
                ' them in either order before the object is serialized.
                Me.adjustment_negativeFieldSpecified = value
                Me.RaisePropertyChanged("adjustment_negativeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers to this event hear about changes to the amounts, the flags and the qtys
        ''' reference, but not about changes inside the nested entries.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Both the amount setters and the flag setters call this method with their own property
        ''' names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' No handler attached means no event and no exception.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class orderItemIdQty
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike the string-based types above, this entry uses a real Integer and Double, and
        ''' neither has a Specified flag. Both are therefore always written, so an entry that was
        ''' never filled in sends order_item_id 0 and qty 0.
        ''' </summary>
        Private order_item_idField As Integer
        
        ''' <summary>
        ''' qty is a Double, so a fractional quantity such as 1.5 is kept exactly as given rather
        ''' than rounded to a whole number.
        ''' </summary>
        Private qtyField As Double
        
        '''<remarks/>
        Public Property order_item_id() As Integer
            Get
                ' Returns 0 for an entry whose order_item_id was never set.
                Return Me.order_item_idField
            End Get
            Set
                ' An order_item_id of 12 here matches the text "12" in
                ' salesOrderCreditmemoItemEntity.order_item_id only after the caller converts one
                ' form into the other.
                Me.order_item_idField = value
                Me.RaisePropertyChanged("order_item_id")
            End Set
        End Property
        
        '''<remarks/>
        Public Property qty() As Double
            Get
                ' The getter returns the stored Double directly, with no rounding.
                Return Me.qtyField
            End Get
            Set
                ' Negative or zero quantities are stored without complaint; the setter applies no
                ' range check.
                Me.qtyField = value
                Me.RaisePropertyChanged("qty")
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry raises its own events; the salesOrderCreditmemoData that holds the array does
        ''' not relay them.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The same copy-then-check pattern as the other classes protects against the handler list
        ''' emptying between the check and the call.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender passed is the entry itself, so a handler attached to several entries
                ' can tell which one changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class salesOrderCreditmemoItemEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All 33 line-item values are strings, including every price, tax, total and quantity, so
        ''' no arithmetic happens here. For example, row_total is whatever text was assigned and is
        ''' never derived from price and qty.
        ''' </summary>
        Private item_idField As String
        
        Private parent_idField As String
        
        Private weee_tax_applied_row_amountField As String
        
        Private base_priceField As String
        
        Private base_weee_tax_row_dispositionField As String
        
        Private tax_amountField As String
        
        Private base_weee_tax_applied_amountField As String
        
        Private weee_tax_row_dispositionField As String
        
        Private base_row_totalField As String
        
        Private discount_amountField As String
        
        Private row_totalField As String
        
        Private weee_tax_applied_amountField As String
        
        Private base_discount_amountField As String
        
        Private base_weee_tax_dispositionField As String
        
        Private price_incl_taxField As String
        
        Private base_tax_amountField As String
        
        Private weee_tax_dispositionField As String
        
        Private base_price_incl_taxField As String
        
        ''' <summary>
        ''' This qty is text, while the requested quantity in orderItemIdQty is a Double. Converting
        ''' between them needs an explicit parse, and Double.Parse follows the current culture's
        ''' decimal separator unless the caller supplies a culture.
        ''' </summary>
        Private qtyField As String
        
        Private base_costField As String
        
        Private base_weee_tax_applied_row_amountField As String
        
        Private priceField As String
        
        Private base_row_total_incl_taxField As String
        
        Private row_total_incl_taxField As String
        
        Private product_idField As String
        
        ''' <summary>
        ''' order_item_id is a string here but an Integer in orderItemIdQty, so matching a line item
        ''' to a requested quantity needs a conversion such as turning "12" into 12.
        ''' </summary>
        Private order_item_idField As String
        
        Private additional_dataField As String
        
        Private descriptionField As String
        
        Private weee_tax_appliedField As String
        
        Private skuField As String
        
        Private nameField As String
        
        Private hidden_tax_amountField As String
        
        Private base_hidden_tax_amountField As String
        
        '''<remarks/>
        Public Property item_id() As String
            Get
                ' Returns Nothing if item_id was never assigned, like every other getter in this
                ' class.
                Return Me.item_idField
            End Get
            Set
                ' Identifiers in this class follow the same text-equality rule as in the comment
                ' entity: "7" and "07" are different values.
                Me.item_idField = value
                Me.RaisePropertyChanged("item_id")
            End Set
        End Property
        
        '''<remarks/>
        Public Property parent_id() As String
            Get
                Return Me.parent_idField
            End Get
            Set
                Me.parent_idField = value
                Me.RaisePropertyChanged("parent_id")
            End Set
        End Property
        
        '''<remarks/>
        Public Property weee_tax_applied_row_amount() As String
            Get
                Return Me.weee_tax_applied_row_amountField
            End Get
            Set
                Me.weee_tax_applied_row_amountField = value
                ' Each amount setter raises a notification named after its own property only;
                ' related totals do not raise events when one amount changes.
                Me.RaisePropertyChanged("weee_tax_applied_row_amount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property base_price() As String
            Get
                Return Me.base_priceField
            End Get
            Set
                ' Assigning base_price does not touch price or base_price_incl_tax; each amount is
                ' an independent field.
                Me.base_priceField = value
                Me.RaisePropertyChanged("base_price")
            End Set
        End Property
        
        '''<remarks/>
        Public Property base_weee_tax_row_disposition() As String
            Get
                Return Me.base_weee_tax_row_dispositionField
            End Get
            Set
                Me.base_weee_tax_row_dispositionField = value
                Me.RaisePropertyChanged("base_weee_tax_row_disposition")
            End Set
        End Property
        
        '''<remarks/>
        Public Property tax_amount() As String
            Get
                Return Me.tax_amountField
            End Get
            Set
                ' tax_amount is stored as text with no check that it is numeric, so an empty
                ' string is accepted as readily as a figure.
                Me.tax_amountField = value
                Me.RaisePropertyChanged("tax_amount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property base_weee_tax_applied_amount() As String
            Get
                Return Me.base_weee_tax_applied_amountField
            End Get
            Set
                Me.base_weee_tax_applied_amountField = value
                Me.RaisePropertyChanged("base_weee_tax_applied_amount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property weee_tax_row_disposition() As String
            Get
                Return Me.weee_tax_row_dispositionField
            End Get
            Set
                Me.weee_tax_row_dispositionField = value
                Me.RaisePropertyChanged("weee_tax_row_disposition")
            End Set
        End Property
        
        '''<remarks/>
        Public Property base_row_total() As String
            Get
                Return Me.base_row_totalField
            End Get
            Set
                ' base_row_total is kept separately from row_total, and nothing here keeps the two
                ' consistent with each other.
                Me.base_row_totalField = value
                Me.RaisePropertyChanged("base_row_total")
            End Set
        End Property
        
        '''<remarks/>
        Public Property discount_amount() As String
            Get
                Return Me.discount_amountField
            End Get
            Set
                ' The discount is stored as the caller supplied it, with no parsing and no sign
                ' check.
                Me.discount_amountField = value
                Me.RaisePropertyChanged("discount_amount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property row_total() As String
            Get
                Return Me.row_totalField
            End Get
            Set
                ' Changing price or qty later does not update this stored total, so consistency
                ' across fields is the caller's responsibility.
                Me.row_totalField = value
                Me.RaisePropertyChanged("row_total")
            End Set
        End Property
        
        '''<remarks/>
        Public Property weee_tax_applied_amount() As String
            Get
                Return Me.weee_tax_applied_amountField
            End Get
            Set
                Me.weee_tax_applied_amountField = value
                Me.RaisePropertyChanged("weee_tax_applied_amount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property base_discount_amount() As String
            Get
                Return Me.base_discount_amountField
            End Get
            Set
                Me.base_discount_amountField = value
                Me.RaisePropertyChanged("base_discount_amount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property base_weee_tax_disposition() As String
            Get
                Return Me.base_weee_tax_dispositionField
            End Get
            Set
                Me.base_weee_tax_dispositionField = value
                Me.RaisePropertyChanged("base_weee_tax_disposition")
            End Set
        End Property
        
        '''<remarks/>
        Public Property price_incl_tax() As String
            Get
                Return Me.price_incl_taxField
            End Get
            Set
                ' price_incl_tax is not computed from price and tax_amount; it holds only what was
                ' assigned.
                Me.price_incl_taxField = value
                Me.RaisePropertyChanged("price_incl_tax")
            End Set
        End Property
        
        '''<remarks/>
        Public Property base_tax_amount() As String
            Get
                Return Me.base_tax_amountField
            End Get
            Set
                Me.base_tax_amountField = value
                Me.RaisePropertyChanged("base_tax_amount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property weee_tax_disposition() As String
            Get
                Return Me.weee_tax_dispositionField
            End Get
            Set
                Me.weee_tax_dispositionField = value
                Me.RaisePropertyChanged("weee_tax_disposition")
            End Set
        End Property
        
        '''<remarks/>
        Public Property base_price_incl_tax() As String
            Get
                Return Me.base_price_incl_taxField
            End Get
            Set
                Me.base_price_incl_taxField = value
                Me.RaisePropertyChanged("base_price_incl_tax")
            End Set
        End Property
        
        '''<remarks/>
        Public Property qty() As String
            Get
                Return Me.qtyField
            End Get
            Set
                ' Setting qty raises only the qty notification; row totals do not change with it.
                Me.qtyField = value
                Me.RaisePropertyChanged("qty")
            End Set
        End Property
        
        '''<remarks/>
        Public Property base_cost() As String
            Get
                Return Me.base_costField
            End Get
            Set
                ' base_cost is passed through untouched, like every other amount here.
                Me.base_costField = value
                Me.RaisePropertyChanged("base_cost")
            End Set
        End Property
        
        '''<remarks/>
        Public Property base_weee_tax_applied_row_amount() As String
            Get
                Return Me.base_weee_tax_applied_row_amountField
            End Get
            Set
                Me.base_weee_tax_applied_row_amountField = value
                Me.RaisePropertyChanged("base_weee_tax_applied_row_amount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property price() As String
            Get
                Return Me.priceField
            End Get
            Set
                ' price is independent of price_incl_tax and of base_price, so each must be set on
                ' its own.
                Me.priceField = value
                Me.RaisePropertyChanged("price")
            End Set
        End Property
        
        '''<remarks/>
        Public Property base_row_total_incl_tax() As String
            Get
                Return Me.base_row_total_incl_taxField
            End Get
            Set
                Me.base_row_total_incl_taxField = value
                Me.RaisePropertyChanged("base_row_total_incl_tax")
            End Set
        End Property
        
        '''<remarks/>
        Public Property row_total_incl_tax() As String
            Get
                Return Me.row_total_incl_taxField
            End Get
            Set
                Me.row_total_incl_taxField = value
                Me.RaisePropertyChanged("row_total_incl_tax")
            End Set
        End Property
        
        '''<remarks/>
        Public Property product_id() As String
            Get
                Return Me.product_idField
            End Get
            Set
                ' product_id is held as text, matching the text form used in
                ' catalogInventoryStockItemEntity.product_id.
                Me.product_idField = value
                Me.RaisePropertyChanged("product_id")
            End Set
        End Property
        
        '''<remarks/>
        Public Property order_item_id() As String
            Get
                Return Me.order_item_idField
            End Get
            Set
                ' Any conversion to the Integer form used by orderItemIdQty happens outside this
                ' class.
                Me.order_item_idField = value
                Me.RaisePropertyChanged("order_item_id")
            End Set
        End Property
        
        '''<remarks/>
        Public Property additional_data() As String
            Get
                Return Me.additional_dataField
            End Get
            Set
                ' additional_data is free text that no member here interprets.
                Me.additional_dataField = value
                Me.RaisePropertyChanged("additional_data")
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                ' The description is stored verbatim; escaping for XML happens only when the
                ' serializer writes the object.
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        Public Property weee_tax_applied() As String
            Get
                Return Me.weee_tax_appliedField
            End Get
            Set
                Me.weee_tax_appliedField = value
                Me.RaisePropertyChanged("weee_tax_applied")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set
                ' An sku compares as plain text here, as it does in the stock item entity.
                Me.skuField = value
                Me.RaisePropertyChanged("sku")
            End Set
        End Property
        
        '''<remarks/>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                ' The name is stored verbatim, with no trimming or length limit.
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property
        
        '''<remarks/>
        Public Property hidden_tax_amount() As String
            Get
                Return Me.hidden_tax_amountField
            End Get
            Set
                ' hidden_tax_amount is independent of tax_amount; nothing here adds or compares
                ' the two.
                Me.hidden_tax_amountField = value
                Me.RaisePropertyChanged("hidden_tax_amount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property base_hidden_tax_amount() As String
            Get
                Return Me.base_hidden_tax_amountField
            End Get
            Set
                Me.base_hidden_tax_amountField = value
                ' Like the other setters, this raises its notification only after the new value is
                ' stored.
                Me.RaisePropertyChanged("base_hidden_tax_amount")
            End Set
        End Property
        
        ''' <summary>
        ''' A single event covers all 33 properties, so a handler tells them apart by the
        ''' PropertyName in the event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by all 33 setters; each passes its own property name, and that string is the only
        ''' clue a handler gets about what changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no handler attached, every setter in this class still stores its value and
            ' raises nothing.
            If (Not (propertyChanged) Is Nothing) Then
                ' The new PropertyChangedEventArgs carries only the property name, not the old or
                ' new value, so a handler must read the property to learn the new value.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
