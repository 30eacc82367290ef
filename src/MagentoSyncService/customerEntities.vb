' Defines four data classes for customer, customer-group and customer-address messages exchanged
' with a SOAP service in the urn:Magento namespace, which XmlSerializer reads and writes in
' SOAP-encoded form. Each class pairs private backing fields with public properties whose setters
' store the value and then raise PropertyChanged with the property's name, so any listener sees
' every assignment. Optional Integer and Boolean members have a companion Specified flag, kept out
' of the message by SoapIgnore, which tells the serializer whether to write the value and is set
' by the serializer when it reads one. Callers must set each flag alongside its value. The address
' create class holds the street as an array of lines, while the address item class holds it as one
' string.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MagentoSyncService
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class customerAddressEntityCreate
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The backing fields hold whatever callers or the serializer assign, Nothing included; no
        ''' property here validates, trims or normalizes a value before storing it.
        ''' </summary>
        Private cityField As String

        Private companyField As String

        ''' <summary>
        ''' Stored as plain text with no check of its format or length, so any string a caller
        ''' supplies is kept exactly as given.
        ''' </summary>
        Private country_idField As String

        Private faxField As String

        Private firstnameField As String

        Private lastnameField As String

        Private middlenameField As String

        Private postcodeField As String

        Private prefixField As String

        ''' <summary>
        ''' Because Integer is a value type it defaults to 0 and cannot be Nothing, so 0 cannot mean
        ''' "absent"; presence is carried by region_idFieldSpecified instead.
        ''' </summary>
        Private region_idField As Integer

        ''' <summary>
        ''' Defaults to False, so a freshly created object omits region_id from the message until a
        ''' caller sets region_idSpecified to True.
        ''' </summary>
        Private region_idFieldSpecified As Boolean

        ''' <summary>
        ''' Held separately from region_id; nothing here keeps the two consistent, so a caller may
        ''' set either, both or neither.
        ''' </summary>
        Private regionField As String

        ''' <summary>
        ''' Each array element is one street line. Nothing and an empty array stay distinct states,
        ''' because the setter stores whatever reference it receives.
        ''' </summary>
        Private streetField() As String

        Private suffixField As String

        Private telephoneField As String

        ''' <summary>
        ''' A Boolean defaults to False, so without its flag an unset value and an explicit False
        ''' would look the same; is_default_billingFieldSpecified tells them apart.
        ''' </summary>
        Private is_default_billingField As Boolean

        Private is_default_billingFieldSpecified As Boolean

        ''' <summary>
        ''' Follows the same value-plus-flag pattern as the billing default, and the two flags are
        ''' independent, so one can be sent without the other.
        ''' </summary>
        Private is_default_shippingField As Boolean

        Private is_default_shippingFieldSpecified As Boolean

        '''<remarks/>
        Public Property city() As String
            Get
                ' Getters return the stored field directly and have no side effects, so reading a
                ' property never raises PropertyChanged.
                Return Me.cityField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property back sees the new value.
                Me.cityField = value
                ' The event fires on every assignment, even when the new value equals the old one,
                ' so listeners may receive repeated notifications for an unchanged value.
                Me.RaisePropertyChanged("city")
            End Set
        End Property

        '''<remarks/>
        Public Property company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
                Me.RaisePropertyChanged("company")
            End Set
        End Property

        '''<remarks/>
        Public Property country_id() As String
            Get
                Return Me.country_idField
            End Get
            Set
                Me.country_idField = value
                Me.RaisePropertyChanged("country_id")
            End Set
        End Property

        '''<remarks/>
        Public Property fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
                Me.RaisePropertyChanged("fax")
            End Set
        End Property

        '''<remarks/>
        Public Property firstname() As String
            Get
                Return Me.firstnameField
            End Get
            Set
                Me.firstnameField = value
                Me.RaisePropertyChanged("firstname")
            End Set
        End Property

        '''<remarks/>
        Public Property lastname() As String
            Get
                Return Me.lastnameField
            End Get
            Set
                Me.lastnameField = value
                Me.RaisePropertyChanged("lastname")
            End Set
        End Property

        '''<remarks/>
        Public Property middlename() As String
            Get
                Return Me.middlenameField
            End Get
            Set
                Me.middlenameField = value
                Me.RaisePropertyChanged("middlename")
            End Set
        End Property

        '''<remarks/>
        Public Property postcode() As String
            Get
                Return Me.postcodeField
            End Get
            Set
                Me.postcodeField = value
                Me.RaisePropertyChanged("postcode")
            End Set
        End Property

        '''<remarks/>
        Public Property prefix() As String
            Get
                Return Me.prefixField
            End Get
            Set
                Me.prefixField = value
                Me.RaisePropertyChanged("prefix")
            End Set
        End Property

        '''<remarks/>
        Public Property region_id() As Integer
            Get
                ' Returns the stored number whether or not region_idSpecified is True; the flag
                ' affects only serialization, not what the getter returns.
                Return Me.region_idField
            End Get
            Set
                ' Setting the value leaves region_idSpecified alone. For example, assigning 12
                ' while the flag is still False keeps 12 in the object, but the serializer omits
                ' it from the message.
                Me.region_idField = value
                Me.RaisePropertyChanged("region_id")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property region_idSpecified() As Boolean
            Get
                ' SoapIgnore keeps this flag out of the message itself. XmlSerializer finds it by
                ' its name, which is the value member's name followed by Specified.
                Return Me.region_idFieldSpecified
            End Get
            Set
                ' The flag raises its own PropertyChanged under its own name, so a listener that
                ' watches only region_id is not told when presence changes.
                Me.region_idFieldSpecified = value
                Me.RaisePropertyChanged("region_idSpecified")
            End Set
        End Property

        '''<remarks/>
        Public Property region() As String
            Get
                Return Me.regionField
            End Get
            Set
                Me.regionField = value
                Me.RaisePropertyChanged("region")
            End Set
        End Property

        '''<remarks/>
        Public Property street() As String()
            Get
                ' Returns the same array instance that is held internally, so a caller that
                ' changes elements of it changes this object without any event being raised.
                Return Me.streetField
            End Get
            Set
                ' Only the reference is stored. Later edits to the caller's array show up here,
                ' and no PropertyChanged is raised for them.
                Me.streetField = value
                Me.RaisePropertyChanged("street")
            End Set
        End Property

        '''<remarks/>
        Public Property suffix() As String
            Get
                Return Me.suffixField
            End Get
            Set
                Me.suffixField = value
                Me.RaisePropertyChanged("suffix")
            End Set
        End Property

        '''<remarks/>
        Public Property telephone() As String
            Get
                Return Me.telephoneField
            End Get
            Set
                Me.telephoneField = value
                Me.RaisePropertyChanged("telephone")
            End Set
        End Property

        '''<remarks/>
        Public Property is_default_billing() As Boolean
            Get
                Return Me.is_default_billingField
            End Get
            Set
                Me.is_default_billingField = value
                Me.RaisePropertyChanged("is_default_billing")
            End Set
        End Property

        '''<remarks/>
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

        '''<remarks/>
        Public Property is_default_shipping() As Boolean
            Get
                Return Me.is_default_shippingField
            End Get
            Set
                Me.is_default_shippingField = value
                Me.RaisePropertyChanged("is_default_shipping")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_default_shippingSpecified() As Boolean
            Get
                Return Me.is_default_shippingFieldSpecified
            End Get
            Set
                Me.is_default_shippingFieldSpecified = value
                Me.RaisePropertyChanged("is_default_shippingSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Handlers run synchronously on whichever thread calls a setter, including the
        ''' serializer's thread while it fills in an object during deserialization.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each class has its own copy of this helper, and the name passed in must match a property
        ''' name exactly, otherwise bindings refresh the wrong member or none at all.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so no null
            ' check is needed; the sender is always this instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class customerAddressEntityItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Identifies one stored address. Its presence in a message is governed by
        ''' customer_address_idFieldSpecified, so an id of 0 is only sent when that flag is True.
        ''' </summary>
        Private customer_address_idField As Integer

        ''' <summary>
        ''' When the serializer reads a message that contains the id element, it sets this flag to
        ''' True; a False flag after reading means the element was absent.
        ''' </summary>
        Private customer_address_idFieldSpecified As Boolean

        ''' <summary>
        ''' Timestamps are kept as raw strings, not parsed into dates, so any format the service
        ''' returns is preserved unchanged, and comparing two of them compares text.
        ''' </summary>
        Private created_atField As String

        Private updated_atField As String

        ''' <summary>
        ''' Held as a string rather than a number, so leading zeros or non-digit characters the
        ''' service sends are kept exactly as received.
        ''' </summary>
        Private increment_idField As String

        Private cityField As String

        Private companyField As String

        Private country_idField As String

        Private faxField As String

        Private firstnameField As String

        Private lastnameField As String

        Private middlenameField As String

        Private postcodeField As String

        Private prefixField As String

        Private regionField As String

        ''' <summary>
        ''' Uses the same value-plus-flag pattern as in the create class, and here too a received 0
        ''' with the flag False means no value was present.
        ''' </summary>
        Private region_idField As Integer

        Private region_idFieldSpecified As Boolean

        ''' <summary>
        ''' A single string here, unlike the String array in customerAddressEntityCreate; copying an
        ''' address from this class into the create class needs the caller to split the street, and
        ''' copying back needs the lines joined.
        ''' </summary>
        Private streetField As String

        Private suffixField As String

        Private telephoneField As String

        ''' <summary>
        ''' Default-address markers use the same pattern as in the create class: each Boolean is
        ''' meaningful only when its matching Specified flag is True.
        ''' </summary>
        Private is_default_billingField As Boolean

        Private is_default_billingFieldSpecified As Boolean

        Private is_default_shippingField As Boolean

        Private is_default_shippingFieldSpecified As Boolean

        '''<remarks/>
        Public Property customer_address_id() As Integer
            Get
                ' Returns the id even when customer_address_idSpecified is False, in which case
                ' the value is just the Integer default of 0 unless a caller assigned something.
                Return Me.customer_address_idField
            End Get
            Set
                ' Assigning an id does not mark it present. To send an id of 7, set both this
                ' property and customer_address_idSpecified to True.
                Me.customer_address_idField = value
                Me.RaisePropertyChanged("customer_address_id")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property customer_address_idSpecified() As Boolean
            Get
                Return Me.customer_address_idFieldSpecified
            End Get
            Set
                Me.customer_address_idFieldSpecified = value
                Me.RaisePropertyChanged("customer_address_idSpecified")
            End Set
        End Property

        '''<remarks/>
        Public Property created_at() As String
            Get
                ' Returns the text exactly as received; callers that need a date must parse it
                ' themselves and handle whatever format the service used.
                Return Me.created_atField
            End Get
            Set
                Me.created_atField = value
                Me.RaisePropertyChanged("created_at")
            End Set
        End Property

        '''<remarks/>
        Public Property updated_at() As String
            Get
                Return Me.updated_atField
            End Get
            Set
                Me.updated_atField = value
                Me.RaisePropertyChanged("updated_at")
            End Set
        End Property

        '''<remarks/>
        Public Property increment_id() As String
            Get
                Return Me.increment_idField
            End Get
            Set
                Me.increment_idField = value
                Me.RaisePropertyChanged("increment_id")
            End Set
        End Property

        '''<remarks/>
        Public Property city() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
                Me.RaisePropertyChanged("city")
            End Set
        End Property

        '''<remarks/>
        Public Property company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
                Me.RaisePropertyChanged("company")
            End Set
        End Property

        '''<remarks/>
        Public Property country_id() As String
            Get
                Return Me.country_idField
            End Get
            Set
                Me.country_idField = value
                Me.RaisePropertyChanged("country_id")
            End Set
        End Property

        '''<remarks/>
        Public Property fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
                Me.RaisePropertyChanged("fax")
            End Set
        End Property

        '''<remarks/>
        Public Property firstname() As String
            Get
                Return Me.firstnameField
            End Get
            Set
                Me.firstnameField = value
                Me.RaisePropertyChanged("firstname")
            End Set
        End Property

        '''<remarks/>
        Public Property lastname() As String
            Get
                Return Me.lastnameField
            End Get
            Set
                Me.lastnameField = value
                Me.RaisePropertyChanged("lastname")
            End Set
        End Property

        '''<remarks/>
        Public Property middlename() As String
            Get
                Return Me.middlenameField
            End Get
            Set
                Me.middlenameField = value
                Me.RaisePropertyChanged("middlename")
            End Set
        End Property

        '''<remarks/>
        Public Property postcode() As String
            Get
                Return Me.postcodeField
            End Get
            Set
                Me.postcodeField = value
                Me.RaisePropertyChanged("postcode")
            End Set
        End Property

        '''<remarks/>
        Public Property prefix() As String
            Get
                Return Me.prefixField
            End Get
            Set
                Me.prefixField = value
                Me.RaisePropertyChanged("prefix")
            End Set
        End Property

        '''<remarks/>
        Public Property region() As String
            Get
                Return Me.regionField
            End Get
            Set
                Me.regionField = value
                Me.RaisePropertyChanged("region")
            End Set
        End Property

        '''<remarks/>
        Public Property region_id() As Integer
            Get
                Return Me.region_idField
            End Get
            Set
                Me.region_idField = value
                Me.RaisePropertyChanged("region_id")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property region_idSpecified() As Boolean
            Get
                Return Me.region_idFieldSpecified
            End Get
            Set
                Me.region_idFieldSpecified = value
                Me.RaisePropertyChanged("region_idSpecified")
            End Set
        End Property

        '''<remarks/>
        Public Property street() As String
            Get
                Return Me.streetField
            End Get
            Set
                ' Stores the whole street as one string; any line separators inside it are kept
                ' exactly as given.
                Me.streetField = value
                Me.RaisePropertyChanged("street")
            End Set
        End Property

        '''<remarks/>
        Public Property suffix() As String
            Get
                Return Me.suffixField
            End Get
            Set
                Me.suffixField = value
                Me.RaisePropertyChanged("suffix")
            End Set
        End Property

        '''<remarks/>
        Public Property telephone() As String
            Get
                Return Me.telephoneField
            End Get
            Set
                Me.telephoneField = value
                Me.RaisePropertyChanged("telephone")
            End Set
        End Property

        '''<remarks/>
        Public Property is_default_billing() As Boolean
            Get
                Return Me.is_default_billingField
            End Get
            Set
                ' Changing this marker does not change is_default_billingSpecified, so turning a
                ' default on also requires setting the flag if the value is to be serialized.
                Me.is_default_billingField = value
                Me.RaisePropertyChanged("is_default_billing")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_default_billingSpecified() As Boolean
            Get
                ' Excluded from the message by SoapIgnore; the serializer sets it when it reads
                ' the matching element and checks it when deciding whether to write one.
                Return Me.is_default_billingFieldSpecified
            End Get
            Set
                Me.is_default_billingFieldSpecified = value
                Me.RaisePropertyChanged("is_default_billingSpecified")
            End Set
        End Property

        '''<remarks/>
        Public Property is_default_shipping() As Boolean
            Get
                Return Me.is_default_shippingField
            End Get
            Set
                Me.is_default_shippingField = value
                Me.RaisePropertyChanged("is_default_shipping")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_default_shippingSpecified() As Boolean
            Get
                Return Me.is_default_shippingFieldSpecified
            End Get
            Set
                Me.is_default_shippingFieldSpecified = value
                Me.RaisePropertyChanged("is_default_shippingSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same event contract as in the create class: raised after every setter runs, carrying
        ''' only the property name and no old or new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Listeners get only a property name, so a listener that needs the old value must have
            ' stored it before the change.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class customerGroupEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Has no Specified companion, so the serializer always writes this id, even when it is
        ''' still the default 0.
        ''' </summary>
        Private customer_group_idField As Integer

        ''' <summary>
        ''' Held as text; nothing here links the code to the id, so a caller can set one without the
        ''' other.
        ''' </summary>
        Private customer_group_codeField As String

        '''<remarks/>
        Public Property customer_group_id() As Integer
            Get
                Return Me.customer_group_idField
            End Get
            Set
                ' As with the other setters, assignment comes before notification and the event
                ' fires even when the value is unchanged.
                Me.customer_group_idField = value
                Me.RaisePropertyChanged("customer_group_id")
            End Set
        End Property

        '''<remarks/>
        Public Property customer_group_code() As String
            Get
                Return Me.customer_group_codeField
            End Get
            Set
                ' The code is stored without trimming or case changes, so two codes that differ
                ' only in case or spacing remain different values.
                Me.customer_group_codeField = value
                Me.RaisePropertyChanged("customer_group_code")
            End Set
        End Property

        ''' <summary>
        ''' This group class keeps the same notification pattern as the address classes, even though
        ''' it has only two members.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event is raised synchronously; any exception a handler throws travels back
            ' through the setter to the code that made the assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class customerCustomerEntityToCreate
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The customer id is optional on this create object: with customer_idFieldSpecified left
        ''' False, the id is omitted from the message whatever number is stored.
        ''' </summary>
        Private customer_idField As Integer

        Private customer_idFieldSpecified As Boolean

        Private emailField As String

        Private firstnameField As String

        Private lastnameField As String

        Private middlenameField As String

        ''' <summary>
        ''' The password text is stored as given and, when set, is serialized like any other string
        ''' member; the PropertyChanged event carries only its name, never the value.
        ''' </summary>
        Private passwordField As String

        ''' <summary>
        ''' website_id, store_id and group_id each have their own flag. For example, website_id = 1
        ''' with website_idSpecified True and store_id left unflagged sends only the website id.
        ''' </summary>
        Private website_idField As Integer

        Private website_idFieldSpecified As Boolean

        Private store_idField As Integer

        Private store_idFieldSpecified As Boolean

        ''' <summary>
        ''' group_id is only an Integer here; nothing checks that it matches the customer_group_id
        ''' of any customerGroupEntity.
        ''' </summary>
        Private group_idField As Integer

        Private group_idFieldSpecified As Boolean

        Private prefixField As String

        Private suffixField As String

        ''' <summary>
        ''' The date of birth is held as a string with no date parsing or format check, so the
        ''' caller is responsible for sending text the service accepts.
        ''' </summary>
        Private dobField As String

        Private taxvatField As String

        ''' <summary>
        ''' An Integer with no meaning given to its values in this code; like the other optional
        ''' numbers, it is sent only when genderFieldSpecified is True.
        ''' </summary>
        Private genderField As Integer

        ''' <summary>
        ''' Defaults to False, so a new object leaves gender out of the message even when gender has
        ''' been given a value.
        ''' </summary>
        Private genderFieldSpecified As Boolean

        '''<remarks/>
        Public Property customer_id() As Integer
            Get
                Return Me.customer_idField
            End Get
            Set
                ' Storing a customer id does not mark it for sending; customer_idSpecified must be
                ' set as well.
                Me.customer_idField = value
                Me.RaisePropertyChanged("customer_id")
            End Set
        End Property

        '''<remarks/>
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

        '''<remarks/>
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property

        '''<remarks/>
        Public Property firstname() As String
            Get
                Return Me.firstnameField
            End Get
            Set
                Me.firstnameField = value
                Me.RaisePropertyChanged("firstname")
            End Set
        End Property

        '''<remarks/>
        Public Property lastname() As String
            Get
                Return Me.lastnameField
            End Get
            Set
                Me.lastnameField = value
                Me.RaisePropertyChanged("lastname")
            End Set
        End Property

        '''<remarks/>
        Public Property middlename() As String
            Get
                Return Me.middlenameField
            End Get
            Set
                Me.middlenameField = value
                Me.RaisePropertyChanged("middlename")
            End Set
        End Property

        '''<remarks/>
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                ' Raises PropertyChanged with only the name "password", so listeners learn that
                ' the password changed without being given its text.
                Me.passwordField = value
                Me.RaisePropertyChanged("password")
            End Set
        End Property

        '''<remarks/>
        Public Property website_id() As Integer
            Get
                Return Me.website_idField
            End Get
            Set
                ' Setting website_id leaves website_idSpecified unchanged; both must be set for
                ' the value to reach the message.
                Me.website_idField = value
                Me.RaisePropertyChanged("website_id")
            End Set
        End Property

        '''<remarks/>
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

        '''<remarks/>
        Public Property store_id() As Integer
            Get
                Return Me.store_idField
            End Get
            Set
                ' Like the other optional ids, a store id of 0 is sent only when store_idSpecified
                ' is True; otherwise the element is omitted entirely.
                Me.store_idField = value
                Me.RaisePropertyChanged("store_id")
            End Set
        End Property

        '''<remarks/>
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

        '''<remarks/>
        Public Property group_id() As Integer
            Get
                Return Me.group_idField
            End Get
            Set
                ' Only the number is stored; whether a group with this id exists is not checked
                ' here.
                Me.group_idField = value
                Me.RaisePropertyChanged("group_id")
            End Set
        End Property

        '''<remarks/>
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

        '''<remarks/>
        Public Property prefix() As String
            Get
                Return Me.prefixField
            End Get
            Set
                Me.prefixField = value
                Me.RaisePropertyChanged("prefix")
            End Set
        End Property

        '''<remarks/>
        Public Property suffix() As String
            Get
                Return Me.suffixField
            End Get
            Set
                Me.suffixField = value
                Me.RaisePropertyChanged("suffix")
            End Set
        End Property

        '''<remarks/>
        Public Property dob() As String
            Get
                Return Me.dobField
            End Get
            Set
                ' The string is stored exactly as given, empty strings included; nothing here
                ' converts it to or from a date.
                Me.dobField = value
                Me.RaisePropertyChanged("dob")
            End Set
        End Property

        '''<remarks/>
        Public Property taxvat() As String
            Get
                Return Me.taxvatField
            End Get
            Set
                Me.taxvatField = value
                Me.RaisePropertyChanged("taxvat")
            End Set
        End Property

        '''<remarks/>
        Public Property gender() As Integer
            Get
                Return Me.genderField
            End Get
            Set
                ' Any Integer is accepted, since no range check limits gender to particular
                ' values.
                Me.genderField = value
                Me.RaisePropertyChanged("gender")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property genderSpecified() As Boolean
            Get
                Return Me.genderFieldSpecified
            End Get
            Set
                ' Like every Specified flag in this code, it raises its own change notification
                ' under its own name, separate from the value member's.
                Me.genderFieldSpecified = value
                Me.RaisePropertyChanged("genderSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The same RaiseEvent helper as in the other classes: raising with no handlers
            ' attached does nothing, and the sender passed is always this instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
