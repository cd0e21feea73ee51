' Returns the warnings raised when a model definition is stored. WCF reads ServerInfoHeader from
' the SOAP header and Warnings from inside the SetModelDefinitionResponse wrapper in the body.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetModelDefinitionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Public Class SetModelDefinitionResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' The namespace string is split across two lines and joined with &amp;. The joined text must
    ''' match the header's namespace exactly, character for character.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservi"& _ 
        "ces", Order:=0)>  _
    Public Warnings() As Warning
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns both fields as passed; the Warnings array is shared with the caller, not copied.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Warnings() As Warning)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Warnings = Warnings
    End Sub
End Class
