' Carries a reply to a report-parameter request: WCF reads ServerInfoHeader from the SOAP header
' and the Parameters array from inside a GetReportParametersResponse wrapper element in the
' reporting-services namespace. Option Strict Off allows late binding and implicit narrowing
' conversions in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportParametersResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class GetReportParametersResponse
    
    ''' <summary>
    ''' Read from the SOAP header rather than the body, so it has nothing to do with the order of
    ''' the body members.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Parameters() As ReportParameter
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores both arguments as given; the array reference is shared with the caller, not copied.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Parameters() As ReportParameter)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Parameters = Parameters
    End Sub
End Class
