' Wraps a WCF channel for the ReportingService2005Soap contract and exposes every contract
' operation in two forms. The first form takes and returns the request and response message
' objects and forwards them unchanged to the channel that ClientBase manages; it satisfies the
' interface and is hidden from IntelliSense at the Advanced setting. The second form takes plain
' arguments, copies them into a new request, and calls the first form through the interface. It
' then copies the reply's fields into ByRef out parameters and returns the reply's
' ServerInfoHeader. The class has no fields of its own, so the only state all calls share is the
' inherited channel.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices


''' <summary>
''' DebuggerStepThrough makes the debugger step over these members instead of into them, so stepping
''' into a call never stops in this class unless a breakpoint is set inside a method. The generic
''' argument fixes the contract type of the inherited Channel property, which every forwarding
''' method below uses.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Public Class ReportingService2005SoapClient
    Inherits System.ServiceModel.ClientBase(Of ReportingService2005Soap)
    Implements ReportingService2005Soap
    
    ''' <summary>
    ''' Builds the client from configuration alone. ClientBase then expects exactly one endpoint for
    ''' this contract in the application config, and throws InvalidOperationException when it finds
    ''' none or more than one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects the endpoint element by its name attribute, so this constructor still works when the
    ''' config holds several endpoints for the contract. A name that matches no element makes
    ''' ClientBase throw.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Reads the binding and behaviours from the named endpoint but replaces its address with this
    ''' string. ClientBase turns the string into an EndpointAddress, so a malformed URI fails here,
    ''' before any call is made.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Works like the string overload, except that the address arrives as a ready EndpointAddress.
    ''' That object can carry identity or address headers, which a bare string cannot express.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration file: the binding and the address are used as given, so a program can
    ''' pick the server and transport settings at run time.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' The Implements clause, not the method name, ties this method to the contract's
    ''' ListSecureMethods, so the prefixed name has no effect on the interface binding. The plain
    ''' name is used by the typed overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MeinBerichtsserver_ReportingService2005Soap_ListSecureMethods(ByVal request As ListSecureMethodsRequest) As ListSecureMethodsResponse Implements ReportingService2005Soap.ListSecureMethods
        ' Channel is created by ClientBase and shared by every operation in this class. The first
        ' call opens the client if the caller has not opened it. After a communication failure the
        ' client is faulted, later calls through it throw, and a new instance is needed.
        Return MyBase.Channel.ListSecureMethods(request)
    End Function
    
    ''' <summary>
    ''' The request goes out with no fields set. Any array the caller passes in
    ''' ListSecureMethodsResult is ignored, because the method only writes to that parameter, and it
    ''' writes only after the call returns.
    ''' </summary>
    Public Function ListSecureMethods(<Out()> ByRef ListSecureMethodsResult() As String) As ServerInfoHeader
        Dim inValue As ListSecureMethodsRequest = New ListSecureMethodsRequest
        ' The cast to the interface is widening and can't fail, because this class implements
        ' the contract. It makes the call bind to the contract member whatever its name in
        ' this class. Without it, the call would have to name the prefixed method directly.
        Dim retVal As ListSecureMethodsResponse = CType(Me,ReportingService2005Soap).ListSecureMethods(inValue)
        ' The out value is copied before the header is returned, so both describe the same reply.
        ' If the channel threw, execution never reaches this line and the caller's variable keeps
        ' its old value.
        ListSecureMethodsResult = retVal.ListSecureMethodsResult
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed raw form, like ListSecureMethods above. Callers normally use the CreateBatch
    ''' overload, which hands the batch identifier back through a ByRef parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MeinBerichtsserver_ReportingService2005Soap_CreateBatch(ByVal request As CreateBatchRequest) As CreateBatchResponse Implements ReportingService2005Soap.CreateBatch
        Return MyBase.Channel.CreateBatch(request)
    End Function
    
    ''' <summary>
    ''' Sends an empty CreateBatchRequest and returns BatchID through the out parameter. Nothing
    ''' here stores that identifier or places it into a BatchHeader, so the caller builds the header
    ''' that later ExecuteBatch, CancelBatch or batched calls receive.
    ''' </summary>
    Public Function CreateBatch(<Out()> ByRef BatchID As String) As ServerInfoHeader
        Dim inValue As CreateBatchRequest = New CreateBatchRequest
        Dim retVal As CreateBatchResponse = CType(Me,ReportingService2005Soap).CreateBatch(inValue)
        BatchID = retVal.BatchID
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Forwards a caller-built CancelBatchRequest unchanged, including whatever BatchHeader the
    ''' caller put in it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MeinBerichtsserver_ReportingService2005Soap_CancelBatch(ByVal request As CancelBatchRequest) As CancelBatchResponse Implements ReportingService2005Soap.CancelBatch
        Return MyBase.Channel.CancelBatch(request)
    End Function
    
    ''' <summary>
    ''' Only the BatchHeader goes out, assigned exactly as given. A Nothing header ends up in the
    ''' request as Nothing, and this method adds no check of its own. The reply is reduced to its
    ''' ServerInfoHeader.
    ''' </summary>
    Public Function CancelBatch(ByVal BatchHeader As BatchHeader) As ServerInfoHeader
        Dim inValue As CancelBatchRequest = New CancelBatchRequest
        inValue.BatchHeader = BatchHeader
        Dim retVal As CancelBatchResponse = CType(Me,ReportingService2005Soap).CancelBatch(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw ExecuteBatch. The caller owns every field of the request object passed here, because
    ''' nothing is added or changed on the way to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MeinBerichtsserver_ReportingService2005Soap_ExecuteBatch(ByVal request As ExecuteBatchRequest) As ExecuteBatchResponse Implements ReportingService2005Soap.ExecuteBatch
        Return MyBase.Channel.ExecuteBatch(request)
    End Function
    
    ''' <summary>
    ''' Has the same shape as CancelBatch: a BatchHeader goes in and only the ServerInfoHeader comes
    ''' back. Success is therefore signalled by the absence of an exception, not by a result flag.
    ''' </summary>
    Public Function ExecuteBatch(ByVal BatchHeader As BatchHeader) As ServerInfoHeader
        Dim inValue As ExecuteBatchRequest = New ExecuteBatchRequest
        inValue.BatchHeader = BatchHeader
        Dim retVal As ExecuteBatchResponse = CType(Me,ReportingService2005Soap).ExecuteBatch(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Unlike the other argument-free system calls, this one keeps its plain name. The raw method
    ''' and the typed overload below are therefore told apart only by their parameter lists: one
    ''' GetSystemPropertiesRequest versus two property arrays.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSystemProperties(ByVal request As GetSystemPropertiesRequest) As GetSystemPropertiesResponse Implements ReportingService2005Soap.GetSystemProperties
        Return MyBase.Channel.GetSystemProperties(request)
    End Function
    
    ''' <summary>
    ''' Properties is the list sent to the service and Values receives the reply's array. The two
    ''' are separate parameters, so this method never writes into the caller's Properties array. An
    ''' empty or Nothing Properties array is passed on as supplied.
    ''' </summary>
    Public Function GetSystemProperties(ByVal Properties() As [Property], <Out()> ByRef Values() As [Property]) As ServerInfoHeader
        Dim inValue As GetSystemPropertiesRequest = New GetSystemPropertiesRequest
        inValue.Properties = Properties
        Dim retVal As GetSystemPropertiesResponse = CType(Me,ReportingService2005Soap).GetSystemProperties(inValue)
        Values = retVal.Values
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed raw form. The unprefixed SetSystemProperties below takes a property array instead
    ''' of a request object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MeinBerichtsserver_ReportingService2005Soap_SetSystemProperties(ByVal request As SetSystemPropertiesRequest) As SetSystemPropertiesResponse Implements ReportingService2005Soap.SetSystemProperties
        Return MyBase.Channel.SetSystemProperties(request)
    End Function
    
    ''' <summary>
    ''' Write counterpart of GetSystemProperties, using the same [Property] element type. Nothing
    ''' but the header comes back, so another GetSystemProperties call is the only way to read the
    ''' values afterwards.
    ''' </summary>
    Public Function SetSystemProperties(ByVal Properties() As [Property]) As ServerInfoHeader
        Dim inValue As SetSystemPropertiesRequest = New SetSystemPropertiesRequest
        inValue.Properties = Properties
        Dim retVal As SetSystemPropertiesResponse = CType(Me,ReportingService2005Soap).SetSystemProperties(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' From here on most raw methods share their plain name with the typed overload. Overload
    ''' resolution picks this one when exactly one argument of type DeleteItemRequest is passed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteItem(ByVal request As DeleteItemRequest) As DeleteItemResponse Implements ReportingService2005Soap.DeleteItem
        Return MyBase.Channel.DeleteItem(request)
    End Function
    
    ''' <summary>
    ''' BatchHeader and Item are copied into separate fields of a new request, so the order of the
    ''' two assignments does not matter. Item is not checked here: an empty or Nothing path reaches
    ''' the channel as it is.
    ''' </summary>
    Public Function DeleteItem(ByVal BatchHeader As BatchHeader, ByVal Item As String) As ServerInfoHeader
        Dim inValue As DeleteItemRequest = New DeleteItemRequest
        inValue.BatchHeader = BatchHeader
        inValue.Item = Item
        Dim retVal As DeleteItemResponse = CType(Me,ReportingService2005Soap).DeleteItem(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw move call. The request object is passed to the channel exactly as received, and the
    ''' response comes back without any unpacking.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveItem(ByVal request As MoveItemRequest) As MoveItemResponse Implements ReportingService2005Soap.MoveItem
        Return MyBase.Channel.MoveItem(request)
    End Function
    
    ''' <summary>
    ''' Item and Target are both String, so swapping them at a call site still compiles. Keep the
    ''' argument order as declared, because the method copies each into the request field of the
    ''' same name.
    ''' </summary>
    Public Function MoveItem(ByVal BatchHeader As BatchHeader, ByVal Item As String, ByVal Target As String) As ServerInfoHeader
        Dim inValue As MoveItemRequest = New MoveItemRequest
        inValue.BatchHeader = BatchHeader
        inValue.Item = Item
        inValue.Target = Target
        Dim retVal As MoveItemResponse = CType(Me,ReportingService2005Soap).MoveItem(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Hidden raw form. Code that calls through the ReportingService2005Soap interface lands here,
    ''' not on the typed overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListChildren(ByVal request As ListChildrenRequest) As ListChildrenResponse Implements ReportingService2005Soap.ListChildren
        Return MyBase.Channel.ListChildren(request)
    End Function
    
    ''' <summary>
    ''' Recursive is sent as a flag, and the client does not walk folders itself, so one call
    ''' returns whatever the single reply contains. CatalogItems is set to the reply's array
    ''' reference, with no empty-array substitution when the reply has none.
    ''' </summary>
    Public Function ListChildren(ByVal Item As String, ByVal Recursive As Boolean, <Out()> ByRef CatalogItems() As CatalogItem) As ServerInfoHeader
        Dim inValue As ListChildrenRequest = New ListChildrenRequest
        inValue.Item = Item
        inValue.Recursive = Recursive
        Dim retVal As ListChildrenResponse = CType(Me,ReportingService2005Soap).ListChildren(inValue)
        CatalogItems = retVal.CatalogItems
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Forwards a ListDependentItemsRequest as is. Useful when a caller already holds a request
    ''' object, for example one reused across several calls.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListDependentItems(ByVal request As ListDependentItemsRequest) As ListDependentItemsResponse Implements ReportingService2005Soap.ListDependentItems
        Return MyBase.Channel.ListDependentItems(request)
    End Function
    
    ''' <summary>
    ''' One input and one output: Item goes into the request, and CatalogItems is taken from the
    ''' reply's field of the same name, with no filtering or sorting on this side.
    ''' </summary>
    Public Function ListDependentItems(ByVal Item As String, <Out()> ByRef CatalogItems() As CatalogItem) As ServerInfoHeader
        Dim inValue As ListDependentItemsRequest = New ListDependentItemsRequest
        inValue.Item = Item
        Dim retVal As ListDependentItemsResponse = CType(Me,ReportingService2005Soap).ListDependentItems(inValue)
        CatalogItems = retVal.CatalogItems
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetProperties. ItemNamespaceHeader travels inside the request object here, instead of as
    ''' a separate argument as in the overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetProperties(ByVal request As GetPropertiesRequest) As GetPropertiesResponse Implements ReportingService2005Soap.GetProperties
        Return MyBase.Channel.GetProperties(request)
    End Function
    
    ''' <summary>
    ''' ItemNamespaceHeader, Item and Properties are copied onto the request, and Values is read
    ''' back from the reply. Values and Properties are different arrays, and nothing here pairs
    ''' their elements or checks that their lengths agree.
    ''' </summary>
    Public Function GetProperties(ByVal ItemNamespaceHeader As ItemNamespaceHeader, ByVal Item As String, ByVal Properties() As [Property], <Out()> ByRef Values() As [Property]) As ServerInfoHeader
        Dim inValue As GetPropertiesRequest = New GetPropertiesRequest
        inValue.ItemNamespaceHeader = ItemNamespaceHeader
        inValue.Item = Item
        inValue.Properties = Properties
        Dim retVal As GetPropertiesResponse = CType(Me,ReportingService2005Soap).GetProperties(inValue)
        Values = retVal.Values
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetProperties, passed through without changes. The typed overload below builds the same
    ''' request type from three arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetProperties(ByVal request As SetPropertiesRequest) As SetPropertiesResponse Implements ReportingService2005Soap.SetProperties
        Return MyBase.Channel.SetProperties(request)
    End Function
    
    ''' <summary>
    ''' Properties is sent as supplied. This method neither merges the array with existing values
    ''' nor reads anything back, so a later GetProperties call is how the result can be confirmed.
    ''' </summary>
    Public Function SetProperties(ByVal BatchHeader As BatchHeader, ByVal Item As String, ByVal Properties() As [Property]) As ServerInfoHeader
        Dim inValue As SetPropertiesRequest = New SetPropertiesRequest
        inValue.BatchHeader = BatchHeader
        inValue.Item = Item
        inValue.Properties = Properties
        Dim retVal As SetPropertiesResponse = CType(Me,ReportingService2005Soap).SetProperties(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetItemType. Anything that implements ReportingService2005Soap could stand in for this
    ''' class when code calls through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemType(ByVal request As GetItemTypeRequest) As GetItemTypeResponse Implements ReportingService2005Soap.GetItemType
        Return MyBase.Channel.GetItemType(request)
    End Function
    
    ''' <summary>
    ''' Item is the only input, and Type receives the reply's value after the call. If the call
    ''' throws, Type keeps whatever the caller had in it.
    ''' </summary>
    Public Function GetItemType(ByVal Item As String, <Out()> ByRef Type As ItemTypeEnum) As ServerInfoHeader
        Dim inValue As GetItemTypeRequest = New GetItemTypeRequest
        inValue.Item = Item
        Dim retVal As GetItemTypeResponse = CType(Me,ReportingService2005Soap).GetItemType(inValue)
        Type = retVal.Type
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw CreateFolder. The caller-built request reaches the channel with all its fields,
    ''' including the BatchHeader, left untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateFolder(ByVal request As CreateFolderRequest) As CreateFolderResponse Implements ReportingService2005Soap.CreateFolder
        Return MyBase.Channel.CreateFolder(request)
    End Function
    
    ''' <summary>
    ''' Folder and Parent are sent as two separate strings. Nothing here joins them into one path,
    ''' adds a separator or checks either one. Properties may be Nothing or empty and is sent
    ''' unchanged.
    ''' </summary>
    Public Function CreateFolder(ByVal BatchHeader As BatchHeader, ByVal Folder As String, ByVal Parent As String, ByVal Properties() As [Property]) As ServerInfoHeader
        Dim inValue As CreateFolderRequest = New CreateFolderRequest
        inValue.BatchHeader = BatchHeader
        inValue.Folder = Folder
        inValue.Parent = Parent
        inValue.Properties = Properties
        Dim retVal As CreateFolderResponse = CType(Me,ReportingService2005Soap).CreateFolder(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw CreateReport. Prefer the typed overload unless the request object is already built.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateReport(ByVal request As CreateReportRequest) As CreateReportResponse Implements ReportingService2005Soap.CreateReport
        Return MyBase.Channel.CreateReport(request)
    End Function
    
    ''' <summary>
    ''' The report body arrives as a Byte array in Definition and is placed in the request as given.
    ''' Turning definition text into bytes, and choosing the encoding, therefore happens in the
    ''' caller. Overwrite is sent as a flag, and Warnings receives the reply's warning array after
    ''' the call.
    ''' </summary>
    Public Function CreateReport(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Definition() As Byte, ByVal Properties() As [Property], <Out()> ByRef Warnings() As Warning) As ServerInfoHeader
        Dim inValue As CreateReportRequest = New CreateReportRequest
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.Parent = Parent
        inValue.Overwrite = Overwrite
        inValue.Definition = Definition
        inValue.Properties = Properties
        Dim retVal As CreateReportResponse = CType(Me,ReportingService2005Soap).CreateReport(inValue)
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetReportDefinition. It returns the whole response object, which still contains the
    ''' header and the definition bytes.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReportDefinition(ByVal request As GetReportDefinitionRequest) As GetReportDefinitionResponse Implements ReportingService2005Soap.GetReportDefinition
        Return MyBase.Channel.GetReportDefinition(request)
    End Function
    
    ''' <summary>
    ''' Returns the definition as raw bytes in Definition. Decoding them back into text, and
    ''' choosing the encoding for that, is left to the caller.
    ''' </summary>
    Public Function GetReportDefinition(ByVal Report As String, <Out()> ByRef Definition() As Byte) As ServerInfoHeader
        Dim inValue As GetReportDefinitionRequest = New GetReportDefinitionRequest
        inValue.Report = Report
        Dim retVal As GetReportDefinitionResponse = CType(Me,ReportingService2005Soap).GetReportDefinition(inValue)
        Definition = retVal.Definition
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetReportDefinition. The overload below builds the request from BatchHeader, Report and
    ''' Definition.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportDefinition(ByVal request As SetReportDefinitionRequest) As SetReportDefinitionResponse Implements ReportingService2005Soap.SetReportDefinition
        Return MyBase.Channel.SetReportDefinition(request)
    End Function
    
    ''' <summary>
    ''' Warnings is read straight from the response object.
    ''' </summary>
    Public Function SetReportDefinition(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Definition() As Byte, <Out()> ByRef Warnings() As Warning) As ServerInfoHeader
        ' Same shape as CreateReport minus Parent, Overwrite and Properties: only BatchHeader,
        ' Report and the new Definition bytes go into the request.
        Dim inValue As SetReportDefinitionRequest = New SetReportDefinitionRequest
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.Definition = Definition
        Dim retVal As SetReportDefinitionResponse = CType(Me,ReportingService2005Soap).SetReportDefinition(inValue)
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw CreateResource. The channel receives the request with all seven of the fields the
    ''' overload below would set, or whatever the caller put there.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateResource(ByVal request As CreateResourceRequest) As CreateResourceResponse Implements ReportingService2005Soap.CreateResource
        Return MyBase.Channel.CreateResource(request)
    End Function
    
    ''' <summary>
    ''' The seven inputs are copied one by one. MimeType travels next to Contents as a plain string,
    ''' and nothing here checks it against the bytes or derives it from them.
    ''' </summary>
    Public Function CreateResource(ByVal BatchHeader As BatchHeader, ByVal Resource As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Contents() As Byte, ByVal MimeType As String, ByVal Properties() As [Property]) As ServerInfoHeader
        Dim inValue As CreateResourceRequest = New CreateResourceRequest
        inValue.BatchHeader = BatchHeader
        inValue.Resource = Resource
        inValue.Parent = Parent
        inValue.Overwrite = Overwrite
        inValue.Contents = Contents
        inValue.MimeType = MimeType
        inValue.Properties = Properties
        Dim retVal As CreateResourceResponse = CType(Me,ReportingService2005Soap).CreateResource(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetResourceContents, forwarding the caller's request unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetResourceContents(ByVal request As SetResourceContentsRequest) As SetResourceContentsResponse Implements ReportingService2005Soap.SetResourceContents
        Return MyBase.Channel.SetResourceContents(request)
    End Function
    
    ''' <summary>
    ''' Replaces a resource's bytes and MIME type in one request. Resource names the target, and
    ''' BatchHeader is passed along as with the other changing calls.
    ''' </summary>
    Public Function SetResourceContents(ByVal BatchHeader As BatchHeader, ByVal Resource As String, ByVal Contents() As Byte, ByVal MimeType As String) As ServerInfoHeader
        Dim inValue As SetResourceContentsRequest = New SetResourceContentsRequest
        inValue.BatchHeader = BatchHeader
        inValue.Resource = Resource
        inValue.Contents = Contents
        inValue.MimeType = MimeType
        Dim retVal As SetResourceContentsResponse = CType(Me,ReportingService2005Soap).SetResourceContents(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetResourceContents. Returns the full response, so Contents and MimeType stay together
    ''' in one object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetResourceContents(ByVal request As GetResourceContentsRequest) As GetResourceContentsResponse Implements ReportingService2005Soap.GetResourceContents
        Return MyBase.Channel.GetResourceContents(request)
    End Function
    
    ''' <summary>
    ''' Two outputs come from one reply: Contents and then MimeType are assigned after the call, so
    ''' both describe the same response. If the call throws, neither variable is touched.
    ''' </summary>
    Public Function GetResourceContents(ByVal Resource As String, <Out()> ByRef Contents() As Byte, <Out()> ByRef MimeType As String) As ServerInfoHeader
        Dim inValue As GetResourceContentsRequest = New GetResourceContentsRequest
        inValue.Resource = Resource
        Dim retVal As GetResourceContentsResponse = CType(Me,ReportingService2005Soap).GetResourceContents(inValue)
        Contents = retVal.Contents
        MimeType = retVal.MimeType
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetReportParameters. A request built once can be passed again with only some fields
    ''' changed, which the typed overload cannot do.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReportParameters(ByVal request As GetReportParametersRequest) As GetReportParametersResponse Implements ReportingService2005Soap.GetReportParameters
        Return MyBase.Channel.GetReportParameters(request)
    End Function
    
    ''' <summary>
    ''' Has the most inputs of the read calls: Report, HistoryID, ForRendering, Values and
    ''' Credentials. Each is copied as is, so a Nothing HistoryID or Credentials array ends up in
    ''' the request as Nothing. Parameters is the only output besides the header.
    ''' </summary>
    Public Function GetReportParameters(ByVal Report As String, ByVal HistoryID As String, ByVal ForRendering As Boolean, ByVal Values() As ParameterValue, ByVal Credentials() As DataSourceCredentials, <Out()> ByRef Parameters() As ReportParameter) As ServerInfoHeader
        Dim inValue As GetReportParametersRequest = New GetReportParametersRequest
        inValue.Report = Report
        inValue.HistoryID = HistoryID
        inValue.ForRendering = ForRendering
        inValue.Values = Values
        inValue.Credentials = Credentials
        Dim retVal As GetReportParametersResponse = CType(Me,ReportingService2005Soap).GetReportParameters(inValue)
        Parameters = retVal.Parameters
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetReportParameters, forwarded without inspection.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportParameters(ByVal request As SetReportParametersRequest) As SetReportParametersResponse Implements ReportingService2005Soap.SetReportParameters
        Return MyBase.Channel.SetReportParameters(request)
    End Function
    
    ''' <summary>
    ''' Parameters is an array of ReportParameter, the same element type that GetReportParameters
    ''' returns. An array read there can therefore be edited and sent back here without conversion.
    ''' </summary>
    Public Function SetReportParameters(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Parameters() As ReportParameter) As ServerInfoHeader
        Dim inValue As SetReportParametersRequest = New SetReportParametersRequest
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.Parameters = Parameters
        Dim retVal As SetReportParametersResponse = CType(Me,ReportingService2005Soap).SetReportParameters(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw CreateLinkedReport.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateLinkedReport(ByVal request As CreateLinkedReportRequest) As CreateLinkedReportResponse Implements ReportingService2005Soap.CreateLinkedReport
        Return MyBase.Channel.CreateLinkedReport(request)
    End Function
    
    ''' <summary>
    ''' Link is separate from Report and Parent. All three, plus Properties and the BatchHeader, are
    ''' copied into the request with no checks, so an empty Link is sent as empty.
    ''' </summary>
    Public Function CreateLinkedReport(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Parent As String, ByVal Link As String, ByVal Properties() As [Property]) As ServerInfoHeader
        Dim inValue As CreateLinkedReportRequest = New CreateLinkedReportRequest
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.Parent = Parent
        inValue.Link = Link
        inValue.Properties = Properties
        Dim retVal As CreateLinkedReportResponse = CType(Me,ReportingService2005Soap).CreateLinkedReport(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetReportLink, returning the whole response object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReportLink(ByVal request As GetReportLinkRequest) As GetReportLinkResponse Implements ReportingService2005Soap.GetReportLink
        Return MyBase.Channel.GetReportLink(request)
    End Function
    
    ''' <summary>
    ''' Report goes in and Link comes back as a single string, read from the reply after the call
    ''' returns.
    ''' </summary>
    Public Function GetReportLink(ByVal Report As String, <Out()> ByRef Link As String) As ServerInfoHeader
        Dim inValue As GetReportLinkRequest = New GetReportLinkRequest
        inValue.Report = Report
        Dim retVal As GetReportLinkResponse = CType(Me,ReportingService2005Soap).GetReportLink(inValue)
        Link = retVal.Link
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetReportLink.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportLink(ByVal request As SetReportLinkRequest) As SetReportLinkResponse Implements ReportingService2005Soap.SetReportLink
        Return MyBase.Channel.SetReportLink(request)
    End Function
    
    ''' <summary>
    ''' Pairs with GetReportLink: the Link string read there can be passed straight back here,
    ''' together with the Report it belongs to and a BatchHeader.
    ''' </summary>
    Public Function SetReportLink(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Link As String) As ServerInfoHeader
        Dim inValue As SetReportLinkRequest = New SetReportLinkRequest
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.Link = Link
        Dim retVal As SetReportLinkResponse = CType(Me,ReportingService2005Soap).SetReportLink(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetRenderResource.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetRenderResource(ByVal request As GetRenderResourceRequest) As GetRenderResourceResponse Implements ReportingService2005Soap.GetRenderResource
        Return MyBase.Channel.GetRenderResource(request)
    End Function
    
    ''' <summary>
    ''' Takes no batch header and no item path: Format and DeviceInfo are the only inputs. The reply
    ''' yields Result bytes and a MimeType string, assigned in that order once the call returns.
    ''' </summary>
    Public Function GetRenderResource(ByVal Format As String, ByVal DeviceInfo As String, <Out()> ByRef Result() As Byte, <Out()> ByRef MimeType As String) As ServerInfoHeader
        Dim inValue As GetRenderResourceRequest = New GetRenderResourceRequest
        inValue.Format = Format
        inValue.DeviceInfo = DeviceInfo
        Dim retVal As GetRenderResourceResponse = CType(Me,ReportingService2005Soap).GetRenderResource(inValue)
        Result = retVal.Result
        MimeType = retVal.MimeType
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetExecutionOptions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetExecutionOptions(ByVal request As SetExecutionOptionsRequest) As SetExecutionOptionsResponse Implements ReportingService2005Soap.SetExecutionOptions
        Return MyBase.Channel.SetExecutionOptions(request)
    End Function
    
    ''' <summary>
    ''' Item has type ScheduleDefinitionOrReference, the same type GetExecutionOptions returns, so a
    ''' value read there can be sent back here unchanged. ExecutionSetting goes out beside it, and
    ''' this method does not relate the two values to each other.
    ''' </summary>
    Public Function SetExecutionOptions(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal ExecutionSetting As ExecutionSettingEnum, ByVal Item As ScheduleDefinitionOrReference) As ServerInfoHeader
        Dim inValue As SetExecutionOptionsRequest = New SetExecutionOptionsRequest
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.ExecutionSetting = ExecutionSetting
        inValue.Item = Item
        Dim retVal As SetExecutionOptionsResponse = CType(Me,ReportingService2005Soap).SetExecutionOptions(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetExecutionOptions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetExecutionOptions(ByVal request As GetExecutionOptionsRequest) As GetExecutionOptionsResponse Implements ReportingService2005Soap.GetExecutionOptions
        Return MyBase.Channel.GetExecutionOptions(request)
    End Function
    
    ''' <summary>
    ''' ExecutionSetting and then Item are filled from one reply. If the call fails, both keep their
    ''' previous values.
    ''' </summary>
    Public Function GetExecutionOptions(ByVal Report As String, <Out()> ByRef ExecutionSetting As ExecutionSettingEnum, <Out()> ByRef Item As ScheduleDefinitionOrReference) As ServerInfoHeader
        Dim inValue As GetExecutionOptionsRequest = New GetExecutionOptionsRequest
        inValue.Report = Report
        Dim retVal As GetExecutionOptionsResponse = CType(Me,ReportingService2005Soap).GetExecutionOptions(inValue)
        ExecutionSetting = retVal.ExecutionSetting
        Item = retVal.Item
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetCacheOptions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetCacheOptions(ByVal request As SetCacheOptionsRequest) As SetCacheOptionsResponse Implements ReportingService2005Soap.SetCacheOptions
        Return MyBase.Channel.SetCacheOptions(request)
    End Function
    
    ''' <summary>
    ''' CacheReport and Item are sent side by side, and this method does not relate them: passing
    ''' False together with a non-Nothing Item sends both as given.
    ''' </summary>
    Public Function SetCacheOptions(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal CacheReport As Boolean, ByVal Item As ExpirationDefinition) As ServerInfoHeader
        Dim inValue As SetCacheOptionsRequest = New SetCacheOptionsRequest
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.CacheReport = CacheReport
        inValue.Item = Item
        Dim retVal As SetCacheOptionsResponse = CType(Me,ReportingService2005Soap).SetCacheOptions(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetCacheOptions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetCacheOptions(ByVal request As GetCacheOptionsRequest) As GetCacheOptionsResponse Implements ReportingService2005Soap.GetCacheOptions
        Return MyBase.Channel.GetCacheOptions(request)
    End Function
    
    ''' <summary>
    ''' Read counterpart of SetCacheOptions. CacheReport and Item come back as the same two types
    ''' that SetCacheOptions accepts, so the values can round-trip.
    ''' </summary>
    Public Function GetCacheOptions(ByVal Report As String, <Out()> ByRef CacheReport As Boolean, <Out()> ByRef Item As ExpirationDefinition) As ServerInfoHeader
        Dim inValue As GetCacheOptionsRequest = New GetCacheOptionsRequest
        inValue.Report = Report
        Dim retVal As GetCacheOptionsResponse = CType(Me,ReportingService2005Soap).GetCacheOptions(inValue)
        CacheReport = retVal.CacheReport
        Item = retVal.Item
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw UpdateReportExecutionSnapshot.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateReportExecutionSnapshot(ByVal request As UpdateReportExecutionSnapshotRequest) As UpdateReportExecutionSnapshotResponse Implements ReportingService2005Soap.UpdateReportExecutionSnapshot
        Return MyBase.Channel.UpdateReportExecutionSnapshot(request)
    End Function
    
    ''' <summary>
    ''' Sends only BatchHeader and Report. The reply carries nothing beyond the header, so a normal
    ''' return is the only sign of success.
    ''' </summary>
    Public Function UpdateReportExecutionSnapshot(ByVal BatchHeader As BatchHeader, ByVal Report As String) As ServerInfoHeader
        Dim inValue As UpdateReportExecutionSnapshotRequest = New UpdateReportExecutionSnapshotRequest
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        Dim retVal As UpdateReportExecutionSnapshotResponse = CType(Me,ReportingService2005Soap).UpdateReportExecutionSnapshot(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw FlushCache.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FlushCache(ByVal request As FlushCacheRequest) As FlushCacheResponse Implements ReportingService2005Soap.FlushCache
        Return MyBase.Channel.FlushCache(request)
    End Function
    
    ''' <summary>
    ''' Takes the same two inputs as UpdateReportExecutionSnapshot above. The two differ only in the
    ''' request type and the contract operation they reach.
    ''' </summary>
    Public Function FlushCache(ByVal BatchHeader As BatchHeader, ByVal Report As String) As ServerInfoHeader
        Dim inValue As FlushCacheRequest = New FlushCacheRequest
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        Dim retVal As FlushCacheResponse = CType(Me,ReportingService2005Soap).FlushCache(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed raw form of ListJobs. The plain name belongs to the overload below, which has a
    ''' single ByRef parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MeinBerichtsserver_ReportingService2005Soap_ListJobs(ByVal request As ListJobsRequest) As ListJobsResponse Implements ReportingService2005Soap.ListJobs
        Return MyBase.Channel.ListJobs(request)
    End Function
    
    ''' <summary>
    ''' Argument-free listing: the request is sent empty, and Jobs receives the reply's array
    ''' reference as is.
    ''' </summary>
    Public Function ListJobs(<Out()> ByRef Jobs() As Job) As ServerInfoHeader
        Dim inValue As ListJobsRequest = New ListJobsRequest
        Dim retVal As ListJobsResponse = CType(Me,ReportingService2005Soap).ListJobs(inValue)
        Jobs = retVal.Jobs
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw CancelJob.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CancelJob(ByVal request As CancelJobRequest) As CancelJobResponse Implements ReportingService2005Soap.CancelJob
        Return MyBase.Channel.CancelJob(request)
    End Function
    
    ''' <summary>
    ''' CancelJobResult is a Boolean taken from the reply. A False result is not turned into an
    ''' exception: the method still returns normally with the header, so callers must check the flag
    ''' themselves.
    ''' </summary>
    Public Function CancelJob(ByVal JobID As String, <Out()> ByRef CancelJobResult As Boolean) As ServerInfoHeader
        Dim inValue As CancelJobRequest = New CancelJobRequest
        inValue.JobID = JobID
        Dim retVal As CancelJobResponse = CType(Me,ReportingService2005Soap).CancelJob(inValue)
        CancelJobResult = retVal.CancelJobResult
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw CreateDataSource.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateDataSource(ByVal request As CreateDataSourceRequest) As CreateDataSourceResponse Implements ReportingService2005Soap.CreateDataSource
        Return MyBase.Channel.CreateDataSource(request)
    End Function
    
    ''' <summary>
    ''' Definition here is a DataSourceDefinition object rather than bytes, unlike the report and
    ''' model definitions elsewhere in this class. Overwrite and Properties are copied next to it
    ''' without checks.
    ''' </summary>
    Public Function CreateDataSource(ByVal BatchHeader As BatchHeader, ByVal DataSource As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Definition As DataSourceDefinition, ByVal Properties() As [Property]) As ServerInfoHeader
        Dim inValue As CreateDataSourceRequest = New CreateDataSourceRequest
        inValue.BatchHeader = BatchHeader
        inValue.DataSource = DataSource
        inValue.Parent = Parent
        inValue.Overwrite = Overwrite
        inValue.Definition = Definition
        inValue.Properties = Properties
        Dim retVal As CreateDataSourceResponse = CType(Me,ReportingService2005Soap).CreateDataSource(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetDataSourceContents.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetDataSourceContents(ByVal request As GetDataSourceContentsRequest) As GetDataSourceContentsResponse Implements ReportingService2005Soap.GetDataSourceContents
        Return MyBase.Channel.GetDataSourceContents(request)
    End Function
    
    ''' <summary>
    ''' DataSource names the item, and Definition receives the reply's DataSourceDefinition. This is
    ''' the same type SetDataSourceContents accepts, so the object can be edited and sent back.
    ''' </summary>
    Public Function GetDataSourceContents(ByVal DataSource As String, <Out()> ByRef Definition As DataSourceDefinition) As ServerInfoHeader
        Dim inValue As GetDataSourceContentsRequest = New GetDataSourceContentsRequest
        inValue.DataSource = DataSource
        Dim retVal As GetDataSourceContentsResponse = CType(Me,ReportingService2005Soap).GetDataSourceContents(inValue)
        Definition = retVal.Definition
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetDataSourceContents.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetDataSourceContents(ByVal request As SetDataSourceContentsRequest) As SetDataSourceContentsResponse Implements ReportingService2005Soap.SetDataSourceContents
        Return MyBase.Channel.SetDataSourceContents(request)
    End Function
    
    ''' <summary>
    ''' Replaces a data source's definition. Only BatchHeader, DataSource and Definition go into the
    ''' request.
    ''' </summary>
    Public Function SetDataSourceContents(ByVal BatchHeader As BatchHeader, ByVal DataSource As String, ByVal Definition As DataSourceDefinition) As ServerInfoHeader
        Dim inValue As SetDataSourceContentsRequest = New SetDataSourceContentsRequest
        inValue.BatchHeader = BatchHeader
        inValue.DataSource = DataSource
        inValue.Definition = Definition
        Dim retVal As SetDataSourceContentsResponse = CType(Me,ReportingService2005Soap).SetDataSourceContents(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw EnableDataSource.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EnableDataSource(ByVal request As EnableDataSourceRequest) As EnableDataSourceResponse Implements ReportingService2005Soap.EnableDataSource
        Return MyBase.Channel.EnableDataSource(request)
    End Function
    
    ''' <summary>
    ''' Has the same inputs as DisableDataSource below. The two differ only in which contract
    ''' operation is invoked.
    ''' </summary>
    Public Function EnableDataSource(ByVal BatchHeader As BatchHeader, ByVal DataSource As String) As ServerInfoHeader
        Dim inValue As EnableDataSourceRequest = New EnableDataSourceRequest
        inValue.BatchHeader = BatchHeader
        inValue.DataSource = DataSource
        Dim retVal As EnableDataSourceResponse = CType(Me,ReportingService2005Soap).EnableDataSource(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw DisableDataSource.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DisableDataSource(ByVal request As DisableDataSourceRequest) As DisableDataSourceResponse Implements ReportingService2005Soap.DisableDataSource
        Return MyBase.Channel.DisableDataSource(request)
    End Function
    
    ''' <summary>
    ''' BatchHeader and the DataSource name are copied into the request. No state about the data
    ''' source is kept on the client between calls.
    ''' </summary>
    Public Function DisableDataSource(ByVal BatchHeader As BatchHeader, ByVal DataSource As String) As ServerInfoHeader
        Dim inValue As DisableDataSourceRequest = New DisableDataSourceRequest
        inValue.BatchHeader = BatchHeader
        inValue.DataSource = DataSource
        Dim retVal As DisableDataSourceResponse = CType(Me,ReportingService2005Soap).DisableDataSource(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetItemDataSources.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetItemDataSources(ByVal request As SetItemDataSourcesRequest) As SetItemDataSourcesResponse Implements ReportingService2005Soap.SetItemDataSources
        Return MyBase.Channel.SetItemDataSources(request)
    End Function
    
    ''' <summary>
    ''' DataSources is an array of DataSource, the same element type that GetItemDataSources
    ''' returns. It is sent as one array for the single Item named.
    ''' </summary>
    Public Function SetItemDataSources(ByVal BatchHeader As BatchHeader, ByVal Item As String, ByVal DataSources() As DataSource) As ServerInfoHeader
        Dim inValue As SetItemDataSourcesRequest = New SetItemDataSourcesRequest
        inValue.BatchHeader = BatchHeader
        inValue.Item = Item
        inValue.DataSources = DataSources
        Dim retVal As SetItemDataSourcesResponse = CType(Me,ReportingService2005Soap).SetItemDataSources(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetItemDataSources.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemDataSources(ByVal request As GetItemDataSourcesRequest) As GetItemDataSourcesResponse Implements ReportingService2005Soap.GetItemDataSources
        Return MyBase.Channel.GetItemDataSources(request)
    End Function
    
    ''' <summary>
    ''' Item goes in, and DataSources comes back from the reply's field of the same name.
    ''' </summary>
    Public Function GetItemDataSources(ByVal Item As String, <Out()> ByRef DataSources() As DataSource) As ServerInfoHeader
        Dim inValue As GetItemDataSourcesRequest = New GetItemDataSourcesRequest
        inValue.Item = Item
        Dim retVal As GetItemDataSourcesResponse = CType(Me,ReportingService2005Soap).GetItemDataSources(inValue)
        DataSources = retVal.DataSources
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetItemDataSourcePrompts.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemDataSourcePrompts(ByVal request As GetItemDataSourcePromptsRequest) As GetItemDataSourcePromptsResponse Implements ReportingService2005Soap.GetItemDataSourcePrompts
        Return MyBase.Channel.GetItemDataSourcePrompts(request)
    End Function
    
    ''' <summary>
    ''' Has the same shape as GetItemDataSources, but the output elements are DataSourcePrompt
    ''' objects.
    ''' </summary>
    Public Function GetItemDataSourcePrompts(ByVal Item As String, <Out()> ByRef DataSourcePrompts() As DataSourcePrompt) As ServerInfoHeader
        Dim inValue As GetItemDataSourcePromptsRequest = New GetItemDataSourcePromptsRequest
        inValue.Item = Item
        Dim retVal As GetItemDataSourcePromptsResponse = CType(Me,ReportingService2005Soap).GetItemDataSourcePrompts(inValue)
        DataSourcePrompts = retVal.DataSourcePrompts
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw CreateReportHistorySnapshot.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateReportHistorySnapshot(ByVal request As CreateReportHistorySnapshotRequest) As CreateReportHistorySnapshotResponse Implements ReportingService2005Soap.CreateReportHistorySnapshot
        Return MyBase.Channel.CreateReportHistorySnapshot(request)
    End Function
    
    ''' <summary>
    ''' Two outputs come from one reply: HistoryID, then Warnings. The HistoryID string returned
    ''' here is what DeleteReportHistorySnapshot and GetReportParameters take as their HistoryID
    ''' argument.
    ''' </summary>
    Public Function CreateReportHistorySnapshot(ByVal BatchHeader As BatchHeader, ByVal Report As String, <Out()> ByRef HistoryID As String, <Out()> ByRef Warnings() As Warning) As ServerInfoHeader
        Dim inValue As CreateReportHistorySnapshotRequest = New CreateReportHistorySnapshotRequest
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        Dim retVal As CreateReportHistorySnapshotResponse = CType(Me,ReportingService2005Soap).CreateReportHistorySnapshot(inValue)
        HistoryID = retVal.HistoryID
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetReportHistoryOptions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportHistoryOptions(ByVal request As SetReportHistoryOptionsRequest) As SetReportHistoryOptionsResponse Implements ReportingService2005Soap.SetReportHistoryOptions
        Return MyBase.Channel.SetReportHistoryOptions(request)
    End Function
    
    ''' <summary>
    ''' Two Boolean flags and a ScheduleDefinitionOrReference go out together. Each is copied
    ''' independently, so any combination is sent as given.
    ''' </summary>
    Public Function SetReportHistoryOptions(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal EnableManualSnapshotCreation As Boolean, ByVal KeepExecutionSnapshots As Boolean, ByVal Item As ScheduleDefinitionOrReference) As ServerInfoHeader
        Dim inValue As SetReportHistoryOptionsRequest = New SetReportHistoryOptionsRequest
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.EnableManualSnapshotCreation = EnableManualSnapshotCreation
        inValue.KeepExecutionSnapshots = KeepExecutionSnapshots
        inValue.Item = Item
        Dim retVal As SetReportHistoryOptionsResponse = CType(Me,ReportingService2005Soap).SetReportHistoryOptions(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetReportHistoryOptions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReportHistoryOptions(ByVal request As GetReportHistoryOptionsRequest) As GetReportHistoryOptionsResponse Implements ReportingService2005Soap.GetReportHistoryOptions
        Return MyBase.Channel.GetReportHistoryOptions(request)
    End Function
    
    ''' <summary>
    ''' Three outputs are filled from one reply, in the order EnableManualSnapshotCreation,
    ''' KeepExecutionSnapshots, Item. These are the same types SetReportHistoryOptions takes, so the
    ''' values can be sent back.
    ''' </summary>
    Public Function GetReportHistoryOptions(ByVal Report As String, <Out()> ByRef EnableManualSnapshotCreation As Boolean, <Out()> ByRef KeepExecutionSnapshots As Boolean, <Out()> ByRef Item As ScheduleDefinitionOrReference) As ServerInfoHeader
        Dim inValue As GetReportHistoryOptionsRequest = New GetReportHistoryOptionsRequest
        inValue.Report = Report
        Dim retVal As GetReportHistoryOptionsResponse = CType(Me,ReportingService2005Soap).GetReportHistoryOptions(inValue)
        EnableManualSnapshotCreation = retVal.EnableManualSnapshotCreation
        KeepExecutionSnapshots = retVal.KeepExecutionSnapshots
        Item = retVal.Item
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetReportHistoryLimit.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportHistoryLimit(ByVal request As SetReportHistoryLimitRequest) As SetReportHistoryLimitResponse Implements ReportingService2005Soap.SetReportHistoryLimit
        Return MyBase.Channel.SetReportHistoryLimit(request)
    End Function
    
    ''' <summary>
    ''' HistoryLimit is an Integer copied unchanged. No range check happens here, so zero or
    ''' negative values reach the request as given. UseSystem is sent next to it, and the method
    ''' does not relate the two.
    ''' </summary>
    Public Function SetReportHistoryLimit(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal UseSystem As Boolean, ByVal HistoryLimit As Integer) As ServerInfoHeader
        Dim inValue As SetReportHistoryLimitRequest = New SetReportHistoryLimitRequest
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.UseSystem = UseSystem
        inValue.HistoryLimit = HistoryLimit
        Dim retVal As SetReportHistoryLimitResponse = CType(Me,ReportingService2005Soap).SetReportHistoryLimit(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetReportHistoryLimit.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReportHistoryLimit(ByVal request As GetReportHistoryLimitRequest) As GetReportHistoryLimitResponse Implements ReportingService2005Soap.GetReportHistoryLimit
        Return MyBase.Channel.GetReportHistoryLimit(request)
    End Function
    
    ''' <summary>
    ''' Three outputs come from the same reply: HistoryLimit, IsSystem and SystemLimit. Because they
    ''' are read together after one call, they are consistent with each other, whereas separate
    ''' calls could observe different server states.
    ''' </summary>
    Public Function GetReportHistoryLimit(ByVal Report As String, <Out()> ByRef HistoryLimit As Integer, <Out()> ByRef IsSystem As Boolean, <Out()> ByRef SystemLimit As Integer) As ServerInfoHeader
        Dim inValue As GetReportHistoryLimitRequest = New GetReportHistoryLimitRequest
        inValue.Report = Report
        Dim retVal As GetReportHistoryLimitResponse = CType(Me,ReportingService2005Soap).GetReportHistoryLimit(inValue)
        HistoryLimit = retVal.HistoryLimit
        IsSystem = retVal.IsSystem
        SystemLimit = retVal.SystemLimit
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw ListReportHistory.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListReportHistory(ByVal request As ListReportHistoryRequest) As ListReportHistoryResponse Implements ReportingService2005Soap.ListReportHistory
        Return MyBase.Channel.ListReportHistory(request)
    End Function
    
    ''' <summary>
    ''' Report goes in, and ReportHistory receives an array of ReportHistorySnapshot from the reply.
    ''' </summary>
    Public Function ListReportHistory(ByVal Report As String, <Out()> ByRef ReportHistory() As ReportHistorySnapshot) As ServerInfoHeader
        Dim inValue As ListReportHistoryRequest = New ListReportHistoryRequest
        inValue.Report = Report
        Dim retVal As ListReportHistoryResponse = CType(Me,ReportingService2005Soap).ListReportHistory(inValue)
        ReportHistory = retVal.ReportHistory
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw DeleteReportHistorySnapshot.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteReportHistorySnapshot(ByVal request As DeleteReportHistorySnapshotRequest) As DeleteReportHistorySnapshotResponse Implements ReportingService2005Soap.DeleteReportHistorySnapshot
        Return MyBase.Channel.DeleteReportHistorySnapshot(request)
    End Function
    
    ''' <summary>
    ''' HistoryID is a plain string. A value returned by CreateReportHistorySnapshot can be passed
    ''' here along with the same Report.
    ''' </summary>
    Public Function DeleteReportHistorySnapshot(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal HistoryID As String) As ServerInfoHeader
        Dim inValue As DeleteReportHistorySnapshotRequest = New DeleteReportHistorySnapshotRequest
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.HistoryID = HistoryID
        Dim retVal As DeleteReportHistorySnapshotResponse = CType(Me,ReportingService2005Soap).DeleteReportHistorySnapshot(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw FindItems.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FindItems(ByVal request As FindItemsRequest) As FindItemsResponse Implements ReportingService2005Soap.FindItems
        Return MyBase.Channel.FindItems(request)
    End Function
    
    ''' <summary>
    ''' Folder, BooleanOperator and Conditions are copied into the request. Nothing here evaluates
    ''' the conditions, and Items is set to whatever array the reply holds.
    ''' </summary>
    Public Function FindItems(ByVal Folder As String, ByVal BooleanOperator As BooleanOperatorEnum, ByVal Conditions() As SearchCondition, <Out()> ByRef Items() As CatalogItem) As ServerInfoHeader
        Dim inValue As FindItemsRequest = New FindItemsRequest
        inValue.Folder = Folder
        inValue.BooleanOperator = BooleanOperator
        inValue.Conditions = Conditions
        Dim retVal As FindItemsResponse = CType(Me,ReportingService2005Soap).FindItems(inValue)
        Items = retVal.Items
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw CreateSchedule.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateSchedule(ByVal request As CreateScheduleRequest) As CreateScheduleResponse Implements ReportingService2005Soap.CreateSchedule
        Return MyBase.Channel.CreateSchedule(request)
    End Function
    
    ''' <summary>
    ''' ScheduleID comes back as the out parameter. That string is the kind of input that
    ''' DeleteSchedule, SetScheduleProperties, GetScheduleProperties, ListScheduledReports,
    ''' PauseSchedule and ResumeSchedule take.
    ''' </summary>
    Public Function CreateSchedule(ByVal BatchHeader As BatchHeader, ByVal Name As String, ByVal ScheduleDefinition As ScheduleDefinition, <Out()> ByRef ScheduleID As String) As ServerInfoHeader
        Dim inValue As CreateScheduleRequest = New CreateScheduleRequest
        inValue.BatchHeader = BatchHeader
        inValue.Name = Name
        inValue.ScheduleDefinition = ScheduleDefinition
        Dim retVal As CreateScheduleResponse = CType(Me,ReportingService2005Soap).CreateSchedule(inValue)
        ScheduleID = retVal.ScheduleID
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw DeleteSchedule.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteSchedule(ByVal request As DeleteScheduleRequest) As DeleteScheduleResponse Implements ReportingService2005Soap.DeleteSchedule
        Return MyBase.Channel.DeleteSchedule(request)
    End Function
    
    ''' <summary>
    ''' Only BatchHeader and ScheduleID are sent, and the reply carries nothing beyond the header.
    ''' </summary>
    Public Function DeleteSchedule(ByVal BatchHeader As BatchHeader, ByVal ScheduleID As String) As ServerInfoHeader
        Dim inValue As DeleteScheduleRequest = New DeleteScheduleRequest
        inValue.BatchHeader = BatchHeader
        inValue.ScheduleID = ScheduleID
        Dim retVal As DeleteScheduleResponse = CType(Me,ReportingService2005Soap).DeleteSchedule(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetScheduleProperties.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetScheduleProperties(ByVal request As SetSchedulePropertiesRequest) As SetSchedulePropertiesResponse Implements ReportingService2005Soap.SetScheduleProperties
        Return MyBase.Channel.SetScheduleProperties(request)
    End Function
    
    ''' <summary>
    ''' Name, ScheduleID and ScheduleDefinition are all sent together. Changing only one of them
    ''' still means passing the other two, typically values read earlier through
    ''' GetScheduleProperties.
    ''' </summary>
    Public Function SetScheduleProperties(ByVal BatchHeader As BatchHeader, ByVal Name As String, ByVal ScheduleID As String, ByVal ScheduleDefinition As ScheduleDefinition) As ServerInfoHeader
        Dim inValue As SetSchedulePropertiesRequest = New SetSchedulePropertiesRequest
        inValue.BatchHeader = BatchHeader
        inValue.Name = Name
        inValue.ScheduleID = ScheduleID
        inValue.ScheduleDefinition = ScheduleDefinition
        Dim retVal As SetSchedulePropertiesResponse = CType(Me,ReportingService2005Soap).SetScheduleProperties(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetScheduleProperties.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetScheduleProperties(ByVal request As GetSchedulePropertiesRequest) As GetSchedulePropertiesResponse Implements ReportingService2005Soap.GetScheduleProperties
        Return MyBase.Channel.GetScheduleProperties(request)
    End Function
    
    ''' <summary>
    ''' Schedule receives a single Schedule object rather than an array, unlike ListSchedules.
    ''' </summary>
    Public Function GetScheduleProperties(ByVal ScheduleID As String, <Out()> ByRef Schedule As Schedule) As ServerInfoHeader
        Dim inValue As GetSchedulePropertiesRequest = New GetSchedulePropertiesRequest
        inValue.ScheduleID = ScheduleID
        Dim retVal As GetSchedulePropertiesResponse = CType(Me,ReportingService2005Soap).GetScheduleProperties(inValue)
        Schedule = retVal.Schedule
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw ListScheduledReports.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListScheduledReports(ByVal request As ListScheduledReportsRequest) As ListScheduledReportsResponse Implements ReportingService2005Soap.ListScheduledReports
        Return MyBase.Channel.ListScheduledReports(request)
    End Function
    
    ''' <summary>
    ''' Reports receives CatalogItem elements, the same element type that ListChildren and FindItems
    ''' return.
    ''' </summary>
    Public Function ListScheduledReports(ByVal ScheduleID As String, <Out()> ByRef Reports() As CatalogItem) As ServerInfoHeader
        Dim inValue As ListScheduledReportsRequest = New ListScheduledReportsRequest
        inValue.ScheduleID = ScheduleID
        Dim retVal As ListScheduledReportsResponse = CType(Me,ReportingService2005Soap).ListScheduledReports(inValue)
        Reports = retVal.Reports
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed raw form of ListSchedules, like the other argument-free operations.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MeinBerichtsserver_ReportingService2005Soap_ListSchedules(ByVal request As ListSchedulesRequest) As ListSchedulesResponse Implements ReportingService2005Soap.ListSchedules
        Return MyBase.Channel.ListSchedules(request)
    End Function
    
    ''' <summary>
    ''' Sends an empty request. Schedules is an array of Schedule, the same element type that
    ''' GetScheduleProperties returns one at a time.
    ''' </summary>
    Public Function ListSchedules(<Out()> ByRef Schedules() As Schedule) As ServerInfoHeader
        Dim inValue As ListSchedulesRequest = New ListSchedulesRequest
        Dim retVal As ListSchedulesResponse = CType(Me,ReportingService2005Soap).ListSchedules(inValue)
        Schedules = retVal.Schedules
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw PauseSchedule.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PauseSchedule(ByVal request As PauseScheduleRequest) As PauseScheduleResponse Implements ReportingService2005Soap.PauseSchedule
        Return MyBase.Channel.PauseSchedule(request)
    End Function
    
    ''' <summary>
    ''' Same inputs as ResumeSchedule below; only the contract operation differs.
    ''' </summary>
    Public Function PauseSchedule(ByVal BatchHeader As BatchHeader, ByVal ScheduleID As String) As ServerInfoHeader
        Dim inValue As PauseScheduleRequest = New PauseScheduleRequest
        inValue.BatchHeader = BatchHeader
        inValue.ScheduleID = ScheduleID
        Dim retVal As PauseScheduleResponse = CType(Me,ReportingService2005Soap).PauseSchedule(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw ResumeSchedule.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ResumeSchedule(ByVal request As ResumeScheduleRequest) As ResumeScheduleResponse Implements ReportingService2005Soap.ResumeSchedule
        Return MyBase.Channel.ResumeSchedule(request)
    End Function
    
    ''' <summary>
    ''' BatchHeader and ScheduleID are copied, and the reply is reduced to its header.
    ''' </summary>
    Public Function ResumeSchedule(ByVal BatchHeader As BatchHeader, ByVal ScheduleID As String) As ServerInfoHeader
        Dim inValue As ResumeScheduleRequest = New ResumeScheduleRequest
        inValue.BatchHeader = BatchHeader
        inValue.ScheduleID = ScheduleID
        Dim retVal As ResumeScheduleResponse = CType(Me,ReportingService2005Soap).ResumeSchedule(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw CreateSubscription.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateSubscription(ByVal request As CreateSubscriptionRequest) As CreateSubscriptionResponse Implements ReportingService2005Soap.CreateSubscription
        Return MyBase.Channel.CreateSubscription(request)
    End Function
    
    ''' <summary>
    ''' The seven inputs go into the request in declaration order, and SubscriptionID is the only
    ''' output. Parameters is an array of ParameterValue, and EventType and MatchData are plain
    ''' strings that are not interpreted here.
    ''' </summary>
    Public Function CreateSubscription(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal ExtensionSettings As ExtensionSettings, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As ParameterValue, <Out()> ByRef SubscriptionID As String) As ServerInfoHeader
        Dim inValue As CreateSubscriptionRequest = New CreateSubscriptionRequest
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.ExtensionSettings = ExtensionSettings
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        Dim retVal As CreateSubscriptionResponse = CType(Me,ReportingService2005Soap).CreateSubscription(inValue)
        SubscriptionID = retVal.SubscriptionID
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw CreateDataDrivenSubscription.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateDataDrivenSubscription(ByVal request As CreateDataDrivenSubscriptionRequest) As CreateDataDrivenSubscriptionResponse Implements ReportingService2005Soap.CreateDataDrivenSubscription
        Return MyBase.Channel.CreateDataDrivenSubscription(request)
    End Function
    
    ''' <summary>
    ''' Takes the inputs of CreateSubscription plus DataRetrievalPlan, and its Parameters array
    ''' holds ParameterValueOrFieldReference instead of ParameterValue. An array built for one of
    ''' the two methods cannot be passed to the other without conversion.
    ''' </summary>
    Public Function CreateDataDrivenSubscription(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal ExtensionSettings As ExtensionSettings, ByVal DataRetrievalPlan As DataRetrievalPlan, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As ParameterValueOrFieldReference, <Out()> ByRef SubscriptionID As String) As ServerInfoHeader
        Dim inValue As CreateDataDrivenSubscriptionRequest = New CreateDataDrivenSubscriptionRequest
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.ExtensionSettings = ExtensionSettings
        inValue.DataRetrievalPlan = DataRetrievalPlan
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        Dim retVal As CreateDataDrivenSubscriptionResponse = CType(Me,ReportingService2005Soap).CreateDataDrivenSubscription(inValue)
        SubscriptionID = retVal.SubscriptionID
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetSubscriptionProperties.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetSubscriptionProperties(ByVal request As SetSubscriptionPropertiesRequest) As SetSubscriptionPropertiesResponse Implements ReportingService2005Soap.SetSubscriptionProperties
        Return MyBase.Channel.SetSubscriptionProperties(request)
    End Function
    
    ''' <summary>
    ''' Every input except BatchHeader and SubscriptionID is a full replacement value. This method
    ''' sends them all and does not fill missing ones from the existing subscription.
    ''' </summary>
    Public Function SetSubscriptionProperties(ByVal BatchHeader As BatchHeader, ByVal SubscriptionID As String, ByVal ExtensionSettings As ExtensionSettings, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As ParameterValue) As ServerInfoHeader
        Dim inValue As SetSubscriptionPropertiesRequest = New SetSubscriptionPropertiesRequest
        inValue.BatchHeader = BatchHeader
        inValue.SubscriptionID = SubscriptionID
        inValue.ExtensionSettings = ExtensionSettings
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        Dim retVal As SetSubscriptionPropertiesResponse = CType(Me,ReportingService2005Soap).SetSubscriptionProperties(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetDataDrivenSubscriptionProperties.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetDataDrivenSubscriptionProperties(ByVal request As SetDataDrivenSubscriptionPropertiesRequest) As SetDataDrivenSubscriptionPropertiesResponse Implements ReportingService2005Soap.SetDataDrivenSubscriptionProperties
        Return MyBase.Channel.SetDataDrivenSubscriptionProperties(request)
    End Function
    
    ''' <summary>
    ''' The data-driven counterpart of SetSubscriptionProperties. It is identified by
    ''' DataDrivenSubscriptionID and adds DataRetrievalPlan, with Parameters typed as
    ''' ParameterValueOrFieldReference.
    ''' </summary>
    Public Function SetDataDrivenSubscriptionProperties(ByVal BatchHeader As BatchHeader, ByVal DataDrivenSubscriptionID As String, ByVal ExtensionSettings As ExtensionSettings, ByVal DataRetrievalPlan As DataRetrievalPlan, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As ParameterValueOrFieldReference) As ServerInfoHeader
        Dim inValue As SetDataDrivenSubscriptionPropertiesRequest = New SetDataDrivenSubscriptionPropertiesRequest
        inValue.BatchHeader = BatchHeader
        inValue.DataDrivenSubscriptionID = DataDrivenSubscriptionID
        inValue.ExtensionSettings = ExtensionSettings
        inValue.DataRetrievalPlan = DataRetrievalPlan
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        Dim retVal As SetDataDrivenSubscriptionPropertiesResponse = CType(Me,ReportingService2005Soap).SetDataDrivenSubscriptionProperties(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetSubscriptionProperties.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSubscriptionProperties(ByVal request As GetSubscriptionPropertiesRequest) As GetSubscriptionPropertiesResponse Implements ReportingService2005Soap.GetSubscriptionProperties
        Return MyBase.Channel.GetSubscriptionProperties(request)
    End Function
    
    ''' <summary>
    ''' Eight outputs are copied one after another from the same reply. If the call throws, all
    ''' eight stay as the caller had them. The values match the inputs of SetSubscriptionProperties,
    ''' so they can be read, edited and sent back.
    ''' </summary>
    Public Function GetSubscriptionProperties(ByVal SubscriptionID As String, <Out()> ByRef Owner As String, <Out()> ByRef ExtensionSettings As ExtensionSettings, <Out()> ByRef Description As String, <Out()> ByRef Active As ActiveState, <Out()> ByRef Status As String, <Out()> ByRef EventType As String, <Out()> ByRef MatchData As String, <Out()> ByRef Parameters() As ParameterValue) As ServerInfoHeader
        Dim inValue As GetSubscriptionPropertiesRequest = New GetSubscriptionPropertiesRequest
        inValue.SubscriptionID = SubscriptionID
        Dim retVal As GetSubscriptionPropertiesResponse = CType(Me,ReportingService2005Soap).GetSubscriptionProperties(inValue)
        Owner = retVal.Owner
        ExtensionSettings = retVal.ExtensionSettings
        Description = retVal.Description
        Active = retVal.Active
        Status = retVal.Status
        EventType = retVal.EventType
        MatchData = retVal.MatchData
        Parameters = retVal.Parameters
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetDataDrivenSubscriptionProperties.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetDataDrivenSubscriptionProperties(ByVal request As GetDataDrivenSubscriptionPropertiesRequest) As GetDataDrivenSubscriptionPropertiesResponse Implements ReportingService2005Soap.GetDataDrivenSubscriptionProperties
        Return MyBase.Channel.GetDataDrivenSubscriptionProperties(request)
    End Function
    
    ''' <summary>
    ''' Nine outputs, one more than GetSubscriptionProperties because of DataRetrievalPlan. They are
    ''' assigned in declaration order after a single call, so they all describe one reply.
    ''' </summary>
    Public Function GetDataDrivenSubscriptionProperties(ByVal DataDrivenSubscriptionID As String, <Out()> ByRef Owner As String, <Out()> ByRef ExtensionSettings As ExtensionSettings, <Out()> ByRef DataRetrievalPlan As DataRetrievalPlan, <Out()> ByRef Description As String, <Out()> ByRef Active As ActiveState, <Out()> ByRef Status As String, <Out()> ByRef EventType As String, <Out()> ByRef MatchData As String, <Out()> ByRef Parameters() As ParameterValueOrFieldReference) As ServerInfoHeader
        Dim inValue As GetDataDrivenSubscriptionPropertiesRequest = New GetDataDrivenSubscriptionPropertiesRequest
        inValue.DataDrivenSubscriptionID = DataDrivenSubscriptionID
        Dim retVal As GetDataDrivenSubscriptionPropertiesResponse = CType(Me,ReportingService2005Soap).GetDataDrivenSubscriptionProperties(inValue)
        Owner = retVal.Owner
        ExtensionSettings = retVal.ExtensionSettings
        DataRetrievalPlan = retVal.DataRetrievalPlan
        Description = retVal.Description
        Active = retVal.Active
        Status = retVal.Status
        EventType = retVal.EventType
        MatchData = retVal.MatchData
        Parameters = retVal.Parameters
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw DeleteSubscription.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteSubscription(ByVal request As DeleteSubscriptionRequest) As DeleteSubscriptionResponse Implements ReportingService2005Soap.DeleteSubscription
        Return MyBase.Channel.DeleteSubscription(request)
    End Function
    
    ''' <summary>
    ''' The SubscriptionID returned by CreateSubscription or CreateDataDrivenSubscription fits here,
    ''' because both are plain strings.
    ''' </summary>
    Public Function DeleteSubscription(ByVal BatchHeader As BatchHeader, ByVal SubscriptionID As String) As ServerInfoHeader
        Dim inValue As DeleteSubscriptionRequest = New DeleteSubscriptionRequest
        inValue.BatchHeader = BatchHeader
        inValue.SubscriptionID = SubscriptionID
        Dim retVal As DeleteSubscriptionResponse = CType(Me,ReportingService2005Soap).DeleteSubscription(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw PrepareQuery.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PrepareQuery(ByVal request As PrepareQueryRequest) As PrepareQueryResponse Implements ReportingService2005Soap.PrepareQuery
        Return MyBase.Channel.PrepareQuery(request)
    End Function
    
    ''' <summary>
    ''' DataSet goes in and DataSettings comes out, both of type DataSetDefinition. Because they are
    ''' separate parameters, the caller's input object is not replaced here. Changed and
    ''' ParameterNames are read from the same reply after the call.
    ''' </summary>
    Public Function PrepareQuery(ByVal BatchHeader As BatchHeader, ByVal DataSource As DataSource, ByVal DataSet As DataSetDefinition, <Out()> ByRef DataSettings As DataSetDefinition, <Out()> ByRef Changed As Boolean, <Out()> ByRef ParameterNames() As String) As ServerInfoHeader
        Dim inValue As PrepareQueryRequest = New PrepareQueryRequest
        inValue.BatchHeader = BatchHeader
        inValue.DataSource = DataSource
        inValue.DataSet = DataSet
        Dim retVal As PrepareQueryResponse = CType(Me,ReportingService2005Soap).PrepareQuery(inValue)
        DataSettings = retVal.DataSettings
        Changed = retVal.Changed
        ParameterNames = retVal.ParameterNames
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetExtensionSettings.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetExtensionSettings(ByVal request As GetExtensionSettingsRequest) As GetExtensionSettingsResponse Implements ReportingService2005Soap.GetExtensionSettings
        Return MyBase.Channel.GetExtensionSettings(request)
    End Function
    
    ''' <summary>
    ''' Extension is a name string, and ExtensionParameters receives an array of ExtensionParameter
    ''' describing what the reply lists for it.
    ''' </summary>
    Public Function GetExtensionSettings(ByVal Extension As String, <Out()> ByRef ExtensionParameters() As ExtensionParameter) As ServerInfoHeader
        Dim inValue As GetExtensionSettingsRequest = New GetExtensionSettingsRequest
        inValue.Extension = Extension
        Dim retVal As GetExtensionSettingsResponse = CType(Me,ReportingService2005Soap).GetExtensionSettings(inValue)
        ExtensionParameters = retVal.ExtensionParameters
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw ValidateExtensionSettings.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ValidateExtensionSettings(ByVal request As ValidateExtensionSettingsRequest) As ValidateExtensionSettingsResponse Implements ReportingService2005Soap.ValidateExtensionSettings
        Return MyBase.Channel.ValidateExtensionSettings(request)
    End Function
    
    ''' <summary>
    ''' Problems are reported as data in ParameterErrors, typed ExtensionParameter, and not as an
    ''' exception. A normal return therefore does not mean the values passed validation; the caller
    ''' must inspect the array.
    ''' </summary>
    Public Function ValidateExtensionSettings(ByVal Extension As String, ByVal ParameterValues() As ParameterValueOrFieldReference, <Out()> ByRef ParameterErrors() As ExtensionParameter) As ServerInfoHeader
        Dim inValue As ValidateExtensionSettingsRequest = New ValidateExtensionSettingsRequest
        inValue.Extension = Extension
        inValue.ParameterValues = ParameterValues
        Dim retVal As ValidateExtensionSettingsResponse = CType(Me,ReportingService2005Soap).ValidateExtensionSettings(inValue)
        ParameterErrors = retVal.ParameterErrors
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw ListSubscriptions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListSubscriptions(ByVal request As ListSubscriptionsRequest) As ListSubscriptionsResponse Implements ReportingService2005Soap.ListSubscriptions
        Return MyBase.Channel.ListSubscriptions(request)
    End Function
    
    ''' <summary>
    ''' Report and Owner are both sent as given, so either can be Nothing without any check here.
    ''' SubscriptionItems receives Subscription elements.
    ''' </summary>
    Public Function ListSubscriptions(ByVal Report As String, ByVal Owner As String, <Out()> ByRef SubscriptionItems() As Subscription) As ServerInfoHeader
        Dim inValue As ListSubscriptionsRequest = New ListSubscriptionsRequest
        inValue.Report = Report
        inValue.Owner = Owner
        Dim retVal As ListSubscriptionsResponse = CType(Me,ReportingService2005Soap).ListSubscriptions(inValue)
        SubscriptionItems = retVal.SubscriptionItems
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw ListSubscriptionsUsingDataSource.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListSubscriptionsUsingDataSource(ByVal request As ListSubscriptionsUsingDataSourceRequest) As ListSubscriptionsUsingDataSourceResponse Implements ReportingService2005Soap.ListSubscriptionsUsingDataSource
        Return MyBase.Channel.ListSubscriptionsUsingDataSource(request)
    End Function
    
    ''' <summary>
    ''' Returns the same Subscription element type as ListSubscriptions, but the selection is by a
    ''' DataSource name instead of Report and Owner.
    ''' </summary>
    Public Function ListSubscriptionsUsingDataSource(ByVal DataSource As String, <Out()> ByRef SubscriptionItems() As Subscription) As ServerInfoHeader
        Dim inValue As ListSubscriptionsUsingDataSourceRequest = New ListSubscriptionsUsingDataSourceRequest
        inValue.DataSource = DataSource
        Dim retVal As ListSubscriptionsUsingDataSourceResponse = CType(Me,ReportingService2005Soap).ListSubscriptionsUsingDataSource(inValue)
        SubscriptionItems = retVal.SubscriptionItems
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw ListExtensions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListExtensions(ByVal request As ListExtensionsRequest) As ListExtensionsResponse Implements ReportingService2005Soap.ListExtensions
        Return MyBase.Channel.ListExtensions(request)
    End Function
    
    ''' <summary>
    ''' ExtensionType is an ExtensionTypeEnum value copied into the request, and Extensions receives
    ''' the reply's array.
    ''' </summary>
    Public Function ListExtensions(ByVal ExtensionType As ExtensionTypeEnum, <Out()> ByRef Extensions() As Extension) As ServerInfoHeader
        Dim inValue As ListExtensionsRequest = New ListExtensionsRequest
        inValue.ExtensionType = ExtensionType
        Dim retVal As ListExtensionsResponse = CType(Me,ReportingService2005Soap).ListExtensions(inValue)
        Extensions = retVal.Extensions
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed raw form of ListEvents, since the plain name is taken by the argument-free overload
    ''' below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MeinBerichtsserver_ReportingService2005Soap_ListEvents(ByVal request As ListEventsRequest) As ListEventsResponse Implements ReportingService2005Soap.ListEvents
        Return MyBase.Channel.ListEvents(request)
    End Function
    
    ''' <summary>
    ''' Sends an empty request. Events uses the bracketed [Event] type name because Event is a VB
    ''' keyword.
    ''' </summary>
    Public Function ListEvents(<Out()> ByRef Events() As [Event]) As ServerInfoHeader
        Dim inValue As ListEventsRequest = New ListEventsRequest
        Dim retVal As ListEventsResponse = CType(Me,ReportingService2005Soap).ListEvents(inValue)
        Events = retVal.Events
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw FireEvent.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FireEvent(ByVal request As FireEventRequest) As FireEventResponse Implements ReportingService2005Soap.FireEvent
        Return MyBase.Channel.FireEvent(request)
    End Function
    
    ''' <summary>
    ''' EventType and EventData are passed as plain strings with no parsing here. The reply carries
    ''' only the header, so nothing tells the caller what the event triggered.
    ''' </summary>
    Public Function FireEvent(ByVal BatchHeader As BatchHeader, ByVal EventType As String, ByVal EventData As String) As ServerInfoHeader
        Dim inValue As FireEventRequest = New FireEventRequest
        inValue.BatchHeader = BatchHeader
        inValue.EventType = EventType
        inValue.EventData = EventData
        Dim retVal As FireEventResponse = CType(Me,ReportingService2005Soap).FireEvent(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw ListTasks.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListTasks(ByVal request As ListTasksRequest) As ListTasksResponse Implements ReportingService2005Soap.ListTasks
        Return MyBase.Channel.ListTasks(request)
    End Function
    
    ''' <summary>
    ''' SecurityScope selects the scope and Tasks receives the reply's array. That array has the
    ''' element type that CreateRole and SetRoleProperties accept.
    ''' </summary>
    Public Function ListTasks(ByVal SecurityScope As SecurityScopeEnum, <Out()> ByRef Tasks() As Task) As ServerInfoHeader
        Dim inValue As ListTasksRequest = New ListTasksRequest
        inValue.SecurityScope = SecurityScope
        Dim retVal As ListTasksResponse = CType(Me,ReportingService2005Soap).ListTasks(inValue)
        Tasks = retVal.Tasks
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw ListRoles.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListRoles(ByVal request As ListRolesRequest) As ListRolesResponse Implements ReportingService2005Soap.ListRoles
        Return MyBase.Channel.ListRoles(request)
    End Function
    
    ''' <summary>
    ''' Same input as ListTasks, but the output is an array of Role.
    ''' </summary>
    Public Function ListRoles(ByVal SecurityScope As SecurityScopeEnum, <Out()> ByRef Roles() As Role) As ServerInfoHeader
        Dim inValue As ListRolesRequest = New ListRolesRequest
        inValue.SecurityScope = SecurityScope
        Dim retVal As ListRolesResponse = CType(Me,ReportingService2005Soap).ListRoles(inValue)
        Roles = retVal.Roles
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw CreateRole.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateRole(ByVal request As CreateRoleRequest) As CreateRoleResponse Implements ReportingService2005Soap.CreateRole
        Return MyBase.Channel.CreateRole(request)
    End Function
    
    ''' <summary>
    ''' Name, Description and Tasks are copied into a new request. Tasks can come from ListTasks
    ''' because the element types match.
    ''' </summary>
    Public Function CreateRole(ByVal BatchHeader As BatchHeader, ByVal Name As String, ByVal Description As String, ByVal Tasks() As Task) As ServerInfoHeader
        Dim inValue As CreateRoleRequest = New CreateRoleRequest
        inValue.BatchHeader = BatchHeader
        inValue.Name = Name
        inValue.Description = Description
        inValue.Tasks = Tasks
        Dim retVal As CreateRoleResponse = CType(Me,ReportingService2005Soap).CreateRole(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw DeleteRole.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteRole(ByVal request As DeleteRoleRequest) As DeleteRoleResponse Implements ReportingService2005Soap.DeleteRole
        Return MyBase.Channel.DeleteRole(request)
    End Function
    
    ''' <summary>
    ''' The role is identified by Name alone; no identifier other than the string is involved.
    ''' </summary>
    Public Function DeleteRole(ByVal BatchHeader As BatchHeader, ByVal Name As String) As ServerInfoHeader
        Dim inValue As DeleteRoleRequest = New DeleteRoleRequest
        inValue.BatchHeader = BatchHeader
        inValue.Name = Name
        Dim retVal As DeleteRoleResponse = CType(Me,ReportingService2005Soap).DeleteRole(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetRoleProperties.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetRoleProperties(ByVal request As GetRolePropertiesRequest) As GetRolePropertiesResponse Implements ReportingService2005Soap.GetRoleProperties
        Return MyBase.Channel.GetRoleProperties(request)
    End Function
    
    ''' <summary>
    ''' Tasks and Description come back from one reply, assigned in that order after the call
    ''' returns.
    ''' </summary>
    Public Function GetRoleProperties(ByVal Name As String, <Out()> ByRef Tasks() As Task, <Out()> ByRef Description As String) As ServerInfoHeader
        Dim inValue As GetRolePropertiesRequest = New GetRolePropertiesRequest
        inValue.Name = Name
        Dim retVal As GetRolePropertiesResponse = CType(Me,ReportingService2005Soap).GetRoleProperties(inValue)
        Tasks = retVal.Tasks
        Description = retVal.Description
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetRoleProperties.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetRoleProperties(ByVal request As SetRolePropertiesRequest) As SetRolePropertiesResponse Implements ReportingService2005Soap.SetRoleProperties
        Return MyBase.Channel.SetRoleProperties(request)
    End Function
    
    ''' <summary>
    ''' Has the same inputs as CreateRole, so values read through GetRoleProperties can be edited
    ''' and sent back here.
    ''' </summary>
    Public Function SetRoleProperties(ByVal BatchHeader As BatchHeader, ByVal Name As String, ByVal Description As String, ByVal Tasks() As Task) As ServerInfoHeader
        Dim inValue As SetRolePropertiesRequest = New SetRolePropertiesRequest
        inValue.BatchHeader = BatchHeader
        inValue.Name = Name
        inValue.Description = Description
        inValue.Tasks = Tasks
        Dim retVal As SetRolePropertiesResponse = CType(Me,ReportingService2005Soap).SetRoleProperties(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed raw form of GetSystemPolicies.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MeinBerichtsserver_ReportingService2005Soap_GetSystemPolicies(ByVal request As GetSystemPoliciesRequest) As GetSystemPoliciesResponse Implements ReportingService2005Soap.GetSystemPolicies
        Return MyBase.Channel.GetSystemPolicies(request)
    End Function
    
    ''' <summary>
    ''' Sends an empty request. Policies receives an array of Policy, the element type that
    ''' SetSystemPolicies accepts.
    ''' </summary>
    Public Function GetSystemPolicies(<Out()> ByRef Policies() As Policy) As ServerInfoHeader
        Dim inValue As GetSystemPoliciesRequest = New GetSystemPoliciesRequest
        Dim retVal As GetSystemPoliciesResponse = CType(Me,ReportingService2005Soap).GetSystemPolicies(inValue)
        Policies = retVal.Policies
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetSystemPolicies.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetSystemPolicies(ByVal request As SetSystemPoliciesRequest) As SetSystemPoliciesResponse Implements ReportingService2005Soap.SetSystemPolicies
        Return MyBase.Channel.SetSystemPolicies(request)
    End Function
    
    ''' <summary>
    ''' Replaces the system policies with the array given. No merge with the current policies
    ''' happens on this side.
    ''' </summary>
    Public Function SetSystemPolicies(ByVal BatchHeader As BatchHeader, ByVal Policies() As Policy) As ServerInfoHeader
        Dim inValue As SetSystemPoliciesRequest = New SetSystemPoliciesRequest
        inValue.BatchHeader = BatchHeader
        inValue.Policies = Policies
        Dim retVal As SetSystemPoliciesResponse = CType(Me,ReportingService2005Soap).SetSystemPolicies(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetPolicies.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetPolicies(ByVal request As GetPoliciesRequest) As GetPoliciesResponse Implements ReportingService2005Soap.GetPolicies
        Return MyBase.Channel.GetPolicies(request)
    End Function
    
    ''' <summary>
    ''' Two outputs: Policies and InheritParent, both from the same reply.
    ''' </summary>
    Public Function GetPolicies(ByVal Item As String, <Out()> ByRef Policies() As Policy, <Out()> ByRef InheritParent As Boolean) As ServerInfoHeader
        Dim inValue As GetPoliciesRequest = New GetPoliciesRequest
        inValue.Item = Item
        Dim retVal As GetPoliciesResponse = CType(Me,ReportingService2005Soap).GetPolicies(inValue)
        Policies = retVal.Policies
        InheritParent = retVal.InheritParent
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetPolicies.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetPolicies(ByVal request As SetPoliciesRequest) As SetPoliciesResponse Implements ReportingService2005Soap.SetPolicies
        Return MyBase.Channel.SetPolicies(request)
    End Function
    
    ''' <summary>
    ''' Item names the target, and Policies is sent whole; this method does not read the current
    ''' policies first.
    ''' </summary>
    Public Function SetPolicies(ByVal BatchHeader As BatchHeader, ByVal Item As String, ByVal Policies() As Policy) As ServerInfoHeader
        Dim inValue As SetPoliciesRequest = New SetPoliciesRequest
        inValue.BatchHeader = BatchHeader
        inValue.Item = Item
        inValue.Policies = Policies
        Dim retVal As SetPoliciesResponse = CType(Me,ReportingService2005Soap).SetPolicies(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw InheritParentSecurity.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InheritParentSecurity(ByVal request As InheritParentSecurityRequest) As InheritParentSecurityResponse Implements ReportingService2005Soap.InheritParentSecurity
        Return MyBase.Channel.InheritParentSecurity(request)
    End Function
    
    ''' <summary>
    ''' Only BatchHeader and Item go out. Unlike SetPolicies, no Policy array is involved.
    ''' </summary>
    Public Function InheritParentSecurity(ByVal BatchHeader As BatchHeader, ByVal Item As String) As ServerInfoHeader
        Dim inValue As InheritParentSecurityRequest = New InheritParentSecurityRequest
        inValue.BatchHeader = BatchHeader
        inValue.Item = Item
        Dim retVal As InheritParentSecurityResponse = CType(Me,ReportingService2005Soap).InheritParentSecurity(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed raw form of GetSystemPermissions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MeinBerichtsserver_ReportingService2005Soap_GetSystemPermissions(ByVal request As GetSystemPermissionsRequest) As GetSystemPermissionsResponse Implements ReportingService2005Soap.GetSystemPermissions
        Return MyBase.Channel.GetSystemPermissions(request)
    End Function
    
    ''' <summary>
    ''' Sends an empty request. Permissions receives a String array, unlike the Policy arrays of the
    ''' policy calls.
    ''' </summary>
    Public Function GetSystemPermissions(<Out()> ByRef Permissions() As String) As ServerInfoHeader
        Dim inValue As GetSystemPermissionsRequest = New GetSystemPermissionsRequest
        Dim retVal As GetSystemPermissionsResponse = CType(Me,ReportingService2005Soap).GetSystemPermissions(inValue)
        Permissions = retVal.Permissions
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetPermissions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetPermissions(ByVal request As GetPermissionsRequest) As GetPermissionsResponse Implements ReportingService2005Soap.GetPermissions
        Return MyBase.Channel.GetPermissions(request)
    End Function
    
    ''' <summary>
    ''' The per-item counterpart of GetSystemPermissions: Item goes in and the same String array
    ''' shape comes out.
    ''' </summary>
    Public Function GetPermissions(ByVal Item As String, <Out()> ByRef Permissions() As String) As ServerInfoHeader
        Dim inValue As GetPermissionsRequest = New GetPermissionsRequest
        inValue.Item = Item
        Dim retVal As GetPermissionsResponse = CType(Me,ReportingService2005Soap).GetPermissions(inValue)
        Permissions = retVal.Permissions
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw LogonUser.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LogonUser(ByVal request As LogonUserRequest) As LogonUserResponse Implements ReportingService2005Soap.LogonUser
        Return MyBase.Channel.LogonUser(request)
    End Function
    
    ''' <summary>
    ''' userName, password and authority are copied into the request as plain strings. Nothing here
    ''' hashes, clears or otherwise changes them, and they are sent in whatever form the configured
    ''' binding gives to message bodies. The reply holds only the header, and this class keeps no
    ''' session state of its own.
    ''' </summary>
    Public Function LogonUser(ByVal userName As String, ByVal password As String, ByVal authority As String) As ServerInfoHeader
        Dim inValue As LogonUserRequest = New LogonUserRequest
        inValue.userName = userName
        inValue.password = password
        inValue.authority = authority
        Dim retVal As LogonUserResponse = CType(Me,ReportingService2005Soap).LogonUser(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw Logoff.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function Logoff(ByVal request As LogoffRequest) As LogoffResponse Implements ReportingService2005Soap.Logoff
        Return MyBase.Channel.Logoff(request)
    End Function
    
    ''' <summary>
    ''' Takes no arguments and sends an empty request. The client object itself stays usable
    ''' afterwards, since nothing here closes or disposes it.
    ''' </summary>
    Public Function Logoff() As ServerInfoHeader
        Dim inValue As LogoffRequest = New LogoffRequest
        Dim retVal As LogoffResponse = CType(Me,ReportingService2005Soap).Logoff(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw CreateModel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateModel(ByVal request As CreateModelRequest) As CreateModelResponse Implements ReportingService2005Soap.CreateModel
        Return MyBase.Channel.CreateModel(request)
    End Function
    
    ''' <summary>
    ''' Has the same shape as CreateReport without Overwrite: the model Definition travels as bytes
    ''' and Warnings comes back from the reply.
    ''' </summary>
    Public Function CreateModel(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal Parent As String, ByVal Definition() As Byte, ByVal Properties() As [Property], <Out()> ByRef Warnings() As Warning) As ServerInfoHeader
        Dim inValue As CreateModelRequest = New CreateModelRequest
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        inValue.Parent = Parent
        inValue.Definition = Definition
        inValue.Properties = Properties
        Dim retVal As CreateModelResponse = CType(Me,ReportingService2005Soap).CreateModel(inValue)
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetModelDefinition.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetModelDefinition(ByVal request As GetModelDefinitionRequest) As GetModelDefinitionResponse Implements ReportingService2005Soap.GetModelDefinition
        Return MyBase.Channel.GetModelDefinition(request)
    End Function
    
    ''' <summary>
    ''' Returns the model definition as raw bytes, just as GetReportDefinition does for reports; any
    ''' decoding is left to the caller.
    ''' </summary>
    Public Function GetModelDefinition(ByVal Model As String, <Out()> ByRef Definition() As Byte) As ServerInfoHeader
        Dim inValue As GetModelDefinitionRequest = New GetModelDefinitionRequest
        inValue.Model = Model
        Dim retVal As GetModelDefinitionResponse = CType(Me,ReportingService2005Soap).GetModelDefinition(inValue)
        Definition = retVal.Definition
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetModelDefinition.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetModelDefinition(ByVal request As SetModelDefinitionRequest) As SetModelDefinitionResponse Implements ReportingService2005Soap.SetModelDefinition
        Return MyBase.Channel.SetModelDefinition(request)
    End Function
    
    ''' <summary>
    ''' BatchHeader, Model and the new Definition bytes go out, and Warnings is read back after the
    ''' call.
    ''' </summary>
    Public Function SetModelDefinition(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal Definition() As Byte, <Out()> ByRef Warnings() As Warning) As ServerInfoHeader
        Dim inValue As SetModelDefinitionRequest = New SetModelDefinitionRequest
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        inValue.Definition = Definition
        Dim retVal As SetModelDefinitionResponse = CType(Me,ReportingService2005Soap).SetModelDefinition(inValue)
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw ListModelPerspectives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListModelPerspectives(ByVal request As ListModelPerspectivesRequest) As ListModelPerspectivesResponse Implements ReportingService2005Soap.ListModelPerspectives
        Return MyBase.Channel.ListModelPerspectives(request)
    End Function
    
    ''' <summary>
    ''' ModelCatalogItems receives ModelCatalogItem elements rather than the CatalogItem type used
    ''' by the folder listings.
    ''' </summary>
    Public Function ListModelPerspectives(ByVal Model As String, <Out()> ByRef ModelCatalogItems() As ModelCatalogItem) As ServerInfoHeader
        Dim inValue As ListModelPerspectivesRequest = New ListModelPerspectivesRequest
        inValue.Model = Model
        Dim retVal As ListModelPerspectivesResponse = CType(Me,ReportingService2005Soap).ListModelPerspectives(inValue)
        ModelCatalogItems = retVal.ModelCatalogItems
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetUserModel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetUserModel(ByVal request As GetUserModelRequest) As GetUserModelResponse Implements ReportingService2005Soap.GetUserModel
        Return MyBase.Channel.GetUserModel(request)
    End Function
    
    ''' <summary>
    ''' Model and Perspective go in, and Definition comes back as bytes, as with GetModelDefinition.
    ''' </summary>
    Public Function GetUserModel(ByVal Model As String, ByVal Perspective As String, <Out()> ByRef Definition() As Byte) As ServerInfoHeader
        Dim inValue As GetUserModelRequest = New GetUserModelRequest
        inValue.Model = Model
        inValue.Perspective = Perspective
        Dim retVal As GetUserModelResponse = CType(Me,ReportingService2005Soap).GetUserModel(inValue)
        Definition = retVal.Definition
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw ListModelItemChildren.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListModelItemChildren(ByVal request As ListModelItemChildrenRequest) As ListModelItemChildrenResponse Implements ReportingService2005Soap.ListModelItemChildren
        Return MyBase.Channel.ListModelItemChildren(request)
    End Function
    
    ''' <summary>
    ''' ModelItemID picks the starting item inside Model, and Recursive is sent as a flag.
    ''' ModelItems is set to the reply's array without further processing.
    ''' </summary>
    Public Function ListModelItemChildren(ByVal Model As String, ByVal ModelItemID As String, ByVal Recursive As Boolean, <Out()> ByRef ModelItems() As ModelItem) As ServerInfoHeader
        Dim inValue As ListModelItemChildrenRequest = New ListModelItemChildrenRequest
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        inValue.Recursive = Recursive
        Dim retVal As ListModelItemChildrenResponse = CType(Me,ReportingService2005Soap).ListModelItemChildren(inValue)
        ModelItems = retVal.ModelItems
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetModelItemPermissions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetModelItemPermissions(ByVal request As GetModelItemPermissionsRequest) As GetModelItemPermissionsResponse Implements ReportingService2005Soap.GetModelItemPermissions
        Return MyBase.Channel.GetModelItemPermissions(request)
    End Function
    
    ''' <summary>
    ''' Returns a String array, like GetPermissions, but addressed by Model plus ModelItemID instead
    ''' of an item path.
    ''' </summary>
    Public Function GetModelItemPermissions(ByVal Model As String, ByVal ModelItemID As String, <Out()> ByRef Permissions() As String) As ServerInfoHeader
        Dim inValue As GetModelItemPermissionsRequest = New GetModelItemPermissionsRequest
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        Dim retVal As GetModelItemPermissionsResponse = CType(Me,ReportingService2005Soap).GetModelItemPermissions(inValue)
        Permissions = retVal.Permissions
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GetModelItemPolicies.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetModelItemPolicies(ByVal request As GetModelItemPoliciesRequest) As GetModelItemPoliciesResponse Implements ReportingService2005Soap.GetModelItemPolicies
        Return MyBase.Channel.GetModelItemPolicies(request)
    End Function
    
    ''' <summary>
    ''' The model-item counterpart of GetPolicies: Policies and InheritParent come from one reply.
    ''' </summary>
    Public Function GetModelItemPolicies(ByVal Model As String, ByVal ModelItemID As String, <Out()> ByRef Policies() As Policy, <Out()> ByRef InheritParent As Boolean) As ServerInfoHeader
        Dim inValue As GetModelItemPoliciesRequest = New GetModelItemPoliciesRequest
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        Dim retVal As GetModelItemPoliciesResponse = CType(Me,ReportingService2005Soap).GetModelItemPolicies(inValue)
        Policies = retVal.Policies
        InheritParent = retVal.InheritParent
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetModelItemPolicies.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetModelItemPolicies(ByVal request As SetModelItemPoliciesRequest) As SetModelItemPoliciesResponse Implements ReportingService2005Soap.SetModelItemPolicies
        Return MyBase.Channel.SetModelItemPolicies(request)
    End Function
    
    ''' <summary>
    ''' Policies is sent whole for the given Model and ModelItemID, with no read-merge step here.
    ''' </summary>
    Public Function SetModelItemPolicies(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal ModelItemID As String, ByVal Policies() As Policy) As ServerInfoHeader
        Dim inValue As SetModelItemPoliciesRequest = New SetModelItemPoliciesRequest
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        inValue.Policies = Policies
        Dim retVal As SetModelItemPoliciesResponse = CType(Me,ReportingService2005Soap).SetModelItemPolicies(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw InheritModelItemParentSecurity.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InheritModelItemParentSecurity(ByVal request As InheritModelItemParentSecurityRequest) As InheritModelItemParentSecurityResponse Implements ReportingService2005Soap.InheritModelItemParentSecurity
        Return MyBase.Channel.InheritModelItemParentSecurity(request)
    End Function
    
    ''' <summary>
    ''' The model-item counterpart of InheritParentSecurity, taking Model and ModelItemID in place
    ''' of a single Item string.
    ''' </summary>
    Public Function InheritModelItemParentSecurity(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal ModelItemID As String) As ServerInfoHeader
        Dim inValue As InheritModelItemParentSecurityRequest = New InheritModelItemParentSecurityRequest
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        Dim retVal As InheritModelItemParentSecurityResponse = CType(Me,ReportingService2005Soap).InheritModelItemParentSecurity(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw RemoveAllModelItemPolicies.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RemoveAllModelItemPolicies(ByVal request As RemoveAllModelItemPoliciesRequest) As RemoveAllModelItemPoliciesResponse Implements ReportingService2005Soap.RemoveAllModelItemPolicies
        Return MyBase.Channel.RemoveAllModelItemPolicies(request)
    End Function
    
    ''' <summary>
    ''' Only BatchHeader and Model are sent; no ModelItemID is involved in this call.
    ''' </summary>
    Public Function RemoveAllModelItemPolicies(ByVal BatchHeader As BatchHeader, ByVal Model As String) As ServerInfoHeader
        Dim inValue As RemoveAllModelItemPoliciesRequest = New RemoveAllModelItemPoliciesRequest
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        Dim retVal As RemoveAllModelItemPoliciesResponse = CType(Me,ReportingService2005Soap).RemoveAllModelItemPolicies(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw SetModelDrillthroughReports.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetModelDrillthroughReports(ByVal request As SetModelDrillthroughReportsRequest) As SetModelDrillthroughReportsResponse Implements ReportingService2005Soap.SetModelDrillthroughReports
        Return MyBase.Channel.SetModelDrillthroughReports(request)
    End Function
    
    ''' <summary>
    ''' Reports is an array of ModelDrillthroughReport, the same type that
    ''' ListModelDrillthroughReports returns, so a listed array can be edited and sent back.
    ''' </summary>
    Public Function SetModelDrillthroughReports(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal ModelItemID As String, ByVal Reports() As ModelDrillthroughReport) As ServerInfoHeader
        Dim inValue As SetModelDrillthroughReportsRequest = New SetModelDrillthroughReportsRequest
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        inValue.Reports = Reports
        Dim retVal As SetModelDrillthroughReportsResponse = CType(Me,ReportingService2005Soap).SetModelDrillthroughReports(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw ListModelDrillthroughReports.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListModelDrillthroughReports(ByVal request As ListModelDrillthroughReportsRequest) As ListModelDrillthroughReportsResponse Implements ReportingService2005Soap.ListModelDrillthroughReports
        Return MyBase.Channel.ListModelDrillthroughReports(request)
    End Function
    
    ''' <summary>
    ''' Model and ModelItemID go in, and Reports comes back from the reply's field of the same name.
    ''' </summary>
    Public Function ListModelDrillthroughReports(ByVal Model As String, ByVal ModelItemID As String, <Out()> ByRef Reports() As ModelDrillthroughReport) As ServerInfoHeader
        Dim inValue As ListModelDrillthroughReportsRequest = New ListModelDrillthroughReportsRequest
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        Dim retVal As ListModelDrillthroughReportsResponse = CType(Me,ReportingService2005Soap).ListModelDrillthroughReports(inValue)
        Reports = retVal.Reports
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw GenerateModel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GenerateModel(ByVal request As GenerateModelRequest) As GenerateModelResponse Implements ReportingService2005Soap.GenerateModel
        Return MyBase.Channel.GenerateModel(request)
    End Function
    
    ''' <summary>
    ''' DataSource here is a name string, not a DataSource object as in PrepareQuery. It is copied
    ''' with Model, Parent and Properties, and Warnings is read back after the call.
    ''' </summary>
    Public Function GenerateModel(ByVal BatchHeader As BatchHeader, ByVal DataSource As String, ByVal Model As String, ByVal Parent As String, ByVal Properties() As [Property], <Out()> ByRef Warnings() As Warning) As ServerInfoHeader
        Dim inValue As GenerateModelRequest = New GenerateModelRequest
        inValue.BatchHeader = BatchHeader
        inValue.DataSource = DataSource
        inValue.Model = Model
        inValue.Parent = Parent
        inValue.Properties = Properties
        Dim retVal As GenerateModelResponse = CType(Me,ReportingService2005Soap).GenerateModel(inValue)
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Raw RegenerateModel, the last forwarding method. It follows the same pass-through pattern as
    ''' every other raw method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RegenerateModel(ByVal request As RegenerateModelRequest) As RegenerateModelResponse Implements ReportingService2005Soap.RegenerateModel
        Return MyBase.Channel.RegenerateModel(request)
    End Function
    
    ''' <summary>
    ''' Needs only BatchHeader and Model. As with the other typed overloads, Warnings is assigned
    ''' only after the call succeeds, and the method returns the reply's header.
    ''' </summary>
    Public Function RegenerateModel(ByVal BatchHeader As BatchHeader, ByVal Model As String, <Out()> ByRef Warnings() As Warning) As ServerInfoHeader
        Dim inValue As RegenerateModelRequest = New RegenerateModelRequest
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        Dim retVal As RegenerateModelResponse = CType(Me,ReportingService2005Soap).RegenerateModel(inValue)
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
End Class
