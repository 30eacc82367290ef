' Gives callers a typed client for a remote SOAP service contract: each public method hands its
' arguments unchanged to the channel that ClientBase builds from the chosen binding and endpoint,
' and returns that channel's reply as is. The class declares no fields, so a session string
' returned by login or startSession is not kept here; the caller must hold it and pass it as
' sessionId to each later call. Operations are grouped by name prefix (customer, catalog, sales
' order, inventory, shopping cart, tags, gift messages, downloadable links). Several groups return
' identifiers whose type differs from the type other operations take, Integer on one side and
' String on the other. Nothing is caught here, so WCF exceptions reach the caller directly.
Option Strict On
Option Explicit On


Namespace MagentoSyncService
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over every member of this class, so to inspect
    ''' what is sent to the service, break in the calling code. The ClientBase type argument is the
    ''' same interface this class implements, so each method can delegate to MyBase.Channel with the
    ''' identical signature. A SOAP fault arrives as a FaultException, and a transport failure or
    ''' timeout puts the client in the Faulted state. A faulted client cannot be reused: Abort it
    ''' and construct a new one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Mage_Api_Model_Server_V2_HandlerPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType)
        Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType

        ''' <summary>
        ''' Takes the binding and address from the application configuration entry for this
        ''' contract. ClientBase throws InvalidOperationException if the configuration holds no
        ''' endpoint for the contract or more than one; in either case use the overload that names
        ''' an endpoint. No connection is made here; the channel opens on the first operation call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects the configuration endpoint whose name attribute equals endpointConfigurationName
        ''' exactly, taking both binding and address from it. An unknown name makes ClientBase throw
        ''' rather than fall back to another endpoint.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Like the named-endpoint overload, but remoteAddress replaces the configured address
        ''' while the binding still comes from configuration. The string must parse as an absolute
        ''' URI, so one configuration entry can be pointed at different hosts at run time.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the previous overload but takes an EndpointAddress object. That lets the caller
        ''' attach an endpoint identity or address headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client with no configuration file at all: binding and address both come from
        ''' code. The binding must match the address scheme; for example a BasicHttpBinding used
        ''' with an https address needs its security mode set to Transport before it is passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' The Boolean comes straight from the service reply. This call does not close the WCF
        ''' client: its channel stays open until Close or Abort is called on this object, and only
        ''' those calls release the connection.
        ''' </summary>
        Public Function endSession(ByVal sessionId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.endSession
            Return MyBase.Channel.endSession(sessionId)
        End Function

        ''' <summary>
        ''' apiKey travels as an ordinary argument in the message body, so whether it is protected
        ''' in transit depends on the binding chosen in the constructor, such as transport security
        ''' over https. The returned String is not stored anywhere in this class.
        ''' </summary>
        Public Function login(ByVal username As String, ByVal apiKey As String) As String Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.login
            Return MyBase.Channel.login(username, apiKey)
        End Function

        ''' <summary>
        ''' Takes no arguments and, like login, returns a String that this class does not keep; the
        ''' caller owns it from here on.
        ''' </summary>
        Public Function startSession() As String Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.startSession
            Return MyBase.Channel.startSession
        End Function

        ''' <summary>
        ''' The array is returned exactly as deserialized. Callers should test for Nothing before
        ''' reading Length, since an empty reply is not turned into an empty array here.
        ''' </summary>
        Public Function resources(ByVal sessionId As String) As MagentoSync.MagentoSyncService.apiEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.resources
            Return MyBase.Channel.resources(sessionId)
        End Function

        Public Function globalFaults(ByVal sessionId As String) As MagentoSync.MagentoSyncService.existsFaltureEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.globalFaults
            Return MyBase.Channel.globalFaults(sessionId)
        End Function

        ''' <summary>
        ''' resourceName comes before sessionId here. Every other operation in this class takes
        ''' sessionId as its first input argument, and because both are String a swapped call
        ''' compiles without warning.
        ''' </summary>
        Public Function resourceFaults(ByVal resourceName As String, ByVal sessionId As String) As MagentoSync.MagentoSyncService.existsFaltureEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.resourceFaults
            Return MyBase.Channel.resourceFaults(resourceName, sessionId)
        End Function

        ''' <summary>
        ''' Returns storeEntity() from the same type family as storeInfo, which takes storeId as a
        ''' String and returns a single storeEntity.
        ''' </summary>
        Public Function storeList(ByVal sessionId As String) As MagentoSync.MagentoSyncService.storeEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.storeList
            Return MyBase.Channel.storeList(sessionId)
        End Function

        Public Function storeInfo(ByVal sessionId As String, ByVal storeId As String) As MagentoSync.MagentoSyncService.storeEntity Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.storeInfo
            Return MyBase.Channel.storeInfo(sessionId, storeId)
        End Function

        Public Function magentoInfo(ByVal sessionId As String) As MagentoSync.MagentoSyncService.magentoInfoEntity Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.magentoInfo
            Return MyBase.Channel.magentoInfo(sessionId)
        End Function

        ''' <summary>
        ''' Takes only the session string and returns directoryCountryEntity(); directoryRegionList
        ''' is the operation that narrows by a country argument.
        ''' </summary>
        Public Function directoryCountryList(ByVal sessionId As String) As MagentoSync.MagentoSyncService.directoryCountryEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.directoryCountryList
            Return MyBase.Channel.directoryCountryList(sessionId)
        End Function

        ''' <summary>
        ''' country is passed through as a plain String with no format check here; whether it is
        ''' accepted is decided by the service.
        ''' </summary>
        Public Function directoryRegionList(ByVal sessionId As String, ByVal country As String) As MagentoSync.MagentoSyncService.directoryRegionEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.directoryRegionList
            Return MyBase.Channel.directoryRegionList(sessionId, country)
        End Function

        ''' <summary>
        ''' filters is the shared filters type also taken by catalogProductList, salesOrderList,
        ''' salesOrderShipmentList, salesOrderInvoiceList and salesOrderCreditmemoList, so code that
        ''' builds a filters object can serve all six list calls.
        ''' </summary>
        Public Function customerCustomerList(ByVal sessionId As String, ByVal filters As MagentoSync.MagentoSyncService.filters) As MagentoSync.MagentoSyncService.customerCustomerEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.customerCustomerList
            Return MyBase.Channel.customerCustomerList(sessionId, filters)
        End Function

        ''' <summary>
        ''' Returns an Integer, the same type that customerCustomerInfo, customerCustomerUpdate,
        ''' customerCustomerDelete, customerAddressList and customerAddressCreate take as
        ''' customerId, so no conversion is needed between these calls.
        ''' </summary>
        Public Function customerCustomerCreate(ByVal sessionId As String, ByVal customerData As MagentoSync.MagentoSyncService.customerCustomerEntityToCreate) As Integer Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.customerCustomerCreate
            Return MyBase.Channel.customerCustomerCreate(sessionId, customerData)
        End Function

        ''' <summary>
        ''' attributes() is forwarded as given. Nothing and an empty array are both passed through
        ''' without substitution, and how each is read is decided by the service.
        ''' </summary>
        Public Function customerCustomerInfo(ByVal sessionId As String, ByVal customerId As Integer, ByVal attributes() As String) As MagentoSync.MagentoSyncService.customerCustomerEntity Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.customerCustomerInfo
            Return MyBase.Channel.customerCustomerInfo(sessionId, customerId, attributes)
        End Function

        ''' <summary>
        ''' Takes the same customerCustomerEntityToCreate type used for creation, so an update sends
        ''' a whole entity object. Which of its members the service applies is decided remotely, not
        ''' here.
        ''' </summary>
        Public Function customerCustomerUpdate(ByVal sessionId As String, ByVal customerId As Integer, ByVal customerData As MagentoSync.MagentoSyncService.customerCustomerEntityToCreate) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.customerCustomerUpdate
            Return MyBase.Channel.customerCustomerUpdate(sessionId, customerId, customerData)
        End Function

        Public Function customerCustomerDelete(ByVal sessionId As String, ByVal customerId As Integer) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.customerCustomerDelete
            Return MyBase.Channel.customerCustomerDelete(sessionId, customerId)
        End Function

        ''' <summary>
        ''' Takes only the session string; the returned customerGroupEntity() comes back unfiltered
        ''' and unsorted by this class.
        ''' </summary>
        Public Function customerGroupList(ByVal sessionId As String) As MagentoSync.MagentoSyncService.customerGroupEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.customerGroupList
            Return MyBase.Channel.customerGroupList(sessionId)
        End Function

        ''' <summary>
        ''' Returns customerAddressEntityItem(), the same element type customerAddressInfo returns
        ''' singly, so one mapping routine can handle both replies.
        ''' </summary>
        Public Function customerAddressList(ByVal sessionId As String, ByVal customerId As Integer) As MagentoSync.MagentoSyncService.customerAddressEntityItem() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.customerAddressList
            Return MyBase.Channel.customerAddressList(sessionId, customerId)
        End Function

        ''' <summary>
        ''' Returns an Integer, matching the Integer addressId taken by customerAddressInfo,
        ''' customerAddressUpdate and customerAddressDelete.
        ''' </summary>
        Public Function customerAddressCreate(ByVal sessionId As String, ByVal customerId As Integer, ByVal addressData As MagentoSync.MagentoSyncService.customerAddressEntityCreate) As Integer Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.customerAddressCreate
            Return MyBase.Channel.customerAddressCreate(sessionId, customerId, addressData)
        End Function

        Public Function customerAddressInfo(ByVal sessionId As String, ByVal addressId As Integer) As MagentoSync.MagentoSyncService.customerAddressEntityItem Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.customerAddressInfo
            Return MyBase.Channel.customerAddressInfo(sessionId, addressId)
        End Function

        ''' <summary>
        ''' Uses customerAddressEntityCreate for both create and update, so a filled-in address
        ''' object can be sent to either call.
        ''' </summary>
        Public Function customerAddressUpdate(ByVal sessionId As String, ByVal addressId As Integer, ByVal addressData As MagentoSync.MagentoSyncService.customerAddressEntityCreate) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.customerAddressUpdate
            Return MyBase.Channel.customerAddressUpdate(sessionId, addressId, addressData)
        End Function

        Public Function customerAddressDelete(ByVal sessionId As String, ByVal addressId As Integer) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.customerAddressDelete
            Return MyBase.Channel.customerAddressDelete(sessionId, addressId)
        End Function

        ''' <summary>
        ''' The result comes back through storeView1, not as a return value. The Out attribute marks
        ''' it as an output, so the caller declares an Integer, passes it in, and reads it after the
        ''' call returns; sessionId and storeView are inputs only.
        ''' </summary>
        Public Sub catalogCategoryCurrentStore(<System.Runtime.InteropServices.Out()> ByRef storeView1 As Integer, ByVal sessionId As String, ByVal storeView As String) Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogCategoryCurrentStore
            MyBase.Channel.catalogCategoryCurrentStore(storeView1, sessionId, storeView)
        End Sub

        ''' <summary>
        ''' parentId is a String here while catalogCategoryCreate and catalogCategoryMove take
        ''' parentId as Integer. Under Option Strict On an Integer id such as 3 must be converted
        ''' explicitly, for example CStr(3) giving "3", before it is passed here.
        ''' </summary>
        Public Function catalogCategoryTree(ByVal sessionId As String, ByVal parentId As String, ByVal storeView As String) As MagentoSync.MagentoSyncService.catalogCategoryTree Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogCategoryTree
            Return MyBase.Channel.catalogCategoryTree(sessionId, parentId, storeView)
        End Function

        ''' <summary>
        ''' All four inputs are Strings, so numeric website, store or category ids need explicit
        ''' conversion under Option Strict On before this call.
        ''' </summary>
        Public Function catalogCategoryLevel(ByVal sessionId As String, ByVal website As String, ByVal storeView As String, ByVal parentCategory As String) As MagentoSync.MagentoSyncService.catalogCategoryEntityNoChildren() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogCategoryLevel
            Return MyBase.Channel.catalogCategoryLevel(sessionId, website, storeView, parentCategory)
        End Function

        ''' <summary>
        ''' categoryId is an Integer here, matching the return type of catalogCategoryCreate, while
        ''' storeView stays a String.
        ''' </summary>
        Public Function catalogCategoryInfo(ByVal sessionId As String, ByVal categoryId As Integer, ByVal storeView As String, ByVal attributes() As String) As MagentoSync.MagentoSyncService.catalogCategoryInfo Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogCategoryInfo
            Return MyBase.Channel.catalogCategoryInfo(sessionId, categoryId, storeView, attributes)
        End Function

        ''' <summary>
        ''' Returns an Integer, the same type as the categoryId taken by the info, update, move,
        ''' delete and product-assignment category calls. storeView comes last here, after the data
        ''' object.
        ''' </summary>
        Public Function catalogCategoryCreate(ByVal sessionId As String, ByVal parentId As Integer, ByVal categoryData As MagentoSync.MagentoSyncService.catalogCategoryEntityCreate, ByVal storeView As String) As Integer Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogCategoryCreate
            Return MyBase.Channel.catalogCategoryCreate(sessionId, parentId, categoryData, storeView)
        End Function

        ''' <summary>
        ''' Sends a whole catalogCategoryEntityCreate object, the same type used for creation;
        ''' storeView selects the scope the change is sent for.
        ''' </summary>
        Public Function catalogCategoryUpdate(ByVal sessionId As String, ByVal categoryId As Integer, ByVal categoryData As MagentoSync.MagentoSyncService.catalogCategoryEntityCreate, ByVal storeView As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogCategoryUpdate
            Return MyBase.Channel.catalogCategoryUpdate(sessionId, categoryId, categoryData, storeView)
        End Function

        ''' <summary>
        ''' categoryId and parentId are Integers but afterId is a String. An Integer position such
        ''' as 5 must be written as CStr(5), giving "5", because Option Strict On forbids the
        ''' implicit conversion.
        ''' </summary>
        Public Function catalogCategoryMove(ByVal sessionId As String, ByVal categoryId As Integer, ByVal parentId As Integer, ByVal afterId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogCategoryMove
            Return MyBase.Channel.catalogCategoryMove(sessionId, categoryId, parentId, afterId)
        End Function

        ''' <summary>
        ''' Returns the service's Boolean, unlike catalogProductDelete, which returns an Integer.
        ''' </summary>
        Public Function catalogCategoryDelete(ByVal sessionId As String, ByVal categoryId As Integer) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogCategoryDelete
            Return MyBase.Channel.catalogCategoryDelete(sessionId, categoryId)
        End Function

        ''' <summary>
        ''' Returns catalogAssignedProduct() for the given Integer categoryId; an absent reply can
        ''' arrive as Nothing rather than an empty array.
        ''' </summary>
        Public Function catalogCategoryAssignedProducts(ByVal sessionId As String, ByVal categoryId As Integer) As MagentoSync.MagentoSyncService.catalogAssignedProduct() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogCategoryAssignedProducts
            Return MyBase.Channel.catalogCategoryAssignedProducts(sessionId, categoryId)
        End Function

        ''' <summary>
        ''' product is a String whose meaning is chosen by identifierType, the same
        ''' product-plus-identifierType pairing used across the catalog product calls. position is
        ''' also a String, so a numeric sort position needs explicit conversion.
        ''' </summary>
        Public Function catalogCategoryAssignProduct(ByVal sessionId As String, ByVal categoryId As Integer, ByVal product As String, ByVal position As String, ByVal identifierType As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogCategoryAssignProduct
            Return MyBase.Channel.catalogCategoryAssignProduct(sessionId, categoryId, product, position, identifierType)
        End Function

        ''' <summary>
        ''' Same argument layout as catalogCategoryAssignProduct, so a caller can switch between the
        ''' two calls without reshaping its arguments.
        ''' </summary>
        Public Function catalogCategoryUpdateProduct(ByVal sessionId As String, ByVal categoryId As Integer, ByVal product As String, ByVal position As String, ByVal identifierType As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogCategoryUpdateProduct
            Return MyBase.Channel.catalogCategoryUpdateProduct(sessionId, categoryId, product, position, identifierType)
        End Function

        ''' <summary>
        ''' Takes no position argument, unlike the assign and update calls; the product is named by
        ''' product and identifierType alone.
        ''' </summary>
        Public Function catalogCategoryRemoveProduct(ByVal sessionId As String, ByVal categoryId As Integer, ByVal product As String, ByVal identifierType As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogCategoryRemoveProduct
            Return MyBase.Channel.catalogCategoryRemoveProduct(sessionId, categoryId, product, identifierType)
        End Function

        ''' <summary>
        ''' Out-parameter form again: the Integer result is written into storeView1 and read by the
        ''' caller after the call returns.
        ''' </summary>
        Public Sub catalogCategoryAttributeCurrentStore(<System.Runtime.InteropServices.Out()> ByRef storeView1 As Integer, ByVal sessionId As String, ByVal storeView As String) Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogCategoryAttributeCurrentStore
            MyBase.Channel.catalogCategoryAttributeCurrentStore(storeView1, sessionId, storeView)
        End Sub

        ''' <summary>
        ''' Takes only the session string and returns catalogAttributeEntity(), the same element
        ''' type returned by catalogProductAttributeList and
        ''' catalogProductListOfAdditionalAttributes.
        ''' </summary>
        Public Function catalogCategoryAttributeList(ByVal sessionId As String) As MagentoSync.MagentoSyncService.catalogAttributeEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogCategoryAttributeList
            Return MyBase.Channel.catalogCategoryAttributeList(sessionId)
        End Function

        ''' <summary>
        ''' attributeId is a String here, and the reply element type catalogAttributeOptionEntity is
        ''' shared with catalogProductAttributeOptions and catalogProductAttributeTypes.
        ''' </summary>
        Public Function catalogCategoryAttributeOptions(ByVal sessionId As String, ByVal attributeId As String, ByVal storeView As String) As MagentoSync.MagentoSyncService.catalogAttributeOptionEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogCategoryAttributeOptions
            Return MyBase.Channel.catalogCategoryAttributeOptions(sessionId, attributeId, storeView)
        End Function

        ''' <summary>
        ''' The Integer result arrives through storeView1, just as in the category current-store
        ''' call.
        ''' </summary>
        Public Sub catalogProductCurrentStore(<System.Runtime.InteropServices.Out()> ByRef storeView1 As Integer, ByVal sessionId As String, ByVal storeView As String) Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductCurrentStore
            MyBase.Channel.catalogProductCurrentStore(storeView1, sessionId, storeView)
        End Sub

        ''' <summary>
        ''' The product list comes back through the out argument storeView1 as
        ''' catalogProductEntity(), not as a return value. The caller passes an array variable,
        ''' which may be Nothing, and reads it after the call; filters uses the shared filters type.
        ''' </summary>
        Public Sub catalogProductList(<System.Runtime.InteropServices.Out()> ByRef storeView1 As MagentoSync.MagentoSyncService.catalogProductEntity(), ByVal sessionId As String, ByVal filters As MagentoSync.MagentoSyncService.filters, ByVal storeView As String) Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductList
            MyBase.Channel.catalogProductList(storeView1, sessionId, filters, storeView)
        End Sub

        ''' <summary>
        ''' attributes is a single catalogProductRequestAttributes object here rather than the
        ''' String() used by the customer and category info calls.
        ''' </summary>
        Public Function catalogProductInfo(ByVal sessionId As String, ByVal productId As String, ByVal storeView As String, ByVal attributes As MagentoSync.MagentoSyncService.catalogProductRequestAttributes, ByVal identifierType As String) As MagentoSync.MagentoSyncService.catalogProductReturnEntity Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductInfo
            Return MyBase.Channel.catalogProductInfo(sessionId, productId, storeView, attributes, identifierType)
        End Function

        ''' <summary>
        ''' The parameter [set] is bracketed because Set is a Visual Basic keyword. The Integer
        ''' returned differs from the String product argument taken by most product calls, so under
        ''' Option Strict On an id of 42 must be passed onward as CStr(42), giving "42", together
        ''' with a matching identifierType.
        ''' </summary>
        Public Function catalogProductCreate(ByVal sessionId As String, ByVal type As String, ByVal [set] As String, ByVal sku As String, ByVal productData As MagentoSync.MagentoSyncService.catalogProductCreateEntity, ByVal storeView As String) As Integer Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductCreate
            Return MyBase.Channel.catalogProductCreate(sessionId, type, [set], sku, productData, storeView)
        End Function

        ''' <summary>
        ''' Sends a whole catalogProductCreateEntity, the same type used by catalogProductCreate and
        ''' catalogProductMultiUpdate.
        ''' </summary>
        Public Function catalogProductUpdate(ByVal sessionId As String, ByVal product As String, ByVal productData As MagentoSync.MagentoSyncService.catalogProductCreateEntity, ByVal storeView As String, ByVal identifierType As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductUpdate
            Return MyBase.Channel.catalogProductUpdate(sessionId, product, productData, storeView, identifierType)
        End Function

        ''' <summary>
        ''' productIds() and productData() are forwarded as two separate arrays with no length
        ''' comparison here, so a caller that builds them must keep them aligned itself. The
        ''' parameter is named store, not storeView as in the single update.
        ''' </summary>
        Public Function catalogProductMultiUpdate(ByVal sessionId As String, ByVal productIds() As String, ByVal productData() As MagentoSync.MagentoSyncService.catalogProductCreateEntity, ByVal store As String, ByVal identifierType As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductMultiUpdate
            Return MyBase.Channel.catalogProductMultiUpdate(sessionId, productIds, productData, store, identifierType)
        End Function

        ''' <summary>
        ''' specialPrice, fromDate and toDate are all Strings, so the caller chooses their
        ''' formatting. CStr(9.5) yields "9,5" under a culture that uses a comma as decimal
        ''' separator and "9.5" under the invariant culture. The reply is an Integer, not a Boolean.
        ''' </summary>
        Public Function catalogProductSetSpecialPrice(ByVal sessionId As String, ByVal product As String, ByVal specialPrice As String, ByVal fromDate As String, ByVal toDate As String, ByVal storeView As String, ByVal identifierType As String) As Integer Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductSetSpecialPrice
            Return MyBase.Channel.catalogProductSetSpecialPrice(sessionId, product, specialPrice, fromDate, toDate, storeView, identifierType)
        End Function

        ''' <summary>
        ''' Returns a single catalogProductSpecialPriceReturnEntity; product and identifierType
        ''' together name the product.
        ''' </summary>
        Public Function catalogProductGetSpecialPrice(ByVal sessionId As String, ByVal product As String, ByVal storeView As String, ByVal identifierType As String) As MagentoSync.MagentoSyncService.catalogProductSpecialPriceReturnEntity Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductGetSpecialPrice
            Return MyBase.Channel.catalogProductGetSpecialPrice(sessionId, product, storeView, identifierType)
        End Function

        ''' <summary>
        ''' Returns an Integer, where catalogCategoryDelete returns a Boolean, so code that handles
        ''' both deletes cannot share one result test.
        ''' </summary>
        Public Function catalogProductDelete(ByVal sessionId As String, ByVal product As String, ByVal identifierType As String) As Integer Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductDelete
            Return MyBase.Channel.catalogProductDelete(sessionId, product, identifierType)
        End Function

        ''' <summary>
        ''' The fourth current-store operation with the same out-parameter shape: the Integer result
        ''' lands in storeView1.
        ''' </summary>
        Public Sub catalogProductAttributeCurrentStore(<System.Runtime.InteropServices.Out()> ByRef storeView1 As Integer, ByVal sessionId As String, ByVal storeView As String) Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeCurrentStore
            MyBase.Channel.catalogProductAttributeCurrentStore(storeView1, sessionId, storeView)
        End Sub

        ''' <summary>
        ''' attributeSetId is a String here, while catalogProductAttributeList takes setId as an
        ''' Integer, so the same set id needs a different type for each call.
        ''' </summary>
        Public Function catalogProductListOfAdditionalAttributes(ByVal sessionId As String, ByVal productType As String, ByVal attributeSetId As String) As MagentoSync.MagentoSyncService.catalogAttributeEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductListOfAdditionalAttributes
            Return MyBase.Channel.catalogProductListOfAdditionalAttributes(sessionId, productType, attributeSetId)
        End Function

        ''' <summary>
        ''' setId is an Integer; converting from the String ids used elsewhere requires CInt or
        ''' Integer.Parse under Option Strict On, and either throws on non-numeric text.
        ''' </summary>
        Public Function catalogProductAttributeList(ByVal sessionId As String, ByVal setId As Integer) As MagentoSync.MagentoSyncService.catalogAttributeEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeList
            Return MyBase.Channel.catalogProductAttributeList(sessionId, setId)
        End Function

        ''' <summary>
        ''' Same signature and reply type as catalogCategoryAttributeOptions, with attributeId and
        ''' storeView as Strings.
        ''' </summary>
        Public Function catalogProductAttributeOptions(ByVal sessionId As String, ByVal attributeId As String, ByVal storeView As String) As MagentoSync.MagentoSyncService.catalogAttributeOptionEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeOptions
            Return MyBase.Channel.catalogProductAttributeOptions(sessionId, attributeId, storeView)
        End Function

        ''' <summary>
        ''' Returns an Integer, while catalogProductAttributeSetRemove,
        ''' catalogProductAttributeSetAttributeAdd and catalogProductAttributeSetGroupAdd take
        ''' attributeSetId as a String. A returned 12 must be sent as CStr(12), giving "12".
        ''' skeletonSetId is also a String.
        ''' </summary>
        Public Function catalogProductAttributeSetCreate(ByVal sessionId As String, ByVal attributeSetName As String, ByVal skeletonSetId As String) As Integer Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeSetCreate
            Return MyBase.Channel.catalogProductAttributeSetCreate(sessionId, attributeSetName, skeletonSetId)
        End Function

        ''' <summary>
        ''' forceProductsRemove is a String, not a Boolean, so the caller supplies the text form the
        ''' service expects.
        ''' </summary>
        Public Function catalogProductAttributeSetRemove(ByVal sessionId As String, ByVal attributeSetId As String, ByVal forceProductsRemove As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeSetRemove
            Return MyBase.Channel.catalogProductAttributeSetRemove(sessionId, attributeSetId, forceProductsRemove)
        End Function

        Public Function catalogProductAttributeSetList(ByVal sessionId As String) As MagentoSync.MagentoSyncService.catalogProductAttributeSetEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeSetList
            Return MyBase.Channel.catalogProductAttributeSetList(sessionId)
        End Function

        ''' <summary>
        ''' attributeId, attributeSetId, attributeGroupId and sortOrder are all Strings, so each
        ''' numeric value needs explicit conversion before the call.
        ''' </summary>
        Public Function catalogProductAttributeSetAttributeAdd(ByVal sessionId As String, ByVal attributeId As String, ByVal attributeSetId As String, ByVal attributeGroupId As String, ByVal sortOrder As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeSetAttributeAdd
            Return MyBase.Channel.catalogProductAttributeSetAttributeAdd(sessionId, attributeId, attributeSetId, attributeGroupId, sortOrder)
        End Function

        Public Function catalogProductAttributeSetAttributeRemove(ByVal sessionId As String, ByVal attributeId As String, ByVal attributeSetId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeSetAttributeRemove
            Return MyBase.Channel.catalogProductAttributeSetAttributeRemove(sessionId, attributeId, attributeSetId)
        End Function

        ''' <summary>
        ''' Returns an Integer, while catalogProductAttributeSetGroupRename and
        ''' catalogProductAttributeSetGroupRemove take the group id as a String, so it must be
        ''' converted before either call.
        ''' </summary>
        Public Function catalogProductAttributeSetGroupAdd(ByVal sessionId As String, ByVal attributeSetId As String, ByVal groupName As String) As Integer Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeSetGroupAdd
            Return MyBase.Channel.catalogProductAttributeSetGroupAdd(sessionId, attributeSetId, groupName)
        End Function

        Public Function catalogProductAttributeSetGroupRename(ByVal sessionId As String, ByVal groupId As String, ByVal groupName As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeSetGroupRename
            Return MyBase.Channel.catalogProductAttributeSetGroupRename(sessionId, groupId, groupName)
        End Function

        Public Function catalogProductAttributeSetGroupRemove(ByVal sessionId As String, ByVal attributeGroupId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeSetGroupRemove
            Return MyBase.Channel.catalogProductAttributeSetGroupRemove(sessionId, attributeGroupId)
        End Function

        ''' <summary>
        ''' The reply reuses catalogAttributeOptionEntity(), the same element type as the attribute
        ''' option lists.
        ''' </summary>
        Public Function catalogProductAttributeTypes(ByVal sessionId As String) As MagentoSync.MagentoSyncService.catalogAttributeOptionEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeTypes
            Return MyBase.Channel.catalogProductAttributeTypes(sessionId)
        End Function

        ''' <summary>
        ''' Returns an Integer, while catalogProductAttributeRemove, Info, Update, AddOption and
        ''' RemoveOption all take attribute as a String.
        ''' </summary>
        Public Function catalogProductAttributeCreate(ByVal sessionId As String, ByVal data As MagentoSync.MagentoSyncService.catalogProductAttributeEntityToCreate) As Integer Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeCreate
            Return MyBase.Channel.catalogProductAttributeCreate(sessionId, data)
        End Function

        Public Function catalogProductAttributeRemove(ByVal sessionId As String, ByVal attribute As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeRemove
            Return MyBase.Channel.catalogProductAttributeRemove(sessionId, attribute)
        End Function

        Public Function catalogProductAttributeInfo(ByVal sessionId As String, ByVal attribute As String) As MagentoSync.MagentoSyncService.catalogProductAttributeEntity Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeInfo
            Return MyBase.Channel.catalogProductAttributeInfo(sessionId, attribute)
        End Function

        ''' <summary>
        ''' Update takes catalogProductAttributeEntityToUpdate, a different type from the ToCreate
        ''' object used by catalogProductAttributeCreate, so a created entity cannot be resent as
        ''' is.
        ''' </summary>
        Public Function catalogProductAttributeUpdate(ByVal sessionId As String, ByVal attribute As String, ByVal data As MagentoSync.MagentoSyncService.catalogProductAttributeEntityToUpdate) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeUpdate
            Return MyBase.Channel.catalogProductAttributeUpdate(sessionId, attribute, data)
        End Function

        ''' <summary>
        ''' Adds through a catalogProductAttributeOptionEntityToAdd object and returns only a
        ''' Boolean; no option id comes back from this call.
        ''' </summary>
        Public Function catalogProductAttributeAddOption(ByVal sessionId As String, ByVal attribute As String, ByVal data As MagentoSync.MagentoSyncService.catalogProductAttributeOptionEntityToAdd) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeAddOption
            Return MyBase.Channel.catalogProductAttributeAddOption(sessionId, attribute, data)
        End Function

        ''' <summary>
        ''' optionId is a String; option ids are read from the option list calls, whose replies use
        ''' catalogAttributeOptionEntity.
        ''' </summary>
        Public Function catalogProductAttributeRemoveOption(ByVal sessionId As String, ByVal attribute As String, ByVal optionId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeRemoveOption
            Return MyBase.Channel.catalogProductAttributeRemoveOption(sessionId, attribute, optionId)
        End Function

        Public Function catalogProductTypeList(ByVal sessionId As String) As MagentoSync.MagentoSyncService.catalogProductTypeEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductTypeList
            Return MyBase.Channel.catalogProductTypeList(sessionId)
        End Function

        ''' <summary>
        ''' Returns catalogProductTierPriceEntity(), the same element type
        ''' catalogProductAttributeTierPriceUpdate takes, so a read, edit and send-back cycle can
        ''' reuse the array.
        ''' </summary>
        Public Function catalogProductAttributeTierPriceInfo(ByVal sessionId As String, ByVal product As String, ByVal identifierType As String) As MagentoSync.MagentoSyncService.catalogProductTierPriceEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeTierPriceInfo
            Return MyBase.Channel.catalogProductAttributeTierPriceInfo(sessionId, product, identifierType)
        End Function

        ''' <summary>
        ''' The tier_price array is forwarded whole; this class neither merges it with existing data
        ''' nor checks it. The reply is an Integer.
        ''' </summary>
        Public Function catalogProductAttributeTierPriceUpdate(ByVal sessionId As String, ByVal product As String, ByVal tier_price() As MagentoSync.MagentoSyncService.catalogProductTierPriceEntity, ByVal identifierType As String) As Integer Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeTierPriceUpdate
            Return MyBase.Channel.catalogProductAttributeTierPriceUpdate(sessionId, product, tier_price, identifierType)
        End Function

        ''' <summary>
        ''' Out-parameter form: the Integer result is written into storeView1.
        ''' </summary>
        Public Sub catalogProductAttributeMediaCurrentStore(<System.Runtime.InteropServices.Out()> ByRef storeView1 As Integer, ByVal sessionId As String, ByVal storeView As String) Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeMediaCurrentStore
            MyBase.Channel.catalogProductAttributeMediaCurrentStore(storeView1, sessionId, storeView)
        End Sub

        ''' <summary>
        ''' Returns catalogProductImageEntity(), the same element type
        ''' catalogProductAttributeMediaInfo returns singly.
        ''' </summary>
        Public Function catalogProductAttributeMediaList(ByVal sessionId As String, ByVal product As String, ByVal storeView As String, ByVal identifierType As String) As MagentoSync.MagentoSyncService.catalogProductImageEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeMediaList
            Return MyBase.Channel.catalogProductAttributeMediaList(sessionId, product, storeView, identifierType)
        End Function

        Public Function catalogProductAttributeMediaInfo(ByVal sessionId As String, ByVal product As String, ByVal file As String, ByVal storeView As String, ByVal identifierType As String) As MagentoSync.MagentoSyncService.catalogProductImageEntity Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeMediaInfo
            Return MyBase.Channel.catalogProductAttributeMediaInfo(sessionId, product, file, storeView, identifierType)
        End Function

        ''' <summary>
        ''' setId is a String here, unlike the Integer setId taken by catalogProductAttributeList.
        ''' </summary>
        Public Function catalogProductAttributeMediaTypes(ByVal sessionId As String, ByVal setId As String) As MagentoSync.MagentoSyncService.catalogProductAttributeMediaTypeEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeMediaTypes
            Return MyBase.Channel.catalogProductAttributeMediaTypes(sessionId, setId)
        End Function

        ''' <summary>
        ''' Returns a String, the same type taken as file by the media info, update and remove
        ''' calls, so no conversion is needed between them.
        ''' </summary>
        Public Function catalogProductAttributeMediaCreate(ByVal sessionId As String, ByVal product As String, ByVal data As MagentoSync.MagentoSyncService.catalogProductAttributeMediaCreateEntity, ByVal storeView As String, ByVal identifierType As String) As String Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeMediaCreate
            Return MyBase.Channel.catalogProductAttributeMediaCreate(sessionId, product, data, storeView, identifierType)
        End Function

        ''' <summary>
        ''' Reuses catalogProductAttributeMediaCreateEntity for updates; the image is addressed by
        ''' product, identifierType and file.
        ''' </summary>
        Public Function catalogProductAttributeMediaUpdate(ByVal sessionId As String, ByVal product As String, ByVal file As String, ByVal data As MagentoSync.MagentoSyncService.catalogProductAttributeMediaCreateEntity, ByVal storeView As String, ByVal identifierType As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeMediaUpdate
            Return MyBase.Channel.catalogProductAttributeMediaUpdate(sessionId, product, file, data, storeView, identifierType)
        End Function

        ''' <summary>
        ''' Takes no storeView, unlike the other media calls that take one.
        ''' </summary>
        Public Function catalogProductAttributeMediaRemove(ByVal sessionId As String, ByVal product As String, ByVal file As String, ByVal identifierType As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductAttributeMediaRemove
            Return MyBase.Channel.catalogProductAttributeMediaRemove(sessionId, product, file, identifierType)
        End Function

        ''' <summary>
        ''' type is a String; catalogProductLinkTypes returns String(), the same element type, as a
        ''' source of values for it.
        ''' </summary>
        Public Function catalogProductLinkList(ByVal sessionId As String, ByVal type As String, ByVal product As String, ByVal identifierType As String) As MagentoSync.MagentoSyncService.catalogProductLinkEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductLinkList
            Return MyBase.Channel.catalogProductLinkList(sessionId, type, product, identifierType)
        End Function

        ''' <summary>
        ''' Assign and update share one argument layout, including a catalogProductLinkEntity data
        ''' object, so a caller can switch between them without reshaping arguments.
        ''' </summary>
        Public Function catalogProductLinkAssign(ByVal sessionId As String, ByVal type As String, ByVal product As String, ByVal linkedProduct As String, ByVal data As MagentoSync.MagentoSyncService.catalogProductLinkEntity, ByVal identifierType As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductLinkAssign
            Return MyBase.Channel.catalogProductLinkAssign(sessionId, type, product, linkedProduct, data, identifierType)
        End Function

        Public Function catalogProductLinkUpdate(ByVal sessionId As String, ByVal type As String, ByVal product As String, ByVal linkedProduct As String, ByVal data As MagentoSync.MagentoSyncService.catalogProductLinkEntity, ByVal identifierType As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductLinkUpdate
            Return MyBase.Channel.catalogProductLinkUpdate(sessionId, type, product, linkedProduct, data, identifierType)
        End Function

        ''' <summary>
        ''' Same as assign but with no data object; the link is named by type, product and
        ''' linkedProduct.
        ''' </summary>
        Public Function catalogProductLinkRemove(ByVal sessionId As String, ByVal type As String, ByVal product As String, ByVal linkedProduct As String, ByVal identifierType As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductLinkRemove
            Return MyBase.Channel.catalogProductLinkRemove(sessionId, type, product, linkedProduct, identifierType)
        End Function

        Public Function catalogProductLinkTypes(ByVal sessionId As String) As String() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductLinkTypes
            Return MyBase.Channel.catalogProductLinkTypes(sessionId)
        End Function

        ''' <summary>
        ''' type is a String as in the other link calls; the reply is
        ''' catalogProductLinkAttributeEntity().
        ''' </summary>
        Public Function catalogProductLinkAttributes(ByVal sessionId As String, ByVal type As String) As MagentoSync.MagentoSyncService.catalogProductLinkAttributeEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductLinkAttributes
            Return MyBase.Channel.catalogProductLinkAttributes(sessionId, type)
        End Function

        ''' <summary>
        ''' Returns only a Boolean, so no option identifier comes back;
        ''' catalogProductCustomOptionList is the operation here that returns option entities for a
        ''' product. store is the scope argument.
        ''' </summary>
        Public Function catalogProductCustomOptionAdd(ByVal sessionId As String, ByVal productId As String, ByVal data As MagentoSync.MagentoSyncService.catalogProductCustomOptionToAdd, ByVal store As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductCustomOptionAdd
            Return MyBase.Channel.catalogProductCustomOptionAdd(sessionId, productId, data, store)
        End Function

        ''' <summary>
        ''' optionId is a String; update takes catalogProductCustomOptionToUpdate, not the ToAdd
        ''' type used when adding.
        ''' </summary>
        Public Function catalogProductCustomOptionUpdate(ByVal sessionId As String, ByVal optionId As String, ByVal data As MagentoSync.MagentoSyncService.catalogProductCustomOptionToUpdate, ByVal store As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductCustomOptionUpdate
            Return MyBase.Channel.catalogProductCustomOptionUpdate(sessionId, optionId, data, store)
        End Function

        Public Function catalogProductCustomOptionTypes(ByVal sessionId As String) As MagentoSync.MagentoSyncService.catalogProductCustomOptionTypesEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductCustomOptionTypes
            Return MyBase.Channel.catalogProductCustomOptionTypes(sessionId)
        End Function

        ''' <summary>
        ''' Returns a single catalogProductCustomOptionInfoEntity for one optionId within the given
        ''' store.
        ''' </summary>
        Public Function catalogProductCustomOptionInfo(ByVal sessionId As String, ByVal optionId As String, ByVal store As String) As MagentoSync.MagentoSyncService.catalogProductCustomOptionInfoEntity Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductCustomOptionInfo
            Return MyBase.Channel.catalogProductCustomOptionInfo(sessionId, optionId, store)
        End Function

        Public Function catalogProductCustomOptionList(ByVal sessionId As String, ByVal productId As String, ByVal store As String) As MagentoSync.MagentoSyncService.catalogProductCustomOptionListEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductCustomOptionList
            Return MyBase.Channel.catalogProductCustomOptionList(sessionId, productId, store)
        End Function

        Public Function catalogProductCustomOptionRemove(ByVal sessionId As String, ByVal optionId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductCustomOptionRemove
            Return MyBase.Channel.catalogProductCustomOptionRemove(sessionId, optionId)
        End Function

        Public Function catalogProductCustomOptionValueInfo(ByVal sessionId As String, ByVal valueId As String, ByVal store As String) As MagentoSync.MagentoSyncService.catalogProductCustomOptionValueInfoEntity Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductCustomOptionValueInfo
            Return MyBase.Channel.catalogProductCustomOptionValueInfo(sessionId, valueId, store)
        End Function

        ''' <summary>
        ''' Returns catalogProductCustomOptionValueListEntity(); its value ids feed the String
        ''' valueId of the value info, update and remove calls.
        ''' </summary>
        Public Function catalogProductCustomOptionValueList(ByVal sessionId As String, ByVal optionId As String, ByVal store As String) As MagentoSync.MagentoSyncService.catalogProductCustomOptionValueListEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductCustomOptionValueList
            Return MyBase.Channel.catalogProductCustomOptionValueList(sessionId, optionId, store)
        End Function

        ''' <summary>
        ''' data() is an array of catalogProductCustomOptionValueAddEntity, so several values can be
        ''' sent in one call; the reply is a single Boolean for the whole batch.
        ''' </summary>
        Public Function catalogProductCustomOptionValueAdd(ByVal sessionId As String, ByVal optionId As String, ByVal data() As MagentoSync.MagentoSyncService.catalogProductCustomOptionValueAddEntity, ByVal store As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductCustomOptionValueAdd
            Return MyBase.Channel.catalogProductCustomOptionValueAdd(sessionId, optionId, data, store)
        End Function

        ''' <summary>
        ''' The scope parameter is named storeId here, while the other custom option calls name it
        ''' store. This matters only to callers using named arguments such as store:=.
        ''' </summary>
        Public Function catalogProductCustomOptionValueUpdate(ByVal sessionId As String, ByVal valueId As String, ByVal data As MagentoSync.MagentoSyncService.catalogProductCustomOptionValueUpdateEntity, ByVal storeId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductCustomOptionValueUpdate
            Return MyBase.Channel.catalogProductCustomOptionValueUpdate(sessionId, valueId, data, storeId)
        End Function

        Public Function catalogProductCustomOptionValueRemove(ByVal sessionId As String, ByVal valueId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductCustomOptionValueRemove
            Return MyBase.Channel.catalogProductCustomOptionValueRemove(sessionId, valueId)
        End Function

        ''' <summary>
        ''' Uses the shared filters type; each returned salesOrderListEntity is a list-shaped
        ''' record, while salesOrderInfo returns the fuller salesOrderEntity.
        ''' </summary>
        Public Function salesOrderList(ByVal sessionId As String, ByVal filters As MagentoSync.MagentoSyncService.filters) As MagentoSync.MagentoSyncService.salesOrderListEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderList
            Return MyBase.Channel.salesOrderList(sessionId, filters)
        End Function

        ''' <summary>
        ''' Orders are addressed by orderIncrementId as a String; no Integer order id is taken
        ''' anywhere in this class.
        ''' </summary>
        Public Function salesOrderInfo(ByVal sessionId As String, ByVal orderIncrementId As String) As MagentoSync.MagentoSyncService.salesOrderEntity Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderInfo
            Return MyBase.Channel.salesOrderInfo(sessionId, orderIncrementId)
        End Function

        ''' <summary>
        ''' status, comment and notify are all Strings, so a Boolean notify flag must be turned into
        ''' the text the service accepts.
        ''' </summary>
        Public Function salesOrderAddComment(ByVal sessionId As String, ByVal orderIncrementId As String, ByVal status As String, ByVal comment As String, ByVal notify As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderAddComment
            Return MyBase.Channel.salesOrderAddComment(sessionId, orderIncrementId, status, comment, notify)
        End Function

        ''' <summary>
        ''' Hold, unhold and cancel share one shape: the session string and orderIncrementId in, a
        ''' Boolean out.
        ''' </summary>
        Public Function salesOrderHold(ByVal sessionId As String, ByVal orderIncrementId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderHold
            Return MyBase.Channel.salesOrderHold(sessionId, orderIncrementId)
        End Function

        Public Function salesOrderUnhold(ByVal sessionId As String, ByVal orderIncrementId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderUnhold
            Return MyBase.Channel.salesOrderUnhold(sessionId, orderIncrementId)
        End Function

        Public Function salesOrderCancel(ByVal sessionId As String, ByVal orderIncrementId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderCancel
            Return MyBase.Channel.salesOrderCancel(sessionId, orderIncrementId)
        End Function

        Public Function salesOrderShipmentList(ByVal sessionId As String, ByVal filters As MagentoSync.MagentoSyncService.filters) As MagentoSync.MagentoSyncService.salesOrderShipmentEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderShipmentList
            Return MyBase.Channel.salesOrderShipmentList(sessionId, filters)
        End Function

        Public Function salesOrderShipmentInfo(ByVal sessionId As String, ByVal shipmentIncrementId As String) As MagentoSync.MagentoSyncService.salesOrderShipmentEntity Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderShipmentInfo
            Return MyBase.Channel.salesOrderShipmentInfo(sessionId, shipmentIncrementId)
        End Function

        ''' <summary>
        ''' email and includeComment are Integers here, while salesOrderShipmentAddComment and
        ''' salesOrderInvoiceCreate take their email flags as Strings, so the caller must match each
        ''' signature. The reply is a String.
        ''' </summary>
        Public Function salesOrderShipmentCreate(ByVal sessionId As String, ByVal orderIncrementId As String, ByVal itemsQty() As MagentoSync.MagentoSyncService.orderItemIdQty, ByVal comment As String, ByVal email As Integer, ByVal includeComment As Integer) As String Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderShipmentCreate
            Return MyBase.Channel.salesOrderShipmentCreate(sessionId, orderIncrementId, itemsQty, comment, email, includeComment)
        End Function

        ''' <summary>
        ''' The Boolean result is written into shipmentIncrementId1, not returned, and
        ''' shipmentIncrementId is the input that names the shipment. email and includeInEmail are
        ''' Strings.
        ''' </summary>
        Public Sub salesOrderShipmentAddComment(<System.Runtime.InteropServices.Out()> ByRef shipmentIncrementId1 As Boolean, ByVal sessionId As String, ByVal shipmentIncrementId As String, ByVal comment As String, ByVal email As String, ByVal includeInEmail As String) Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderShipmentAddComment
            MyBase.Channel.salesOrderShipmentAddComment(shipmentIncrementId1, sessionId, shipmentIncrementId, comment, email, includeInEmail)
        End Sub

        ''' <summary>
        ''' Returns an Integer, while salesOrderShipmentRemoveTrack takes trackId as a String, so
        ''' CStr is needed between them under Option Strict On.
        ''' </summary>
        Public Function salesOrderShipmentAddTrack(ByVal sessionId As String, ByVal shipmentIncrementId As String, ByVal carrier As String, ByVal title As String, ByVal trackNumber As String) As Integer Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderShipmentAddTrack
            Return MyBase.Channel.salesOrderShipmentAddTrack(sessionId, shipmentIncrementId, carrier, title, trackNumber)
        End Function

        Public Function salesOrderShipmentSendInfo(ByVal sessionId As String, ByVal shipmentIncrementId As String, ByVal comment As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderShipmentSendInfo
            Return MyBase.Channel.salesOrderShipmentSendInfo(sessionId, shipmentIncrementId, comment)
        End Function

        Public Function salesOrderShipmentRemoveTrack(ByVal sessionId As String, ByVal shipmentIncrementId As String, ByVal trackId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderShipmentRemoveTrack
            Return MyBase.Channel.salesOrderShipmentRemoveTrack(sessionId, shipmentIncrementId, trackId)
        End Function

        ''' <summary>
        ''' Returns associativeEntity(), the same key-and-value style type catalogProductTagAdd
        ''' returns.
        ''' </summary>
        Public Function salesOrderShipmentGetCarriers(ByVal sessionId As String, ByVal orderIncrementId As String) As MagentoSync.MagentoSyncService.associativeEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderShipmentGetCarriers
            Return MyBase.Channel.salesOrderShipmentGetCarriers(sessionId, orderIncrementId)
        End Function

        ''' <summary>
        ''' Uses the shared filters type; the reply element salesOrderInvoiceEntity is also what
        ''' salesOrderInvoiceInfo returns singly.
        ''' </summary>
        Public Function salesOrderInvoiceList(ByVal sessionId As String, ByVal filters As MagentoSync.MagentoSyncService.filters) As MagentoSync.MagentoSyncService.salesOrderInvoiceEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderInvoiceList
            Return MyBase.Channel.salesOrderInvoiceList(sessionId, filters)
        End Function

        Public Function salesOrderInvoiceInfo(ByVal sessionId As String, ByVal invoiceIncrementId As String) As MagentoSync.MagentoSyncService.salesOrderInvoiceEntity Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderInvoiceInfo
            Return MyBase.Channel.salesOrderInvoiceInfo(sessionId, invoiceIncrementId)
        End Function

        ''' <summary>
        ''' email and includeComment are Strings here but Integers in salesOrderShipmentCreate;
        ''' Option Strict On rejects passing an Integer variable to either String parameter.
        ''' </summary>
        Public Function salesOrderInvoiceCreate(ByVal sessionId As String, ByVal invoiceIncrementId As String, ByVal itemsQty() As MagentoSync.MagentoSyncService.orderItemIdQty, ByVal comment As String, ByVal email As String, ByVal includeComment As String) As String Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderInvoiceCreate
            Return MyBase.Channel.salesOrderInvoiceCreate(sessionId, invoiceIncrementId, itemsQty, comment, email, includeComment)
        End Function

        Public Function salesOrderInvoiceAddComment(ByVal sessionId As String, ByVal invoiceIncrementId As String, ByVal comment As String, ByVal email As String, ByVal includeComment As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderInvoiceAddComment
            Return MyBase.Channel.salesOrderInvoiceAddComment(sessionId, invoiceIncrementId, comment, email, includeComment)
        End Function

        ''' <summary>
        ''' Capture, void and cancel each take only the session string and invoiceIncrementId and
        ''' return a Boolean.
        ''' </summary>
        Public Function salesOrderInvoiceCapture(ByVal sessionId As String, ByVal invoiceIncrementId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderInvoiceCapture
            Return MyBase.Channel.salesOrderInvoiceCapture(sessionId, invoiceIncrementId)
        End Function

        Public Function salesOrderInvoiceVoid(ByVal sessionId As String, ByVal invoiceIncrementId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderInvoiceVoid
            Return MyBase.Channel.salesOrderInvoiceVoid(sessionId, invoiceIncrementId)
        End Function

        Public Function salesOrderInvoiceCancel(ByVal sessionId As String, ByVal invoiceIncrementId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderInvoiceCancel
            Return MyBase.Channel.salesOrderInvoiceCancel(sessionId, invoiceIncrementId)
        End Function

        ''' <summary>
        ''' Uses the shared filters type; the element type salesOrderCreditmemoEntity is reused by
        ''' salesOrderCreditmemoInfo.
        ''' </summary>
        Public Function salesOrderCreditmemoList(ByVal sessionId As String, ByVal filters As MagentoSync.MagentoSyncService.filters) As MagentoSync.MagentoSyncService.salesOrderCreditmemoEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderCreditmemoList
            Return MyBase.Channel.salesOrderCreditmemoList(sessionId, filters)
        End Function

        Public Function salesOrderCreditmemoInfo(ByVal sessionId As String, ByVal creditmemoIncrementId As String) As MagentoSync.MagentoSyncService.salesOrderCreditmemoEntity Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderCreditmemoInfo
            Return MyBase.Channel.salesOrderCreditmemoInfo(sessionId, creditmemoIncrementId)
        End Function

        ''' <summary>
        ''' notifyCustomer and includeComment are Integers, while refundToStoreCreditAmount is a
        ''' String whose decimal separator follows whatever culture the caller formats with;
        ''' CStr(12.5) can give "12,5" or "12.5".
        ''' </summary>
        Public Function salesOrderCreditmemoCreate(ByVal sessionId As String, ByVal orderIncrementId As String, ByVal creditmemoData As MagentoSync.MagentoSyncService.salesOrderCreditmemoData, ByVal comment As String, ByVal notifyCustomer As Integer, ByVal includeComment As Integer, ByVal refundToStoreCreditAmount As String) As String Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderCreditmemoCreate
            Return MyBase.Channel.salesOrderCreditmemoCreate(sessionId, orderIncrementId, creditmemoData, comment, notifyCustomer, includeComment, refundToStoreCreditAmount)
        End Function

        ''' <summary>
        ''' notifyCustomer and includeComment are Integers here as in salesOrderCreditmemoCreate,
        ''' unlike the String flags of the invoice comment call.
        ''' </summary>
        Public Function salesOrderCreditmemoAddComment(ByVal sessionId As String, ByVal creditmemoIncrementId As String, ByVal comment As String, ByVal notifyCustomer As Integer, ByVal includeComment As Integer) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderCreditmemoAddComment
            Return MyBase.Channel.salesOrderCreditmemoAddComment(sessionId, creditmemoIncrementId, comment, notifyCustomer, includeComment)
        End Function

        Public Function salesOrderCreditmemoCancel(ByVal sessionId As String, ByVal creditmemoIncrementId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.salesOrderCreditmemoCancel
            Return MyBase.Channel.salesOrderCreditmemoCancel(sessionId, creditmemoIncrementId)
        End Function

        ''' <summary>
        ''' products() is a String array; the reply catalogInventoryStockItemEntity() is not
        ''' guaranteed by this class to follow the input order.
        ''' </summary>
        Public Function catalogInventoryStockItemList(ByVal sessionId As String, ByVal products() As String) As MagentoSync.MagentoSyncService.catalogInventoryStockItemEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogInventoryStockItemList
            Return MyBase.Channel.catalogInventoryStockItemList(sessionId, products)
        End Function

        ''' <summary>
        ''' Returns an Integer, not a Boolean as the multi-update does.
        ''' </summary>
        Public Function catalogInventoryStockItemUpdate(ByVal sessionId As String, ByVal product As String, ByVal data As MagentoSync.MagentoSyncService.catalogInventoryStockItemUpdateEntity) As Integer Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogInventoryStockItemUpdate
            Return MyBase.Channel.catalogInventoryStockItemUpdate(sessionId, product, data)
        End Function

        ''' <summary>
        ''' productIds() and productData() are sent as two separate arrays; this method does not
        ''' compare their lengths.
        ''' </summary>
        Public Function catalogInventoryStockItemMultiUpdate(ByVal sessionId As String, ByVal productIds() As String, ByVal productData() As MagentoSync.MagentoSyncService.catalogInventoryStockItemUpdateEntity) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogInventoryStockItemMultiUpdate
            Return MyBase.Channel.catalogInventoryStockItemMultiUpdate(sessionId, productIds, productData)
        End Function

        ''' <summary>
        ''' Returns an Integer, the type every later shoppingCart call takes as quoteId. storeId is
        ''' a String throughout the cart calls except shoppingCartPaymentList, which names it store.
        ''' </summary>
        Public Function shoppingCartCreate(ByVal sessionId As String, ByVal storeId As String) As Integer Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.shoppingCartCreate
            Return MyBase.Channel.shoppingCartCreate(sessionId, storeId)
        End Function

        Public Function shoppingCartInfo(ByVal sessionId As String, ByVal quoteId As Integer, ByVal storeId As String) As MagentoSync.MagentoSyncService.shoppingCartInfoEntity Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.shoppingCartInfo
            Return MyBase.Channel.shoppingCartInfo(sessionId, quoteId, storeId)
        End Function

        ''' <summary>
        ''' licenses() is a String array forwarded as is, and the reply is a String;
        ''' shoppingCartLicense returns the license entities for the same quote.
        ''' </summary>
        Public Function shoppingCartOrder(ByVal sessionId As String, ByVal quoteId As Integer, ByVal storeId As String, ByVal licenses() As String) As String Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.shoppingCartOrder
            Return MyBase.Channel.shoppingCartOrder(sessionId, quoteId, storeId, licenses)
        End Function

        ''' <summary>
        ''' Returns shoppingCartTotalsEntity() rather than a single totals object, so the caller
        ''' reads the totals element by element.
        ''' </summary>
        Public Function shoppingCartTotals(ByVal sessionId As String, ByVal quoteId As Integer, ByVal storeId As String) As MagentoSync.MagentoSyncService.shoppingCartTotalsEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.shoppingCartTotals
            Return MyBase.Channel.shoppingCartTotals(sessionId, quoteId, storeId)
        End Function

        Public Function shoppingCartLicense(ByVal sessionId As String, ByVal quoteId As Integer, ByVal storeId As String) As MagentoSync.MagentoSyncService.shoppingCartLicenseEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.shoppingCartLicense
            Return MyBase.Channel.shoppingCartLicense(sessionId, quoteId, storeId)
        End Function

        ''' <summary>
        ''' Add, update, remove and shoppingCartProductMoveToCustomerQuote all take the same
        ''' shoppingCartProductEntity() array and return a single Boolean for the whole batch.
        ''' </summary>
        Public Function shoppingCartProductAdd(ByVal sessionId As String, ByVal quoteId As Integer, ByVal products() As MagentoSync.MagentoSyncService.shoppingCartProductEntity, ByVal storeId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.shoppingCartProductAdd
            Return MyBase.Channel.shoppingCartProductAdd(sessionId, quoteId, products, storeId)
        End Function

        Public Function shoppingCartProductUpdate(ByVal sessionId As String, ByVal quoteId As Integer, ByVal products() As MagentoSync.MagentoSyncService.shoppingCartProductEntity, ByVal storeId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.shoppingCartProductUpdate
            Return MyBase.Channel.shoppingCartProductUpdate(sessionId, quoteId, products, storeId)
        End Function

        Public Function shoppingCartProductRemove(ByVal sessionId As String, ByVal quoteId As Integer, ByVal products() As MagentoSync.MagentoSyncService.shoppingCartProductEntity, ByVal storeId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.shoppingCartProductRemove
            Return MyBase.Channel.shoppingCartProductRemove(sessionId, quoteId, products, storeId)
        End Function

        ''' <summary>
        ''' Returns catalogProductEntity(), the same element type as the out argument of
        ''' catalogProductList, so one mapping can serve both.
        ''' </summary>
        Public Function shoppingCartProductList(ByVal sessionId As String, ByVal quoteId As Integer, ByVal storeId As String) As MagentoSync.MagentoSyncService.catalogProductEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.shoppingCartProductList
            Return MyBase.Channel.shoppingCartProductList(sessionId, quoteId, storeId)
        End Function

        Public Function shoppingCartProductMoveToCustomerQuote(ByVal sessionId As String, ByVal quoteId As Integer, ByVal products() As MagentoSync.MagentoSyncService.shoppingCartProductEntity, ByVal storeId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.shoppingCartProductMoveToCustomerQuote
            Return MyBase.Channel.shoppingCartProductMoveToCustomerQuote(sessionId, quoteId, products, storeId)
        End Function

        ''' <summary>
        ''' Takes one shoppingCartCustomerEntity, while shoppingCartCustomerAddresses takes an array
        ''' of address entities in a parameter also named customer.
        ''' </summary>
        Public Function shoppingCartCustomerSet(ByVal sessionId As String, ByVal quoteId As Integer, ByVal customer As MagentoSync.MagentoSyncService.shoppingCartCustomerEntity, ByVal storeId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.shoppingCartCustomerSet
            Return MyBase.Channel.shoppingCartCustomerSet(sessionId, quoteId, customer, storeId)
        End Function

        Public Function shoppingCartCustomerAddresses(ByVal sessionId As String, ByVal quoteId As Integer, ByVal customer() As MagentoSync.MagentoSyncService.shoppingCartCustomerAddressEntity, ByVal storeId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.shoppingCartCustomerAddresses
            Return MyBase.Channel.shoppingCartCustomerAddresses(sessionId, quoteId, customer, storeId)
        End Function

        ''' <summary>
        ''' method is a plain String here, whereas shoppingCartPaymentMethod takes a
        ''' shoppingCartPaymentMethodEntity object.
        ''' </summary>
        Public Function shoppingCartShippingMethod(ByVal sessionId As String, ByVal quoteId As Integer, ByVal method As String, ByVal storeId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.shoppingCartShippingMethod
            Return MyBase.Channel.shoppingCartShippingMethod(sessionId, quoteId, method, storeId)
        End Function

        Public Function shoppingCartShippingList(ByVal sessionId As String, ByVal quoteId As Integer, ByVal storeId As String) As MagentoSync.MagentoSyncService.shoppingCartShippingMethodEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.shoppingCartShippingList
            Return MyBase.Channel.shoppingCartShippingList(sessionId, quoteId, storeId)
        End Function

        Public Function shoppingCartPaymentMethod(ByVal sessionId As String, ByVal quoteId As Integer, ByVal method As MagentoSync.MagentoSyncService.shoppingCartPaymentMethodEntity, ByVal storeId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.shoppingCartPaymentMethod
            Return MyBase.Channel.shoppingCartPaymentMethod(sessionId, quoteId, method, storeId)
        End Function

        ''' <summary>
        ''' The scope parameter is named store, not storeId as in the other cart calls; positional
        ''' callers are unaffected, but a named argument must be written store:=.
        ''' </summary>
        Public Function shoppingCartPaymentList(ByVal sessionId As String, ByVal quoteId As Integer, ByVal store As String) As MagentoSync.MagentoSyncService.shoppingCartPaymentMethodResponseEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.shoppingCartPaymentList
            Return MyBase.Channel.shoppingCartPaymentList(sessionId, quoteId, store)
        End Function

        ''' <summary>
        ''' Add takes couponCode; remove takes no code, so it acts on the quote as a whole.
        ''' </summary>
        Public Function shoppingCartCouponAdd(ByVal sessionId As String, ByVal quoteId As Integer, ByVal couponCode As String, ByVal storeId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.shoppingCartCouponAdd
            Return MyBase.Channel.shoppingCartCouponAdd(sessionId, quoteId, couponCode, storeId)
        End Function

        Public Function shoppingCartCouponRemove(ByVal sessionId As String, ByVal quoteId As Integer, ByVal storeId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.shoppingCartCouponRemove
            Return MyBase.Channel.shoppingCartCouponRemove(sessionId, quoteId, storeId)
        End Function

        ''' <summary>
        ''' productId and store are Strings; the reply catalogProductTagListEntity() carries the tag
        ''' ids that catalogProductTagInfo, Update and Remove take as String tagId.
        ''' </summary>
        Public Function catalogProductTagList(ByVal sessionId As String, ByVal productId As String, ByVal store As String) As MagentoSync.MagentoSyncService.catalogProductTagListEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductTagList
            Return MyBase.Channel.catalogProductTagList(sessionId, productId, store)
        End Function

        Public Function catalogProductTagInfo(ByVal sessionId As String, ByVal tagId As String, ByVal store As String) As MagentoSync.MagentoSyncService.catalogProductTagInfoEntity Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductTagInfo
            Return MyBase.Channel.catalogProductTagInfo(sessionId, tagId, store)
        End Function

        ''' <summary>
        ''' Takes no store argument, unlike the other tag calls, and returns associativeEntity()
        ''' rather than a single id.
        ''' </summary>
        Public Function catalogProductTagAdd(ByVal sessionId As String, ByVal data As MagentoSync.MagentoSyncService.catalogProductTagAddEntity) As MagentoSync.MagentoSyncService.associativeEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductTagAdd
            Return MyBase.Channel.catalogProductTagAdd(sessionId, data)
        End Function

        Public Function catalogProductTagUpdate(ByVal sessionId As String, ByVal tagId As String, ByVal data As MagentoSync.MagentoSyncService.catalogProductTagUpdateEntity, ByVal store As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductTagUpdate
            Return MyBase.Channel.catalogProductTagUpdate(sessionId, tagId, data, store)
        End Function

        Public Function catalogProductTagRemove(ByVal sessionId As String, ByVal tagId As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductTagRemove
            Return MyBase.Channel.catalogProductTagRemove(sessionId, tagId)
        End Function

        ''' <summary>
        ''' quoteId is a String here, but shoppingCartCreate returns an Integer and the cart calls
        ''' take Integer quoteId. A quote 17 must therefore be passed as CStr(17), giving "17",
        ''' under Option Strict On.
        ''' </summary>
        Public Function giftMessageSetForQuote(ByVal sessionId As String, ByVal quoteId As String, ByVal giftMessage As MagentoSync.MagentoSyncService.giftMessageEntity, ByVal storeId As String) As MagentoSync.MagentoSyncService.giftMessageResponse Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.giftMessageSetForQuote
            Return MyBase.Channel.giftMessageSetForQuote(sessionId, quoteId, giftMessage, storeId)
        End Function

        ''' <summary>
        ''' quoteItemId is a String, and the reply is a single giftMessageResponse, as with the
        ''' quote-level call.
        ''' </summary>
        Public Function giftMessageSetForQuoteItem(ByVal sessionId As String, ByVal quoteItemId As String, ByVal giftMessage As MagentoSync.MagentoSyncService.giftMessageEntity, ByVal storeId As String) As MagentoSync.MagentoSyncService.giftMessageResponse Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.giftMessageSetForQuoteItem
            Return MyBase.Channel.giftMessageSetForQuoteItem(sessionId, quoteItemId, giftMessage, storeId)
        End Function

        ''' <summary>
        ''' Takes an array of giftMessageAssociativeProductsEntity and returns one
        ''' giftMessageResponse per call in an array, unlike the two single-message calls above.
        ''' </summary>
        Public Function giftMessageSetForQuoteProduct(ByVal sessionId As String, ByVal quoteId As String, ByVal productsAndMessages() As MagentoSync.MagentoSyncService.giftMessageAssociativeProductsEntity, ByVal storeId As String) As MagentoSync.MagentoSyncService.giftMessageResponse() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.giftMessageSetForQuoteProduct
            Return MyBase.Channel.giftMessageSetForQuoteProduct(sessionId, quoteId, productsAndMessages, storeId)
        End Function

        ''' <summary>
        ''' Returns an Integer, while catalogProductDownloadableLinkRemove takes linkId as a String,
        ''' so CStr is needed between the two calls.
        ''' </summary>
        Public Function catalogProductDownloadableLinkAdd(ByVal sessionId As String, ByVal productId As String, ByVal resource As MagentoSync.MagentoSyncService.catalogProductDownloadableLinkAddEntity, ByVal resourceType As String, ByVal store As String, ByVal identifierType As String) As Integer Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductDownloadableLinkAdd
            Return MyBase.Channel.catalogProductDownloadableLinkAdd(sessionId, productId, resource, resourceType, store, identifierType)
        End Function

        ''' <summary>
        ''' Despite the List name, the reply is a single catalogProductDownloadableLinkInfoEntity,
        ''' not an array.
        ''' </summary>
        Public Function catalogProductDownloadableLinkList(ByVal sessionId As String, ByVal productId As String, ByVal store As String, ByVal identifierType As String) As MagentoSync.MagentoSyncService.catalogProductDownloadableLinkInfoEntity Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductDownloadableLinkList
            Return MyBase.Channel.catalogProductDownloadableLinkList(sessionId, productId, store, identifierType)
        End Function

        ''' <summary>
        ''' resourceType is passed here as in catalogProductDownloadableLinkAdd, so removal must
        ''' name the same kind of resource.
        ''' </summary>
        Public Function catalogProductDownloadableLinkRemove(ByVal sessionId As String, ByVal linkId As String, ByVal resourceType As String) As Boolean Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.catalogProductDownloadableLinkRemove
            Return MyBase.Channel.catalogProductDownloadableLinkRemove(sessionId, linkId, resourceType)
        End Function

        ''' <summary>
        ''' Returns catalogProductGroupPriceEntity(). The third argument is named identifierGroup,
        ''' while newUpdate's last argument is identifierType.
        ''' </summary>
        Public Function newInfo(ByVal sessionId As String, ByVal product As String, ByVal identifierGroup As String) As MagentoSync.MagentoSyncService.catalogProductGroupPriceEntity() Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.newInfo
            Return MyBase.Channel.newInfo(sessionId, product, identifierGroup)
        End Function

        ''' <summary>
        ''' group_price() uses the same element type newInfo returns, so an array read there can be
        ''' edited and sent back whole; the reply is an Integer.
        ''' </summary>
        Public Function newUpdate(ByVal sessionId As String, ByVal product As String, ByVal group_price() As MagentoSync.MagentoSyncService.catalogProductGroupPriceEntity, ByVal identifierType As String) As Integer Implements MagentoSync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortType.newUpdate
            Return MyBase.Channel.newUpdate(sessionId, product, group_price, identifierType)
        End Function
    End Class
End Namespace
