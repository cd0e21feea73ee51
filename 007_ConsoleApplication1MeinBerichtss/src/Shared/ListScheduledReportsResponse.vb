' Reply that lists reports as CatalogItem entries, which WCF reads from inside the body wrapper,
' with ServerInfoHeader read from the SOAP header. Option Strict On forbids implicit narrowing
' conversions and late binding.
Option Strict On
Option Explicit On

''' <summary>
''' The wrapper namespace is joined from two pieces with &amp;. The joined text must equal the
''' namespace the members use.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListScheduledReportsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingser"& _ 
    "vices", IsWrapped:=true)>  _
Public Class ListScheduledReportsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Reports() As CatalogItem
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Shares the given array reference rather than copying it.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Reports() As CatalogItem)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Reports = Reports
    End Sub
End Class
