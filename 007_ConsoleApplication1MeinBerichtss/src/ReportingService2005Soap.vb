' Declares the client-side WCF service contract for a SOAP report-server endpoint, so a
' ChannelFactory or proxy can turn each method call into one outgoing SOAP message and turn the
' reply into a typed object. Every operation takes a single request wrapper from the
' MeinBerichtsserver namespace and returns the matching response wrapper, so parameters and
' results travel as members of those objects rather than as separate arguments. Routing rests on
' each operation's Action string, which joins the contract namespace with the operation name, and
' serialization uses XmlSerializer with the same four known types on every operation. The
' interface holds no state and enforces no call order, so any sequencing between operations is
' left to the caller and the server.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Xml.Serialization
Imports System.ServiceModel


''' <summary>
''' Binds the interface to the contract name used in configuration. An endpoint's contract setting
''' must give this ConfigurationName string, not the CLR type name, or the channel factory will not
''' find its endpoint. The Namespace value becomes the XML namespace of the contract and is also the
''' prefix of every Action below, so changing one without the other makes them disagree. Each
''' operation declares its own Action, serializer format and known types rather than inheriting them
''' from this level.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MeinBerichtsserver.ReportingService2005Soap", [Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Interface ReportingService2005Soap
    
    ''' <summary>
    ''' The Action is built from two literals: the namespace path ending in 'ListSe' plus
    ''' 'cureMethods' gives the ListSecureMethods action that the server dispatches on, and the
    ''' split is only a line continuation. ReplyAction '*' accepts a reply with any action header.
    ''' XmlSerializerFormat makes XmlSerializer, not DataContractSerializer, handle this operation,
    ''' so the System.Xml.Serialization attributes on the wrappers govern the XML. The four
    ''' ServiceKnownType entries let instances of those types be read and written where a field is
    ''' declared with a broader type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSe"& _ 
        "cureMethods", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListSecureMethods(ByVal request As MeinBerichtsserver.ListSecureMethodsRequest) As MeinBerichtsserver.ListSecureMethodsResponse
    
    ''' <summary>
    ''' Joins 'Creat' and 'eBatch' into the CreateBatch action. The call is synchronous: the proxy
    ''' blocks until a CreateBatchResponse arrives, a fault comes back, or the binding's send
    ''' timeout expires.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eBatch", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateBatch(ByVal request As MeinBerichtsserver.CreateBatchRequest) As MeinBerichtsserver.CreateBatchResponse
    
    ''' <summary>
    ''' 'Cance' plus 'lBatch' gives the CancelBatch action. IsOneWay stays at its default of false,
    ''' so the caller waits for a CancelBatchResponse even if that wrapper carries no data; a
    ''' one-way operation would need a void return.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Cance"& _ 
        "lBatch", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CancelBatch(ByVal request As MeinBerichtsserver.CancelBatchRequest) As MeinBerichtsserver.CancelBatchResponse
    
    ''' <summary>
    ''' 'Execu' &amp; 'teBatch' forms ExecuteBatch. No FaultContract is declared, so an error
    ''' returned by the server reaches the caller as an untyped FaultException rather than as a
    ''' typed detail object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Execu"& _ 
        "teBatch", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ExecuteBatch(ByVal request As MeinBerichtsserver.ExecuteBatchRequest) As MeinBerichtsserver.ExecuteBatchResponse
    
    ''' <summary>
    ''' 'GetSy' &amp; 'stemProperties' yields GetSystemProperties. The method name is only the CLR
    ''' name; the server dispatches on the Action string, so renaming the method alone changes
    ''' nothing on the wire.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSy"& _ 
        "stemProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetSystemProperties(ByVal request As MeinBerichtsserver.GetSystemPropertiesRequest) As MeinBerichtsserver.GetSystemPropertiesResponse
    
    ''' <summary>
    ''' 'SetSy' &amp; 'stemProperties' yields SetSystemProperties, which differs from the getter
    ''' above only in its prefix. A typo in either half would send an action the server does not
    ''' recognise, and the call would fail with a fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSy"& _ 
        "stemProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetSystemProperties(ByVal request As MeinBerichtsserver.SetSystemPropertiesRequest) As MeinBerichtsserver.SetSystemPropertiesResponse
    
    ''' <summary>
    ''' 'Delet' &amp; 'eItem' gives DeleteItem. The request goes out as one wrapper object, so the
    ''' data the server receives is the serialized members of DeleteItemRequest; adding an input
    ''' means changing that class, not this signature.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eItem", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function DeleteItem(ByVal request As MeinBerichtsserver.DeleteItemRequest) As MeinBerichtsserver.DeleteItemResponse
    
    ''' <summary>
    ''' 'MoveI' &amp; 'tem' gives MoveItem. The known-type list is attached to each operation
    ''' separately, so removing an entry here changes only how MoveItem messages are serialized and
    ''' leaves the operations around it alone.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/MoveI"& _ 
        "tem", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function MoveItem(ByVal request As MeinBerichtsserver.MoveItemRequest) As MeinBerichtsserver.MoveItemResponse
    
    ''' <summary>
    ''' 'ListCh' &amp; 'ildren' gives ListChildren. Whatever ListChildrenResponse exposes is filled
    ''' by XmlSerializer from the reply body, according to the attributes on that wrapper.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListCh"& _ 
        "ildren", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListChildren(ByVal request As MeinBerichtsserver.ListChildrenRequest) As MeinBerichtsserver.ListChildrenResponse
    
    ''' <summary>
    ''' 'ListDe' &amp; 'pendentItems' gives ListDependentItems. Request and response types are
    ''' paired only by this declaration, and nothing checks that a response type belongs to a given
    ''' action, so swapping wrappers between operations would compile and then fail at run time.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListDe"& _ 
        "pendentItems", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListDependentItems(ByVal request As MeinBerichtsserver.ListDependentItemsRequest) As MeinBerichtsserver.ListDependentItemsResponse
    
    ''' <summary>
    ''' 'GetPro' &amp; 'perties' gives GetProperties. Because ReplyAction is '*', the proxy does not
    ''' require the reply to carry a GetProperties-specific action, so the server's reply header
    ''' need not match a fixed value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetPro"& _ 
        "perties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetProperties(ByVal request As MeinBerichtsserver.GetPropertiesRequest) As MeinBerichtsserver.GetPropertiesResponse
    
    ''' <summary>
    ''' 'SetPro' &amp; 'perties' gives SetProperties, the write counterpart of GetProperties. The
    ''' two share no client-side state, so a later GetProperties call asks the server again rather
    ''' than reading anything kept here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetPro"& _ 
        "perties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetProperties(ByVal request As MeinBerichtsserver.SetPropertiesRequest) As MeinBerichtsserver.SetPropertiesResponse
    
    ''' <summary>
    ''' 'GetIt' &amp; 'emType' gives GetItemType. XmlSerializerFormat makes XmlSerializer build the
    ''' serializers for GetItemTypeRequest and GetItemTypeResponse, so those wrappers rely on
    ''' System.Xml.Serialization attributes rather than DataContract ones.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetIt"& _ 
        "emType", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetItemType(ByVal request As MeinBerichtsserver.GetItemTypeRequest) As MeinBerichtsserver.GetItemTypeResponse
    
    ''' <summary>
    ''' 'Creat' &amp; 'eFolder' gives CreateFolder. Several create operations reuse the same 'Creat'
    ''' split and differ only in the second literal, so an edit copied from another operation must
    ''' change that half.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eFolder", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateFolder(ByVal request As MeinBerichtsserver.CreateFolderRequest) As MeinBerichtsserver.CreateFolderResponse
    
    ''' <summary>
    ''' 'Creat' &amp; 'eReport' gives CreateReport. CreateLinkedReport and
    ''' CreateReportHistorySnapshot below start the same way, so the full joined string, not a
    ''' shared prefix, is what must be unique.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eReport", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateReport(ByVal request As MeinBerichtsserver.CreateReportRequest) As MeinBerichtsserver.CreateReportResponse
    
    ''' <summary>
    ''' 'GetRe' &amp; 'portDefinition' gives GetReportDefinition. Whatever payload the reply carries
    ''' is turned into a GetReportDefinitionResponse by XmlSerializer, according to that wrapper's
    ''' attributes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portDefinition", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetReportDefinition(ByVal request As MeinBerichtsserver.GetReportDefinitionRequest) As MeinBerichtsserver.GetReportDefinitionResponse
    
    ''' <summary>
    ''' 'SetRe' &amp; 'portDefinition' gives SetReportDefinition. The proxy blocks until the reply
    ''' has been parsed into SetReportDefinitionResponse, so a large request holds the calling
    ''' thread for the whole send and receive.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portDefinition", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetReportDefinition(ByVal request As MeinBerichtsserver.SetReportDefinitionRequest) As MeinBerichtsserver.SetReportDefinitionResponse
    
    ''' <summary>
    ''' 'Creat' &amp; 'eResource' gives CreateResource. The known types are listed here too,
    ''' although their names point to schedules and data sources: the contract attaches the
    ''' identical list to each operation regardless of its payload.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eResource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateResource(ByVal request As MeinBerichtsserver.CreateResourceRequest) As MeinBerichtsserver.CreateResourceResponse
    
    ''' <summary>
    ''' 'SetRe' &amp; 'sourceContents' gives SetResourceContents. The 'SetRe' prefix is shared with
    ''' the SetReport operations, so the second literal alone tells these actions apart.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "sourceContents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetResourceContents(ByVal request As MeinBerichtsserver.SetResourceContentsRequest) As MeinBerichtsserver.SetResourceContentsResponse
    
    ''' <summary>
    ''' 'GetRe' &amp; 'sourceContents' gives GetResourceContents, the mirror of SetResourceContents.
    ''' Each call is its own request and reply exchange, and no content is kept on the client
    ''' between the two.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "sourceContents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetResourceContents(ByVal request As MeinBerichtsserver.GetResourceContentsRequest) As MeinBerichtsserver.GetResourceContentsResponse
    
    ''' <summary>
    ''' 'GetRe' &amp; 'portParameters' gives GetReportParameters. Whether members of
    ''' GetReportParametersRequest that are left at Nothing are written or omitted is decided by
    ''' that wrapper's XmlSerializer attributes, not by this interface.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portParameters", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetReportParameters(ByVal request As MeinBerichtsserver.GetReportParametersRequest) As MeinBerichtsserver.GetReportParametersResponse
    
    ''' <summary>
    ''' 'SetRe' &amp; 'portParameters' gives SetReportParameters. With ReplyAction '*', a reply
    ''' carrying any action header is accepted and mapped onto SetReportParametersResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portParameters", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetReportParameters(ByVal request As MeinBerichtsserver.SetReportParametersRequest) As MeinBerichtsserver.SetReportParametersResponse
    
    ''' <summary>
    ''' 'Creat' &amp; 'eLinkedReport' gives CreateLinkedReport. Both halves are string constants, so
    ''' the joined Action is a constant expression, which attribute arguments require; a variable
    ''' could not be used here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eLinkedReport", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateLinkedReport(ByVal request As MeinBerichtsserver.CreateLinkedReportRequest) As MeinBerichtsserver.CreateLinkedReportResponse
    
    ''' <summary>
    ''' 'GetRe' &amp; 'portLink' gives GetReportLink. The response wrapper is the only way a result
    ''' comes back, since the method has no ByRef parameters to write to.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portLink", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetReportLink(ByVal request As MeinBerichtsserver.GetReportLinkRequest) As MeinBerichtsserver.GetReportLinkResponse
    
    ''' <summary>
    ''' 'SetRe' &amp; 'portLink' gives SetReportLink. A SOAP fault from the server is thrown as a
    ''' FaultException on the calling thread, because no typed faults are declared for this
    ''' operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portLink", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetReportLink(ByVal request As MeinBerichtsserver.SetReportLinkRequest) As MeinBerichtsserver.SetReportLinkResponse
    
    ''' <summary>
    ''' 'GetRe' &amp; 'nderResource' gives GetRenderResource. The reply is deserialized by
    ''' XmlSerializer into GetRenderResourceResponse, and the binding's message size quota, not this
    ''' interface, limits how large that reply may be.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "nderResource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetRenderResource(ByVal request As MeinBerichtsserver.GetRenderResourceRequest) As MeinBerichtsserver.GetRenderResourceResponse
    
    ''' <summary>
    ''' 'SetEx' &amp; 'ecutionOptions' gives SetExecutionOptions. ScheduleDefinitionOrReference is
    ''' listed as a known type, so the serializer can write or read an instance of it where the
    ''' request declares a broader type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetEx"& _ 
        "ecutionOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetExecutionOptions(ByVal request As MeinBerichtsserver.SetExecutionOptionsRequest) As MeinBerichtsserver.SetExecutionOptionsResponse
    
    ''' <summary>
    ''' 'GetEx' &amp; 'ecutionOptions' gives GetExecutionOptions. It carries the same known-type
    ''' list as SetExecutionOptions, so any listed type one operation can send, the other can
    ''' receive.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetEx"& _ 
        "ecutionOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetExecutionOptions(ByVal request As MeinBerichtsserver.GetExecutionOptionsRequest) As MeinBerichtsserver.GetExecutionOptionsResponse
    
    ''' <summary>
    ''' 'SetCa' &amp; 'cheOptions' gives SetCacheOptions. ExpirationDefinition is among the known
    ''' types, so a value of that type can be carried where the wrapper's field is declared more
    ''' generally.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetCa"& _ 
        "cheOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetCacheOptions(ByVal request As MeinBerichtsserver.SetCacheOptionsRequest) As MeinBerichtsserver.SetCacheOptionsResponse
    
    ''' <summary>
    ''' 'GetCa' &amp; 'cheOptions' gives GetCacheOptions. If the reply names a type that is neither
    ''' among the four known types nor otherwise included, XmlSerializer cannot map it and the call
    ''' fails while reading the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetCa"& _ 
        "cheOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetCacheOptions(ByVal request As MeinBerichtsserver.GetCacheOptionsRequest) As MeinBerichtsserver.GetCacheOptionsResponse
    
    ''' <summary>
    ''' 'Updat' &amp; 'eReportExecutionSnapshot' gives UpdateReportExecutionSnapshot. Actions are
    ''' matched as exact strings, so a change of case in either literal breaks dispatch just as a
    ''' misspelling would.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Updat"& _ 
        "eReportExecutionSnapshot", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function UpdateReportExecutionSnapshot(ByVal request As MeinBerichtsserver.UpdateReportExecutionSnapshotRequest) As MeinBerichtsserver.UpdateReportExecutionSnapshotResponse
    
    ''' <summary>
    ''' 'Flush' &amp; 'Cache' gives FlushCache. Even a call like this uses a request wrapper and
    ''' waits for a FlushCacheResponse, keeping the same request-reply shape as the rest of the
    ''' contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Flush"& _ 
        "Cache", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function FlushCache(ByVal request As MeinBerichtsserver.FlushCacheRequest) As MeinBerichtsserver.FlushCacheResponse
    
    ''' <summary>
    ''' 'ListJo' &amp; 'bs' gives ListJobs. The result reflects the server at the time of the reply;
    ''' nothing in this contract refreshes or tracks that list afterwards.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListJo"& _ 
        "bs", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListJobs(ByVal request As MeinBerichtsserver.ListJobsRequest) As MeinBerichtsserver.ListJobsResponse
    
    ''' <summary>
    ''' 'Cance' &amp; 'lJob' gives CancelJob, sharing its first literal with CancelBatch. The
    ''' contract does not link it to ListJobs: whatever identifies the job must be set in
    ''' CancelJobRequest by the caller.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Cance"& _ 
        "lJob", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CancelJob(ByVal request As MeinBerichtsserver.CancelJobRequest) As MeinBerichtsserver.CancelJobResponse
    
    ''' <summary>
    ''' 'Creat' &amp; 'eDataSource' gives CreateDataSource. DataSourceDefinitionOrReference is a
    ''' known type here as on all other operations, so an instance of a derived type can be written
    ''' into the request where the base type is declared.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateDataSource(ByVal request As MeinBerichtsserver.CreateDataSourceRequest) As MeinBerichtsserver.CreateDataSourceResponse
    
    ''' <summary>
    ''' 'GetDa' &amp; 'taSourceContents' gives GetDataSourceContents. The reply is deserialized into
    ''' a new GetDataSourceContentsResponse for each call, so a caller can keep the object without a
    ''' later call overwriting it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetDa"& _ 
        "taSourceContents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetDataSourceContents(ByVal request As MeinBerichtsserver.GetDataSourceContentsRequest) As MeinBerichtsserver.GetDataSourceContentsResponse
    
    ''' <summary>
    ''' 'SetDa' &amp; 'taSourceContents' gives SetDataSourceContents. Whatever the request holds
    ''' goes into the message body as XmlSerializer writes it; transport or message security comes
    ''' from the binding, not from this interface.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetDa"& _ 
        "taSourceContents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetDataSourceContents(ByVal request As MeinBerichtsserver.SetDataSourceContentsRequest) As MeinBerichtsserver.SetDataSourceContentsResponse
    
    ''' <summary>
    ''' 'Enabl' &amp; 'eDataSource' gives EnableDataSource. It and DisableDataSource are separate
    ''' actions with separate wrappers, so the direction is chosen by which method is called rather
    ''' than by a flag.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Enabl"& _ 
        "eDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function EnableDataSource(ByVal request As MeinBerichtsserver.EnableDataSourceRequest) As MeinBerichtsserver.EnableDataSourceResponse
    
    ''' <summary>
    ''' 'Disab' &amp; 'leDataSource' gives DisableDataSource, the counterpart of EnableDataSource.
    ''' Its reply is awaited synchronously like the others.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Disab"& _ 
        "leDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function DisableDataSource(ByVal request As MeinBerichtsserver.DisableDataSourceRequest) As MeinBerichtsserver.DisableDataSourceResponse
    
    ''' <summary>
    ''' 'SetIt' &amp; 'emDataSources' gives SetItemDataSources. Its request can hold instances of
    ''' the known DataSourceDefinitionOrReference type, which XmlSerializer marks with a type
    ''' attribute when the declared field type is a base class.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetIt"& _ 
        "emDataSources", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetItemDataSources(ByVal request As MeinBerichtsserver.SetItemDataSourcesRequest) As MeinBerichtsserver.SetItemDataSourcesResponse
    
    ''' <summary>
    ''' 'GetIt' &amp; 'emDataSources' gives GetItemDataSources. Reading a derived data-source value
    ''' from the reply relies on that type being registered through ServiceKnownType on this
    ''' operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetIt"& _ 
        "emDataSources", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetItemDataSources(ByVal request As MeinBerichtsserver.GetItemDataSourcesRequest) As MeinBerichtsserver.GetItemDataSourcesResponse
    
    ''' <summary>
    ''' 'GetIt' &amp; 'emDataSourcePrompts' gives GetItemDataSourcePrompts. It shares the
    ''' GetItemDataSource stem with the previous action, so the trailing 'Prompts' is what keeps the
    ''' two distinct.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetIt"& _ 
        "emDataSourcePrompts", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetItemDataSourcePrompts(ByVal request As MeinBerichtsserver.GetItemDataSourcePromptsRequest) As MeinBerichtsserver.GetItemDataSourcePromptsResponse
    
    ''' <summary>
    ''' 'Creat' &amp; 'eReportHistorySnapshot' gives CreateReportHistorySnapshot. The reply is
    ''' awaited on the calling thread, because this contract declares no asynchronous Begin/End or
    ''' Task variant of any operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eReportHistorySnapshot", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateReportHistorySnapshot(ByVal request As MeinBerichtsserver.CreateReportHistorySnapshotRequest) As MeinBerichtsserver.CreateReportHistorySnapshotResponse
    
    ''' <summary>
    ''' 'SetRe' &amp; 'portHistoryOptions' gives SetReportHistoryOptions.
    ''' ScheduleDefinitionOrReference and RecurrencePattern are known types, so values of those
    ''' types can pass through this request where a broader type is declared.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portHistoryOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetReportHistoryOptions(ByVal request As MeinBerichtsserver.SetReportHistoryOptionsRequest) As MeinBerichtsserver.SetReportHistoryOptionsResponse
    
    ''' <summary>
    ''' 'GetRe' &amp; 'portHistoryOptions' gives GetReportHistoryOptions, the read side of the
    ''' option pair. Both halves of the literal must stay exactly in step with the server's
    ''' operation name.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portHistoryOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetReportHistoryOptions(ByVal request As MeinBerichtsserver.GetReportHistoryOptionsRequest) As MeinBerichtsserver.GetReportHistoryOptionsResponse
    
    ''' <summary>
    ''' 'SetRe' &amp; 'portHistoryLimit' gives SetReportHistoryLimit. Any limit in the request is
    ''' serialized as XmlSerializer renders that member's type; nothing in this interface checks its
    ''' range.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portHistoryLimit", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetReportHistoryLimit(ByVal request As MeinBerichtsserver.SetReportHistoryLimitRequest) As MeinBerichtsserver.SetReportHistoryLimitResponse
    
    ''' <summary>
    ''' 'GetRe' &amp; 'portHistoryLimit' gives GetReportHistoryLimit. Like the other getters it
    ''' takes a request wrapper even for a read, because this style gives each operation exactly one
    ''' input object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portHistoryLimit", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetReportHistoryLimit(ByVal request As MeinBerichtsserver.GetReportHistoryLimitRequest) As MeinBerichtsserver.GetReportHistoryLimitResponse
    
    ''' <summary>
    ''' 'ListRe' &amp; 'portHistory' gives ListReportHistory. The split here falls after 'ListRe',
    ''' and elsewhere after 'ListCh' or 'ListJo'; where the line breaks has no meaning beyond
    ''' wrapping.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListRe"& _ 
        "portHistory", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListReportHistory(ByVal request As MeinBerichtsserver.ListReportHistoryRequest) As MeinBerichtsserver.ListReportHistoryResponse
    
    ''' <summary>
    ''' 'Delet' &amp; 'eReportHistorySnapshot' gives DeleteReportHistorySnapshot. A server failure
    ''' comes back as a fault and is raised as an exception in place of the return value, so the
    ''' caller gets no response wrapper at all.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eReportHistorySnapshot", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function DeleteReportHistorySnapshot(ByVal request As MeinBerichtsserver.DeleteReportHistorySnapshotRequest) As MeinBerichtsserver.DeleteReportHistorySnapshotResponse
    
    ''' <summary>
    ''' 'FindIt' &amp; 'ems' gives FindItems. Search input and results both travel as wrapper
    ''' members, and the size of the reply is bounded by the binding's receive quotas.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/FindIt"& _ 
        "ems", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function FindItems(ByVal request As MeinBerichtsserver.FindItemsRequest) As MeinBerichtsserver.FindItemsResponse
    
    ''' <summary>
    ''' 'Creat' &amp; 'eSchedule' gives CreateSchedule. RecurrencePattern is among the known types,
    ''' so an instance of it in CreateScheduleRequest can be serialized with its concrete type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eSchedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateSchedule(ByVal request As MeinBerichtsserver.CreateScheduleRequest) As MeinBerichtsserver.CreateScheduleResponse
    
    ''' <summary>
    ''' 'Delet' &amp; 'eSchedule' gives DeleteSchedule. The message carries only what
    ''' DeleteScheduleRequest contains; the proxy adds the SOAP envelope and the Action header
    ''' around it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eSchedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function DeleteSchedule(ByVal request As MeinBerichtsserver.DeleteScheduleRequest) As MeinBerichtsserver.DeleteScheduleResponse
    
    ''' <summary>
    ''' 'SetSc' &amp; 'heduleProperties' gives SetScheduleProperties. Dropping RecurrencePattern
    ''' from this operation's known types alone would stop it from handling that type while other
    ''' operations still could.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSc"& _ 
        "heduleProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetScheduleProperties(ByVal request As MeinBerichtsserver.SetSchedulePropertiesRequest) As MeinBerichtsserver.SetSchedulePropertiesResponse
    
    ''' <summary>
    ''' 'GetSc' &amp; 'heduleProperties' gives GetScheduleProperties. The response object is built
    ''' from the reply on each call; the contract caches no schedule data.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSc"& _ 
        "heduleProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetScheduleProperties(ByVal request As MeinBerichtsserver.GetSchedulePropertiesRequest) As MeinBerichtsserver.GetSchedulePropertiesResponse
    
    ''' <summary>
    ''' 'ListSc' &amp; 'heduledReports' gives ListScheduledReports. It and ListSchedules share the
    ''' 'ListSchedule' stem, and the ending 'dReports' versus 's' is the only difference between
    ''' their actions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSc"& _ 
        "heduledReports", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListScheduledReports(ByVal request As MeinBerichtsserver.ListScheduledReportsRequest) As MeinBerichtsserver.ListScheduledReportsResponse
    
    ''' <summary>
    ''' 'ListSc' &amp; 'hedules' gives ListSchedules. With no FaultContract declared, a refusal from
    ''' the server reaches the caller as a FaultException carrying the fault's reason text.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSc"& _ 
        "hedules", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListSchedules(ByVal request As MeinBerichtsserver.ListSchedulesRequest) As MeinBerichtsserver.ListSchedulesResponse
    
    ''' <summary>
    ''' 'Pause' &amp; 'Schedule' gives PauseSchedule. The contract pairs it with ResumeSchedule only
    ''' by name and tracks no paused state, so repeated calls pass to the server unchanged.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Pause"& _ 
        "Schedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function PauseSchedule(ByVal request As MeinBerichtsserver.PauseScheduleRequest) As MeinBerichtsserver.PauseScheduleResponse
    
    ''' <summary>
    ''' 'Resum' &amp; 'eSchedule' gives ResumeSchedule. Like PauseSchedule it returns a response
    ''' wrapper, and success is shown at least by the call returning without a fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Resum"& _ 
        "eSchedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ResumeSchedule(ByVal request As MeinBerichtsserver.ResumeScheduleRequest) As MeinBerichtsserver.ResumeScheduleResponse
    
    ''' <summary>
    ''' 'Creat' &amp; 'eSubscription' gives CreateSubscription. XmlSerializer builds its serializers
    ''' for these wrappers on first use, so the first call of this operation can take noticeably
    ''' longer than later ones.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eSubscription", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateSubscription(ByVal request As MeinBerichtsserver.CreateSubscriptionRequest) As MeinBerichtsserver.CreateSubscriptionResponse
    
    ''' <summary>
    ''' 'Creat' &amp; 'eDataDrivenSubscription' gives CreateDataDrivenSubscription, an action
    ''' separate from CreateSubscription. Each action is bound here to its own request type, so the
    ''' two cannot share a wrapper.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eDataDrivenSubscription", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateDataDrivenSubscription(ByVal request As MeinBerichtsserver.CreateDataDrivenSubscriptionRequest) As MeinBerichtsserver.CreateDataDrivenSubscriptionResponse
    
    ''' <summary>
    ''' 'SetSu' &amp; 'bscriptionProperties' gives SetSubscriptionProperties. How members left at
    ''' Nothing are sent depends on how SetSubscriptionPropertiesRequest marks them; this interface
    ''' supplies no defaults.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSu"& _ 
        "bscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetSubscriptionProperties(ByVal request As MeinBerichtsserver.SetSubscriptionPropertiesRequest) As MeinBerichtsserver.SetSubscriptionPropertiesResponse
    
    ''' <summary>
    ''' 'SetDa' &amp; 'taDrivenSubscriptionProperties' gives SetDataDrivenSubscriptionProperties. It
    ''' shares the 'SetDa' split with SetDataSourceContents, and only the second literal separates
    ''' the two.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetDa"& _ 
        "taDrivenSubscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetDataDrivenSubscriptionProperties(ByVal request As MeinBerichtsserver.SetDataDrivenSubscriptionPropertiesRequest) As MeinBerichtsserver.SetDataDrivenSubscriptionPropertiesResponse
    
    ''' <summary>
    ''' 'GetSu' &amp; 'bscriptionProperties' gives GetSubscriptionProperties. Known types such as
    ''' ScheduleDefinitionOrReference let the reply carry values of those types back to the caller
    ''' where a broader type is declared.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSu"& _ 
        "bscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetSubscriptionProperties(ByVal request As MeinBerichtsserver.GetSubscriptionPropertiesRequest) As MeinBerichtsserver.GetSubscriptionPropertiesResponse
    
    ''' <summary>
    ''' 'GetDa' &amp; 'taDrivenSubscriptionProperties' gives GetDataDrivenSubscriptionProperties,
    ''' the read side of the data-driven pair. Its reply wrapper is its own type, not the plain
    ''' subscription getter's.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetDa"& _ 
        "taDrivenSubscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetDataDrivenSubscriptionProperties(ByVal request As MeinBerichtsserver.GetDataDrivenSubscriptionPropertiesRequest) As MeinBerichtsserver.GetDataDrivenSubscriptionPropertiesResponse
    
    ''' <summary>
    ''' 'Delet' &amp; 'eSubscription' gives DeleteSubscription. The caller blocks until the server
    ''' answers, so removing many subscriptions one by one costs a full round trip for each.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eSubscription", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function DeleteSubscription(ByVal request As MeinBerichtsserver.DeleteSubscriptionRequest) As MeinBerichtsserver.DeleteSubscriptionResponse
    
    ''' <summary>
    ''' 'Prepar' &amp; 'eQuery' gives PrepareQuery. DataSourceDefinitionOrReference is a known type,
    ''' so the request can carry an instance of it where the wrapper declares a broader type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Prepar"& _ 
        "eQuery", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function PrepareQuery(ByVal request As MeinBerichtsserver.PrepareQueryRequest) As MeinBerichtsserver.PrepareQueryResponse
    
    ''' <summary>
    ''' 'GetEx' &amp; 'tensionSettings' gives GetExtensionSettings. The 'GetEx' split also begins
    ''' GetExecutionOptions, so the suffix decides which server operation is reached.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetEx"& _ 
        "tensionSettings", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetExtensionSettings(ByVal request As MeinBerichtsserver.GetExtensionSettingsRequest) As MeinBerichtsserver.GetExtensionSettingsResponse
    
    ''' <summary>
    ''' 'Valid' &amp; 'ateExtensionSettings' gives ValidateExtensionSettings. Any validation outcome
    ''' is carried in the response wrapper, while a fault means the call itself failed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Valid"& _ 
        "ateExtensionSettings", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ValidateExtensionSettings(ByVal request As MeinBerichtsserver.ValidateExtensionSettingsRequest) As MeinBerichtsserver.ValidateExtensionSettingsResponse
    
    ''' <summary>
    ''' 'ListSu' &amp; 'bscriptions' gives ListSubscriptions. Its action is a prefix of the next
    ''' operation's action, which causes no clash because dispatch compares the whole string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSu"& _ 
        "bscriptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListSubscriptions(ByVal request As MeinBerichtsserver.ListSubscriptionsRequest) As MeinBerichtsserver.ListSubscriptionsResponse
    
    ''' <summary>
    ''' 'ListSu' &amp; 'bscriptionsUsingDataSource' gives ListSubscriptionsUsingDataSource. Trimming
    ''' the suffix by mistake would address the ListSubscriptions operation instead, whose reply
    ''' does not fit this response type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSu"& _ 
        "bscriptionsUsingDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListSubscriptionsUsingDataSource(ByVal request As MeinBerichtsserver.ListSubscriptionsUsingDataSourceRequest) As MeinBerichtsserver.ListSubscriptionsUsingDataSourceResponse
    
    ''' <summary>
    ''' 'ListEx' &amp; 'tensions' gives ListExtensions. An empty result and a failed call can be
    ''' told apart, because a failure throws instead of returning a ListExtensionsResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListEx"& _ 
        "tensions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListExtensions(ByVal request As MeinBerichtsserver.ListExtensionsRequest) As MeinBerichtsserver.ListExtensionsResponse
    
    ''' <summary>
    ''' 'ListEv' &amp; 'ents' gives ListEvents. The operation is request-reply like the rest, and
    ''' the contract declares no CallbackContract, so the client cannot receive anything pushed from
    ''' the server through this interface.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListEv"& _ 
        "ents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListEvents(ByVal request As MeinBerichtsserver.ListEventsRequest) As MeinBerichtsserver.ListEventsResponse
    
    ''' <summary>
    ''' 'FireEv' &amp; 'ent' gives FireEvent. IsOneWay is not set, so even this trigger-style call
    ''' waits for a FireEventResponse before it returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/FireEv"& _ 
        "ent", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function FireEvent(ByVal request As MeinBerichtsserver.FireEventRequest) As MeinBerichtsserver.FireEventResponse
    
    ''' <summary>
    ''' 'ListTa' &amp; 'sks' gives ListTasks. The answer is captured in ListTasksResponse at reply
    ''' time, and that object does not change afterwards.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListTa"& _ 
        "sks", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListTasks(ByVal request As MeinBerichtsserver.ListTasksRequest) As MeinBerichtsserver.ListTasksResponse
    
    ''' <summary>
    ''' 'ListRo' &amp; 'les' gives ListRoles. Roles and tasks come from separate operations, so
    ''' building a combined view takes two round trips.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListRo"& _ 
        "les", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListRoles(ByVal request As MeinBerichtsserver.ListRolesRequest) As MeinBerichtsserver.ListRolesResponse
    
    ''' <summary>
    ''' 'Creat' &amp; 'eRole' gives CreateRole. The request is written by XmlSerializer, so only the
    ''' public fields and read-write properties of CreateRoleRequest appear on the wire.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eRole", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateRole(ByVal request As MeinBerichtsserver.CreateRoleRequest) As MeinBerichtsserver.CreateRoleResponse
    
    ''' <summary>
    ''' 'Delet' &amp; 'eRole' gives DeleteRole. 'Delet' is the first literal of every delete action
    ''' in this contract, so a text search for a full operation name such as DeleteRole will not
    ''' find it here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eRole", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function DeleteRole(ByVal request As MeinBerichtsserver.DeleteRoleRequest) As MeinBerichtsserver.DeleteRoleResponse
    
    ''' <summary>
    ''' 'GetRo' &amp; 'leProperties' gives GetRoleProperties. The reply is independent of any
    ''' CreateRoleRequest sent earlier; changes made there are seen only by asking the server again.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRo"& _ 
        "leProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetRoleProperties(ByVal request As MeinBerichtsserver.GetRolePropertiesRequest) As MeinBerichtsserver.GetRolePropertiesResponse
    
    ''' <summary>
    ''' 'SetRo' &amp; 'leProperties' gives SetRoleProperties. The proxy sends the request as given,
    ''' with no client-side check that the role exists or that its members are filled.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRo"& _ 
        "leProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetRoleProperties(ByVal request As MeinBerichtsserver.SetRolePropertiesRequest) As MeinBerichtsserver.SetRolePropertiesResponse
    
    ''' <summary>
    ''' 'GetSy' &amp; 'stemPolicies' gives GetSystemPolicies. It shares 'GetSy' with
    ''' GetSystemProperties and GetSystemPermissions, and only the suffix routes it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSy"& _ 
        "stemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetSystemPolicies(ByVal request As MeinBerichtsserver.GetSystemPoliciesRequest) As MeinBerichtsserver.GetSystemPoliciesResponse
    
    ''' <summary>
    ''' 'SetSy' &amp; 'stemPolicies' gives SetSystemPolicies. The whole request is sent in one
    ''' message, so the binding's maximum message size limits how much it can hold.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSy"& _ 
        "stemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetSystemPolicies(ByVal request As MeinBerichtsserver.SetSystemPoliciesRequest) As MeinBerichtsserver.SetSystemPoliciesResponse
    
    ''' <summary>
    ''' 'GetPo' &amp; 'licies' gives GetPolicies. It is a separate action from GetSystemPolicies
    ''' with its own wrapper, so one request type cannot serve both.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetPo"& _ 
        "licies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetPolicies(ByVal request As MeinBerichtsserver.GetPoliciesRequest) As MeinBerichtsserver.GetPoliciesResponse
    
    ''' <summary>
    ''' 'SetPo' &amp; 'licies' gives SetPolicies. The call returns only after the server replies, so
    ''' a caller that sets and then reads policies issues them in that order.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetPo"& _ 
        "licies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetPolicies(ByVal request As MeinBerichtsserver.SetPoliciesRequest) As MeinBerichtsserver.SetPoliciesResponse
    
    ''' <summary>
    ''' 'Inheri' &amp; 'tParentSecurity' gives InheritParentSecurity. The interface does not relate
    ''' it to SetPolicies; any effect on later GetPolicies results happens on the server.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Inheri"& _ 
        "tParentSecurity", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function InheritParentSecurity(ByVal request As MeinBerichtsserver.InheritParentSecurityRequest) As MeinBerichtsserver.InheritParentSecurityResponse
    
    ''' <summary>
    ''' 'GetSy' &amp; 'stemPermissions' gives GetSystemPermissions. The identity the call runs under
    ''' comes from the binding and client credentials, not from anything declared in this contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSy"& _ 
        "stemPermissions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetSystemPermissions(ByVal request As MeinBerichtsserver.GetSystemPermissionsRequest) As MeinBerichtsserver.GetSystemPermissionsResponse
    
    ''' <summary>
    ''' 'GetPe' &amp; 'rmissions' gives GetPermissions. Its action differs from GetSystemPermissions
    ''' right after 'Get', so a careless edit of the first literal could turn one into the other.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetPe"& _ 
        "rmissions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetPermissions(ByVal request As MeinBerichtsserver.GetPermissionsRequest) As MeinBerichtsserver.GetPermissionsResponse
    
    ''' <summary>
    ''' 'Logon' &amp; 'User' gives LogonUser. The contract sets no SessionMode and marks no
    ''' operation as initiating or terminating, so it does not itself require LogonUser before other
    ''' calls or Logoff after them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Logon"& _ 
        "User", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function LogonUser(ByVal request As MeinBerichtsserver.LogonUserRequest) As MeinBerichtsserver.LogonUserResponse
    
    ''' <summary>
    ''' The whole action is one literal here, with no continuation. The operation is not marked as
    ''' terminating, so it does not close the channel, and the proxy's state is unchanged when it
    ''' returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Logoff", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function Logoff(ByVal request As MeinBerichtsserver.LogoffRequest) As MeinBerichtsserver.LogoffResponse
    
    ''' <summary>
    ''' 'Creat' &amp; 'eModel' gives CreateModel, the first of the model operations. These use the
    ''' same XmlSerializer format and four known types as the rest of the contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eModel", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateModel(ByVal request As MeinBerichtsserver.CreateModelRequest) As MeinBerichtsserver.CreateModelResponse
    
    ''' <summary>
    ''' 'GetMo' &amp; 'delDefinition' gives GetModelDefinition. Its counterpart SetModelDefinition
    ''' uses a different request wrapper, and the two are not interchangeable.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetMo"& _ 
        "delDefinition", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetModelDefinition(ByVal request As MeinBerichtsserver.GetModelDefinitionRequest) As MeinBerichtsserver.GetModelDefinitionResponse
    
    ''' <summary>
    ''' 'SetMo' &amp; 'delDefinition' gives SetModelDefinition. The 'SetMo' split also starts
    ''' SetModelItemPolicies and SetModelDrillthroughReports, so the second literal selects among
    ''' them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetMo"& _ 
        "delDefinition", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetModelDefinition(ByVal request As MeinBerichtsserver.SetModelDefinitionRequest) As MeinBerichtsserver.SetModelDefinitionResponse
    
    ''' <summary>
    ''' 'ListMo' &amp; 'delPerspectives' gives ListModelPerspectives. Like the other list calls, it
    ''' returns its whole result in one response wrapper within the binding's size limits.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListMo"& _ 
        "delPerspectives", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListModelPerspectives(ByVal request As MeinBerichtsserver.ListModelPerspectivesRequest) As MeinBerichtsserver.ListModelPerspectivesResponse
    
    ''' <summary>
    ''' 'GetUs' &amp; 'erModel' gives GetUserModel, the only action in this contract split after
    ''' 'GetUs'. Its reply is read through XmlSerializer like every other operation here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetUs"& _ 
        "erModel", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetUserModel(ByVal request As MeinBerichtsserver.GetUserModelRequest) As MeinBerichtsserver.GetUserModelResponse
    
    ''' <summary>
    ''' 'ListMo' &amp; 'delItemChildren' gives ListModelItemChildren. It is distinct from
    ''' ListChildren: despite the similar names, the two have different actions and wrappers.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListMo"& _ 
        "delItemChildren", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListModelItemChildren(ByVal request As MeinBerichtsserver.ListModelItemChildrenRequest) As MeinBerichtsserver.ListModelItemChildrenResponse
    
    ''' <summary>
    ''' 'GetMo' &amp; 'delItemPermissions' gives GetModelItemPermissions. Its request type differs
    ''' from GetPermissionsRequest, so the two operations cannot be swapped without also changing
    ''' the wrapper.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetMo"& _ 
        "delItemPermissions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetModelItemPermissions(ByVal request As MeinBerichtsserver.GetModelItemPermissionsRequest) As MeinBerichtsserver.GetModelItemPermissionsResponse
    
    ''' <summary>
    ''' 'GetMo' &amp; 'delItemPolicies' gives GetModelItemPolicies. A fault during the call leaves
    ''' no partial GetModelItemPoliciesResponse, because the exception replaces the return value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetMo"& _ 
        "delItemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetModelItemPolicies(ByVal request As MeinBerichtsserver.GetModelItemPoliciesRequest) As MeinBerichtsserver.GetModelItemPoliciesResponse
    
    ''' <summary>
    ''' 'SetMo' &amp; 'delItemPolicies' gives SetModelItemPolicies. It,
    ''' InheritModelItemParentSecurity and RemoveAllModelItemPolicies are independent actions, and
    ''' the contract enforces no order among them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetMo"& _ 
        "delItemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetModelItemPolicies(ByVal request As MeinBerichtsserver.SetModelItemPoliciesRequest) As MeinBerichtsserver.SetModelItemPoliciesResponse
    
    ''' <summary>
    ''' 'Inheri' &amp; 'tModelItemParentSecurity' gives InheritModelItemParentSecurity. It shares
    ''' 'Inheri' with InheritParentSecurity, so only the suffix tells them apart on the wire.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Inheri"& _ 
        "tModelItemParentSecurity", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function InheritModelItemParentSecurity(ByVal request As MeinBerichtsserver.InheritModelItemParentSecurityRequest) As MeinBerichtsserver.InheritModelItemParentSecurityResponse
    
    ''' <summary>
    ''' 'Remove' &amp; 'AllModelItemPolicies' gives RemoveAllModelItemPolicies. The client sends
    ''' just the request wrapper, and this contract has no confirmation step before the server acts
    ''' on it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Remove"& _ 
        "AllModelItemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function RemoveAllModelItemPolicies(ByVal request As MeinBerichtsserver.RemoveAllModelItemPoliciesRequest) As MeinBerichtsserver.RemoveAllModelItemPoliciesResponse
    
    ''' <summary>
    ''' 'SetMo' &amp; 'delDrillthroughReports' gives SetModelDrillthroughReports. The request is
    ''' written as a single message, so only the binding's quotas limit how much it can carry.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetMo"& _ 
        "delDrillthroughReports", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetModelDrillthroughReports(ByVal request As MeinBerichtsserver.SetModelDrillthroughReportsRequest) As MeinBerichtsserver.SetModelDrillthroughReportsResponse
    
    ''' <summary>
    ''' 'ListMo' &amp; 'delDrillthroughReports' gives ListModelDrillthroughReports, the read side of
    ''' the previous call. Both halves of each literal must match the server's name exactly,
    ''' including case.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListMo"& _ 
        "delDrillthroughReports", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListModelDrillthroughReports(ByVal request As MeinBerichtsserver.ListModelDrillthroughReportsRequest) As MeinBerichtsserver.ListModelDrillthroughReportsResponse
    
    ''' <summary>
    ''' Another unsplit action, which names GenerateModel directly. GenerateModelRequest and
    ''' GenerateModelResponse go through XmlSerializer with the shared known types, like the rest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GenerateModel", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GenerateModel(ByVal request As MeinBerichtsserver.GenerateModelRequest) As MeinBerichtsserver.GenerateModelResponse
    
    ''' <summary>
    ''' 'Regene' &amp; 'rateModel' gives RegenerateModel, the last operation. An operation added
    ''' after it needs its own unique Action under the same namespace and a matching request and
    ''' response pair before it can be routed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Regene"& _ 
        "rateModel", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function RegenerateModel(ByVal request As MeinBerichtsserver.RegenerateModelRequest) As MeinBerichtsserver.RegenerateModelResponse
    
End Interface
