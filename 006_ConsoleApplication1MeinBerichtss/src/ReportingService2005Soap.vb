Option Strict On
Option Explicit On



''' <summary>
''' Client-side contract for the reporting web service. The contract Namespace sets the XML
''' namespace of every message body, and it is also the prefix of each operation's Action
''' string, so the two must change together. ConfigurationName must match the contract attribute
''' of a client endpoint in the application configuration. Because it is set explicitly,
''' renaming this interface or the enclosing namespace block does not break that lookup, but
''' editing the ConfigurationName string does. No SessionMode is given, so WCF uses its default
''' of Allowed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ConfigurationName:="MeinBerichtsserver.ReportingService2005Soap")>  _
Public Interface ReportingService2005Soap
    
    ''' <summary>
    ''' Joins to "/ListSecureMethods", split "ListS" &amp; "ecureMethods". The first fragment must
    ''' begin with the contract Namespace and a single slash, or the Action no longer matches what
    ''' the service expects. This is the first operation in the interface. Each Action is set
    ''' explicitly, so its position implies no call order. Like every other operation, it uses
    ''' XmlSerializer for its request and response types. It names the same four known types as the
    ''' others. Keep that set of four when editing, so this operation can still serialize values of
    ''' those types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListS"& _ 
        "ecureMethods", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function ListSecureMethods(ByVal request As ListSecureMethodsRequest) As ListSecureMethodsResponse
    
    ''' <summary>
    ''' Joins to "/CreateBatch". The contract declares no order among CreateBatch, ExecuteBatch
    ''' and CancelBatch. Anything linking them has to travel inside the request and response
    ''' objects, because WCF adds nothing for that.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eBatch", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function CreateBatch(ByVal request As CreateBatchRequest) As CreateBatchResponse
    
    ''' <summary>
    ''' Joins to "/CancelBatch". The split falls inside "Cancel", as it does for CancelJob.
    ''' Check the joined text when copying this block, not just one fragment.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Cance"& _ 
        "lBatch", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CancelBatch(ByVal request As CancelBatchRequest) As CancelBatchResponse
    
    ''' <summary>
    ''' Joins to "/ExecuteBatch". Like every operation here it is a plain request/reply call.
    ''' WCF does not hold back or group calls made in between, whatever the operation names
    ''' suggest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Execu"& _ 
        "teBatch", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function ExecuteBatch(ByVal request As ExecuteBatchRequest) As ExecuteBatchResponse
    
    ''' <summary>
    ''' Joins to "/GetSystemProperties". The split "GetSy" &amp; "stemProperties" leaves the
    ''' Get/Set prefix in the first fragment. To turn this block into the Set version, edit that
    ''' first fragment.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSy"& _ 
        "stemProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function GetSystemProperties(ByVal request As GetSystemPropertiesRequest) As GetSystemPropertiesResponse
    
    ''' <summary>
    ''' Joins to "/SetSystemProperties". It differs from GetSystemProperties only in the first
    ''' fragment's prefix. The method name does not feed the Action, so renaming the method
    ''' leaves the wire value unchanged.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSy"& _ 
        "stemProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function SetSystemProperties(ByVal request As SetSystemPropertiesRequest) As SetSystemPropertiesResponse
    
    ''' <summary>
    ''' Joins to "/DeleteItem". A WCF contract cannot hold two methods with the same operation
    ''' name. Overloading DeleteItem would fail when the contract loads unless
    ''' OperationContractAttribute.Name tells them apart.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eItem", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function DeleteItem(ByVal request As DeleteItemRequest) As DeleteItemResponse
    
    ''' <summary>
    ''' Joins to "/MoveItem", split as "MoveI" &amp; "tem". The split column is fixed, so
    ''' fragments rarely line up with word boundaries.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/MoveI"& _ 
        "tem", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function MoveItem(ByVal request As MoveItemRequest) As MoveItemResponse
    
    ''' <summary>
    ''' Joins to "/ListChildren". The client rejects a reply larger than the binding's
    ''' MaxReceivedMessageSize, which is 65,536 bytes by default. Long lists can exceed it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListC"& _ 
        "hildren", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function ListChildren(ByVal request As ListChildrenRequest) As ListChildrenResponse
    
    ''' <summary>
    ''' Joins to "/ListDependentItems". The reply is limited by the same MaxReceivedMessageSize
    ''' as the other list operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListD"& _ 
        "ependentItems", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function ListDependentItems(ByVal request As ListDependentItemsRequest) As ListDependentItemsResponse
    
    ''' <summary>
    ''' Joins to "/GetProperties". The request and response types follow the OperationName +
    ''' Request/Response naming. Keep that pairing when adding an operation so it is clear which
    ''' types go together.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetPr"& _ 
        "operties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function GetProperties(ByVal request As GetPropertiesRequest) As GetPropertiesResponse
    
    ''' <summary>
    ''' Joins to "/SetProperties". The Action is set explicitly, so moving this method within
    ''' the interface does not change the wire format.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetPr"& _ 
        "operties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function SetProperties(ByVal request As SetPropertiesRequest) As SetPropertiesResponse
    
    ''' <summary>
    ''' Joins to "/GetItemType". A single request object goes in and a single response object
    ''' comes out. What the SOAP body contains is decided by those two types, not by this
    ''' signature.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetIt"& _ 
        "emType", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function GetItemType(ByVal request As GetItemTypeRequest) As GetItemTypeResponse
    
    ''' <summary>
    ''' Joins to "/CreateFolder", split inside "Create", like every Create operation below.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eFolder", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateFolder(ByVal request As CreateFolderRequest) As CreateFolderResponse
    
    ''' <summary>
    ''' Joins to "/CreateReport". Its request goes through XmlSerializer, so a member added to
    ''' the request type must be public and read/write, or it is silently left out of the
    ''' message.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eReport", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateReport(ByVal request As CreateReportRequest) As CreateReportResponse
    
    ''' <summary>
    ''' Joins to "/GetReportDefinition". The reply is subject to MaxReceivedMessageSize; with
    ''' the 65,536-byte default, large replies fail on receive.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portDefinition", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function GetReportDefinition(ByVal request As GetReportDefinitionRequest) As GetReportDefinitionResponse
    
    ''' <summary>
    ''' Joins to "/SetReportDefinition". It matches GetReportDefinition except for the prefix in
    ''' the first fragment.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portDefinition", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetReportDefinition(ByVal request As SetReportDefinitionRequest) As SetReportDefinitionResponse
    
    ''' <summary>
    ''' Joins to "/CreateResource". The known types are the same four as everywhere else.
    ''' Removing one from this operation alone would stop only this operation from serializing
    ''' values of that type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eResource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference))>  _
    Function CreateResource(ByVal request As CreateResourceRequest) As CreateResourceResponse
    
    ''' <summary>
    ''' Joins to "/SetResourceContents". The Set/Get pair with GetResourceContents differs only
    ''' in the first fragment.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "sourceContents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetResourceContents(ByVal request As SetResourceContentsRequest) As SetResourceContentsResponse
    
    ''' <summary>
    ''' Joins to "/GetResourceContents". Replies over MaxReceivedMessageSize (65,536 bytes by
    ''' default) fail on the client before any content is returned.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "sourceContents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetResourceContents(ByVal request As GetResourceContentsRequest) As GetResourceContentsResponse
    
    ''' <summary>
    ''' Joins to "/GetReportParameters", split "GetRe" &amp; "portParameters".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portParameters", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetReportParameters(ByVal request As GetReportParametersRequest) As GetReportParametersResponse
    
    ''' <summary>
    ''' Joins to "/SetReportParameters", split "SetRe" &amp; "portParameters". Only the first
    ''' fragment differs from the Get version.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portParameters", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetReportParameters(ByVal request As SetReportParametersRequest) As SetReportParametersResponse
    
    ''' <summary>
    ''' Joins to "/CreateLinkedReport". ReplyAction "*" means the reply is not matched against a
    ''' fixed Action value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eLinkedReport", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function CreateLinkedReport(ByVal request As CreateLinkedReportRequest) As CreateLinkedReportResponse
    
    ''' <summary>
    ''' Joins to "/GetReportLink".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portLink", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function GetReportLink(ByVal request As GetReportLinkRequest) As GetReportLinkResponse
    
    ''' <summary>
    ''' Joins to "/SetReportLink". It pairs with GetReportLink, and the first fragment is the
    ''' only difference.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portLink", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function SetReportLink(ByVal request As SetReportLinkRequest) As SetReportLinkResponse
    
    ''' <summary>
    ''' Joins to "/GetRenderResource". The reply size is bounded by MaxReceivedMessageSize like
    ''' every other response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "nderResource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function GetRenderResource(ByVal request As GetRenderResourceRequest) As GetRenderResourceResponse
    
    ''' <summary>
    ''' Joins to "/SetExecutionOptions", split "SetEx" &amp; "ecutionOptions".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetEx"& _ 
        "ecutionOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function SetExecutionOptions(ByVal request As SetExecutionOptionsRequest) As SetExecutionOptionsResponse
    
    ''' <summary>
    ''' Joins to "/GetExecutionOptions". It mirrors SetExecutionOptions except for the prefix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetEx"& _ 
        "ecutionOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference))>  _
    Function GetExecutionOptions(ByVal request As GetExecutionOptionsRequest) As GetExecutionOptionsResponse
    
    ''' <summary>
    ''' Joins to "/SetCacheOptions".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetCa"& _ 
        "cheOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function SetCacheOptions(ByVal request As SetCacheOptionsRequest) As SetCacheOptionsResponse
    
    ''' <summary>
    ''' Joins to "/GetCacheOptions". It matches SetCacheOptions in everything but the first
    ''' fragment.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetCa"& _ 
        "cheOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function GetCacheOptions(ByVal request As GetCacheOptionsRequest) As GetCacheOptionsResponse
    
    ''' <summary>
    ''' Joins to "/UpdateReportExecutionSnapshot". This is one of the longest joins, so check it
    ''' in full after any edit.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Updat"& _ 
        "eReportExecutionSnapshot", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function UpdateReportExecutionSnapshot(ByVal request As UpdateReportExecutionSnapshotRequest) As UpdateReportExecutionSnapshotResponse
    
    ''' <summary>
    ''' Joins to "/FlushCache". The split "Flush" &amp; "Cache" happens to fall on the word
    ''' boundary.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Flush"& _ 
        "Cache", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function FlushCache(ByVal request As FlushCacheRequest) As FlushCacheResponse
    
    ''' <summary>
    ''' Joins to "/ListJobs", split "ListJo" &amp; "bs". The reply is bounded by
    ''' MaxReceivedMessageSize.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListJo"& _ 
        "bs", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function ListJobs(ByVal request As ListJobsRequest) As ListJobsResponse
    
    ''' <summary>
    ''' Joins to "/CancelJob". Like CancelBatch, it is a synchronous request/reply call; the
    ''' caller regains control only when the reply or a fault arrives.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Cance"& _ 
        "lJob", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function CancelJob(ByVal request As CancelJobRequest) As CancelJobResponse
    
    ''' <summary>
    ''' Joins to "/CreateDataSource".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function CreateDataSource(ByVal request As CreateDataSourceRequest) As CreateDataSourceResponse
    
    ''' <summary>
    ''' Joins to "/GetDataSourceContents", split "GetDa" &amp; "taSourceContents".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetDa"& _ 
        "taSourceContents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function GetDataSourceContents(ByVal request As GetDataSourceContentsRequest) As GetDataSourceContentsResponse
    
    ''' <summary>
    ''' Joins to "/SetDataSourceContents". It mirrors GetDataSourceContents except for the
    ''' prefix in the first fragment.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetDa"& _ 
        "taSourceContents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function SetDataSourceContents(ByVal request As SetDataSourceContentsRequest) As SetDataSourceContentsResponse
    
    ''' <summary>
    ''' Joins to "/EnableDataSource", split "Enabl" &amp; "eDataSource".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Enabl"& _ 
        "eDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function EnableDataSource(ByVal request As EnableDataSourceRequest) As EnableDataSourceResponse
    
    ''' <summary>
    ''' Joins to "/DisableDataSource", split "Disab" &amp; "leDataSource".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Disab"& _ 
        "leDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function DisableDataSource(ByVal request As DisableDataSourceRequest) As DisableDataSourceResponse
    
    ''' <summary>
    ''' Joins to "/SetItemDataSources". It differs from GetItemDataSources only in the first
    ''' fragment.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetIt"& _ 
        "emDataSources", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function SetItemDataSources(ByVal request As SetItemDataSourcesRequest) As SetItemDataSourcesResponse
    
    ''' <summary>
    ''' Joins to "/GetItemDataSources".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetIt"& _ 
        "emDataSources", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function GetItemDataSources(ByVal request As GetItemDataSourcesRequest) As GetItemDataSourcesResponse
    
    ''' <summary>
    ''' Joins to "/GetItemDataSourcePrompts". It shares the "GetIt" fragment with
    ''' GetItemDataSources, so the second fragment is the part that tells the two apart.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetIt"& _ 
        "emDataSourcePrompts", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference))>  _
    Function GetItemDataSourcePrompts(ByVal request As GetItemDataSourcePromptsRequest) As GetItemDataSourcePromptsResponse
    
    ''' <summary>
    ''' Joins to "/CreateReportHistorySnapshot".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eReportHistorySnapshot", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function CreateReportHistorySnapshot(ByVal request As CreateReportHistorySnapshotRequest) As CreateReportHistorySnapshotResponse
    
    ''' <summary>
    ''' Joins to "/SetReportHistoryOptions".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portHistoryOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetReportHistoryOptions(ByVal request As SetReportHistoryOptionsRequest) As SetReportHistoryOptionsResponse
    
    ''' <summary>
    ''' Joins to "/GetReportHistoryOptions". It mirrors SetReportHistoryOptions except for the
    ''' prefix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portHistoryOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetReportHistoryOptions(ByVal request As GetReportHistoryOptionsRequest) As GetReportHistoryOptionsResponse
    
    ''' <summary>
    ''' Joins to "/SetReportHistoryLimit".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portHistoryLimit", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference))>  _
    Function SetReportHistoryLimit(ByVal request As SetReportHistoryLimitRequest) As SetReportHistoryLimitResponse
    
    ''' <summary>
    ''' Joins to "/GetReportHistoryLimit". It mirrors SetReportHistoryLimit except for the
    ''' prefix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portHistoryLimit", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function GetReportHistoryLimit(ByVal request As GetReportHistoryLimitRequest) As GetReportHistoryLimitResponse
    
    ''' <summary>
    ''' Joins to "/ListReportHistory", split "ListRe" &amp; "portHistory". The reply is bounded
    ''' by MaxReceivedMessageSize.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListRe"& _ 
        "portHistory", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function ListReportHistory(ByVal request As ListReportHistoryRequest) As ListReportHistoryResponse
    
    ''' <summary>
    ''' Joins to "/DeleteReportHistorySnapshot".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eReportHistorySnapshot", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function DeleteReportHistorySnapshot(ByVal request As DeleteReportHistorySnapshotRequest) As DeleteReportHistorySnapshotResponse
    
    ''' <summary>
    ''' Joins to "/FindItems", split "FindIt" &amp; "ems". Large result sets are subject to
    ''' MaxReceivedMessageSize, which is 65,536 bytes by default.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/FindIt"& _ 
        "ems", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference))>  _
    Function FindItems(ByVal request As FindItemsRequest) As FindItemsResponse
    
    ''' <summary>
    ''' Joins to "/CreateSchedule".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eSchedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function CreateSchedule(ByVal request As CreateScheduleRequest) As CreateScheduleResponse
    
    ''' <summary>
    ''' Joins to "/DeleteSchedule".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eSchedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function DeleteSchedule(ByVal request As DeleteScheduleRequest) As DeleteScheduleResponse
    
    ''' <summary>
    ''' Joins to "/SetScheduleProperties", split "SetSc" &amp; "heduleProperties".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSc"& _ 
        "heduleProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function SetScheduleProperties(ByVal request As SetSchedulePropertiesRequest) As SetSchedulePropertiesResponse
    
    ''' <summary>
    ''' Joins to "/GetScheduleProperties". It mirrors SetScheduleProperties except for the
    ''' prefix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSc"& _ 
        "heduleProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function GetScheduleProperties(ByVal request As GetSchedulePropertiesRequest) As GetSchedulePropertiesResponse
    
    ''' <summary>
    ''' Joins to "/ListScheduledReports". It shares the "ListSc" fragment with ListSchedules, so
    ''' check the second fragment when copying.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSc"& _ 
        "heduledReports", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference))>  _
    Function ListScheduledReports(ByVal request As ListScheduledReportsRequest) As ListScheduledReportsResponse
    
    ''' <summary>
    ''' Joins to "/ListSchedules".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSc"& _ 
        "hedules", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListSchedules(ByVal request As ListSchedulesRequest) As ListSchedulesResponse
    
    ''' <summary>
    ''' Joins to "/PauseSchedule".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Pause"& _ 
        "Schedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function PauseSchedule(ByVal request As PauseScheduleRequest) As PauseScheduleResponse
    
    ''' <summary>
    ''' Joins to "/ResumeSchedule", split "Resum" &amp; "eSchedule".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Resum"& _ 
        "eSchedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function ResumeSchedule(ByVal request As ResumeScheduleRequest) As ResumeScheduleResponse
    
    ''' <summary>
    ''' Joins to "/CreateSubscription".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eSubscription", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function CreateSubscription(ByVal request As CreateSubscriptionRequest) As CreateSubscriptionResponse
    
    ''' <summary>
    ''' Joins to "/CreateDataDrivenSubscription". It is a separate operation with its own
    ''' request type, not a variant of CreateSubscription.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eDataDrivenSubscription", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function CreateDataDrivenSubscription(ByVal request As CreateDataDrivenSubscriptionRequest) As CreateDataDrivenSubscriptionResponse
    
    ''' <summary>
    ''' Joins to "/SetSubscriptionProperties".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSu"& _ 
        "bscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function SetSubscriptionProperties(ByVal request As SetSubscriptionPropertiesRequest) As SetSubscriptionPropertiesResponse
    
    ''' <summary>
    ''' Joins to "/SetDataDrivenSubscriptionProperties". This is the longest join in the
    ''' contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetDa"& _ 
        "taDrivenSubscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function SetDataDrivenSubscriptionProperties(ByVal request As SetDataDrivenSubscriptionPropertiesRequest) As SetDataDrivenSubscriptionPropertiesResponse
    
    ''' <summary>
    ''' Joins to "/GetSubscriptionProperties".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSu"& _ 
        "bscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetSubscriptionProperties(ByVal request As GetSubscriptionPropertiesRequest) As GetSubscriptionPropertiesResponse
    
    ''' <summary>
    ''' Joins to "/GetDataDrivenSubscriptionProperties". It mirrors the Set version except for
    ''' the prefix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetDa"& _ 
        "taDrivenSubscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference))>  _
    Function GetDataDrivenSubscriptionProperties(ByVal request As GetDataDrivenSubscriptionPropertiesRequest) As GetDataDrivenSubscriptionPropertiesResponse
    
    ''' <summary>
    ''' Joins to "/DeleteSubscription".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eSubscription", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function DeleteSubscription(ByVal request As DeleteSubscriptionRequest) As DeleteSubscriptionResponse
    
    ''' <summary>
    ''' Joins to "/PrepareQuery", split "Prepa" &amp; "reQuery".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Prepa"& _ 
        "reQuery", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference))>  _
    Function PrepareQuery(ByVal request As PrepareQueryRequest) As PrepareQueryResponse
    
    ''' <summary>
    ''' Joins to "/GetExtensionSettings", split "GetExt" &amp; "ensionSettings".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetExt"& _ 
        "ensionSettings", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function GetExtensionSettings(ByVal request As GetExtensionSettingsRequest) As GetExtensionSettingsResponse
    
    ''' <summary>
    ''' Joins to "/ValidateExtensionSettings", split "Valid" &amp; "ateExtensionSettings".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Valid"& _ 
        "ateExtensionSettings", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function ValidateExtensionSettings(ByVal request As ValidateExtensionSettingsRequest) As ValidateExtensionSettingsResponse
    
    ''' <summary>
    ''' Joins to "/ListSubscriptions".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSu"& _ 
        "bscriptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function ListSubscriptions(ByVal request As ListSubscriptionsRequest) As ListSubscriptionsResponse
    
    ''' <summary>
    ''' Joins to "/ListSubscriptionsUsingDataSource". It shares the "ListSu" fragment with
    ''' ListSubscriptions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSu"& _ 
        "bscriptionsUsingDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function ListSubscriptionsUsingDataSource(ByVal request As ListSubscriptionsUsingDataSourceRequest) As ListSubscriptionsUsingDataSourceResponse
    
    ''' <summary>
    ''' Joins to "/ListExtensions".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListEx"& _ 
        "tensions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function ListExtensions(ByVal request As ListExtensionsRequest) As ListExtensionsResponse
    
    ''' <summary>
    ''' Joins to "/ListEvents".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListEv"& _ 
        "ents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListEvents(ByVal request As ListEventsRequest) As ListEventsResponse
    
    ''' <summary>
    ''' Joins to "/FireEvent", split "FireEv" &amp; "ent".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/FireEv"& _ 
        "ent", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function FireEvent(ByVal request As FireEventRequest) As FireEventResponse
    
    ''' <summary>
    ''' Joins to "/ListTasks".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListTa"& _ 
        "sks", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function ListTasks(ByVal request As ListTasksRequest) As ListTasksResponse
    
    ''' <summary>
    ''' Joins to "/ListRoles".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListRo"& _ 
        "les", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListRoles(ByVal request As ListRolesRequest) As ListRolesResponse
    
    ''' <summary>
    ''' Joins to "/CreateRole".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eRole", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateRole(ByVal request As CreateRoleRequest) As CreateRoleResponse
    
    ''' <summary>
    ''' Joins to "/DeleteRole".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eRole", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function DeleteRole(ByVal request As DeleteRoleRequest) As DeleteRoleResponse
    
    ''' <summary>
    ''' Joins to "/GetRoleProperties".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRo"& _ 
        "leProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function GetRoleProperties(ByVal request As GetRolePropertiesRequest) As GetRolePropertiesResponse
    
    ''' <summary>
    ''' Joins to "/SetRoleProperties". It mirrors GetRoleProperties except for the prefix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRo"& _ 
        "leProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference))>  _
    Function SetRoleProperties(ByVal request As SetRolePropertiesRequest) As SetRolePropertiesResponse
    
    ''' <summary>
    ''' Joins to "/GetSystemPolicies", split "GetSy" &amp; "stemPolicies". That first fragment
    ''' is the same as in GetSystemProperties and GetSystemPermissions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSy"& _ 
        "stemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function GetSystemPolicies(ByVal request As GetSystemPoliciesRequest) As GetSystemPoliciesResponse
    
    ''' <summary>
    ''' Joins to "/SetSystemPolicies".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSy"& _ 
        "stemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function SetSystemPolicies(ByVal request As SetSystemPoliciesRequest) As SetSystemPoliciesResponse
    
    ''' <summary>
    ''' Joins to "/GetPolicies".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetPo"& _ 
        "licies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function GetPolicies(ByVal request As GetPoliciesRequest) As GetPoliciesResponse
    
    ''' <summary>
    ''' Joins to "/SetPolicies". It mirrors GetPolicies except for the prefix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetPo"& _ 
        "licies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetPolicies(ByVal request As SetPoliciesRequest) As SetPoliciesResponse
    
    ''' <summary>
    ''' Joins to "/InheritParentSecurity", split "Inher" &amp; "itParentSecurity".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Inher"& _ 
        "itParentSecurity", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function InheritParentSecurity(ByVal request As InheritParentSecurityRequest) As InheritParentSecurityResponse
    
    ''' <summary>
    ''' Joins to "/GetSystemPermissions".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSy"& _ 
        "stemPermissions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetSystemPermissions(ByVal request As GetSystemPermissionsRequest) As GetSystemPermissionsResponse
    
    ''' <summary>
    ''' Joins to "/GetPermissions".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetPe"& _ 
        "rmissions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference))>  _
    Function GetPermissions(ByVal request As GetPermissionsRequest) As GetPermissionsResponse
    
    ''' <summary>
    ''' Joins to "/LogonUser". No IsInitiating or IsTerminating flags are set anywhere in this
    ''' contract. WCF therefore does not link this call to later ones. Any connection between
    ''' logon and the following operations depends on the binding and the caller, not on this
    ''' interface.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Logon"& _ 
        "User", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function LogonUser(ByVal request As LogonUserRequest) As LogonUserResponse
    
    ''' <summary>
    ''' This is the only Action not split across lines; the break comes before ReplyAction
    ''' instead. The value must still end in exactly "/Logoff" with no space or extra
    ''' characters. No IsTerminating is set, so WCF closes nothing when this returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Logoff", _ 
        ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function Logoff(ByVal request As LogoffRequest) As LogoffResponse
    
    ''' <summary>
    ''' Joins to "/CreateModel".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eModel", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function CreateModel(ByVal request As CreateModelRequest) As CreateModelResponse
    
    ''' <summary>
    ''' Joins to "/GetModelDefinition". The reply is bounded by MaxReceivedMessageSize.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetMo"& _ 
        "delDefinition", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetModelDefinition(ByVal request As GetModelDefinitionRequest) As GetModelDefinitionResponse
    
    ''' <summary>
    ''' Joins to "/SetModelDefinition". It mirrors GetModelDefinition except for the prefix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetMo"& _ 
        "delDefinition", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetModelDefinition(ByVal request As SetModelDefinitionRequest) As SetModelDefinitionResponse
    
    ''' <summary>
    ''' Joins to "/ListModelPerspectives".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListMo"& _ 
        "delPerspectives", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function ListModelPerspectives(ByVal request As ListModelPerspectivesRequest) As ListModelPerspectivesResponse
    
    ''' <summary>
    ''' Joins to "/GetUserModel", split "GetUs" &amp; "erModel".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetUs"& _ 
        "erModel", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function GetUserModel(ByVal request As GetUserModelRequest) As GetUserModelResponse
    
    ''' <summary>
    ''' Joins to "/ListModelItemChildren".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListMo"& _ 
        "delItemChildren", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference))>  _
    Function ListModelItemChildren(ByVal request As ListModelItemChildrenRequest) As ListModelItemChildrenResponse
    
    ''' <summary>
    ''' Joins to "/GetModelItemPermissions".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetMo"& _ 
        "delItemPermissions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetModelItemPermissions(ByVal request As GetModelItemPermissionsRequest) As GetModelItemPermissionsResponse
    
    ''' <summary>
    ''' Joins to "/GetModelItemPolicies".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetMo"& _ 
        "delItemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition))>  _
    Function GetModelItemPolicies(ByVal request As GetModelItemPoliciesRequest) As GetModelItemPoliciesResponse
    
    ''' <summary>
    ''' Joins to "/SetModelItemPolicies". It mirrors GetModelItemPolicies except for the prefix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetMo"& _ 
        "delItemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function SetModelItemPolicies(ByVal request As SetModelItemPoliciesRequest) As SetModelItemPoliciesResponse
    
    ''' <summary>
    ''' Joins to "/InheritModelItemParentSecurity".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Inher"& _ 
        "itModelItemParentSecurity", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference))>  _
    Function InheritModelItemParentSecurity(ByVal request As InheritModelItemParentSecurityRequest) As InheritModelItemParentSecurityResponse
    
    ''' <summary>
    ''' Joins to "/RemoveAllModelItemPolicies", split "Remov" &amp; "eAllModelItemPolicies".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Remov"& _ 
        "eAllModelItemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function RemoveAllModelItemPolicies(ByVal request As RemoveAllModelItemPoliciesRequest) As RemoveAllModelItemPoliciesResponse
    
    ''' <summary>
    ''' Joins to "/SetModelDrillthroughReports".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetMo"& _ 
        "delDrillthroughReports", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference))>  _
    Function SetModelDrillthroughReports(ByVal request As SetModelDrillthroughReportsRequest) As SetModelDrillthroughReportsResponse
    
    ''' <summary>
    ''' Joins to "/ListModelDrillthroughReports". It shares the "...ModelDrillthroughReports"
    ''' second fragment with the Set version; only the first fragment differs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListMo"& _ 
        "delDrillthroughReports", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference))>  _
    Function ListModelDrillthroughReports(ByVal request As ListModelDrillthroughReportsRequest) As ListModelDrillthroughReportsResponse
    
    ''' <summary>
    ''' Joins to "/GenerateModel", split "Gener" &amp; "ateModel".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Gener"& _ 
        "ateModel", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern))>  _
    Function GenerateModel(ByVal request As GenerateModelRequest) As GenerateModelResponse
    
    ''' <summary>
    ''' Joins to "/RegenerateModel", split "Regen" &amp; "erateModel".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Regen"& _ 
        "erateModel", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference))>  _
    Function RegenerateModel(ByVal request As RegenerateModelRequest) As RegenerateModelResponse
    
End Interface
