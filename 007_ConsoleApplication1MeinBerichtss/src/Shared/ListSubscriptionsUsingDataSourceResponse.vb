' Message contract for the ListSubscriptionsUsingDataSourceResponse reply: WCF reads
' ServerInfoHeader from the SOAP header and SubscriptionItems as the first element inside that
' wrapper. Option Strict On forbids implicit narrowing conversions and late binding.
Option Strict On
Option Explicit On

<System.ServiceModel.MessageContractAttribute(WrapperName:="ListSubscriptionsUsingDataSourceResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class ListSubscriptionsUsingDataSourceResponse
	
	<System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
	Public ServerInfoHeader As MeinBerichtsserver.ServerInfoHeader
	
	''' <summary>
	''' Order 0 makes this the first element inside the wrapper, and it is the only body member.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
	Public SubscriptionItems() As MeinBerichtsserver.Subscription
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Stores both arguments as given, so the SubscriptionItems array is the caller's own instance.
	''' </summary>
	Public Sub New(ByVal ServerInfoHeader As MeinBerichtsserver.ServerInfoHeader, ByVal SubscriptionItems() As MeinBerichtsserver.Subscription)
		MyBase.New
		Me.ServerInfoHeader = ServerInfoHeader
		Me.SubscriptionItems = SubscriptionItems
	End Sub
End Class
