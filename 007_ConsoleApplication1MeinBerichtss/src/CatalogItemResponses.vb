Imports System.Xml.Serialization
Imports System.ServiceModel



''' <summary>
''' Like the other header-only replies, the wrapper body is empty, and ServerInfoHeader is all
''' the reply holds.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteItemResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class DeleteItemResponse
    
    ''' <summary>
    ''' Every reply type in this file carries this same header field in the same namespace; only
    ''' CreateReportResponse and SetReportDefinitionResponse add a body member.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' This constructor takes no parameters, so the serializer can build an instance and then set
    ''' the header; until then the field is Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the header as given; Nothing is not rejected.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

''' <summary>
''' Same header-only shape as DeleteItemResponse; only WrapperName differs, and it must stay
''' MoveItemResponse to match the reply element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="MoveItemResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class MoveItemResponse
    
    ''' <summary>
    ''' Read from the SOAP header; if the reply has no such header, the field remains Nothing.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's header reference; no copy is made.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

''' <summary>
''' This reply carries only the header, and its wrapped body is an empty CreateFolderResponse
''' element. A reply that returns without a fault is all the caller gets besides the header.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateFolderResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class CreateFolderResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the header without a check, so passing Nothing gives the same state as the
    ''' parameterless constructor.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

''' <summary>
''' Unlike the header-only replies above, this wrapper holds one body member, Warnings, alongside
''' the header.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateReportResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class CreateReportResponse
    
    ''' <summary>
    ''' This field is kept out of the body because it is read from the SOAP header, so adding body
    ''' members does not affect it.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' This body member sits inside the wrapper element. Order 0 fixes its position, so any
    ''' added body member needs a distinct Order to keep the element sequence stable.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Warnings() As Warning
    
    ''' <summary>
    ''' Leaves both fields Nothing. A reply without a Warnings element keeps Warnings as Nothing
    ''' rather than an empty array, so check for both.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arrays are reference types, so the caller's array is shared, not copied. Changing its
    ''' elements afterwards changes this message.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Warnings() As Warning)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Warnings = Warnings
    End Sub
End Class

''' <summary>
''' Reply to replacing a report definition. Its WrapperName must stay SetReportDefinitionResponse,
''' and its members mirror CreateReportResponse field for field.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetReportDefinitionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class SetReportDefinitionResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' This has the same layout as CreateReportResponse.Warnings: warnings come in the body,
    ''' and server info stays in the header.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Warnings() As Warning
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Both references are stored as given; a Nothing Warnings stays Nothing, so any loop over it
    ''' needs a check first.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Warnings() As Warning)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Warnings = Warnings
    End Sub
End Class
