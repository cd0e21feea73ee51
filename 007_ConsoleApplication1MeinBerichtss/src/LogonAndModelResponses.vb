
''' <summary>
''' These classes are the reply message shapes for a reporting web service's logon and model
''' operations. Each is a wrapped message contract: body members sit inside an element named by
''' WrapperName in the reporting namespace, and the ServerInfoHeader field travels as a separate
''' SOAP header. The service proxy fills an instance from the incoming envelope, and calling code
''' reads its public fields. Only GetModelDefinitionResponse and ListModelPerspectivesResponse carry
''' body data; the other five return just the header, so an empty wrapper element still marks a
''' reply.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LogonUserResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reportin"& _ 
    "g/reportingservices", IsWrapped:=true)>  _
Public Class LogonUserResponse
    
    ''' <summary>
    ''' Header fields are read from the SOAP header block, not from the wrapper, so they can be set
    ''' even when the body wrapper is empty.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' The serializer needs a public parameterless constructor to create an empty instance before
    ''' it assigns fields from the message.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given header reference as is, with no check, so Nothing yields a reply without
    ''' that header.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetModelDefinitionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reportin"& _ 
    "g/reportingservices", IsWrapped:=true)>  _
Public Class GetModelDefinitionResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Order 0 puts this element first inside the wrapper, and the base64Binary data type makes the
    ''' byte array travel as base64 text rather than as one element per byte.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0), _ 
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Definition() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments map one to one onto the header and body fields, so the same instance can be built
    ''' by hand without going through the serializer.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Definition() As Byte)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Definition = Definition
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListModelPerspectivesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/r"& _ 
    "eporting/reportingservices", IsWrapped:=true)>  _
Public Class ListModelPerspectivesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Each array entry becomes a ModelCatalogItem element inside the wrapper, and the array length
    ''' equals the number of elements received.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public ModelCatalogItems() As ModelCatalogItem
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal ModelCatalogItems() As ModelCatalogItem)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.ModelCatalogItems = ModelCatalogItems
    End Sub
End Class

''' <summary>
''' Like LogonUserResponse, this reply has no body members, so its content is only the
''' ServerInfoHeader.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetModelItemPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/r"& _ 
    "eporting/reportingservices", IsWrapped:=true)>  _
Public Class SetModelItemPoliciesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

''' <summary>
''' The wrapper name must match the element the service sends exactly, or the reply will not bind to
''' this class.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InheritModelItemParentSecurityResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/0"& _ 
    "6/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class InheritModelItemParentSecurityResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

''' <summary>
''' This is a header-only reply, built in the same way as the other policy replies.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveAllModelItemPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/"& _ 
    "30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class RemoveAllModelItemPoliciesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

''' <summary>
''' This is the last of the header-only replies, and it follows the same two-constructor pattern as
''' the classes above.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetModelDrillthroughReportsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/"& _ 
    "30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class SetModelDrillthroughReportsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class
