' Defines the message contracts for the security operations of a reporting web service. Each class
' describes one SOAP envelope: fields marked as message headers go into the SOAP header, and body
' members go inside a wrapper element named by WrapperName. The two constructors let the proxy
' create an empty instance to fill when reading a reply, or a filled one to send. Six of the seven
' responses carry only a ServerInfoHeader and an empty wrapper. ListTasksResponse adds a Tasks
' array, and SetSystemPoliciesRequest sends Policies with a BatchHeader. The classes share no
' state and need no call order.
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' The wrapper namespace is split with &amp; _ only to keep the line short. Joined, it must equal
''' the namespace on the member attributes. If they differ, WCF looks for the wrapper element under
''' a different namespace than the one the service uses.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListTasksResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingserv"& _ 
    "ices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ListTasksResponse
    
    ''' <summary>
    ''' This field is read from the SOAP header, not from inside the ListTasksResponse wrapper, so
    ''' its position does not depend on the body Order values.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Order:=0 makes this array the first and only element inside the wrapper. The whole array is
    ''' carried as that one body member.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Tasks() As Task
    
    ''' <summary>
    ''' The serializer needs this parameterless constructor to create the object before it assigns
    ''' the header and body fields from the message.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns both fields directly and keeps the array reference it receives, so later changes to
    ''' that array are visible through Tasks.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Tasks() As Task)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Tasks = Tasks
    End Sub
End Class

<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateRoleResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingserv"& _ 
    "ices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateRoleResponse
    
    ''' <summary>
    ''' CreateRoleResponse has no body member, so a reply carries this header and an empty
    ''' CreateRoleResponse wrapper.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Only the header is set, because the contract has nothing else to carry.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

<System.ServiceModel.MessageContractAttribute(WrapperName:="SetRolePropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingserv"& _ 
    "ices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SetRolePropertiesResponse
    
    ''' <summary>
    ''' This is the only data this response carries; a completed call yields just this header.
    ''' </summary>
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
''' The request wrapper uses the bare operation name, while the matching reply below adds
''' "Response". Swapping the two names would break the match with the service's element names.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetSystemPolicies", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingserv"& _ 
    "ices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SetSystemPoliciesRequest
    
    ''' <summary>
    ''' BatchHeader travels in the SOAP header, alongside the Policies body rather than inside it.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    ''' <summary>
    ''' Order:=0 places Policies as the sole element inside the SetSystemPolicies wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Policies() As Policy
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The caller supplies both the header and the policy array. The constructor does not check
    ''' either value.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Policies() As Policy)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Policies = Policies
    End Sub
End Class

<System.ServiceModel.MessageContractAttribute(WrapperName:="SetSystemPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingserv"& _ 
    "ices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SetSystemPoliciesResponse
    
    ''' <summary>
    ''' This reply has the same shape as the other header-only responses: the wrapper is empty and
    ''' only this field is filled.
    ''' </summary>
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

<System.ServiceModel.MessageContractAttribute(WrapperName:="SetPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingserv"& _ 
    "ices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SetPoliciesResponse
    
    ''' <summary>
    ''' SetPoliciesResponse mirrors SetSystemPoliciesResponse and differs only in its wrapper name.
    ''' </summary>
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

<System.ServiceModel.MessageContractAttribute(WrapperName:="InheritParentSecurityResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingserv"& _ 
    "ices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class InheritParentSecurityResponse
    
    ''' <summary>
    ''' InheritParentSecurityResponse has no body member, so its only data is this header.
    ''' </summary>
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

<System.ServiceModel.MessageContractAttribute(WrapperName:="LogonUserResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingserv"& _ 
    "ices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class LogonUserResponse
    
    ''' <summary>
    ''' LogonUserResponse likewise returns nothing in its body; this header is all the reply can
    ''' carry.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' As in the other responses, this constructor only stores the given header.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class
