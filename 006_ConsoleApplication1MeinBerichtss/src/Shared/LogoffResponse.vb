Imports System.ServiceModel
Imports System.Xml.Serialization

''' <summary>
''' This reply carries only the header. With no body members, the wrapped body is an empty
''' LogoffResponse element, and the split namespace must join to the same URI as the header.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="LogoffResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingserv"& _ 
    "ices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class LogoffResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the header reference without a check, so Nothing is accepted.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class
