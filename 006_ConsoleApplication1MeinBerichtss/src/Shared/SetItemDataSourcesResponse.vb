
''' <summary>
''' Reply to a data-source update that carries nothing but the ServerInfoHeader as a SOAP header;
''' its body is just the empty SetItemDataSourcesResponse wrapper element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetItemDataSourcesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class SetItemDataSourcesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As MeinBerichtsserver.ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets only the header field, because the message has no body members to fill.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As MeinBerichtsserver.ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class
