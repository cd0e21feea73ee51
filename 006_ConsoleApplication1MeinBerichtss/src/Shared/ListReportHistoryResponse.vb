' Holds a reply that lists report history snapshots. WCF maps ServerInfoHeader to a SOAP header
' and ReportHistory to the first element inside the ListReportHistoryResponse wrapper, both in the
' reporting-services namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Security.Permissions
Imports System.ServiceModel

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListReportHistoryResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class ListReportHistoryResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Order 0 makes this the first body element inside the wrapper, and it is the only one.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public ReportHistory() As ReportHistorySnapshot
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the passed array reference itself, so later changes the caller makes to the array show
    ''' through here.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal ReportHistory() As ReportHistorySnapshot)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.ReportHistory = ReportHistory
    End Sub
End Class
