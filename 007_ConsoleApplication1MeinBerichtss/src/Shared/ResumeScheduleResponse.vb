Option Strict On
Option Explicit On

''' <summary>
''' Reply to resuming a schedule; header only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ResumeScheduleResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingser"& _ 
    "vices", IsWrapped:=true)>  _
Public Class ResumeScheduleResponse
    
    ''' <summary>
    ''' The wrapper namespace above is joined from two literals, but the result is the same text as
    ''' this header namespace. WCF compares the full strings, so an edit to either literal changes
    ''' what is matched.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the header reference as given; Nothing is accepted and leaves the reply without
    ''' header data.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class
