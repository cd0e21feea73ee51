' Returns system-level policies. WCF reads ServerInfoHeader from the SOAP header and Policies as
' the first element inside the GetSystemPoliciesResponse wrapper, both in the reporting-services
' namespace. Option Strict On forbids implicit narrowing conversions and late binding.
Option Strict On
Option Explicit On

<System.ServiceModel.MessageContractAttribute(WrapperName:="GetSystemPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class GetSystemPoliciesResponse
	
	<System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
	Public ServerInfoHeader As MeinBerichtsserver.ServerInfoHeader
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
	Public Policies() As MeinBerichtsserver.Policy
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Assigns both fields as passed; the Policies array is shared with the caller, not copied.
	''' </summary>
	Public Sub New(ByVal ServerInfoHeader As MeinBerichtsserver.ServerInfoHeader, ByVal Policies() As MeinBerichtsserver.Policy)
		MyBase.New
		Me.ServerInfoHeader = ServerInfoHeader
		Me.Policies = Policies
	End Sub
End Class
