' Defines plain data classes that the .NET XmlSerializer maps to and from SOAP-encoded messages,
' each tied by its SoapType attribute to the XML namespace named there. Each class keeps one
' private backing field per property, and every setter stores the new value and then raises
' PropertyChanged with the property's name. Listeners therefore hear every assignment, including
' one that repeats the current value, because no setter compares old and new values. The filter
' classes nest: filters holds arrays of associativeEntity and complexFilter, and each
' complexFilter wraps one associativeEntity under a key. customerCustomerEntity pairs its
' value-type members with Boolean flags that the serializer reads to decide whether those members
' are written at all.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace MagentoSyncService
    
    ''' <summary>
    ''' Carries four String members and no Specified flags, since a String member can simply stay
    ''' Nothing when it was never set. The serializer builds an instance through the implicit
    ''' parameterless constructor and then assigns the properties one at a time, so a listener
    ''' attached early sees one PropertyChanged per element read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class directoryCountryEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields are only written through their properties in this file; writing one
        ''' directly would skip the PropertyChanged notification that the setter raises.
        ''' </summary>
        Private country_idField As String
        
        Private iso2_codeField As String
        
        Private iso3_codeField As String
        
        Private nameField As String
        
        ''' <summary>
        ''' This event is the only INotifyPropertyChanged member. When nothing is attached, the
        ''' RaiseEvent in RaisePropertyChanged does nothing, so setters are cheap for instances that
        ''' are only serialized.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Property country_id() As String
            Get
                Return Me.country_idField
            End Get
            Set
                Me.country_idField = value
                ' The property name is passed as a literal string. If the property is renamed and
                ' this text is not, listeners keep receiving the old name and bindings to the new
                ' name stop updating.
                Me.RaisePropertyChanged("country_id")
            End Set
        End Property
        
        Public Property iso2_code() As String
            Get
                Return Me.iso2_codeField
            End Get
            Set
                Me.iso2_codeField = value
                Me.RaisePropertyChanged("iso2_code")
            End Set
        End Property
        
        Public Property iso3_code() As String
            Get
                Return Me.iso3_codeField
            End Get
            Set
                Me.iso3_codeField = value
                Me.RaisePropertyChanged("iso3_code")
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
        
        ''' <summary>
        ''' Protected so that a derived class can raise the event for its own members. A new
        ''' PropertyChangedEventArgs is built on every call, and the sender is always this instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Follows the same pattern as directoryCountryEntity with three String members. region_id is a
    ''' String here, whereas storeEntity declares its ids as Integer, so region ids arrive as text
    ''' and are never parsed by this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class directoryRegionEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private region_idField As String
        
        Private codeField As String
        
        Private nameField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Property region_id() As String
            Get
                Return Me.region_idField
            End Get
            Set
                ' The assignment comes before the event, so a handler that reads region_id back
                ' sees the new value.
                Me.region_idField = value
                Me.RaisePropertyChanged("region_id")
            End Set
        End Property
        
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("code")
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs a String key with one associativeEntity value. Both are references that stay Nothing
    ''' until assigned, and nothing here requires either of them to be set before serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class complexFilter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private keyField As String
        
        Private valueField As associativeEntity
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Property key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
                Me.RaisePropertyChanged("key")
            End Set
        End Property
        
        ''' <summary>
        ''' Inside this setter, the bare word value names the setter's implicit argument rather than
        ''' this property, so the assignment below stores the incoming object instead of reading the
        ''' property back.
        ''' </summary>
        Public Property value() As associativeEntity
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds two independent arrays, filter and complex_filter. Either one may be Nothing or empty,
    ''' and nothing here links their lengths or their order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class filters
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private filterField() As associativeEntity
        
        Private complex_filterField() As complexFilter
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Only replacing the whole array raises PropertyChanged. Changing an element in place, for
        ''' example filter(0) = other, raises nothing because it never goes through this setter.
        ''' </summary>
        Public Property filter() As associativeEntity()
            Get
                Return Me.filterField
            End Get
            Set
                Me.filterField = value
                Me.RaisePropertyChanged("filter")
            End Set
        End Property
        
        ''' <summary>
        ''' The array reference is stored as given, so a caller that keeps its own reference to the
        ''' array shares it with this instance.
        ''' </summary>
        Public Property complex_filter() As complexFilter()
            Get
                Return Me.complex_filterField
            End Get
            Set
                Me.complex_filterField = value
                Me.RaisePropertyChanged("complex_filter")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Its ids, sort_order and is_active are Integer members with no Specified flags. Each one is
    ''' therefore serialized even when it was never assigned, and an unset member goes out as its
    ''' default value 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class storeEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to 0 until assigned, so a freshly constructed storeEntity cannot show whether
        ''' store_id was set or left at its default.
        ''' </summary>
        Private store_idField As Integer
        
        Private codeField As String
        
        Private website_idField As Integer
        
        Private group_idField As Integer
        
        Private nameField As String
        
        Private sort_orderField As Integer
        
        ''' <summary>
        ''' Declared as Integer rather than Boolean, so it travels as a number. An instance that was
        ''' never assigned reports 0.
        ''' </summary>
        Private is_activeField As Integer
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Property store_id() As Integer
            Get
                Return Me.store_idField
            End Get
            Set
                Me.store_idField = value
                Me.RaisePropertyChanged("store_id")
            End Set
        End Property
        
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        Public Property website_id() As Integer
            Get
                Return Me.website_idField
            End Get
            Set
                Me.website_idField = value
                Me.RaisePropertyChanged("website_id")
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
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property
        
        ''' <summary>
        ''' Only stored and reported here; this class never sorts by it or compares it.
        ''' </summary>
        Public Property sort_order() As Integer
            Get
                Return Me.sort_orderField
            End Get
            Set
                Me.sort_orderField = value
                Me.RaisePropertyChanged("sort_order")
            End Set
        End Property
        
        Public Property is_active() As Integer
            Get
                Return Me.is_activeField
            End Get
            Set
                Me.is_activeField = value
                Me.RaisePropertyChanged("is_active")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds two String members that are stored exactly as received. This class does not parse or
    ''' compare the version text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class magentoInfoEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private magento_versionField As String
        
        Private magento_editionField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Property magento_version() As String
            Get
                Return Me.magento_versionField
            End Get
            Set
                Me.magento_versionField = value
                Me.RaisePropertyChanged("magento_version")
            End Set
        End Property
        
        Public Property magento_edition() As String
            Get
                Return Me.magento_editionField
            End Get
            Set
                Me.magento_editionField = value
                Me.RaisePropertyChanged("magento_edition")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Each value-type member here (customer_id, store_id, website_id, group_id and confirmation)
    ''' has a Boolean partner named with a Specified suffix. String members have none because
    ''' Nothing already marks them as absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class customerCustomerEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private customer_idField As Integer
        
        ''' <summary>
        ''' Follows the XmlSerializer Specified convention. If customer_id is set to 42 but
        ''' customer_idFieldSpecified stays False, the serializer leaves customer_id out of the
        ''' message entirely. Once the flag is True, 42 is written. On deserialization the
        ''' serializer sets the flag True only when the element is present, so 0 with False means
        ''' absent while 0 with True means an explicit zero.
        ''' </summary>
        Private customer_idFieldSpecified As Boolean
        
        Private created_atField As String
        
        Private updated_atField As String
        
        Private increment_idField As String
        
        Private store_idField As Integer
        
        Private store_idFieldSpecified As Boolean
        
        Private website_idField As Integer
        
        Private website_idFieldSpecified As Boolean
        
        Private created_inField As String
        
        Private emailField As String
        
        Private firstnameField As String
        
        Private middlenameField As String
        
        Private lastnameField As String
        
        Private group_idField As Integer
        
        Private group_idFieldSpecified As Boolean
        
        Private prefixField As String
        
        Private suffixField As String
        
        Private dobField As String
        
        Private taxvatField As String
        
        ''' <summary>
        ''' The Boolean default is False, so only confirmationFieldSpecified tells an explicit False
        ''' apart from a member that was never sent.
        ''' </summary>
        Private confirmationField As Boolean
        
        Private confirmationFieldSpecified As Boolean
        
        Private password_hashField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Property customer_id() As Integer
            Get
                Return Me.customer_idField
            End Get
            Set
                ' Setting customer_id does not touch customer_idSpecified. A caller must set both,
                ' otherwise the value is stored here but dropped from the outgoing message.
                Me.customer_idField = value
                Me.RaisePropertyChanged("customer_id")
            End Set
        End Property
        
        ''' <summary>
        ''' SoapIgnore keeps this flag out of the message itself; the serializer only consults it
        ''' for the customer_id decision. Setting it still raises PropertyChanged under the flag's
        ''' own name, separately from customer_id.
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
        
        ''' <summary>
        ''' Timestamps are kept as plain strings. No date parsing or time-zone handling happens
        ''' here, so callers that need a DateTime must convert the text themselves.
        ''' </summary>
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
        
        Public Property increment_id() As String
            Get
                Return Me.increment_idField
            End Get
            Set
                Me.increment_idField = value
                Me.RaisePropertyChanged("increment_id")
            End Set
        End Property
        
        Public Property store_id() As Integer
            Get
                Return Me.store_idField
            End Get
            Set
                ' As with customer_id, assigning store_id alone has no effect on the wire unless
                ' store_idSpecified is also True. For example, store_id = 3 with the flag left
                ' False sends no store_id element.
                Me.store_idField = value
                Me.RaisePropertyChanged("store_id")
            End Set
        End Property
        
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
        
        Public Property website_id() As Integer
            Get
                Return Me.website_idField
            End Get
            Set
                ' website_id follows the same two-step rule. Set website_idSpecified to True in
                ' addition to this value, or the value is never written.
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
        
        Public Property created_in() As String
            Get
                Return Me.created_inField
            End Get
            Set
                Me.created_inField = value
                Me.RaisePropertyChanged("created_in")
            End Set
        End Property
        
        ''' <summary>
        ''' email and the name members are plain strings with no validation or trimming. Empty text
        ''' and Nothing are both accepted and stored unchanged.
        ''' </summary>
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
        
        Public Property middlename() As String
            Get
                Return Me.middlenameField
            End Get
            Set
                Me.middlenameField = value
                Me.RaisePropertyChanged("middlename")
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
        
        Public Property group_id() As Integer
            Get
                Return Me.group_idField
            End Get
            Set
                ' group_id also needs group_idSpecified set to True before it is serialized. A
                ' received group_id of 0 is only meaningful when that flag came back True.
                Me.group_idField = value
                Me.RaisePropertyChanged("group_id")
            End Set
        End Property
        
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
        
        Public Property prefix() As String
            Get
                Return Me.prefixField
            End Get
            Set
                Me.prefixField = value
                Me.RaisePropertyChanged("prefix")
            End Set
        End Property
        
        Public Property suffix() As String
            Get
                Return Me.suffixField
            End Get
            Set
                Me.suffixField = value
                Me.RaisePropertyChanged("suffix")
            End Set
        End Property
        
        ''' <summary>
        ''' dob is a String like the timestamps, so its format is whatever the peer sends and
        ''' nothing here checks it.
        ''' </summary>
        Public Property dob() As String
            Get
                Return Me.dobField
            End Get
            Set
                Me.dobField = value
                Me.RaisePropertyChanged("dob")
            End Set
        End Property
        
        Public Property taxvat() As String
            Get
                Return Me.taxvatField
            End Get
            Set
                Me.taxvatField = value
                Me.RaisePropertyChanged("taxvat")
            End Set
        End Property
        
        Public Property confirmation() As Boolean
            Get
                Return Me.confirmationField
            End Get
            Set
                ' Because confirmation is a Boolean, an unset instance reads False here. Check
                ' confirmationSpecified before treating False as an answer from the peer.
                Me.confirmationField = value
                Me.RaisePropertyChanged("confirmation")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property confirmationSpecified() As Boolean
            Get
                Return Me.confirmationFieldSpecified
            End Get
            Set
                Me.confirmationFieldSpecified = value
                Me.RaisePropertyChanged("confirmationSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and serialized as an ordinary string. Nothing in this class hashes, masks or
        ''' transforms the value, and it raises PropertyChanged like any other member.
        ''' </summary>
        Public Property password_hash() As String
            Get
                Return Me.password_hashField
            End Get
            Set
                Me.password_hashField = value
                Me.RaisePropertyChanged("password_hash")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class in this file declares its own copy of this method because none of them shares
        ''' a base class beyond Object, so a change to the notification pattern has to be repeated
        ''' in every class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
