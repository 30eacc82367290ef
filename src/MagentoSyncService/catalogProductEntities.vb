' Declares data classes for SOAP messages in the urn:Magento namespace: product images, product
' types, attribute option labels, options to add, attribute updates and frontend labels. Every
' class follows one pattern: a private backing field per property, a setter that stores the value
' and then calls RaisePropertyChanged with the property's name, and an INotifyPropertyChanged
' event, so bound views or other listeners learn of each assignment. Callers fill an instance
' through its setters and hand it to the serializer. In catalogProductAttributeEntityToUpdate,
' each Integer flag has a Boolean companion ending in Specified, which must be set True for that
' flag to be written.
Option Strict On
Option Explicit On


Namespace MagentoSyncService
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class catalogProductImageEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for the file property; like every field here it starts as Nothing until
        ''' the setter runs, so readers must allow for an unset value.
        ''' </summary>
        Private fileField As String
        
        Private labelField As String
        
        ''' <summary>
        ''' position and exclude are held as text rather than numbers, so any parsing or range
        ''' checking is left to whoever reads them.
        ''' </summary>
        Private positionField As String
        
        Private excludeField As String
        
        Private urlField As String
        
        ''' <summary>
        ''' Holds several type strings for one image; an unset property reads back as Nothing, not
        ''' as an empty array.
        ''' </summary>
        Private typesField() As String
        
        '''<remarks/>
        Public Property file() As String
            Get
                Return Me.fileField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads file
                ' inside its callback already sees the new value.
                Me.fileField = value
                ' Raised on every assignment, even when the new value equals the old one, so
                ' listeners must tolerate repeated notices. The literal must match the property
                ' name exactly, because bindings compare it by name; renaming the property without
                ' changing this string silently breaks them.
                Me.RaisePropertyChanged("file")
            End Set
        End Property
        
        '''<remarks/>
        Public Property label() As String
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
                Me.RaisePropertyChanged("label")
            End Set
        End Property
        
        '''<remarks/>
        Public Property position() As String
            Get
                Return Me.positionField
            End Get
            Set
                Me.positionField = value
                Me.RaisePropertyChanged("position")
            End Set
        End Property
        
        '''<remarks/>
        Public Property exclude() As String
            Get
                Return Me.excludeField
            End Get
            Set
                Me.excludeField = value
                Me.RaisePropertyChanged("exclude")
            End Set
        End Property
        
        '''<remarks/>
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
                Me.RaisePropertyChanged("url")
            End Set
        End Property
        
        '''<remarks/>
        Public Property types() As String()
            Get
                Return Me.typesField
            End Get
            Set
                ' Arrays are reference types, so this keeps the caller's array itself; changing
                ' its elements later alters this object's data but raises no PropertyChanged.
                Me.typesField = value
                Me.RaisePropertyChanged("types")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden delegate field named PropertyChangedEvent,
        ''' which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate into a local first, so a handler removed by another thread
            ' between the check and the call cannot leave a Nothing to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, so the notice is skipped and no
            ' event-argument object is built.
            If (Not (propertyChanged) Is Nothing) Then
                ' Passes Me as the sender, so one handler shared by many entities can tell which
                ' instance changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class catalogProductTypeEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for type; both fields of this class are plain strings with no constraint
        ''' enforced here.
        ''' </summary>
        Private typeField As String
        
        Private labelField As String
        
        '''<remarks/>
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                ' The same store-then-notify order as the image entity: listeners see the new type
                ' before any other code runs.
                Me.RaisePropertyChanged("type")
            End Set
        End Property
        
        '''<remarks/>
        Public Property label() As String
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
                Me.RaisePropertyChanged("label")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The same copy-then-check pattern guards against a handler list that empties between
            ' the test and the call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class catalogProductAttributeOptionLabelEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike store_id in catalogProductAttributeFrontendLabelEntity, this is an array, so one
        ''' label value can be tied to several store identifiers at once.
        ''' </summary>
        Private store_idField() As String
        
        Private valueField As String
        
        '''<remarks/>
        Public Property store_id() As String()
            Get
                Return Me.store_idField
            End Get
            Set
                ' Keeps the caller's array reference rather than a copy, so later edits to its
                ' items are shared and go unannounced.
                Me.store_idField = value
                Me.RaisePropertyChanged("store_id")
            End Set
        End Property
        
        '''<remarks/>
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter the bare name value is the setter's implicit parameter, which
                ' hides the property of the same name, so this stores the incoming argument and
                ' does not read the property back.
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class catalogProductAttributeOptionEntityToAdd
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An option to add carries an array of label entities, so one option can hold several
        ''' labels, each with its own store ids and text.
        ''' </summary>
        Private labelField() As catalogProductAttributeOptionLabelEntity
        
        ''' <summary>
        ''' order and is_default are Integer without a Specified companion, so the serializer always
        ''' writes them; an untouched instance sends 0 for both rather than leaving them out.
        ''' </summary>
        Private orderField As Integer
        
        Private is_defaultField As Integer
        
        '''<remarks/>
        Public Property label() As catalogProductAttributeOptionLabelEntity()
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
                Me.RaisePropertyChanged("label")
            End Set
        End Property
        
        '''<remarks/>
        Public Property order() As Integer
            Get
                Return Me.orderField
            End Get
            Set
                ' Any Integer is accepted, negatives included; no range check is made before
                ' storing or notifying.
                Me.orderField = value
                Me.RaisePropertyChanged("order")
            End Set
        End Property
        
        '''<remarks/>
        Public Property is_default() As Integer
            Get
                Return Me.is_defaultField
            End Get
            Set
                Me.is_defaultField = value
                ' The property name passed here contains an underscore and must stay identical to
                ' the property's declared name for listeners matching on it.
                Me.RaisePropertyChanged("is_default")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Each class declares its own copy of this raise method, since none of them shares
                ' a base class other than Object.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class catalogProductAttributeEntityToUpdate
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' scope and default_value are reference types, so leaving them Nothing is the way to leave
        ''' them out of the message.
        ''' </summary>
        Private scopeField As String
        
        Private default_valueField As String
        
        ''' <summary>
        ''' Defaults to 0, which the serializer could not tell apart from a deliberate 0;
        ''' is_uniqueSpecified is what tells the two apart.
        ''' </summary>
        Private is_uniqueField As Integer
        
        ''' <summary>
        ''' Follows the XmlSerializer convention that a Boolean named after a member plus Specified
        ''' decides whether that member is written. It starts False, so is_unique is left out until
        ''' a caller sets this to True.
        ''' </summary>
        Private is_uniqueFieldSpecified As Boolean
        
        Private is_requiredField As Integer
        
        Private is_requiredFieldSpecified As Boolean
        
        ''' <summary>
        ''' A string array with no Specified flag; Nothing leaves it out of the message.
        ''' </summary>
        Private apply_toField() As String
        
        Private is_configurableField As Integer
        
        Private is_configurableFieldSpecified As Boolean
        
        Private is_searchableField As Integer
        
        Private is_searchableFieldSpecified As Boolean
        
        Private is_visible_in_advanced_searchField As Integer
        
        Private is_visible_in_advanced_searchFieldSpecified As Boolean
        
        Private is_comparableField As Integer
        
        Private is_comparableFieldSpecified As Boolean
        
        Private is_used_for_promo_rulesField As Integer
        
        Private is_used_for_promo_rulesFieldSpecified As Boolean
        
        Private is_visible_on_frontField As Integer
        
        Private is_visible_on_frontFieldSpecified As Boolean
        
        Private used_in_product_listingField As Integer
        
        Private used_in_product_listingFieldSpecified As Boolean
        
        Private additional_fieldsField() As associativeEntity
        
        Private frontend_labelField() As catalogProductAttributeFrontendLabelEntity
        
        '''<remarks/>
        Public Property scope() As String
            Get
                Return Me.scopeField
            End Get
            Set
                Me.scopeField = value
                Me.RaisePropertyChanged("scope")
            End Set
        End Property
        
        '''<remarks/>
        Public Property default_value() As String
            Get
                Return Me.default_valueField
            End Get
            Set
                Me.default_valueField = value
                Me.RaisePropertyChanged("default_value")
            End Set
        End Property
        
        '''<remarks/>
        Public Property is_unique() As Integer
            Get
                Return Me.is_uniqueField
            End Get
            Set
                ' Setting is_unique does not set is_uniqueSpecified as well. For example,
                ' assigning is_unique = 1 alone still sends nothing for it; the caller must also
                ' assign is_uniqueSpecified = True.
                Me.is_uniqueField = value
                Me.RaisePropertyChanged("is_unique")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_uniqueSpecified() As Boolean
            Get
                ' The SoapIgnore attribute on this property keeps the flag itself out of the
                ' message; it only steers whether is_unique is written.
                Return Me.is_uniqueFieldSpecified
            End Get
            Set
                Me.is_uniqueFieldSpecified = value
                ' Changes to the flag raise their own notice under the Specified name, separate
                ' from the notice for is_unique.
                Me.RaisePropertyChanged("is_uniqueSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property is_required() As Integer
            Get
                Return Me.is_requiredField
            End Get
            Set
                ' The same pairing rule applies: is_required = 0 with is_requiredSpecified = True
                ' sends an explicit 0, while False omits the field whatever its value.
                Me.is_requiredField = value
                Me.RaisePropertyChanged("is_required")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_requiredSpecified() As Boolean
            Get
                Return Me.is_requiredFieldSpecified
            End Get
            Set
                Me.is_requiredFieldSpecified = value
                Me.RaisePropertyChanged("is_requiredSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property apply_to() As String()
            Get
                Return Me.apply_toField
            End Get
            Set
                Me.apply_toField = value
                Me.RaisePropertyChanged("apply_to")
            End Set
        End Property
        
        '''<remarks/>
        Public Property is_configurable() As Integer
            Get
                Return Me.is_configurableField
            End Get
            Set
                ' Stores the flag value only; whether it reaches the message depends on
                ' is_configurableSpecified.
                Me.is_configurableField = value
                Me.RaisePropertyChanged("is_configurable")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_configurableSpecified() As Boolean
            Get
                Return Me.is_configurableFieldSpecified
            End Get
            Set
                ' For example, to update only is_configurable, set it to 1 and set this flag to
                ' True, leaving the other Specified flags False so those fields are not sent.
                Me.is_configurableFieldSpecified = value
                Me.RaisePropertyChanged("is_configurableSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property is_searchable() As Integer
            Get
                Return Me.is_searchableField
            End Get
            Set
                ' is_searchable pairs with is_searchableSpecified under the same rule as the other
                ' Integer flags.
                Me.is_searchableField = value
                Me.RaisePropertyChanged("is_searchable")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_searchableSpecified() As Boolean
            Get
                Return Me.is_searchableFieldSpecified
            End Get
            Set
                Me.is_searchableFieldSpecified = value
                Me.RaisePropertyChanged("is_searchableSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property is_visible_in_advanced_search() As Integer
            Get
                Return Me.is_visible_in_advanced_searchField
            End Get
            Set
                ' The long property name is repeated verbatim in the notice string; a typo there
                ' would go unnoticed by the compiler.
                Me.is_visible_in_advanced_searchField = value
                Me.RaisePropertyChanged("is_visible_in_advanced_search")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_visible_in_advanced_searchSpecified() As Boolean
            Get
                Return Me.is_visible_in_advanced_searchFieldSpecified
            End Get
            Set
                Me.is_visible_in_advanced_searchFieldSpecified = value
                Me.RaisePropertyChanged("is_visible_in_advanced_searchSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property is_comparable() As Integer
            Get
                Return Me.is_comparableField
            End Get
            Set
                ' is_comparable behaves like the other Integer flags: stored as given and written
                ' only when its Specified companion is True.
                Me.is_comparableField = value
                Me.RaisePropertyChanged("is_comparable")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_comparableSpecified() As Boolean
            Get
                Return Me.is_comparableFieldSpecified
            End Get
            Set
                Me.is_comparableFieldSpecified = value
                Me.RaisePropertyChanged("is_comparableSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property is_used_for_promo_rules() As Integer
            Get
                Return Me.is_used_for_promo_rulesField
            End Get
            Set
                ' No check limits the value to 0 or 1; any Integer the caller assigns is stored
                ' and sent once is_used_for_promo_rulesSpecified is True.
                Me.is_used_for_promo_rulesField = value
                Me.RaisePropertyChanged("is_used_for_promo_rules")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_used_for_promo_rulesSpecified() As Boolean
            Get
                Return Me.is_used_for_promo_rulesFieldSpecified
            End Get
            Set
                Me.is_used_for_promo_rulesFieldSpecified = value
                Me.RaisePropertyChanged("is_used_for_promo_rulesSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property is_visible_on_front() As Integer
            Get
                Return Me.is_visible_on_frontField
            End Get
            Set
                ' is_visible_on_front follows the same flag-plus-Specified pairing as the fields
                ' above it.
                Me.is_visible_on_frontField = value
                Me.RaisePropertyChanged("is_visible_on_front")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_visible_on_frontSpecified() As Boolean
            Get
                Return Me.is_visible_on_frontFieldSpecified
            End Get
            Set
                Me.is_visible_on_frontFieldSpecified = value
                Me.RaisePropertyChanged("is_visible_on_frontSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property used_in_product_listing() As Integer
            Get
                Return Me.used_in_product_listingField
            End Get
            Set
                ' This is the last Integer flag in the class and pairs with
                ' used_in_product_listingSpecified.
                Me.used_in_product_listingField = value
                Me.RaisePropertyChanged("used_in_product_listing")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property used_in_product_listingSpecified() As Boolean
            Get
                Return Me.used_in_product_listingFieldSpecified
            End Get
            Set
                ' Once True, the flag stays True until a caller resets it, so a reused instance
                ' keeps sending used_in_product_listing on later calls.
                Me.used_in_product_listingFieldSpecified = value
                Me.RaisePropertyChanged("used_in_product_listingSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property additional_fields() As associativeEntity()
            Get
                Return Me.additional_fieldsField
            End Get
            Set
                ' Stores the caller's associativeEntity array reference; Nothing leaves
                ' additional_fields out of the message.
                Me.additional_fieldsField = value
                Me.RaisePropertyChanged("additional_fields")
            End Set
        End Property
        
        '''<remarks/>
        Public Property frontend_label() As catalogProductAttributeFrontendLabelEntity()
            Get
                Return Me.frontend_labelField
            End Get
            Set
                ' Each element is a catalogProductAttributeFrontendLabelEntity, which pairs one
                ' store_id with one label string.
                Me.frontend_labelField = value
                Me.RaisePropertyChanged("frontend_label")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the thread that called the setter, before the setter
            ' returns.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class catalogProductAttributeFrontendLabelEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Here store_id is a single string, so giving one label to several stores takes one entity
        ''' per store in the frontend_label array.
        ''' </summary>
        Private store_idField As String
        
        Private labelField As String
        
        '''<remarks/>
        Public Property store_id() As String
            Get
                Return Me.store_idField
            End Get
            Set
                ' Stores the text as given; the entity does not check that the store identifier
                ' exists or is well formed.
                Me.store_idField = value
                Me.RaisePropertyChanged("store_id")
            End Set
        End Property
        
        '''<remarks/>
        Public Property label() As String
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
                Me.RaisePropertyChanged("label")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the same hidden backing field of the PropertyChanged event as the other
            ' classes, so the raise logic behaves the same in every class.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
