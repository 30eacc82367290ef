' Holds one shopping cart line as a plain record that the XmlSerializer maps to and from a
' SOAP-encoded type in the urn namespace given on the class, with each value kept in a private
' field behind a public property. Every setter stores its value and then calls
' RaisePropertyChanged, so bound views or other listeners hear of each assignment through the
' INotifyPropertyChanged event. Numeric members are value types and cannot be Nothing, so each is
' paired with a Boolean ...Specified property that tells the serializer whether the number is
' present. String members have no such flag and use Nothing for absence. No member computes,
' checks or links values: totals, taxes and prices are stored exactly as given.
Option Strict On
Option Explicit On

Namespace MagentoSyncService
    
    ''' <summary>
    ''' Serializable allows runtime serialization of the fields. SoapType sets the namespace the
    ''' serializer writes and expects for this type, so changing that string stops the type from
    ''' matching the remote schema. DebuggerStepThrough makes the debugger step over these one-line
    ''' accessors rather than into them.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class shoppingCartItemEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Identifiers here and below are kept as strings, so no numeric parsing or range check
        ''' happens, and any text assigned is stored and sent unchanged.
        ''' </summary>
        Private item_idField As String
        
        ''' <summary>
        ''' Timestamps are raw text with no date parsing, so a caller that needs a DateTime must
        ''' parse it and handle whatever format arrives.
        ''' </summary>
        Private created_atField As String
        
        Private updated_atField As String
        
        Private product_idField As String
        
        Private store_idField As String
        
        ''' <summary>
        ''' Holds only the text of another item's identifier, not a reference to that item;
        ''' resolving the parent is left to the caller.
        ''' </summary>
        Private parent_item_idField As String
        
        ''' <summary>
        ''' Stored as an Integer with its own Specified flag, unlike the flag-like string fields
        ''' further down; a default of 0 cannot be told apart from a received 0 unless
        ''' is_virtualFieldSpecified is checked.
        ''' </summary>
        Private is_virtualField As Integer
        
        ''' <summary>
        ''' False on construction, so a new item leaves is_virtual out of outgoing messages until
        ''' the flag is set to True; on reading, the serializer sets it when the element is present.
        ''' </summary>
        Private is_virtualFieldSpecified As Boolean
        
        Private skuField As String
        
        Private nameField As String
        
        Private descriptionField As String
        
        Private applied_rule_idsField As String
        
        Private additional_dataField As String
        
        ''' <summary>
        ''' This field, is_qty_decimalField and no_discountField are strings, not Booleans or
        ''' Integers, so the text that arrives is kept as is and any interpretation is left to
        ''' callers.
        ''' </summary>
        Private free_shippingField As String
        
        Private is_qty_decimalField As String
        
        Private no_discountField As String
        
        ''' <summary>
        ''' From here on, each Double is followed by its Boolean partner; the serializer pairs them
        ''' by the value property's name plus Specified, so renaming one side alone breaks the
        ''' pairing.
        ''' </summary>
        Private weightField As Double
        
        Private weightFieldSpecified As Boolean
        
        ''' <summary>
        ''' For example, an item built with qty = 3 but qtySpecified left False is sent with no
        ''' quantity, and an item read without a qty element reports qty = 0 with qtySpecified
        ''' False, so check the flag before treating 0 as a real count.
        ''' </summary>
        Private qtyField As Double
        
        Private qtyFieldSpecified As Boolean
        
        ''' <summary>
        ''' Amounts are binary Double values stored exactly as received; no rounding, currency
        ''' handling or sign check is done, so a negative or NaN value passes straight through.
        ''' </summary>
        Private priceField As Double
        
        Private priceFieldSpecified As Boolean
        
        Private base_priceField As Double
        
        Private base_priceFieldSpecified As Boolean
        
        Private custom_priceField As Double
        
        Private custom_priceFieldSpecified As Boolean
        
        Private discount_percentField As Double
        
        Private discount_percentFieldSpecified As Boolean
        
        Private discount_amountField As Double
        
        Private discount_amountFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each base_ amount is a separate field from its partner without the prefix; nothing here
        ''' converts one into the other or keeps them in step.
        ''' </summary>
        Private base_discount_amountField As Double
        
        Private base_discount_amountFieldSpecified As Boolean
        
        Private tax_percentField As Double
        
        Private tax_percentFieldSpecified As Boolean
        
        Private tax_amountField As Double
        
        Private tax_amountFieldSpecified As Boolean
        
        Private base_tax_amountField As Double
        
        Private base_tax_amountFieldSpecified As Boolean
        
        Private row_totalField As Double
        
        Private row_totalFieldSpecified As Boolean
        
        Private base_row_totalField As Double
        
        Private base_row_totalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds its own stored number; it is not derived from row_total and discount_amount
        ''' anywhere in this class.
        ''' </summary>
        Private row_total_with_discountField As Double
        
        Private row_total_with_discountFieldSpecified As Boolean
        
        Private row_weightField As Double
        
        Private row_weightFieldSpecified As Boolean
        
        ''' <summary>
        ''' A string among the numeric fields, so it has no Specified partner and absence is carried
        ''' by Nothing.
        ''' </summary>
        Private product_typeField As String
        
        Private base_tax_before_discountField As Double
        
        Private base_tax_before_discountFieldSpecified As Boolean
        
        Private tax_before_discountField As Double
        
        Private tax_before_discountFieldSpecified As Boolean
        
        Private original_custom_priceField As Double
        
        Private original_custom_priceFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored like the price fields, with its own flag; no margin or profit is derived from it
        ''' here.
        ''' </summary>
        Private base_costField As Double
        
        Private base_costFieldSpecified As Boolean
        
        Private price_incl_taxField As Double
        
        Private price_incl_taxFieldSpecified As Boolean
        
        Private base_price_incl_taxField As Double
        
        Private base_price_incl_taxFieldSpecified As Boolean
        
        Private row_total_incl_taxField As Double
        
        Private row_total_incl_taxFieldSpecified As Boolean
        
        Private base_row_total_incl_taxField As Double
        
        Private base_row_total_incl_taxFieldSpecified As Boolean
        
        ''' <summary>
        ''' The three gift message fields are independent strings; setting one leaves the other two
        ''' as they were.
        ''' </summary>
        Private gift_message_idField As String
        
        Private gift_messageField As String
        
        Private gift_message_availableField As String
        
        ''' <summary>
        ''' The weee_ group from here to base_weee_tax_row_disposition follows the same
        ''' value-plus-flag layout as the amounts above, and none of these values is added into any
        ''' row total by this class.
        ''' </summary>
        Private weee_tax_appliedField As Double
        
        Private weee_tax_appliedFieldSpecified As Boolean
        
        Private weee_tax_applied_amountField As Double
        
        Private weee_tax_applied_amountFieldSpecified As Boolean
        
        Private weee_tax_applied_row_amountField As Double
        
        Private weee_tax_applied_row_amountFieldSpecified As Boolean
        
        Private base_weee_tax_applied_amountField As Double
        
        Private base_weee_tax_applied_amountFieldSpecified As Boolean
        
        Private base_weee_tax_applied_row_amountField As Double
        
        Private base_weee_tax_applied_row_amountFieldSpecified As Boolean
        
        Private weee_tax_dispositionField As Double
        
        Private weee_tax_dispositionFieldSpecified As Boolean
        
        Private weee_tax_row_dispositionField As Double
        
        Private weee_tax_row_dispositionFieldSpecified As Boolean
        
        Private base_weee_tax_dispositionField As Double
        
        Private base_weee_tax_dispositionFieldSpecified As Boolean
        
        Private base_weee_tax_row_dispositionField As Double
        
        Private base_weee_tax_row_dispositionFieldSpecified As Boolean
        
        ''' <summary>
        ''' Last backing field; a string like the other identifiers, with Nothing meaning the value
        ''' is absent.
        ''' </summary>
        Private tax_class_idField As String
        
        ''' <summary>
        ''' Every property uses one pattern: the setter writes the field first and then raises the
        ''' notification, so a handler that reads the property back sees the new value. No equality
        ''' check is made, so assigning the same value again still raises PropertyChanged.
        ''' </summary>
        Public Property item_id() As String
            Get
                Return Me.item_idField
            End Get
            Set
                Me.item_idField = value
                ' The name passed must match the property name exactly, because listeners such as
                ' data bindings match it by text; renaming a property without changing this
                ' literal silently stops updates for it.
                Me.RaisePropertyChanged("item_id")
            End Set
        End Property
        
        Public Property created_at() As String
            Get
                Return Me.created_atField
            End Get
            Set
                Me.created_atField = value
                Me.RaisePropertyChanged("created_at")
            End Set
        End Property
        
        Public Property updated_at() As String
            Get
                Return Me.updated_atField
            End Get
            Set
                Me.updated_atField = value
                Me.RaisePropertyChanged("updated_at")
            End Set
        End Property
        
        Public Property product_id() As String
            Get
                Return Me.product_idField
            End Get
            Set
                Me.product_idField = value
                Me.RaisePropertyChanged("product_id")
            End Set
        End Property
        
        Public Property store_id() As String
            Get
                Return Me.store_idField
            End Get
            Set
                Me.store_idField = value
                Me.RaisePropertyChanged("store_id")
            End Set
        End Property
        
        Public Property parent_item_id() As String
            Get
                Return Me.parent_item_idField
            End Get
            Set
                Me.parent_item_idField = value
                Me.RaisePropertyChanged("parent_item_id")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning here does not set is_virtualSpecified; a caller that wants the value sent must
        ''' set both, and each assignment raises its own notification.
        ''' </summary>
        Public Property is_virtual() As Integer
            Get
                Return Me.is_virtualField
            End Get
            Set
                Me.is_virtualField = value
                Me.RaisePropertyChanged("is_virtual")
            End Set
        End Property
        
        ''' <summary>
        ''' SoapIgnore keeps the flag from being written as an element of its own; the serializer
        ''' still consults it to decide whether is_virtual is written.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_virtualSpecified() As Boolean
            Get
                Return Me.is_virtualFieldSpecified
            End Get
            Set
                Me.is_virtualFieldSpecified = value
                ' Flag changes notify under their own name, so a listener watching only is_virtual
                ' is not told when just its presence changes.
                Me.RaisePropertyChanged("is_virtualSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Absence for a string is carried by Nothing rather than by a flag, so clearing sku means
        ''' assigning Nothing.
        ''' </summary>
        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set
                Me.skuField = value
                Me.RaisePropertyChanged("sku")
            End Set
        End Property
        
        ''' <summary>
        ''' Holds any text the caller assigns; no length or content check is made before it is
        ''' stored or sent.
        ''' </summary>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a single string; nothing here splits or validates its contents.
        ''' </summary>
        Public Property applied_rule_ids() As String
            Get
                Return Me.applied_rule_idsField
            End Get
            Set
                Me.applied_rule_idsField = value
                Me.RaisePropertyChanged("applied_rule_ids")
            End Set
        End Property
        
        Public Property additional_data() As String
            Get
                Return Me.additional_dataField
            End Get
            Set
                Me.additional_dataField = value
                Me.RaisePropertyChanged("additional_data")
            End Set
        End Property
        
        Public Property free_shipping() As String
            Get
                Return Me.free_shippingField
            End Get
            Set
                Me.free_shippingField = value
                Me.RaisePropertyChanged("free_shipping")
            End Set
        End Property
        
        Public Property is_qty_decimal() As String
            Get
                Return Me.is_qty_decimalField
            End Get
            Set
                Me.is_qty_decimalField = value
                Me.RaisePropertyChanged("is_qty_decimal")
            End Set
        End Property
        
        Public Property no_discount() As String
            Get
                Return Me.no_discountField
            End Get
            Set
                Me.no_discountField = value
                Me.RaisePropertyChanged("no_discount")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of row_weight: setting weight to 2 with qty 3 does not set row_weight to 6;
        ''' that value stays whatever was last assigned.
        ''' </summary>
        Public Property weight() As Double
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
                Me.RaisePropertyChanged("weight")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every flag in this class, it starts False, so a weight of 0 read from a message
        ''' without a weight element reads as absent, not as a real zero.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property weightSpecified() As Boolean
            Get
                Return Me.weightFieldSpecified
            End Get
            Set
                Me.weightFieldSpecified = value
                Me.RaisePropertyChanged("weightSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Accepts fractions such as 1.5 because it is a Double; nothing here checks is_qty_decimal
        ''' before storing one.
        ''' </summary>
        Public Property qty() As Double
            Get
                Return Me.qtyField
            End Get
            Set
                Me.qtyField = value
                Me.RaisePropertyChanged("qty")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property qtySpecified() As Boolean
            Get
                Return Me.qtyFieldSpecified
            End Get
            Set
                Me.qtyFieldSpecified = value
                Me.RaisePropertyChanged("qtySpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting price leaves row_total, price_incl_tax and the base_ values untouched; changing
        ''' price from 10 to 12 with qty 2 leaves row_total at its old value, say 20, until a caller
        ''' sets it to 24.
        ''' </summary>
        Public Property price() As Double
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
                Me.RaisePropertyChanged("price")
            End Set
        End Property
        
        ''' <summary>
        ''' Clearing this flag drops price from the outgoing message even when the field holds a
        ''' nonzero value such as 9.99; the stored value itself is kept.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property priceSpecified() As Boolean
            Get
                Return Me.priceFieldSpecified
            End Get
            Set
                Me.priceFieldSpecified = value
                Me.RaisePropertyChanged("priceSpecified")
            End Set
        End Property
        
        Public Property base_price() As Double
            Get
                Return Me.base_priceField
            End Get
            Set
                Me.base_priceField = value
                Me.RaisePropertyChanged("base_price")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property base_priceSpecified() As Boolean
            Get
                Return Me.base_priceFieldSpecified
            End Get
            Set
                Me.base_priceFieldSpecified = value
                Me.RaisePropertyChanged("base_priceSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A custom price of 0 sent with custom_priceSpecified True is a real zero; with the flag
        ''' False, the same 0 means no value was given.
        ''' </summary>
        Public Property custom_price() As Double
            Get
                Return Me.custom_priceField
            End Get
            Set
                Me.custom_priceField = value
                Me.RaisePropertyChanged("custom_price")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property custom_priceSpecified() As Boolean
            Get
                Return Me.custom_priceFieldSpecified
            End Get
            Set
                Me.custom_priceFieldSpecified = value
                Me.RaisePropertyChanged("custom_priceSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Not tied to discount_amount: a percent of 10 on a row_total of 50 does not set
        ''' discount_amount to 5; both are stored as given.
        ''' </summary>
        Public Property discount_percent() As Double
            Get
                Return Me.discount_percentField
            End Get
            Set
                Me.discount_percentField = value
                Me.RaisePropertyChanged("discount_percent")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property discount_percentSpecified() As Boolean
            Get
                Return Me.discount_percentFieldSpecified
            End Get
            Set
                Me.discount_percentFieldSpecified = value
                Me.RaisePropertyChanged("discount_percentSpecified")
            End Set
        End Property
        
        Public Property discount_amount() As Double
            Get
                Return Me.discount_amountField
            End Get
            Set
                Me.discount_amountField = value
                Me.RaisePropertyChanged("discount_amount")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property discount_amountSpecified() As Boolean
            Get
                Return Me.discount_amountFieldSpecified
            End Get
            Set
                Me.discount_amountFieldSpecified = value
                Me.RaisePropertyChanged("discount_amountSpecified")
            End Set
        End Property
        
        Public Property base_discount_amount() As Double
            Get
                Return Me.base_discount_amountField
            End Get
            Set
                Me.base_discount_amountField = value
                Me.RaisePropertyChanged("base_discount_amount")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property base_discount_amountSpecified() As Boolean
            Get
                Return Me.base_discount_amountFieldSpecified
            End Get
            Set
                Me.base_discount_amountFieldSpecified = value
                Me.RaisePropertyChanged("base_discount_amountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' No tax is calculated here; tax_percent, tax_amount and row_total_incl_tax are separate
        ''' stored numbers that a caller must keep consistent.
        ''' </summary>
        Public Property tax_percent() As Double
            Get
                Return Me.tax_percentField
            End Get
            Set
                Me.tax_percentField = value
                Me.RaisePropertyChanged("tax_percent")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property tax_percentSpecified() As Boolean
            Get
                Return Me.tax_percentFieldSpecified
            End Get
            Set
                Me.tax_percentFieldSpecified = value
                Me.RaisePropertyChanged("tax_percentSpecified")
            End Set
        End Property
        
        Public Property tax_amount() As Double
            Get
                Return Me.tax_amountField
            End Get
            Set
                Me.tax_amountField = value
                Me.RaisePropertyChanged("tax_amount")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property tax_amountSpecified() As Boolean
            Get
                Return Me.tax_amountFieldSpecified
            End Get
            Set
                Me.tax_amountFieldSpecified = value
                Me.RaisePropertyChanged("tax_amountSpecified")
            End Set
        End Property
        
        Public Property base_tax_amount() As Double
            Get
                Return Me.base_tax_amountField
            End Get
            Set
                Me.base_tax_amountField = value
                Me.RaisePropertyChanged("base_tax_amount")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property base_tax_amountSpecified() As Boolean
            Get
                Return Me.base_tax_amountFieldSpecified
            End Get
            Set
                Me.base_tax_amountFieldSpecified = value
                Me.RaisePropertyChanged("base_tax_amountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored, not summed from price and qty; the class never recomputes it when those change.
        ''' </summary>
        Public Property row_total() As Double
            Get
                Return Me.row_totalField
            End Get
            Set
                Me.row_totalField = value
                Me.RaisePropertyChanged("row_total")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property row_totalSpecified() As Boolean
            Get
                Return Me.row_totalFieldSpecified
            End Get
            Set
                Me.row_totalFieldSpecified = value
                Me.RaisePropertyChanged("row_totalSpecified")
            End Set
        End Property
        
        Public Property base_row_total() As Double
            Get
                Return Me.base_row_totalField
            End Get
            Set
                Me.base_row_totalField = value
                Me.RaisePropertyChanged("base_row_total")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property base_row_totalSpecified() As Boolean
            Get
                Return Me.base_row_totalFieldSpecified
            End Get
            Set
                Me.base_row_totalFieldSpecified = value
                Me.RaisePropertyChanged("base_row_totalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' With row_total 50 and discount_amount 5, this stays at its stored value rather than
        ''' becoming 45 unless it is assigned.
        ''' </summary>
        Public Property row_total_with_discount() As Double
            Get
                Return Me.row_total_with_discountField
            End Get
            Set
                Me.row_total_with_discountField = value
                Me.RaisePropertyChanged("row_total_with_discount")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property row_total_with_discountSpecified() As Boolean
            Get
                Return Me.row_total_with_discountFieldSpecified
            End Get
            Set
                Me.row_total_with_discountFieldSpecified = value
                Me.RaisePropertyChanged("row_total_with_discountSpecified")
            End Set
        End Property
        
        Public Property row_weight() As Double
            Get
                Return Me.row_weightField
            End Get
            Set
                Me.row_weightField = value
                Me.RaisePropertyChanged("row_weight")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property row_weightSpecified() As Boolean
            Get
                Return Me.row_weightFieldSpecified
            End Get
            Set
                Me.row_weightFieldSpecified = value
                Me.RaisePropertyChanged("row_weightSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text only; nothing in this class changes behavior based on the product type it holds.
        ''' </summary>
        Public Property product_type() As String
            Get
                Return Me.product_typeField
            End Get
            Set
                Me.product_typeField = value
                Me.RaisePropertyChanged("product_type")
            End Set
        End Property
        
        Public Property base_tax_before_discount() As Double
            Get
                Return Me.base_tax_before_discountField
            End Get
            Set
                Me.base_tax_before_discountField = value
                Me.RaisePropertyChanged("base_tax_before_discount")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property base_tax_before_discountSpecified() As Boolean
            Get
                Return Me.base_tax_before_discountFieldSpecified
            End Get
            Set
                Me.base_tax_before_discountFieldSpecified = value
                Me.RaisePropertyChanged("base_tax_before_discountSpecified")
            End Set
        End Property
        
        Public Property tax_before_discount() As Double
            Get
                Return Me.tax_before_discountField
            End Get
            Set
                Me.tax_before_discountField = value
                Me.RaisePropertyChanged("tax_before_discount")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property tax_before_discountSpecified() As Boolean
            Get
                Return Me.tax_before_discountFieldSpecified
            End Get
            Set
                Me.tax_before_discountFieldSpecified = value
                Me.RaisePropertyChanged("tax_before_discountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of custom_price; setting one does not copy it into the other.
        ''' </summary>
        Public Property original_custom_price() As Double
            Get
                Return Me.original_custom_priceField
            End Get
            Set
                Me.original_custom_priceField = value
                Me.RaisePropertyChanged("original_custom_price")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property original_custom_priceSpecified() As Boolean
            Get
                Return Me.original_custom_priceFieldSpecified
            End Get
            Set
                Me.original_custom_priceFieldSpecified = value
                Me.RaisePropertyChanged("original_custom_priceSpecified")
            End Set
        End Property
        
        Public Property base_cost() As Double
            Get
                Return Me.base_costField
            End Get
            Set
                Me.base_costField = value
                Me.RaisePropertyChanged("base_cost")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property base_costSpecified() As Boolean
            Get
                Return Me.base_costFieldSpecified
            End Get
            Set
                Me.base_costFieldSpecified = value
                Me.RaisePropertyChanged("base_costSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Not derived from price and tax_percent: a price of 10 with tax_percent 20 leaves this at
        ''' its stored value rather than 12.
        ''' </summary>
        Public Property price_incl_tax() As Double
            Get
                Return Me.price_incl_taxField
            End Get
            Set
                Me.price_incl_taxField = value
                Me.RaisePropertyChanged("price_incl_tax")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property price_incl_taxSpecified() As Boolean
            Get
                Return Me.price_incl_taxFieldSpecified
            End Get
            Set
                Me.price_incl_taxFieldSpecified = value
                Me.RaisePropertyChanged("price_incl_taxSpecified")
            End Set
        End Property
        
        Public Property base_price_incl_tax() As Double
            Get
                Return Me.base_price_incl_taxField
            End Get
            Set
                Me.base_price_incl_taxField = value
                Me.RaisePropertyChanged("base_price_incl_tax")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property base_price_incl_taxSpecified() As Boolean
            Get
                Return Me.base_price_incl_taxFieldSpecified
            End Get
            Set
                Me.base_price_incl_taxFieldSpecified = value
                Me.RaisePropertyChanged("base_price_incl_taxSpecified")
            End Set
        End Property
        
        Public Property row_total_incl_tax() As Double
            Get
                Return Me.row_total_incl_taxField
            End Get
            Set
                Me.row_total_incl_taxField = value
                Me.RaisePropertyChanged("row_total_incl_tax")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property row_total_incl_taxSpecified() As Boolean
            Get
                Return Me.row_total_incl_taxFieldSpecified
            End Get
            Set
                Me.row_total_incl_taxFieldSpecified = value
                Me.RaisePropertyChanged("row_total_incl_taxSpecified")
            End Set
        End Property
        
        Public Property base_row_total_incl_tax() As Double
            Get
                Return Me.base_row_total_incl_taxField
            End Get
            Set
                Me.base_row_total_incl_taxField = value
                Me.RaisePropertyChanged("base_row_total_incl_tax")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property base_row_total_incl_taxSpecified() As Boolean
            Get
                Return Me.base_row_total_incl_taxFieldSpecified
            End Get
            Set
                Me.base_row_total_incl_taxFieldSpecified = value
                Me.RaisePropertyChanged("base_row_total_incl_taxSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A string with no flag; assigning Nothing is the only way to mark it absent.
        ''' </summary>
        Public Property gift_message_id() As String
            Get
                Return Me.gift_message_idField
            End Get
            Set
                Me.gift_message_idField = value
                Me.RaisePropertyChanged("gift_message_id")
            End Set
        End Property
        
        Public Property gift_message() As String
            Get
                Return Me.gift_messageField
            End Get
            Set
                Me.gift_messageField = value
                Me.RaisePropertyChanged("gift_message")
            End Set
        End Property
        
        Public Property gift_message_available() As String
            Get
                Return Me.gift_message_availableField
            End Get
            Set
                Me.gift_message_availableField = value
                Me.RaisePropertyChanged("gift_message_available")
            End Set
        End Property
        
        ''' <summary>
        ''' Set independently of the other weee_ members; none of them is recalculated when this one
        ''' changes.
        ''' </summary>
        Public Property weee_tax_applied() As Double
            Get
                Return Me.weee_tax_appliedField
            End Get
            Set
                Me.weee_tax_appliedField = value
                Me.RaisePropertyChanged("weee_tax_applied")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property weee_tax_appliedSpecified() As Boolean
            Get
                Return Me.weee_tax_appliedFieldSpecified
            End Get
            Set
                Me.weee_tax_appliedFieldSpecified = value
                Me.RaisePropertyChanged("weee_tax_appliedSpecified")
            End Set
        End Property
        
        Public Property weee_tax_applied_amount() As Double
            Get
                Return Me.weee_tax_applied_amountField
            End Get
            Set
                Me.weee_tax_applied_amountField = value
                Me.RaisePropertyChanged("weee_tax_applied_amount")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property weee_tax_applied_amountSpecified() As Boolean
            Get
                Return Me.weee_tax_applied_amountFieldSpecified
            End Get
            Set
                Me.weee_tax_applied_amountFieldSpecified = value
                Me.RaisePropertyChanged("weee_tax_applied_amountSpecified")
            End Set
        End Property
        
        Public Property weee_tax_applied_row_amount() As Double
            Get
                Return Me.weee_tax_applied_row_amountField
            End Get
            Set
                Me.weee_tax_applied_row_amountField = value
                Me.RaisePropertyChanged("weee_tax_applied_row_amount")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property weee_tax_applied_row_amountSpecified() As Boolean
            Get
                Return Me.weee_tax_applied_row_amountFieldSpecified
            End Get
            Set
                Me.weee_tax_applied_row_amountFieldSpecified = value
                Me.RaisePropertyChanged("weee_tax_applied_row_amountSpecified")
            End Set
        End Property
        
        Public Property base_weee_tax_applied_amount() As Double
            Get
                Return Me.base_weee_tax_applied_amountField
            End Get
            Set
                Me.base_weee_tax_applied_amountField = value
                Me.RaisePropertyChanged("base_weee_tax_applied_amount")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property base_weee_tax_applied_amountSpecified() As Boolean
            Get
                Return Me.base_weee_tax_applied_amountFieldSpecified
            End Get
            Set
                Me.base_weee_tax_applied_amountFieldSpecified = value
                Me.RaisePropertyChanged("base_weee_tax_applied_amountSpecified")
            End Set
        End Property
        
        Public Property base_weee_tax_applied_row_amount() As Double
            Get
                Return Me.base_weee_tax_applied_row_amountField
            End Get
            Set
                Me.base_weee_tax_applied_row_amountField = value
                Me.RaisePropertyChanged("base_weee_tax_applied_row_amount")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property base_weee_tax_applied_row_amountSpecified() As Boolean
            Get
                Return Me.base_weee_tax_applied_row_amountFieldSpecified
            End Get
            Set
                Me.base_weee_tax_applied_row_amountFieldSpecified = value
                Me.RaisePropertyChanged("base_weee_tax_applied_row_amountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other Doubles, setting this alone does not make it appear in outgoing messages;
        ''' weee_tax_dispositionSpecified must also be True.
        ''' </summary>
        Public Property weee_tax_disposition() As Double
            Get
                Return Me.weee_tax_dispositionField
            End Get
            Set
                Me.weee_tax_dispositionField = value
                Me.RaisePropertyChanged("weee_tax_disposition")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property weee_tax_dispositionSpecified() As Boolean
            Get
                Return Me.weee_tax_dispositionFieldSpecified
            End Get
            Set
                Me.weee_tax_dispositionFieldSpecified = value
                Me.RaisePropertyChanged("weee_tax_dispositionSpecified")
            End Set
        End Property
        
        Public Property weee_tax_row_disposition() As Double
            Get
                Return Me.weee_tax_row_dispositionField
            End Get
            Set
                Me.weee_tax_row_dispositionField = value
                Me.RaisePropertyChanged("weee_tax_row_disposition")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property weee_tax_row_dispositionSpecified() As Boolean
            Get
                Return Me.weee_tax_row_dispositionFieldSpecified
            End Get
            Set
                Me.weee_tax_row_dispositionFieldSpecified = value
                Me.RaisePropertyChanged("weee_tax_row_dispositionSpecified")
            End Set
        End Property
        
        Public Property base_weee_tax_disposition() As Double
            Get
                Return Me.base_weee_tax_dispositionField
            End Get
            Set
                Me.base_weee_tax_dispositionField = value
                Me.RaisePropertyChanged("base_weee_tax_disposition")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property base_weee_tax_dispositionSpecified() As Boolean
            Get
                Return Me.base_weee_tax_dispositionFieldSpecified
            End Get
            Set
                Me.base_weee_tax_dispositionFieldSpecified = value
                Me.RaisePropertyChanged("base_weee_tax_dispositionSpecified")
            End Set
        End Property
        
        Public Property base_weee_tax_row_disposition() As Double
            Get
                Return Me.base_weee_tax_row_dispositionField
            End Get
            Set
                Me.base_weee_tax_row_dispositionField = value
                Me.RaisePropertyChanged("base_weee_tax_row_disposition")
            End Set
        End Property
        
        ''' <summary>
        ''' The last flag in the class; it follows the same ignore-as-element and
        ''' notify-under-own-name rules as every other Specified property.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property base_weee_tax_row_dispositionSpecified() As Boolean
            Get
                Return Me.base_weee_tax_row_dispositionFieldSpecified
            End Get
            Set
                Me.base_weee_tax_row_dispositionFieldSpecified = value
                Me.RaisePropertyChanged("base_weee_tax_row_dispositionSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The only string member after the weee_ group; it has no flag, so Nothing means absent.
        ''' </summary>
        Public Property tax_class_id() As String
            Get
                Return Me.tax_class_idField
            End Get
            Set
                Me.tax_class_idField = value
                Me.RaisePropertyChanged("tax_class_id")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly instead of using RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can raise notifications for its own members through the
        ''' same event; the name is passed through unchanged and is not checked against any
        ''' property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate to a local first, so a handler removed on another thread between
            ' the check and the call cannot leave a null reference to invoke.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the call is skipped, so setters work on
            ' an unbound item without error.
            If (Not (propertyChangedHandler) Is Nothing) Then
                ' Handlers run synchronously on the calling thread inside the setter, so an
                ' exception thrown by a handler comes out of the property assignment after the
                ' field has already been changed.
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
