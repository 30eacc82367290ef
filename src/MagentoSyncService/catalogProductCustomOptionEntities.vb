' Defines the data shapes for product custom options and their values, exchanged over SOAP in the
' urn:Magento namespace. There are separate types for adding, updating, listing and reading option
' values, for listing and reading options, and for the per-value details that an option read
' carries in its additional_fields array. Each class keeps private fields behind public
' properties, with no logic linking one field to another. Every setter stores the new value first
' and then raises PropertyChanged with the property's own name, so a handler that reads the
' property back sees the new value. Nearly every scalar value is carried as text, including
' prices, sort orders and image sizes; only is_require is an Integer.
Imports System.Xml.Serialization

Namespace MagentoSyncService

    ''' <summary>
    ''' SoapType places this type in the urn:Magento XML namespace for SOAP-encoded serialization,
    ''' and because it sets no TypeName, the class name itself becomes the encoded type name, so
    ''' renaming the class changes the type on the wire. Serializable also admits the type to
    ''' runtime serialization, DebuggerStepThrough makes the debugger step over its accessors, and
    ''' DesignerCategory keeps it opening in the code view.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductCustomOptionValueUpdateEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields start as Nothing, so an unset property reads as Nothing rather than an
        ''' empty string, and nothing here substitutes a default.
        ''' </summary>
        Private titleField As String

        ''' <summary>
        ''' Price is kept as text with no parsing or range check, so any string, including one that
        ''' is not a number, is stored and serialized as given; callers doing arithmetic must
        ''' convert it and handle a failed conversion themselves.
        ''' </summary>
        Private priceField As String

        Private price_typeField As String

        Private skuField As String

        Private sort_orderField As String

        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
                ' Notification follows the assignment, so a handler that reads title back gets the
                ' new value. It fires on every set, even when the value equals the old one, and
                ' handlers run synchronously before the setter returns; with no handler attached,
                ' RaiseEvent does nothing.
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

        Public Property price_type() As String
            Get
                Return Me.price_typeField
            End Get
            Set
                Me.price_typeField = value
                Me.RaisePropertyChanged("price_type")
            End Set
        End Property

        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set
                Me.skuField = value
                Me.RaisePropertyChanged("sku")
            End Set
        End Property

        Public Property sort_order() As String
            Get
                Return Me.sort_orderField
            End Get
            Set
                Me.sort_orderField = value
                Me.RaisePropertyChanged("sort_order")
            End Set
        End Property

        ''' <summary>
        ''' The event carries only the property name, not the old or new value, so a listener that
        ''' needs the previous value must keep its own copy.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a subclass can signal its own properties through the same event. The name
        ''' passed is not checked against real properties, so a misspelt name reaches listeners
        ''' unchanged and bindings keyed on the real name will not refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has the same five fields and notification pattern as the update shape, but as a separate
    ''' class it serializes under its own type name, so one cannot be passed where the other is
    ''' expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductCustomOptionValueAddEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private titleField As String

        Private priceField As String

        Private price_typeField As String

        Private skuField As String

        Private sort_orderField As String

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

        Public Property price_type() As String
            Get
                Return Me.price_typeField
            End Get
            Set
                Me.price_typeField = value
                Me.RaisePropertyChanged("price_type")
            End Set
        End Property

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
        ''' sort_order is text as well, so ordering by it as a string puts "10" before "2"; convert
        ''' it to a number before sorting.
        ''' </summary>
        Public Property sort_order() As String
            Get
                Return Me.sort_orderField
            End Get
            Set
                Me.sort_orderField = value
                Me.RaisePropertyChanged("sort_order")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Combines the add shape with value_id; nothing here relates value_id to the other fields or
    ''' checks that it is unique across a list of these entities.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductCustomOptionValueListEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private value_idField As String

        Private titleField As String

        Private priceField As String

        Private price_typeField As String

        Private skuField As String

        Private sort_orderField As String

        Public Property value_id() As String
            Get
                Return Me.value_idField
            End Get
            Set
                Me.value_idField = value
                Me.RaisePropertyChanged("value_id")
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

        Public Property price() As String
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
                Me.RaisePropertyChanged("price")
            End Set
        End Property

        Public Property price_type() As String
            Get
                Return Me.price_typeField
            End Get
            Set
                Me.price_typeField = value
                Me.RaisePropertyChanged("price_type")
            End Set
        End Property

        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set
                Me.skuField = value
                Me.RaisePropertyChanged("sku")
            End Set
        End Property

        Public Property sort_order() As String
            Get
                Return Me.sort_orderField
            End Get
            Set
                Me.sort_orderField = value
                Me.RaisePropertyChanged("sort_order")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The widest value shape, holding default_, store_ and plain variants of price, price type and
    ''' title side by side. Each is an independent field and none is derived from another, so
    ''' setting store_price leaves price unchanged and raises a notification only for store_price.
    ''' Keeping the variants consistent is up to whoever fills the object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductCustomOptionValueInfoEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private value_idField As String

        ''' <summary>
        ''' option_id sits beside value_id with no check that the two agree or that either is
        ''' present.
        ''' </summary>
        Private option_idField As String

        Private skuField As String

        Private sort_orderField As String

        Private default_priceField As String

        Private default_price_typeField As String

        Private store_priceField As String

        Private store_price_typeField As String

        Private priceField As String

        Private price_typeField As String

        Private default_titleField As String

        Private store_titleField As String

        Private titleField As String

        Public Property value_id() As String
            Get
                Return Me.value_idField
            End Get
            Set
                Me.value_idField = value
                Me.RaisePropertyChanged("value_id")
            End Set
        End Property

        Public Property option_id() As String
            Get
                Return Me.option_idField
            End Get
            Set
                Me.option_idField = value
                Me.RaisePropertyChanged("option_id")
            End Set
        End Property

        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set
                Me.skuField = value
                Me.RaisePropertyChanged("sku")
            End Set
        End Property

        Public Property sort_order() As String
            Get
                Return Me.sort_orderField
            End Get
            Set
                Me.sort_orderField = value
                Me.RaisePropertyChanged("sort_order")
            End Set
        End Property

        Public Property default_price() As String
            Get
                Return Me.default_priceField
            End Get
            Set
                Me.default_priceField = value
                Me.RaisePropertyChanged("default_price")
            End Set
        End Property

        Public Property default_price_type() As String
            Get
                Return Me.default_price_typeField
            End Get
            Set
                Me.default_price_typeField = value
                Me.RaisePropertyChanged("default_price_type")
            End Set
        End Property

        Public Property store_price() As String
            Get
                Return Me.store_priceField
            End Get
            Set
                Me.store_priceField = value
                Me.RaisePropertyChanged("store_price")
            End Set
        End Property

        Public Property store_price_type() As String
            Get
                Return Me.store_price_typeField
            End Get
            Set
                Me.store_price_typeField = value
                Me.RaisePropertyChanged("store_price_type")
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

        Public Property price_type() As String
            Get
                Return Me.price_typeField
            End Get
            Set
                Me.price_typeField = value
                Me.RaisePropertyChanged("price_type")
            End Set
        End Property

        Public Property default_title() As String
            Get
                Return Me.default_titleField
            End Get
            Set
                Me.default_titleField = value
                Me.RaisePropertyChanged("default_title")
            End Set
        End Property

        Public Property store_title() As String
            Get
                Return Me.store_titleField
            End Get
            Set
                Me.store_titleField = value
                Me.RaisePropertyChanged("store_title")
            End Set
        End Property

        ''' <summary>
        ''' title is separate from default_title and store_title; reading any one of them never
        ''' consults the other two.
        ''' </summary>
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
                Me.RaisePropertyChanged("title")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the value shapes, this one carries type and is_require and has no price, price_type
    ''' or sku fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductCustomOptionListEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private option_idField As String

        Private titleField As String

        Private typeField As String

        Private sort_orderField As String

        ''' <summary>
        ''' is_require is the only Integer field here: unlike the String fields it cannot be
        ''' Nothing, so it reads as 0 until assigned and always has a value to serialize.
        ''' </summary>
        Private is_requireField As Integer

        Public Property option_id() As String
            Get
                Return Me.option_idField
            End Get
            Set
                Me.option_idField = value
                Me.RaisePropertyChanged("option_id")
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
        ''' The name is bracketed because Type is a Visual Basic keyword. The brackets only escape
        ''' the identifier, so the member is still named type and the notification string below
        ''' matches it.
        ''' </summary>
        Public Property [type]() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("type")
            End Set
        End Property

        Public Property sort_order() As String
            Get
                Return Me.sort_orderField
            End Get
            Set
                Me.sort_orderField = value
                Me.RaisePropertyChanged("sort_order")
            End Set
        End Property

        Public Property is_require() As Integer
            Get
                Return Me.is_requireField
            End Get
            Set
                Me.is_requireField = value
                ' Assigning 0 still raises the event, even though 0 is also the value before any
                ' assignment.
                Me.RaisePropertyChanged("is_require")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the list shape, it has no option_id field, and the details of its values sit in the
    ''' additional_fields array rather than in separate properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductCustomOptionInfoEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private titleField As String

        Private typeField As String

        Private sort_orderField As String

        Private is_requireField As Integer

        ''' <summary>
        ''' An unset array is Nothing rather than empty, so a loop over additional_fields must check
        ''' for Nothing first.
        ''' </summary>
        Private additional_fieldsField() As catalogProductCustomOptionAdditionalFieldsEntity

        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
                Me.RaisePropertyChanged("title")
            End Set
        End Property

        Public Property [type]() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("type")
            End Set
        End Property

        Public Property sort_order() As String
            Get
                Return Me.sort_orderField
            End Get
            Set
                Me.sort_orderField = value
                Me.RaisePropertyChanged("sort_order")
            End Set
        End Property

        Public Property is_require() As Integer
            Get
                Return Me.is_requireField
            End Get
            Set
                Me.is_requireField = value
                Me.RaisePropertyChanged("is_require")
            End Set
        End Property

        Public Property additional_fields() As catalogProductCustomOptionAdditionalFieldsEntity()
            Get
                Return Me.additional_fieldsField
            End Get
            Set
                ' The setter stores the caller's array itself, not a copy. Later changes to that
                ' array, or to properties of its elements, show through this property without this
                ' object raising any notification.
                Me.additional_fieldsField = value
                Me.RaisePropertyChanged("additional_fields")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Gathers every per-value detail an option can carry: price data, sku, max_characters,
    ''' file_extension, the x and y image sizes, and value_id. All of them are text, and nothing
    ''' here ties which ones are filled to any option type, so a reader should treat each one as
    ''' possibly Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductCustomOptionAdditionalFieldsEntity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private titleField As String

        Private priceField As String

        Private price_typeField As String

        Private skuField As String

        ''' <summary>
        ''' max_characters is text, so a limit must be parsed before it is compared with a string
        ''' length.
        ''' </summary>
        Private max_charactersField As String

        Private sort_orderField As String

        Private file_extensionField As String

        ''' <summary>
        ''' The x and y sizes are separate text fields with no pairing check, so one may be set
        ''' without the other.
        ''' </summary>
        Private image_size_xField As String

        Private image_size_yField As String

        Private value_idField As String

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

        Public Property price_type() As String
            Get
                Return Me.price_typeField
            End Get
            Set
                Me.price_typeField = value
                Me.RaisePropertyChanged("price_type")
            End Set
        End Property

        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set
                Me.skuField = value
                Me.RaisePropertyChanged("sku")
            End Set
        End Property

        Public Property max_characters() As String
            Get
                Return Me.max_charactersField
            End Get
            Set
                Me.max_charactersField = value
                Me.RaisePropertyChanged("max_characters")
            End Set
        End Property

        Public Property sort_order() As String
            Get
                Return Me.sort_orderField
            End Get
            Set
                Me.sort_orderField = value
                Me.RaisePropertyChanged("sort_order")
            End Set
        End Property

        Public Property file_extension() As String
            Get
                Return Me.file_extensionField
            End Get
            Set
                Me.file_extensionField = value
                Me.RaisePropertyChanged("file_extension")
            End Set
        End Property

        Public Property image_size_x() As String
            Get
                Return Me.image_size_xField
            End Get
            Set
                Me.image_size_xField = value
                Me.RaisePropertyChanged("image_size_x")
            End Set
        End Property

        Public Property image_size_y() As String
            Get
                Return Me.image_size_yField
            End Get
            Set
                Me.image_size_yField = value
                Me.RaisePropertyChanged("image_size_y")
            End Set
        End Property

        Public Property value_id() As String
            Get
                Return Me.value_idField
            End Get
            Set
                Me.value_idField = value
                Me.RaisePropertyChanged("value_id")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each class declares its own event, so a listener attached to an additional-fields entry
        ''' hears nothing when the info entity holding it changes, and a listener on the info entity
        ''' hears nothing when that entry changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
