' Reply to a fire-event call that holds only the ServerInfoHeader taken from the SOAP header; the
' body is the empty FireEventResponse wrapper. Option Strict On forbids implicit narrowing
' conversions and late binding here.
Option Strict On
Option Explicit On

<System.ServiceModel.MessageContractAttribute(WrapperName:="FireEventResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class FireEventResponse
	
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
