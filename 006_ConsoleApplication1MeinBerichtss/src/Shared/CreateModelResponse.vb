Imports System.ServiceModel
Imports System.Xml.Serialization

''' <summary>
''' The wrapper namespace is two string literals joined with &amp;; together they must spell the
''' same URI as the header and body members, or the CreateModelResponse element will not be matched.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateModelResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingserv"& _ 
    "ices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateModelResponse
    
    ''' <summary>
    ''' This field is taken from the SOAP header, not the wrapper body, so it stays Nothing when the
    ''' reply has no matching header.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Any warnings from model creation arrive here as the only body member. Until it is set,
    ''' the field is Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Warnings() As Warning
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Both references are kept as given, with no copy and no check for Nothing.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Warnings() As Warning)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Warnings = Warnings
    End Sub
End Class
