' Reply to a system-properties update with no body content: WCF expects an empty
' SetSystemPropertiesResponse wrapper element and reads only ServerInfoHeader from the SOAP
' header. Option Strict Off permits late binding and implicit narrowing conversions here.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetSystemPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Public Class SetSystemPropertiesResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets only the header, because the message has no body fields.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class
