' Defines the typed SOAP messages that a WCF client exchanges with a reporting web service for
' security operations such as creating roles, listing tasks and setting policies. Each class is a
' wrapped message contract: the wrapper name becomes the outer body element, fields marked as
' headers travel in the SOAP header, and body members are written inside the wrapper in their
' Order. Most responses carry only a ServerInfoHeader header, while ListTasksResponse also returns
' a task array. SetSystemPoliciesRequest is the one outgoing message here and pairs a BatchHeader
' header with a policy array. Every class has an empty constructor and one that fills all of its
' fields.
Option Strict On
Option Explicit On



<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateRoleResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class CreateRoleResponse
	
	''' <summary>
	''' Read from the reply's SOAP header rather than its body, and stays Nothing unless a value is
	''' assigned.
	''' </summary>
	<System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
	Public ServerInfoHeader As MeinBerichtsserver.ServerInfoHeader
	
	''' <summary>
	''' The parameterless constructor lets the message formatter create an empty instance and then
	''' assign the header from the incoming reply.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal ServerInfoHeader As MeinBerichtsserver.ServerInfoHeader)
		MyBase.New
		Me.ServerInfoHeader = ServerInfoHeader
	End Sub
End Class

<System.ServiceModel.MessageContractAttribute(WrapperName:="ListTasksResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class ListTasksResponse
	
	<System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
	Public ServerInfoHeader As MeinBerichtsserver.ServerInfoHeader
	
	''' <summary>
	''' Order 0 makes Tasks the first and only element inside the ListTasksResponse wrapper, and the
	''' field is Nothing until assigned, so callers should test it before iterating.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
	Public Tasks() As MeinBerichtsserver.Task
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Both members are stored exactly as passed with no validation, so a Nothing array stays
	''' Nothing.
	''' </summary>
	Public Sub New(ByVal ServerInfoHeader As MeinBerichtsserver.ServerInfoHeader, ByVal Tasks() As MeinBerichtsserver.Task)
		MyBase.New
		Me.ServerInfoHeader = ServerInfoHeader
		Me.Tasks = Tasks
	End Sub
End Class

<System.ServiceModel.MessageContractAttribute(WrapperName:="SetSystemPolicies", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class SetSystemPoliciesRequest
	
	''' <summary>
	''' Sent in the SOAP header of the outgoing request and kept separate from the policy list in
	''' the body.
	''' </summary>
	<System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
	Public BatchHeader As MeinBerichtsserver.BatchHeader
	
	''' <summary>
	''' Policies is the only body member, written at Order 0 inside the SetSystemPolicies wrapper,
	''' one element per array entry in array order.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
	Public Policies() As MeinBerichtsserver.Policy
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Header and body are assigned as given, and neither is checked here.
	''' </summary>
	Public Sub New(ByVal BatchHeader As MeinBerichtsserver.BatchHeader, ByVal Policies() As MeinBerichtsserver.Policy)
		MyBase.New
		Me.BatchHeader = BatchHeader
		Me.Policies = Policies
	End Sub
End Class

<System.ServiceModel.MessageContractAttribute(WrapperName:="SetSystemPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class SetSystemPoliciesResponse
	
	''' <summary>
	''' This reply has no body members, so a completed call returns nothing beyond this header.
	''' </summary>
	<System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
	Public ServerInfoHeader As MeinBerichtsserver.ServerInfoHeader
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal ServerInfoHeader As MeinBerichtsserver.ServerInfoHeader)
		MyBase.New
		Me.ServerInfoHeader = ServerInfoHeader
	End Sub
End Class

<System.ServiceModel.MessageContractAttribute(WrapperName:="SetPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class SetPoliciesResponse
	
	''' <summary>
	''' As with the other header-only replies, the header is the whole content of the returned
	''' message.
	''' </summary>
	<System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
	Public ServerInfoHeader As MeinBerichtsserver.ServerInfoHeader
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal ServerInfoHeader As MeinBerichtsserver.ServerInfoHeader)
		MyBase.New
		Me.ServerInfoHeader = ServerInfoHeader
	End Sub
End Class

<System.ServiceModel.MessageContractAttribute(WrapperName:="SetRolePropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class SetRolePropertiesResponse
	
	''' <summary>
	''' Nothing about the changed role comes back, and only server information arrives in this
	''' header.
	''' </summary>
	<System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
	Public ServerInfoHeader As MeinBerichtsserver.ServerInfoHeader
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal ServerInfoHeader As MeinBerichtsserver.ServerInfoHeader)
		MyBase.New
		Me.ServerInfoHeader = ServerInfoHeader
	End Sub
End Class

<System.ServiceModel.MessageContractAttribute(WrapperName:="InheritParentSecurityResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class InheritParentSecurityResponse
	
	''' <summary>
	''' The reply carries no result value, and this header field is its only member.
	''' </summary>
	<System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
	Public ServerInfoHeader As MeinBerichtsserver.ServerInfoHeader
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal ServerInfoHeader As MeinBerichtsserver.ServerInfoHeader)
		MyBase.New
		Me.ServerInfoHeader = ServerInfoHeader
	End Sub
End Class
