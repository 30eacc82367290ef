' Defines the data shapes a SOAP client uses to exchange downloadable product links, the files and
' samples attached to them, and gift messages tied to cart products. Each class holds one private
' field per value and a public property that reads it; the setter stores the value and then calls
' RaisePropertyChanged with the property's name, so bound views or observers learn of the change.
' The XmlSerializer, guided by SoapTypeAttribute and the urn namespace on each class, turns these
' objects into SOAP-encoded XML and back. Nesting runs from
' catalogProductDownloadableLinkInfoEntity down through link entities to file-info entities, and
' from the add entity down to its sample and file objects. A property paired with a SoapIgnore'd
' Specified flag is written only when that flag is True, so callers must set both.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MagentoSyncService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class catalogProductDownloadableLinkFileInfoEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Serves as the element type of the file_save and sample_file_save arrays further down.
        ''' Its four fields start as Nothing or 0 and change only through their properties.
        ''' </summary>
        Private fileField As String
        
        Private nameField As String
        
        ''' <summary>
        ''' size has no Specified companion, so the serializer always writes it. An object whose
        ''' size was never set goes out as 0, not as an absent element.
        ''' </summary>
        Private sizeField As Integer
        
        Private statusField As String
        
        Public Property file() As String
            Get
                Return Me.fileField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads file
                ' back already sees the new value.
                Me.fileField = value
                ' The string must match the property name exactly. If the property is renamed and
                ' this literal is not, listeners hear about a property that no longer exists. The
                ' event fires on every assignment, even when the new value equals the old one.
                Me.RaisePropertyChanged("file")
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
        
        Public Property size() As Integer
            Get
                Return Me.sizeField
            End Get
            Set
                Me.sizeField = value
                Me.RaisePropertyChanged("size")
            End Set
        End Property
        
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("status")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly. Handlers are attached with AddHandler or through a
        ''' WithEvents variable.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in the class calls this helper. It is Protected, so a subclass can raise
        ''' notifications for its own properties through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means the null check and the call use the
            ' same handler list. Reading the field twice could throw a NullReferenceException if
            ' another thread removed the last handler in between.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the method does nothing more. Setting
            ' properties on an object nobody observes therefore costs only this check.
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class catalogProductDownloadableLinkEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds one downloadable link as read from the service. Identifier and price are kept as
        ''' strings, so this class does no parsing or formatting, and callers must convert link_id
        ''' and price themselves.
        ''' </summary>
        Private link_idField As String
        
        Private titleField As String
        
        Private priceField As String
        
        ''' <summary>
        ''' number_of_downloads and its Specified flag travel together. The serializer writes the
        ''' count only when the flag is True, and sets the flag True on reading when the element was
        ''' present. For example, assigning 5 without also setting number_of_downloadsSpecified =
        ''' True leaves the count out of the outgoing XML.
        ''' </summary>
        Private number_of_downloadsField As Integer
        
        Private number_of_downloadsFieldSpecified As Boolean
        
        Private is_unlimitedField As Integer
        
        Private is_unlimitedFieldSpecified As Boolean
        
        ''' <summary>
        ''' In this class, is_shareable and sort_order have no Specified flag, unlike is_unlimited.
        ''' They are therefore always serialized, with 0 for values never set.
        ''' </summary>
        Private is_shareableField As Integer
        
        Private link_urlField As String
        
        Private link_typeField As String
        
        Private sample_fileField As String
        
        Private sample_urlField As String
        
        Private sample_typeField As String
        
        Private sort_orderField As Integer
        
        ''' <summary>
        ''' The getter returns this same array reference. Changing an element in place alters the
        ''' object without raising PropertyChanged; only assigning a whole new array fires the
        ''' event. The field stays Nothing until something assigns it.
        ''' </summary>
        Private file_saveField() As catalogProductDownloadableLinkFileInfoEntity
        
        Private sample_file_saveField() As catalogProductDownloadableLinkFileInfoEntity
        
        Public Property link_id() As String
            Get
                Return Me.link_idField
            End Get
            Set
                Me.link_idField = value
                Me.RaisePropertyChanged("link_id")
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
        ''' The price string is passed through untouched, so its format is whatever the caller or
        ''' the deserialized XML supplied.
        ''' </summary>
        Public Property price() As String
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
                Me.RaisePropertyChanged("price")
            End Set
        End Property
        
        Public Property number_of_downloads() As Integer
            Get
                Return Me.number_of_downloadsField
            End Get
            Set
                Me.number_of_downloadsField = value
                Me.RaisePropertyChanged("number_of_downloads")
            End Set
        End Property
        
        ''' <summary>
        ''' SoapIgnore keeps this flag out of the XML itself; its only job is to decide whether
        ''' number_of_downloads is emitted. Its setter still raises PropertyChanged like any other
        ''' property.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property number_of_downloadsSpecified() As Boolean
            Get
                Return Me.number_of_downloadsFieldSpecified
            End Get
            Set
                Me.number_of_downloadsFieldSpecified = value
                Me.RaisePropertyChanged("number_of_downloadsSpecified")
            End Set
        End Property
        
        Public Property is_unlimited() As Integer
            Get
                Return Me.is_unlimitedField
            End Get
            Set
                Me.is_unlimitedField = value
                Me.RaisePropertyChanged("is_unlimited")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this flag does not change is_unlimited, and assigning is_unlimited does not set
        ''' this flag. The two are independent fields the caller must keep in step.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_unlimitedSpecified() As Boolean
            Get
                Return Me.is_unlimitedFieldSpecified
            End Get
            Set
                Me.is_unlimitedFieldSpecified = value
                Me.RaisePropertyChanged("is_unlimitedSpecified")
            End Set
        End Property
        
        Public Property is_shareable() As Integer
            Get
                Return Me.is_shareableField
            End Get
            Set
                Me.is_shareableField = value
                Me.RaisePropertyChanged("is_shareable")
            End Set
        End Property
        
        Public Property link_url() As String
            Get
                Return Me.link_urlField
            End Get
            Set
                Me.link_urlField = value
                Me.RaisePropertyChanged("link_url")
            End Set
        End Property
        
        Public Property link_type() As String
            Get
                Return Me.link_typeField
            End Get
            Set
                Me.link_typeField = value
                Me.RaisePropertyChanged("link_type")
            End Set
        End Property
        
        Public Property sample_file() As String
            Get
                Return Me.sample_fileField
            End Get
            Set
                Me.sample_fileField = value
                Me.RaisePropertyChanged("sample_file")
            End Set
        End Property
        
        Public Property sample_url() As String
            Get
                Return Me.sample_urlField
            End Get
            Set
                Me.sample_urlField = value
                Me.RaisePropertyChanged("sample_url")
            End Set
        End Property
        
        Public Property sample_type() As String
            Get
                Return Me.sample_typeField
            End Get
            Set
                Me.sample_typeField = value
                Me.RaisePropertyChanged("sample_type")
            End Set
        End Property
        
        Public Property sort_order() As Integer
            Get
                Return Me.sort_orderField
            End Get
            Set
                Me.sort_orderField = value
                Me.RaisePropertyChanged("sort_order")
            End Set
        End Property
        
        ''' <summary>
        ''' Whatever this property holds is passed straight through, whether Nothing, an empty
        ''' array, or a filled one. No element is checked or copied on the way in or out.
        ''' </summary>
        Public Property file_save() As catalogProductDownloadableLinkFileInfoEntity()
            Get
                Return Me.file_saveField
            End Get
            Set
                Me.file_saveField = value
                Me.RaisePropertyChanged("file_save")
            End Set
        End Property
        
        Public Property sample_file_save() As catalogProductDownloadableLinkFileInfoEntity()
            Get
                Return Me.sample_file_saveField
            End Get
            Set
                Me.sample_file_saveField = value
                Me.RaisePropertyChanged("sample_file_save")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class has its own event and helper. A listener must therefore subscribe to every
        ''' object it wants to watch, including each link held in an array, because changes inside
        ''' nested objects never surface on their container.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class catalogProductDownloadableLinkInfoEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Groups the links and samples of one product into a single object. Both arrays start as
        ''' Nothing and stay that way until assigned or filled by deserialization.
        ''' </summary>
        Private linksField() As catalogProductDownloadableLinkEntity
        
        Private samplesField() As catalogProductDownloadableLinkSampleEntity
        
        ''' <summary>
        ''' Replacing the whole array raises links. Editing entries of the returned array, or
        ''' properties on the link objects inside it, raises nothing on this object.
        ''' </summary>
        Public Property links() As catalogProductDownloadableLinkEntity()
            Get
                Return Me.linksField
            End Get
            Set
                Me.linksField = value
                Me.RaisePropertyChanged("links")
            End Set
        End Property
        
        Public Property samples() As catalogProductDownloadableLinkSampleEntity()
            Get
                Return Me.samplesField
            End Get
            Set
                Me.samplesField = value
                Me.RaisePropertyChanged("samples")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised names here are only links and samples, matching the two properties above. Code
        ''' that listens for other names on this object will never be called.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class catalogProductDownloadableLinkFileEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Describes a file carried inline as a name plus its content in a base64 string. The class
        ''' stores the string as given and does no encoding or decoding. The caller must supply
        ''' valid base64, for example from Convert.ToBase64String, where a 3-byte file becomes 4
        ''' characters. The whole content sits in memory as text.
        ''' </summary>
        Private nameField As String
        
        Private base64_contentField As String
        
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
        ''' No length or format check happens on assignment, so malformed content is only noticed by
        ''' whatever later reads or sends it.
        ''' </summary>
        Public Property base64_content() As String
            Get
                Return Me.base64_contentField
            End Get
            Set
                Me.base64_contentField = value
                Me.RaisePropertyChanged("base64_content")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raising happens on whatever thread calls the setter. A handler that updates a UI must
        ''' marshal to that UI's thread itself.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class catalogProductDownloadableLinkAddSampleEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Describes a sample to attach when adding a link. It can carry content inline in file, a
        ''' reference in url, or both. type is a free string that this class does not check against
        ''' either.
        ''' </summary>
        Private typeField As String
        
        Private fileField As catalogProductDownloadableLinkFileEntity
        
        Private urlField As String
        
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("type")
            End Set
        End Property
        
        ''' <summary>
        ''' This holds a reference to the file object, not a copy. Later changes to that object's
        ''' name or content show up here without this object raising PropertyChanged.
        ''' </summary>
        Public Property file() As catalogProductDownloadableLinkFileEntity
            Get
                Return Me.fileField
            End Get
            Set
                Me.fileField = value
                Me.RaisePropertyChanged("file")
            End Set
        End Property
        
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
                Me.RaisePropertyChanged("url")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Like the other helpers, it passes Me as the sender. A handler shared across several
        ''' objects can tell them apart by that argument.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class catalogProductDownloadableLinkAddEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Input shape for adding a link. Unlike catalogProductDownloadableLinkEntity, it has no
        ''' link_id, and it carries content as nested sample and file objects rather than
        ''' stored-file arrays.
        ''' </summary>
        Private titleField As String
        
        Private priceField As String
        
        ''' <summary>
        ''' is_unlimited, number_of_downloads, is_shareable and sort_order each have a Specified
        ''' flag here, so any of them can be left out of the request. Every flag starts False, so an
        ''' object given values only through the plain properties sends none of the four.
        ''' </summary>
        Private is_unlimitedField As Integer
        
        Private is_unlimitedFieldSpecified As Boolean
        
        Private number_of_downloadsField As Integer
        
        Private number_of_downloadsFieldSpecified As Boolean
        
        Private is_shareableField As Integer
        
        Private is_shareableFieldSpecified As Boolean
        
        Private sampleField As catalogProductDownloadableLinkAddSampleEntity
        
        Private typeField As String
        
        Private fileField As catalogProductDownloadableLinkFileEntity
        
        Private link_urlField As String
        
        Private sample_urlField As String
        
        ''' <summary>
        ''' For example, sort_order = 3 with sort_orderSpecified left False omits the element, while
        ''' also setting sort_orderSpecified = True sends 3. Setting the flag True while leaving
        ''' sort_order unset sends 0.
        ''' </summary>
        Private sort_orderField As Integer
        
        Private sort_orderFieldSpecified As Boolean
        
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
                Me.RaisePropertyChanged("title")
            End Set
        End Property
        
        Public Property price() As String
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
                Me.RaisePropertyChanged("price")
            End Set
        End Property
        
        Public Property is_unlimited() As Integer
            Get
                Return Me.is_unlimitedField
            End Get
            Set
                Me.is_unlimitedField = value
                Me.RaisePropertyChanged("is_unlimited")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_unlimitedSpecified() As Boolean
            Get
                Return Me.is_unlimitedFieldSpecified
            End Get
            Set
                Me.is_unlimitedFieldSpecified = value
                Me.RaisePropertyChanged("is_unlimitedSpecified")
            End Set
        End Property
        
        Public Property number_of_downloads() As Integer
            Get
                Return Me.number_of_downloadsField
            End Get
            Set
                Me.number_of_downloadsField = value
                Me.RaisePropertyChanged("number_of_downloads")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property number_of_downloadsSpecified() As Boolean
            Get
                Return Me.number_of_downloadsFieldSpecified
            End Get
            Set
                Me.number_of_downloadsFieldSpecified = value
                Me.RaisePropertyChanged("number_of_downloadsSpecified")
            End Set
        End Property
        
        Public Property is_shareable() As Integer
            Get
                Return Me.is_shareableField
            End Get
            Set
                Me.is_shareableField = value
                Me.RaisePropertyChanged("is_shareable")
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other flags, this setter does not touch is_shareable, and assigning
        ''' is_shareable does not set this flag.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property is_shareableSpecified() As Boolean
            Get
                Return Me.is_shareableFieldSpecified
            End Get
            Set
                Me.is_shareableFieldSpecified = value
                Me.RaisePropertyChanged("is_shareableSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The nested sample is held by reference and is Nothing until assigned. Changes made to it
        ''' afterwards raise events on the sample object, not on this one.
        ''' </summary>
        Public Property sample() As catalogProductDownloadableLinkAddSampleEntity
            Get
                Return Me.sampleField
            End Get
            Set
                Me.sampleField = value
                Me.RaisePropertyChanged("sample")
            End Set
        End Property
        
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("type")
            End Set
        End Property
        
        ''' <summary>
        ''' file and link_url are separate fields. Nothing here checks that either one is set, or
        ''' that the one set agrees with type.
        ''' </summary>
        Public Property file() As catalogProductDownloadableLinkFileEntity
            Get
                Return Me.fileField
            End Get
            Set
                Me.fileField = value
                Me.RaisePropertyChanged("file")
            End Set
        End Property
        
        Public Property link_url() As String
            Get
                Return Me.link_urlField
            End Get
            Set
                Me.link_urlField = value
                Me.RaisePropertyChanged("link_url")
            End Set
        End Property
        
        Public Property sample_url() As String
            Get
                Return Me.sample_urlField
            End Get
            Set
                Me.sample_urlField = value
                Me.RaisePropertyChanged("sample_url")
            End Set
        End Property
        
        Public Property sort_order() As Integer
            Get
                Return Me.sort_orderField
            End Get
            Set
                Me.sort_orderField = value
                Me.RaisePropertyChanged("sort_order")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property sort_orderSpecified() As Boolean
            Get
                Return Me.sort_orderFieldSpecified
            End Get
            Set
                Me.sort_orderFieldSpecified = value
                Me.RaisePropertyChanged("sort_orderSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The setters in this class call this helper once per assignment. Setting a value and then
        ''' its Specified flag therefore raises two separate notifications.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Partial Public Class giftMessageAssociativeProductsEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Pairs one cart product with one gift message. Both are references to objects of other
        ''' classes, held as given, and PropertyChanged fires here only when one of them is replaced
        ''' as a whole.
        ''' </summary>
        Private productField As shoppingCartProductEntity
        
        Private messageField As giftMessageEntity
        
        Public Property product() As shoppingCartProductEntity
            Get
                Return Me.productField
            End Get
            Set
                Me.productField = value
                Me.RaisePropertyChanged("product")
            End Set
        End Property
        
        Public Property message() As giftMessageEntity
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
                Me.RaisePropertyChanged("message")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy is what gets invoked. A handler added while the call is under way is
            ' not called for this change, and one removed during it may still be called.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
