' Holds shopping-cart payment, shipping, customer, address and agreement records as property bags
' that XmlSerializer maps to and from SOAP-encoded messages in the namespace named by each
' SoapType attribute. All six classes share one shape: each public property reads and writes a
' private backing field, and each setter stores the new value before raising PropertyChanged with
' that property's own name. Integer and Double members are paired with a Boolean ...Specified
' property. The serializer checks that flag before writing the number and sets it when the number
' is read, which is how an absent number is told apart from zero. The only link between classes is
' the payment response's associativeEntity array, so no call order is needed beyond setting a
' number's flag when it must be sent.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MagentoSyncService
    
    ''' <summary>
    ''' Puts the class under the shared SOAP namespace for encoded serialization and allows runtime
    ''' serialization. It also lets the debugger step over its accessors, and makes designers open
    ''' the file as code rather than as a visual surface. The same attribute set precedes every
    ''' class in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class shoppingCartPaymentMethodResponseEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store only; the serializer reads and writes the public properties, so their
        ''' setters and change notifications run during deserialization too.
        ''' </summary>
        Private codeField As String
        
        Private titleField As String
        
        ''' <summary>
        ''' Holds the array reference exactly as assigned. Replacing or editing items inside the
        ''' existing array raises no PropertyChanged; only assigning a new array through cc_types
        ''' does.
        ''' </summary>
        Private cc_typesField() As associativeEntity
        
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads code
                ' inside PropertyChanged already sees the new value. Swapping these two lines
                ' would hand listeners the old value.
                Me.codeField = value
                ' Raised on every assignment, even one that repeats the current value, because the
                ' setter makes no equality check.
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
                Me.RaisePropertyChanged("title")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing and a zero-length array pass through the setter unchanged, so callers must
        ''' handle both when reading cc_types.
        ''' </summary>
        Public Property cc_types() As associativeEntity()
            Get
                Return Me.cc_typesField
            End Get
            Set
                Me.cc_typesField = value
                Me.RaisePropertyChanged("cc_types")
            End Set
        End Property
        
        ''' <summary>
        ''' The single member that INotifyPropertyChanged requires. RaiseEvent does nothing while no
        ''' handler is attached, so setters work whether or not anyone subscribes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class or a subclass raises the event. Callers pass the exact
        ''' property name as a string because binding code matches it against property names; a
        ''' misspelt name compiles but notifies nothing useful.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A fresh PropertyChangedEventArgs is built per call, and Me is passed as sender so
            ' one handler can tell apart several instances it listens to.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Payment details sent with a cart. Every member is a String, so none needs a Specified flag,
    ''' and any member left unset stays Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class shoppingCartPaymentMethodEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All eight backing fields start as Nothing until their property is assigned.
        ''' </summary>
        Private po_numberField As String
        
        Private methodField As String
        
        Private cc_cidField As String
        
        Private cc_ownerField As String
        
        ''' <summary>
        ''' Kept as text, so digits, spaces and leading zeros survive exactly as given. The setter
        ''' applies no format or length check.
        ''' </summary>
        Private cc_numberField As String
        
        Private cc_typeField As String
        
        ''' <summary>
        ''' Expiry year and month are strings rather than numbers, so a month such as "07" keeps its
        ''' leading zero, and no range is enforced here.
        ''' </summary>
        Private cc_exp_yearField As String
        
        Private cc_exp_monthField As String
        
        Public Property po_number() As String
            Get
                Return Me.po_numberField
            End Get
            Set
                Me.po_numberField = value
                Me.RaisePropertyChanged("po_number")
            End Set
        End Property
        
        ''' <summary>
        ''' method is a free string with no list of allowed values in this class; whatever is
        ''' assigned is what gets serialized.
        ''' </summary>
        Public Property method() As String
            Get
                Return Me.methodField
            End Get
            Set
                Me.methodField = value
                Me.RaisePropertyChanged("method")
            End Set
        End Property
        
        Public Property cc_cid() As String
            Get
                Return Me.cc_cidField
            End Get
            Set
                ' Accepts any string, including Nothing or empty, without validation, then
                ' notifies like every other setter.
                Me.cc_cidField = value
                Me.RaisePropertyChanged("cc_cid")
            End Set
        End Property
        
        Public Property cc_owner() As String
            Get
                Return Me.cc_ownerField
            End Get
            Set
                Me.cc_ownerField = value
                Me.RaisePropertyChanged("cc_owner")
            End Set
        End Property
        
        Public Property cc_number() As String
            Get
                Return Me.cc_numberField
            End Get
            Set
                ' Stored exactly as passed; nothing here masks or trims the value before it is
                ' notified or serialized.
                Me.cc_numberField = value
                Me.RaisePropertyChanged("cc_number")
            End Set
        End Property
        
        Public Property cc_type() As String
            Get
                Return Me.cc_typeField
            End Get
            Set
                Me.cc_typeField = value
                Me.RaisePropertyChanged("cc_type")
            End Set
        End Property
        
        Public Property cc_exp_year() As String
            Get
                Return Me.cc_exp_yearField
            End Get
            Set
                Me.cc_exp_yearField = value
                Me.RaisePropertyChanged("cc_exp_year")
            End Set
        End Property
        
        Public Property cc_exp_month() As String
            Get
                Return Me.cc_exp_monthField
            End Get
            Set
                Me.cc_exp_monthField = value
                ' Each expiry part raises its own notification, so setting both month and year
                ' fires two separate PropertyChanged events in call order.
                Me.RaisePropertyChanged("cc_exp_month")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same helper pattern as the other classes; each class declares its own copy, since
            ' they share no base type beyond Object.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A shipping option with descriptive strings and a numeric price. The price is the only member
    ''' here with a Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class shoppingCartShippingMethodEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codeField As String
        
        Private carrierField As String
        
        Private carrier_titleField As String
        
        Private methodField As String
        
        Private method_titleField As String
        
        Private method_descriptionField As String
        
        ''' <summary>
        ''' A Double defaults to 0, so this field alone cannot show whether a price was received or
        ''' was genuinely zero.
        ''' </summary>
        Private priceField As Double
        
        ''' <summary>
        ''' Defaults to False. It is the only record of whether priceField carries a real value, for
        ''' both sending and receiving.
        ''' </summary>
        Private priceFieldSpecified As Boolean
        
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        Public Property carrier() As String
            Get
                Return Me.carrierField
            End Get
            Set
                Me.carrierField = value
                Me.RaisePropertyChanged("carrier")
            End Set
        End Property
        
        Public Property carrier_title() As String
            Get
                Return Me.carrier_titleField
            End Get
            Set
                Me.carrier_titleField = value
                Me.RaisePropertyChanged("carrier_title")
            End Set
        End Property
        
        Public Property method() As String
            Get
                Return Me.methodField
            End Get
            Set
                Me.methodField = value
                Me.RaisePropertyChanged("method")
            End Set
        End Property
        
        Public Property method_title() As String
            Get
                Return Me.method_titleField
            End Get
            Set
                Me.method_titleField = value
                Me.RaisePropertyChanged("method_title")
            End Set
        End Property
        
        Public Property method_description() As String
            Get
                Return Me.method_descriptionField
            End Get
            Set
                Me.method_descriptionField = value
                Me.RaisePropertyChanged("method_description")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting price alone does not mark it for output. For example, with price = 4.5 and
        ''' priceSpecified left False, the serializer omits price from the message; priceSpecified
        ''' must also be set to True.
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
        ''' SoapIgnore keeps the flag itself out of the message. The serializer only consults it to
        ''' decide whether price is written, and sets it True when a price element is read.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property priceSpecified() As Boolean
            Get
                Return Me.priceFieldSpecified
            End Get
            Set
                Me.priceFieldSpecified = value
                ' The flag raises its own notification, separate from price, so a listener
                ' tracking whether a price is present must watch priceSpecified rather than price.
                Me.RaisePropertyChanged("priceSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises with whatever name it is given; the setters above pass literal names that match
        ''' their property names one for one.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A cart address. Most members are strings; the two default-address markers are Integers, each
    ''' with its own Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class shoppingCartCustomerAddressEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The setter places no limit on mode; any string is stored and sent as is.
        ''' </summary>
        Private modeField As String
        
        Private address_idField As String
        
        Private firstnameField As String
        
        Private lastnameField As String
        
        Private companyField As String
        
        ''' <summary>
        ''' A single string; nothing here splits or joins multiple street lines.
        ''' </summary>
        Private streetField As String
        
        Private cityField As String
        
        ''' <summary>
        ''' region and region_id are independent strings. Setting one does not clear or derive the
        ''' other, so both may be sent together.
        ''' </summary>
        Private regionField As String
        
        Private region_idField As String
        
        Private postcodeField As String
        
        Private country_idField As String
        
        Private telephoneField As String
        
        Private faxField As String
        
        ''' <summary>
        ''' Integer rather than Boolean, so the serializer writes whatever number is assigned. Only
        ''' values actually set with the flag raised reach the message.
        ''' </summary>
        Private is_default_billingField As Integer
        
        ''' <summary>
        ''' Without this flag set to True, is_default_billing is not written, even if it holds a
        ''' nonzero value.
        ''' </summary>
        Private is_default_billingFieldSpecified As Boolean
        
        Private is_default_shippingField As Integer
        
        Private is_default_shippingFieldSpecified As Boolean
        
        Public Property mode() As String
            Get
                Return Me.modeField
            End Get
            Set
                Me.modeField = value
                Me.RaisePropertyChanged("mode")
            End Set
        End Property
        
        Public Property address_id() As String
            Get
                Return Me.address_idField
            End Get
            Set
                Me.address_idField = value
                Me.RaisePropertyChanged("address_id")
            End Set
        End Property
        
        Public Property firstname() As String
            Get
                Return Me.firstnameField
            End Get
            Set
                Me.firstnameField = value
                Me.RaisePropertyChanged("firstname")
            End Set
        End Property
        
        Public Property lastname() As String
            Get
                Return Me.lastnameField
            End Get
            Set
                Me.lastnameField = value
                Me.RaisePropertyChanged("lastname")
            End Set
        End Property
        
        Public Property company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
                Me.RaisePropertyChanged("company")
            End Set
        End Property
        
        Public Property street() As String
            Get
                Return Me.streetField
            End Get
            Set
                Me.streetField = value
                Me.RaisePropertyChanged("street")
            End Set
        End Property
        
        Public Property city() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
                Me.RaisePropertyChanged("city")
            End Set
        End Property
        
        Public Property region() As String
            Get
                Return Me.regionField
            End Get
            Set
                Me.regionField = value
                Me.RaisePropertyChanged("region")
            End Set
        End Property
        
        Public Property region_id() As String
            Get
                Return Me.region_idField
            End Get
            Set
                Me.region_idField = value
                Me.RaisePropertyChanged("region_id")
            End Set
        End Property
        
        Public Property postcode() As String
            Get
                Return Me.postcodeField
            End Get
            Set
                Me.postcodeField = value
                Me.RaisePropertyChanged("postcode")
            End Set
        End Property
        
        Public Property country_id() As String
            Get
                Return Me.country_idField
            End Get
            Set
                Me.country_idField = value
                Me.RaisePropertyChanged("country_id")
            End Set
        End Property
        
        Public Property telephone() As String
            Get
                Return Me.telephoneField
            End Get
            Set
                Me.telephoneField = value
                Me.RaisePropertyChanged("telephone")
            End Set
        End Property
        
        Public Property fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
                Me.RaisePropertyChanged("fax")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, is_default_billing = 0 with is_default_billingSpecified = True sends an
        ''' explicit 0, while the same 0 with the flag False sends nothing at all.
        ''' </summary>
        Public Property is_default_billing() As Integer
            Get
                Return Me.is_default_billingField
            End Get
            Set
                Me.is_default_billingField = value
                Me.RaisePropertyChanged("is_default_billing")
            End Set
        End Property
        
        ''' <summary>
        ''' Hidden from the message by SoapIgnore. The serializer sets it True on read when
        ''' is_default_billing is present, so readers should check it before trusting a 0.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_default_billingSpecified() As Boolean
            Get
                Return Me.is_default_billingFieldSpecified
            End Get
            Set
                Me.is_default_billingFieldSpecified = value
                Me.RaisePropertyChanged("is_default_billingSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of is_default_billing. Each marker has its own flag, so one can be sent
        ''' while the other is omitted.
        ''' </summary>
        Public Property is_default_shipping() As Integer
            Get
                Return Me.is_default_shippingField
            End Get
            Set
                Me.is_default_shippingField = value
                Me.RaisePropertyChanged("is_default_shipping")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_default_shippingSpecified() As Boolean
            Get
                Return Me.is_default_shippingFieldSpecified
            End Get
            Set
                Me.is_default_shippingFieldSpecified = value
                ' As with every flag here, the notification name carries the Specified suffix,
                ' distinct from the value's own name.
                Me.RaisePropertyChanged("is_default_shippingSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A cart customer. It has four Integer identifiers, each paired with a Specified flag, plus
    ''' string details including password and confirmation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class shoppingCartCustomerEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private modeField As String
        
        ''' <summary>
        ''' Defaults to 0. Paired with customer_idFieldSpecified so an unset id is left out rather
        ''' than sent as 0.
        ''' </summary>
        Private customer_idField As Integer
        
        Private customer_idFieldSpecified As Boolean
        
        Private emailField As String
        
        Private firstnameField As String
        
        Private lastnameField As String
        
        ''' <summary>
        ''' password and confirmation are plain String fields that the setters store and notify like
        ''' any other member. The class compares neither with the other.
        ''' </summary>
        Private passwordField As String
        
        Private confirmationField As String
        
        ''' <summary>
        ''' website_id, store_id and group_id follow the same pattern as customer_id, each with its
        ''' own flag, so any subset of the four can be sent.
        ''' </summary>
        Private website_idField As Integer
        
        Private website_idFieldSpecified As Boolean
        
        Private store_idField As Integer
        
        Private store_idFieldSpecified As Boolean
        
        Private group_idField As Integer
        
        Private group_idFieldSpecified As Boolean
        
        Public Property mode() As String
            Get
                Return Me.modeField
            End Get
            Set
                Me.modeField = value
                Me.RaisePropertyChanged("mode")
            End Set
        End Property
        
        Public Property customer_id() As Integer
            Get
                Return Me.customer_idField
            End Get
            Set
                Me.customer_idField = value
                Me.RaisePropertyChanged("customer_id")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, setting customer_id = 12 alone leaves the flag False and the id is omitted.
        ''' Both customer_id = 12 and customer_idSpecified = True are needed for it to be written.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property customer_idSpecified() As Boolean
            Get
                Return Me.customer_idFieldSpecified
            End Get
            Set
                Me.customer_idFieldSpecified = value
                Me.RaisePropertyChanged("customer_idSpecified")
            End Set
        End Property
        
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property
        
        Public Property firstname() As String
            Get
                Return Me.firstnameField
            End Get
            Set
                Me.firstnameField = value
                Me.RaisePropertyChanged("firstname")
            End Set
        End Property
        
        Public Property lastname() As String
            Get
                Return Me.lastnameField
            End Get
            Set
                Me.lastnameField = value
                Me.RaisePropertyChanged("lastname")
            End Set
        End Property
        
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
                Me.RaisePropertyChanged("password")
            End Set
        End Property
        
        Public Property confirmation() As String
            Get
                Return Me.confirmationField
            End Get
            Set
                Me.confirmationField = value
                Me.RaisePropertyChanged("confirmation")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning website_id never changes website_idSpecified; the two are always set by
        ''' separate calls.
        ''' </summary>
        Public Property website_id() As Integer
            Get
                Return Me.website_idField
            End Get
            Set
                Me.website_idField = value
                Me.RaisePropertyChanged("website_id")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property website_idSpecified() As Boolean
            Get
                Return Me.website_idFieldSpecified
            End Get
            Set
                Me.website_idFieldSpecified = value
                Me.RaisePropertyChanged("website_idSpecified")
            End Set
        End Property
        
        Public Property store_id() As Integer
            Get
                Return Me.store_idField
            End Get
            Set
                Me.store_idField = value
                Me.RaisePropertyChanged("store_id")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other flags, it is hidden by SoapIgnore and set True by the serializer only
        ''' when store_id is present in the incoming message.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property store_idSpecified() As Boolean
            Get
                Return Me.store_idFieldSpecified
            End Get
            Set
                Me.store_idFieldSpecified = value
                Me.RaisePropertyChanged("store_idSpecified")
            End Set
        End Property
        
        Public Property group_id() As Integer
            Get
                Return Me.group_idField
            End Get
            Set
                Me.group_idField = value
                Me.RaisePropertyChanged("group_id")
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the four flags in this class; when reading a response, group_id should be
        ''' ignored while this is False.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property group_idSpecified() As Boolean
            Get
                Return Me.group_idFieldSpecified
            End Get
            Set
                Me.group_idFieldSpecified = value
                Me.RaisePropertyChanged("group_idSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A license or terms agreement attached to a cart. Its text is stored as strings, and two
    ''' Integer markers each carry a Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class shoppingCartLicenseEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' agreement_id is a String, unlike the Integer ids in the customer class, so it carries no
        ''' Specified flag and is absent only when Nothing.
        ''' </summary>
        Private agreement_idField As String
        
        Private nameField As String
        
        ''' <summary>
        ''' content is stored as one string with no length limit or escaping in this class; whether
        ''' it holds markup is signalled separately by is_html.
        ''' </summary>
        Private contentField As String
        
        ''' <summary>
        ''' Integer marker defaulting to 0, paired with is_activeFieldSpecified to tell a received 0
        ''' from a missing value.
        ''' </summary>
        Private is_activeField As Integer
        
        Private is_activeFieldSpecified As Boolean
        
        Private is_htmlField As Integer
        
        Private is_htmlFieldSpecified As Boolean
        
        Public Property agreement_id() As String
            Get
                Return Me.agreement_idField
            End Get
            Set
                Me.agreement_idField = value
                Me.RaisePropertyChanged("agreement_id")
            End Set
        End Property
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property
        
        Public Property content() As String
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
                Me.RaisePropertyChanged("content")
            End Set
        End Property
        
        ''' <summary>
        ''' The setter accepts any Integer; no range is enforced, and it is sent only while
        ''' is_activeSpecified is True.
        ''' </summary>
        Public Property is_active() As Integer
            Get
                Return Me.is_activeField
            End Get
            Set
                Me.is_activeField = value
                Me.RaisePropertyChanged("is_active")
            End Set
        End Property
        
        ''' <summary>
        ''' Set True by the serializer when is_active is read, and must be set True by callers for
        ''' is_active to be written.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_activeSpecified() As Boolean
            Get
                Return Me.is_activeFieldSpecified
            End Get
            Set
                Me.is_activeFieldSpecified = value
                Me.RaisePropertyChanged("is_activeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as is_active: the number and its flag are independent properties, each
        ''' raising its own notification.
        ''' </summary>
        Public Property is_html() As Integer
            Get
                Return Me.is_htmlField
            End Get
            Set
                Me.is_htmlField = value
                Me.RaisePropertyChanged("is_html")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_htmlSpecified() As Boolean
            Get
                Return Me.is_htmlFieldSpecified
            End Get
            Set
                Me.is_htmlFieldSpecified = value
                Me.RaisePropertyChanged("is_htmlSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises the change event for this class in the same way as the five classes above.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
