Namespace MagentoSyncService
    
    ''' <summary>
    ''' Credit memo mapped to the urn:Magento SOAP type by XmlSerializer using SOAP encoding. Every
    ''' scalar is kept exactly as the text received, so amounts, rates, ids and flags are neither
    ''' parsed nor range-checked here. Callers convert them and must handle Nothing, empty text and
    ''' malformed numbers themselves. The debugger steps over these accessors when stepping into a
    ''' property access.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class salesOrderCreditmemoEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Fields start as Nothing. An element missing from a response is never assigned, so its
        ''' field stays Nothing rather than becoming an empty string or "0".
        ''' </summary>
        Private updated_atField As String
        
        ''' <summary>
        ''' created_at is kept as the raw text received, with no parsing, format check or time zone.
        ''' Parse it before comparing it with updated_at, because an ordinal string comparison
        ''' orders two stamps correctly only when both share the same fixed-width layout.
        ''' </summary>
        Private created_atField As String
        
        ''' <summary>
        ''' Ids are text, so equality is ordinal string equality. For example, "0100" and "100" are
        ''' different values, and sorting ids as strings puts "10" before "9". Convert to a number
        ''' first wherever numeric order or numeric equality matters.
        ''' </summary>
        Private increment_idField As String
        
        ''' <summary>
        ''' Nothing and an empty string are distinct values in this field, but Visual Basic's =
        ''' operator treats Nothing as equal to "". A test like transaction_id = "" is therefore
        ''' True for both an absent element and an empty one. Use String.IsNullOrEmpty or an Is
        ''' Nothing check to tell the cases apart when that matters.
        ''' </summary>
        Private transaction_idField As String
        
        ''' <summary>
        ''' The currency codes are stored without any check of case or length. Every amount field
        ''' below is tied to one of these codes only by its name prefix, and nothing in the class
        ''' links a value to a code or converts between them.
        ''' </summary>
        Private global_currency_codeField As String
        
        Private base_currency_codeField As String
        
        Private order_currency_codeField As String
        
        Private store_currency_codeField As String
        
        ''' <summary>
        ''' cybersource_token is stored and returned unaltered, like every other field. Nothing here
        ''' masks or shortens it, so any code that dumps all property values, for logging or
        ''' display, includes this text verbatim.
        ''' </summary>
        Private cybersource_tokenField As String
        
        ''' <summary>
        ''' invoice_id, billing_address_id and shipping_address_id are plain text references.
        ''' Nothing here checks that they point at existing records or that they are numeric.
        ''' </summary>
        Private invoice_idField As String
        
        Private billing_address_idField As String
        
        Private shipping_address_idField As String
        
        ''' <summary>
        ''' state and creditmemo_status are text codes that are not mapped to any enumeration.
        ''' Callers must compare the exact text they expect and decide separately how to treat
        ''' Nothing.
        ''' </summary>
        Private stateField As String
        
        Private creditmemo_statusField As String
        
        ''' <summary>
        ''' email_sent is a flag held as text. Boolean.Parse accepts only "True" or "False",
        ''' ignoring case and surrounding spaces, and throws FormatException on "1" or "0". Choose a
        ''' conversion that fits the values the service actually sends.
        ''' </summary>
        Private email_sentField As String
        
        ''' <summary>
        ''' order_id is text with no link to any order object here. A caller that loads the related
        ''' order must convert the id and look it up itself.
        ''' </summary>
        Private order_idField As String
        
        ''' <summary>
        ''' Amounts arrive as text, so parse them with the invariant culture. Under a culture whose
        ''' group separator is a period, Decimal.Parse without a provider reads "12.50" as 1250.
        ''' </summary>
        Private tax_amountField As String
        
        ''' <summary>
        ''' Decimal.Parse("12.50", CultureInfo.InvariantCulture) yields 12.5, while Decimal.TryParse
        ''' returns False instead of throwing on Nothing, empty text or malformed text. Prefer
        ''' TryParse for fields that may be absent.
        ''' </summary>
        Private shipping_tax_amountField As String
        
        ''' <summary>
        ''' Each base_ amount sits beside an unprefixed amount of the same name, and the class
        ''' stores the two independently. Changing tax_amount leaves base_tax_amount as it was, so
        ''' an edit that must keep both consistent has to set both.
        ''' </summary>
        Private base_tax_amountField As String
        
        ''' <summary>
        ''' The adjustment fields, positive, negative and net, each in base and unprefixed form, are
        ''' all independent strings. Nothing here derives adjustment from adjustment_positive and
        ''' adjustment_negative. A caller that edits one part must set the related ones itself if
        ''' they are to agree.
        ''' </summary>
        Private base_adjustment_positiveField As String
        
        ''' <summary>
        ''' base_grand_total and grand_total are never recomputed from subtotal, tax, shipping,
        ''' discount or adjustment. After a caller edits any component, the totals still hold the
        ''' values last assigned.
        ''' </summary>
        Private base_grand_totalField As String
        
        Private adjustmentField As String
        
        Private subtotalField As String
        
        ''' <summary>
        ''' The discount is kept with whatever sign it arrived with, and nothing forces it positive
        ''' or negative. Check the sign before adding or subtracting it from a subtotal, or the
        ''' discount may be applied in the wrong direction.
        ''' </summary>
        Private discount_amountField As String
        
        Private base_subtotalField As String
        
        Private base_adjustmentField As String
        
        ''' <summary>
        ''' Exchange rates are text like the amounts, and there is no default. A missing rate stays
        ''' Nothing and is not treated as 1, so conversions between base, global, order and store
        ''' currencies must check it before multiplying or dividing.
        ''' </summary>
        Private base_to_global_rateField As String
        
        ''' <summary>
        ''' A rate of "0" parses without error, but dividing a Decimal by zero throws
        ''' DivideByZeroException. Test for zero as well as for Nothing before using a rate as a
        ''' divisor.
        ''' </summary>
        Private store_to_base_rateField As String
        
        ''' <summary>
        ''' Shipping amounts come in base and unprefixed forms, each with tax and incl_tax variants.
        ''' All of them are separate fields, and none is computed from another.
        ''' </summary>
        Private base_shipping_amountField As String
        
        Private adjustment_negativeField As String
        
        ''' <summary>
        ''' subtotal_incl_tax is held apart from subtotal and tax_amount. Nothing checks that
        ''' subtotal plus tax equals it, so a caller that needs the sum must add the parsed parts
        ''' itself.
        ''' </summary>
        Private subtotal_incl_taxField As String
        
        Private shipping_amountField As String
        
        Private base_subtotal_incl_taxField As String
        
        Private base_adjustment_negativeField As String
        
        Private grand_totalField As String
        
        Private base_discount_amountField As String
        
        ''' <summary>
        ''' base_to_order_rate and store_to_order_rate are independent texts, and the class does not
        ''' keep them consistent with base_to_global_rate or store_to_base_rate. Multiplying 10.00
        ''' by 1.5 as Decimal gives 15.000, since the result keeps the combined scale, so round
        ''' afterwards where a fixed number of places is needed.
        ''' </summary>
        Private base_to_order_rateField As String
        
        Private store_to_order_rateField As String
        
        Private base_shipping_tax_amountField As String
        
        Private adjustment_positiveField As String
        
        ''' <summary>
        ''' store_id follows the same rule as the other ids. It is ordinal text, so compare it as a
        ''' string only when both sides come from the same source format.
        ''' </summary>
        Private store_idField As String
        
        ''' <summary>
        ''' The hidden_tax fields are stored separately from tax_amount and are not added into it
        ''' here. Any total that needs them must sum the parsed values explicitly.
        ''' </summary>
        Private hidden_tax_amountField As String
        
        Private base_hidden_tax_amountField As String
        
        Private shipping_hidden_tax_amountField As String
        
        ''' <summary>
        ''' Only the public property name becomes the SOAP element, because XmlSerializer reads and
        ''' writes through public members and ignores private fields. This private field can be
        ''' renamed without affecting the wire format.
        ''' </summary>
        Private base_shipping_hidden_tax_amntField As String
        
        Private shipping_incl_taxField As String
        
        Private base_shipping_incl_taxField As String
        
        ''' <summary>
        ''' The customer balance amounts are text with no sign or range check. A parsed zero and an
        ''' absent element are different states, because the absent one stays Nothing.
        ''' </summary>
        Private base_customer_balance_amountField As String
        
        Private customer_balance_amountField As String
        
        Private bs_customer_bal_total_refundedField As String
        
        Private customer_bal_total_refundedField As String
        
        ''' <summary>
        ''' The gift card amounts follow the same base and unprefixed pairing as the other amounts.
        ''' Both are stored independently and neither is derived from the other.
        ''' </summary>
        Private base_gift_cards_amountField As String
        
        Private gift_cards_amountField As String
        
        ''' <summary>
        ''' The gw_ group repeats the base and unprefixed pattern for price and tax, across the
        ''' plain, items and card variants. Each value is its own string field with no arithmetic
        ''' between them.
        ''' </summary>
        Private gw_base_priceField As String
        
        Private gw_priceField As String
        
        Private gw_items_base_priceField As String
        
        Private gw_items_priceField As String
        
        Private gw_card_base_priceField As String
        
        Private gw_card_priceField As String
        
        Private gw_base_tax_amountField As String
        
        Private gw_tax_amountField As String
        
        Private gw_items_base_tax_amountField As String
        
        Private gw_items_tax_amountField As String
        
        Private gw_card_base_tax_amountField As String
        
        Private gw_card_tax_amountField As String
        
        ''' <summary>
        ''' The reward currency amounts are text like the other amounts. They need the same
        ''' invariant-culture parsing and the same check for Nothing.
        ''' </summary>
        Private base_reward_currency_amountField As String
        
        Private reward_currency_amountField As String
        
        ''' <summary>
        ''' If reward_points_balance is read as a whole number, Integer.TryParse rejects text with a
        ''' decimal point such as "12.0". Pick the parse method to match the values actually
        ''' received.
        ''' </summary>
        Private reward_points_balanceField As String
        
        Private reward_points_balance_refundField As String
        
        ''' <summary>
        ''' creditmemo_id is the text identity of the record, but the class does not override Equals
        ''' or GetHashCode. Two instances carrying the same id are still unequal objects, so
        ''' deduplicate by comparing creditmemo_id rather than the instances.
        ''' </summary>
        Private creditmemo_idField As String
        
        ''' <summary>
        ''' items and comments hold nested SOAP types. A response without a list leaves the array
        ''' Nothing, so check it before iterating or reading Length.
        ''' </summary>
        Private itemsField() As salesOrderCreditmemoItemEntity
        
        ''' <summary>
        ''' The element type is salesOrderCreditmemoCommentEntity, not the
        ''' salesOrderInvoiceCommentEntity declared later in this namespace. Instances of the
        ''' invoice comment class cannot be placed in this array.
        ''' </summary>
        Private commentsField() As salesOrderCreditmemoCommentEntity
        
        ''' <summary>
        ''' No XmlElement attribute renames anything, so each property name is also its SOAP element
        ''' name. Renaming a property loses that element without an error, because XmlSerializer
        ''' skips unknown elements and the value simply stays Nothing. Each setter stores the value
        ''' first and then raises PropertyChanged. This happens on every assignment, including one
        ''' that repeats the current value, so a handler fires once per field while a response is
        ''' read.
        ''' </summary>
        Public Property updated_at() As String
            Get
                ' Getters return the field as is and never replace Nothing with an empty string.
                ' Chaining .Trim or .Length onto a missing value throws NullReferenceException.
                Return Me.updated_atField
            End Get
            Set
                ' Because the value is stored before the event is raised, a handler that reads
                ' updated_at back sees the new value. Raising first would hand handlers the old
                ' one.
                Me.updated_atField = value
                ' The string passed must match the property name exactly. A binding listens for
                ' that name, so a mistyped or stale string leaves the bound control showing the
                ' old value.
                Me.RaisePropertyChanged("updated_at")
            End Set
        End Property
        
        Public Property created_at() As String
            Get
                Return Me.created_atField
            End Get
            Set
                ' Setters accept any string, including Nothing, with no validation or conversion.
                ' Assigning Nothing clears the value just as an absent element would.
                Me.created_atField = value
                Me.RaisePropertyChanged("created_at")
            End Set
        End Property
        
        Public Property increment_id() As String
            Get
                Return Me.increment_idField
            End Get
            Set
                Me.increment_idField = value
                Me.RaisePropertyChanged("increment_id")
            End Set
        End Property
        
        Public Property transaction_id() As String
            Get
                Return Me.transaction_idField
            End Get
            Set
                Me.transaction_idField = value
                Me.RaisePropertyChanged("transaction_id")
            End Set
        End Property
        
        Public Property global_currency_code() As String
            Get
                Return Me.global_currency_codeField
            End Get
            Set
                Me.global_currency_codeField = value
                Me.RaisePropertyChanged("global_currency_code")
            End Set
        End Property
        
        Public Property base_currency_code() As String
            Get
                Return Me.base_currency_codeField
            End Get
            Set
                Me.base_currency_codeField = value
                Me.RaisePropertyChanged("base_currency_code")
            End Set
        End Property
        
        Public Property order_currency_code() As String
            Get
                Return Me.order_currency_codeField
            End Get
            Set
                Me.order_currency_codeField = value
                Me.RaisePropertyChanged("order_currency_code")
            End Set
        End Property
        
        Public Property store_currency_code() As String
            Get
                Return Me.store_currency_codeField
            End Get
            Set
                Me.store_currency_codeField = value
                Me.RaisePropertyChanged("store_currency_code")
            End Set
        End Property
        
        Public Property cybersource_token() As String
            Get
                Return Me.cybersource_tokenField
            End Get
            Set
                Me.cybersource_tokenField = value
                Me.RaisePropertyChanged("cybersource_token")
            End Set
        End Property
        
        Public Property invoice_id() As String
            Get
                Return Me.invoice_idField
            End Get
            Set
                Me.invoice_idField = value
                Me.RaisePropertyChanged("invoice_id")
            End Set
        End Property
        
        Public Property billing_address_id() As String
            Get
                Return Me.billing_address_idField
            End Get
            Set
                Me.billing_address_idField = value
                Me.RaisePropertyChanged("billing_address_id")
            End Set
        End Property
        
        Public Property shipping_address_id() As String
            Get
                Return Me.shipping_address_idField
            End Get
            Set
                Me.shipping_address_idField = value
                Me.RaisePropertyChanged("shipping_address_id")
            End Set
        End Property
        
        Public Property state() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
                Me.RaisePropertyChanged("state")
            End Set
        End Property
        
        Public Property creditmemo_status() As String
            Get
                Return Me.creditmemo_statusField
            End Get
            Set
                Me.creditmemo_statusField = value
                Me.RaisePropertyChanged("creditmemo_status")
            End Set
        End Property
        
        Public Property email_sent() As String
            Get
                Return Me.email_sentField
            End Get
            Set
                Me.email_sentField = value
                Me.RaisePropertyChanged("email_sent")
            End Set
        End Property
        
        Public Property order_id() As String
            Get
                Return Me.order_idField
            End Get
            Set
                Me.order_idField = value
                Me.RaisePropertyChanged("order_id")
            End Set
        End Property
        
        Public Property tax_amount() As String
            Get
                Return Me.tax_amountField
            End Get
            Set
                ' An amount written back is stored exactly as given. Format it with the invariant
                ' culture, for example 12.5D.ToString("0.00", CultureInfo.InvariantCulture) giving
                ' "12.50", so that no culture-specific decimal separator ends up in the text.
                Me.tax_amountField = value
                Me.RaisePropertyChanged("tax_amount")
            End Set
        End Property
        
        Public Property shipping_tax_amount() As String
            Get
                Return Me.shipping_tax_amountField
            End Get
            Set
                Me.shipping_tax_amountField = value
                Me.RaisePropertyChanged("shipping_tax_amount")
            End Set
        End Property
        
        Public Property base_tax_amount() As String
            Get
                Return Me.base_tax_amountField
            End Get
            Set
                Me.base_tax_amountField = value
                Me.RaisePropertyChanged("base_tax_amount")
            End Set
        End Property
        
        Public Property base_adjustment_positive() As String
            Get
                Return Me.base_adjustment_positiveField
            End Get
            Set
                Me.base_adjustment_positiveField = value
                Me.RaisePropertyChanged("base_adjustment_positive")
            End Set
        End Property
        
        Public Property base_grand_total() As String
            Get
                Return Me.base_grand_totalField
            End Get
            Set
                Me.base_grand_totalField = value
                Me.RaisePropertyChanged("base_grand_total")
            End Set
        End Property
        
        Public Property adjustment() As String
            Get
                Return Me.adjustmentField
            End Get
            Set
                Me.adjustmentField = value
                Me.RaisePropertyChanged("adjustment")
            End Set
        End Property
        
        Public Property subtotal() As String
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
                Me.RaisePropertyChanged("subtotal")
            End Set
        End Property
        
        Public Property discount_amount() As String
            Get
                Return Me.discount_amountField
            End Get
            Set
                Me.discount_amountField = value
                Me.RaisePropertyChanged("discount_amount")
            End Set
        End Property
        
        Public Property base_subtotal() As String
            Get
                Return Me.base_subtotalField
            End Get
            Set
                Me.base_subtotalField = value
                Me.RaisePropertyChanged("base_subtotal")
            End Set
        End Property
        
        Public Property base_adjustment() As String
            Get
                Return Me.base_adjustmentField
            End Get
            Set
                Me.base_adjustmentField = value
                Me.RaisePropertyChanged("base_adjustment")
            End Set
        End Property
        
        Public Property base_to_global_rate() As String
            Get
                Return Me.base_to_global_rateField
            End Get
            Set
                ' Assigning a rate raises PropertyChanged only for that rate. Nothing recalculates
                ' or re-announces any amount that depends on it.
                Me.base_to_global_rateField = value
                Me.RaisePropertyChanged("base_to_global_rate")
            End Set
        End Property
        
        Public Property store_to_base_rate() As String
            Get
                Return Me.store_to_base_rateField
            End Get
            Set
                Me.store_to_base_rateField = value
                Me.RaisePropertyChanged("store_to_base_rate")
            End Set
        End Property
        
        Public Property base_shipping_amount() As String
            Get
                Return Me.base_shipping_amountField
            End Get
            Set
                Me.base_shipping_amountField = value
                Me.RaisePropertyChanged("base_shipping_amount")
            End Set
        End Property
        
        Public Property adjustment_negative() As String
            Get
                Return Me.adjustment_negativeField
            End Get
            Set
                Me.adjustment_negativeField = value
                Me.RaisePropertyChanged("adjustment_negative")
            End Set
        End Property
        
        Public Property subtotal_incl_tax() As String
            Get
                Return Me.subtotal_incl_taxField
            End Get
            Set
                Me.subtotal_incl_taxField = value
                Me.RaisePropertyChanged("subtotal_incl_tax")
            End Set
        End Property
        
        Public Property shipping_amount() As String
            Get
                Return Me.shipping_amountField
            End Get
            Set
                Me.shipping_amountField = value
                Me.RaisePropertyChanged("shipping_amount")
            End Set
        End Property
        
        Public Property base_subtotal_incl_tax() As String
            Get
                Return Me.base_subtotal_incl_taxField
            End Get
            Set
                Me.base_subtotal_incl_taxField = value
                Me.RaisePropertyChanged("base_subtotal_incl_tax")
            End Set
        End Property
        
        Public Property base_adjustment_negative() As String
            Get
                Return Me.base_adjustment_negativeField
            End Get
            Set
                Me.base_adjustment_negativeField = value
                Me.RaisePropertyChanged("base_adjustment_negative")
            End Set
        End Property
        
        Public Property grand_total() As String
            Get
                Return Me.grand_totalField
            End Get
            Set
                Me.grand_totalField = value
                Me.RaisePropertyChanged("grand_total")
            End Set
        End Property
        
        Public Property base_discount_amount() As String
            Get
                Return Me.base_discount_amountField
            End Get
            Set
                Me.base_discount_amountField = value
                Me.RaisePropertyChanged("base_discount_amount")
            End Set
        End Property
        
        Public Property base_to_order_rate() As String
            Get
                Return Me.base_to_order_rateField
            End Get
            Set
                Me.base_to_order_rateField = value
                Me.RaisePropertyChanged("base_to_order_rate")
            End Set
        End Property
        
        Public Property store_to_order_rate() As String
            Get
                Return Me.store_to_order_rateField
            End Get
            Set
                Me.store_to_order_rateField = value
                Me.RaisePropertyChanged("store_to_order_rate")
            End Set
        End Property
        
        Public Property base_shipping_tax_amount() As String
            Get
                Return Me.base_shipping_tax_amountField
            End Get
            Set
                Me.base_shipping_tax_amountField = value
                Me.RaisePropertyChanged("base_shipping_tax_amount")
            End Set
        End Property
        
        Public Property adjustment_positive() As String
            Get
                Return Me.adjustment_positiveField
            End Get
            Set
                Me.adjustment_positiveField = value
                Me.RaisePropertyChanged("adjustment_positive")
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
        
        Public Property hidden_tax_amount() As String
            Get
                Return Me.hidden_tax_amountField
            End Get
            Set
                Me.hidden_tax_amountField = value
                Me.RaisePropertyChanged("hidden_tax_amount")
            End Set
        End Property
        
        Public Property base_hidden_tax_amount() As String
            Get
                Return Me.base_hidden_tax_amountField
            End Get
            Set
                Me.base_hidden_tax_amountField = value
                Me.RaisePropertyChanged("base_hidden_tax_amount")
            End Set
        End Property
        
        Public Property shipping_hidden_tax_amount() As String
            Get
                Return Me.shipping_hidden_tax_amountField
            End Get
            Set
                Me.shipping_hidden_tax_amountField = value
                Me.RaisePropertyChanged("shipping_hidden_tax_amount")
            End Set
        End Property
        
        ''' <summary>
        ''' The abbreviated name is the element name the service uses, so it has to stay as written.
        ''' </summary>
        Public Property base_shipping_hidden_tax_amnt() As String
            Get
                Return Me.base_shipping_hidden_tax_amntField
            End Get
            Set
                ' The string passed to RaisePropertyChanged repeats the abbreviated property name
                ' exactly, so a binding to base_shipping_hidden_tax_amnt is refreshed.
                Me.base_shipping_hidden_tax_amntField = value
                Me.RaisePropertyChanged("base_shipping_hidden_tax_amnt")
            End Set
        End Property
        
        Public Property shipping_incl_tax() As String
            Get
                Return Me.shipping_incl_taxField
            End Get
            Set
                Me.shipping_incl_taxField = value
                Me.RaisePropertyChanged("shipping_incl_tax")
            End Set
        End Property
        
        Public Property base_shipping_incl_tax() As String
            Get
                Return Me.base_shipping_incl_taxField
            End Get
            Set
                Me.base_shipping_incl_taxField = value
                Me.RaisePropertyChanged("base_shipping_incl_tax")
            End Set
        End Property
        
        Public Property base_customer_balance_amount() As String
            Get
                Return Me.base_customer_balance_amountField
            End Get
            Set
                Me.base_customer_balance_amountField = value
                Me.RaisePropertyChanged("base_customer_balance_amount")
            End Set
        End Property
        
        Public Property customer_balance_amount() As String
            Get
                Return Me.customer_balance_amountField
            End Get
            Set
                Me.customer_balance_amountField = value
                Me.RaisePropertyChanged("customer_balance_amount")
            End Set
        End Property
        
        ''' <summary>
        ''' The abbreviated name is the element name the service uses, so it has to stay as written.
        ''' </summary>
        Public Property bs_customer_bal_total_refunded() As String
            Get
                Return Me.bs_customer_bal_total_refundedField
            End Get
            Set
                Me.bs_customer_bal_total_refundedField = value
                Me.RaisePropertyChanged("bs_customer_bal_total_refunded")
            End Set
        End Property
        
        Public Property customer_bal_total_refunded() As String
            Get
                Return Me.customer_bal_total_refundedField
            End Get
            Set
                Me.customer_bal_total_refundedField = value
                Me.RaisePropertyChanged("customer_bal_total_refunded")
            End Set
        End Property
        
        Public Property base_gift_cards_amount() As String
            Get
                Return Me.base_gift_cards_amountField
            End Get
            Set
                Me.base_gift_cards_amountField = value
                Me.RaisePropertyChanged("base_gift_cards_amount")
            End Set
        End Property
        
        Public Property gift_cards_amount() As String
            Get
                Return Me.gift_cards_amountField
            End Get
            Set
                Me.gift_cards_amountField = value
                Me.RaisePropertyChanged("gift_cards_amount")
            End Set
        End Property
        
        Public Property gw_base_price() As String
            Get
                Return Me.gw_base_priceField
            End Get
            Set
                Me.gw_base_priceField = value
                Me.RaisePropertyChanged("gw_base_price")
            End Set
        End Property
        
        Public Property gw_price() As String
            Get
                Return Me.gw_priceField
            End Get
            Set
                Me.gw_priceField = value
                Me.RaisePropertyChanged("gw_price")
            End Set
        End Property
        
        Public Property gw_items_base_price() As String
            Get
                Return Me.gw_items_base_priceField
            End Get
            Set
                Me.gw_items_base_priceField = value
                Me.RaisePropertyChanged("gw_items_base_price")
            End Set
        End Property
        
        Public Property gw_items_price() As String
            Get
                Return Me.gw_items_priceField
            End Get
            Set
                Me.gw_items_priceField = value
                Me.RaisePropertyChanged("gw_items_price")
            End Set
        End Property
        
        Public Property gw_card_base_price() As String
            Get
                Return Me.gw_card_base_priceField
            End Get
            Set
                Me.gw_card_base_priceField = value
                Me.RaisePropertyChanged("gw_card_base_price")
            End Set
        End Property
        
        Public Property gw_card_price() As String
            Get
                Return Me.gw_card_priceField
            End Get
            Set
                Me.gw_card_priceField = value
                Me.RaisePropertyChanged("gw_card_price")
            End Set
        End Property
        
        Public Property gw_base_tax_amount() As String
            Get
                Return Me.gw_base_tax_amountField
            End Get
            Set
                Me.gw_base_tax_amountField = value
                Me.RaisePropertyChanged("gw_base_tax_amount")
            End Set
        End Property
        
        Public Property gw_tax_amount() As String
            Get
                Return Me.gw_tax_amountField
            End Get
            Set
                Me.gw_tax_amountField = value
                Me.RaisePropertyChanged("gw_tax_amount")
            End Set
        End Property
        
        Public Property gw_items_base_tax_amount() As String
            Get
                Return Me.gw_items_base_tax_amountField
            End Get
            Set
                Me.gw_items_base_tax_amountField = value
                Me.RaisePropertyChanged("gw_items_base_tax_amount")
            End Set
        End Property
        
        Public Property gw_items_tax_amount() As String
            Get
                Return Me.gw_items_tax_amountField
            End Get
            Set
                Me.gw_items_tax_amountField = value
                Me.RaisePropertyChanged("gw_items_tax_amount")
            End Set
        End Property
        
        Public Property gw_card_base_tax_amount() As String
            Get
                Return Me.gw_card_base_tax_amountField
            End Get
            Set
                Me.gw_card_base_tax_amountField = value
                Me.RaisePropertyChanged("gw_card_base_tax_amount")
            End Set
        End Property
        
        Public Property gw_card_tax_amount() As String
            Get
                Return Me.gw_card_tax_amountField
            End Get
            Set
                Me.gw_card_tax_amountField = value
                Me.RaisePropertyChanged("gw_card_tax_amount")
            End Set
        End Property
        
        Public Property base_reward_currency_amount() As String
            Get
                Return Me.base_reward_currency_amountField
            End Get
            Set
                Me.base_reward_currency_amountField = value
                Me.RaisePropertyChanged("base_reward_currency_amount")
            End Set
        End Property
        
        Public Property reward_currency_amount() As String
            Get
                Return Me.reward_currency_amountField
            End Get
            Set
                Me.reward_currency_amountField = value
                Me.RaisePropertyChanged("reward_currency_amount")
            End Set
        End Property
        
        Public Property reward_points_balance() As String
            Get
                Return Me.reward_points_balanceField
            End Get
            Set
                Me.reward_points_balanceField = value
                Me.RaisePropertyChanged("reward_points_balance")
            End Set
        End Property
        
        Public Property reward_points_balance_refund() As String
            Get
                Return Me.reward_points_balance_refundField
            End Get
            Set
                Me.reward_points_balance_refundField = value
                Me.RaisePropertyChanged("reward_points_balance_refund")
            End Set
        End Property
        
        Public Property creditmemo_id() As String
            Get
                Return Me.creditmemo_idField
            End Get
            Set
                Me.creditmemo_idField = value
                Me.RaisePropertyChanged("creditmemo_id")
            End Set
        End Property
        
        ''' <summary>
        ''' Only assigning a new array raises an event for items. Replacing one element or editing
        ''' an item in place does not notify anyone.
        ''' </summary>
        Public Property items() As salesOrderCreditmemoItemEntity()
            Get
                ' The getter hands back the stored array itself, so callers that change its
                ' contents change this entity's items.
                Return Me.itemsField
            End Get
            Set
                ' Assigning the same array again still raises the event, and so does assigning
                ' Nothing. Handlers must cope with a Nothing array after a change notification.
                Me.itemsField = value
                Me.RaisePropertyChanged("items")
            End Set
        End Property
        
        Public Property comments() As salesOrderCreditmemoCommentEntity()
            Get
                ' The getter returns the stored array itself, so in-place edits to comments raise
                ' no event.
                Return Me.commentsField
            End Get
            Set
                ' Comments behave like items. Only replacing the whole array notifies, and a
                ' Nothing array is stored and announced like any other value.
                Me.commentsField = value
                Me.RaisePropertyChanged("comments")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously on the thread that assigns the property. Values produced on a
        ''' worker thread should therefore be assigned to instances bound to Windows Forms controls
        ''' on the UI thread.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is Protected so derived types can announce their own properties through the same
        ''' event. With no subscribers RaiseEvent does nothing, so instances work without any
        ''' binding.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent calls each handler in turn on the current thread. If a handler throws,
            ' the exception propagates out of the setter after the field has already changed, so
            ' the new value stays even though the assignment appears to fail.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Invoice comment mapped to the urn:Magento SOAP type. It has the same text-only fields and
    ''' per-assignment notifications as the credit memo. Its PropertyChanged event is separate, so a
    ''' handler attached to a credit memo sees nothing from these.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class salesOrderInvoiceCommentEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' increment_id here is independent of the credit memo's increment_id. The two classes
        ''' share field names, but no code links an instance of one to an instance of the other.
        ''' </summary>
        Private increment_idField As String
        
        ''' <summary>
        ''' parent_id is text like the rest, and nothing here checks that it refers to an existing
        ''' record.
        ''' </summary>
        Private parent_idField As String
        
        ''' <summary>
        ''' The timestamps are unparsed text, exactly as in the credit memo, and need the same
        ''' explicit parsing before any comparison.
        ''' </summary>
        Private created_atField As String
        
        Private updated_atField As String
        
        ''' <summary>
        ''' is_active is a flag held as text, not Boolean, so tests on it compare strings. Nothing
        ''' means the element was absent.
        ''' </summary>
        Private is_activeField As String
        
        Private commentField As String
        
        ''' <summary>
        ''' is_customer_notified is text as well. A caller must decide how to read Nothing or an
        ''' empty value before treating it as true or false.
        ''' </summary>
        Private is_customer_notifiedField As String
        
        ''' <summary>
        ''' comment_id is text, and this class does not override Equals either. Duplicate comments
        ''' must be matched by comparing comment_id values rather than the objects.
        ''' </summary>
        Private comment_idField As String
        
        Public Property increment_id() As String
            Get
                Return Me.increment_idField
            End Get
            Set
                ' Each setter stores the value and then raises PropertyChanged with its own name,
                ' so a handler sees the new value when it reads the property back.
                Me.increment_idField = value
                Me.RaisePropertyChanged("increment_id")
            End Set
        End Property
        
        Public Property parent_id() As String
            Get
                Return Me.parent_idField
            End Get
            Set
                Me.parent_idField = value
                Me.RaisePropertyChanged("parent_id")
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
        
        Public Property is_active() As String
            Get
                Return Me.is_activeField
            End Get
            Set
                ' is_active is stored verbatim. Boolean.Parse throws on "1" or "0", so choose a
                ' conversion that fits the flag values received.
                Me.is_activeField = value
                Me.RaisePropertyChanged("is_active")
            End Set
        End Property
        
        ''' <summary>
        ''' The comment is stored exactly as given, with no trimming, length limit or check for
        ''' empty text.
        ''' </summary>
        Public Property comment() As String
            Get
                ' An absent comment element leaves this Nothing, which is different from an empty
                ' comment. Use String.IsNullOrEmpty if both should count as no text.
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
                Me.RaisePropertyChanged("comment")
            End Set
        End Property
        
        Public Property is_customer_notified() As String
            Get
                Return Me.is_customer_notifiedField
            End Get
            Set
                ' No Boolean conversion happens in either direction. Writing True into this
                ' property from Visual Basic converts it to the string "True", which may not match
                ' the form the service sends.
                Me.is_customer_notifiedField = value
                Me.RaisePropertyChanged("is_customer_notified")
            End Set
        End Property
        
        Public Property comment_id() As String
            Get
                Return Me.comment_idField
            End Get
            Set
                Me.comment_idField = value
                Me.RaisePropertyChanged("comment_id")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers attach to one instance only. A handler on one invoice comment hears nothing
        ''' from any other comment or from the credit memo that holds its list.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same contract as the credit memo's version: a no-op without subscribers, and each call
        ''' runs handlers synchronously on the assigning thread.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is Me, so a single handler shared by many instances can tell which object
            ' changed. The property name in the arguments tells it which value to re-read.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
