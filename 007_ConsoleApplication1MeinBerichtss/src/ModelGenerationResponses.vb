' Define the SOAP reply messages for the model generation and regeneration operations of the
' reporting services endpoint, as WCF message contracts. In each class, ServerInfoHeader travels
' as a SOAP header, and the Warnings array is the only body member, placed inside a wrapper
' element named after the class.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ServiceModel

''' <summary>
''' IsWrapped means the body arrives as a GenerateModelResponse element in the reporting services
''' namespace that holds the Warnings element, so deserialization expects this exact name and
''' namespace.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateModelResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GenerateModelResponse

    ''' <summary>
    ''' Filled from the SOAP header of the reply, not from the body.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ConsoleApplication1.MeinBerichtsserver.ServerInfoHeader

    ''' <summary>
    ''' Order 0 puts Warnings first among the body members; it stays Nothing when the reply carries
    ''' no such element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Warnings() As ConsoleApplication1.MeinBerichtsserver.Warning

    ''' <summary>
    ''' The serializer needs this parameterless constructor to create the instance before it sets
    ''' the fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Stores both arguments as given; the array reference is shared with the caller, not copied.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ConsoleApplication1.MeinBerichtsserver.ServerInfoHeader, ByVal Warnings() As ConsoleApplication1.MeinBerichtsserver.Warning)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Warnings = Warnings
    End Sub
End Class

''' <summary>
''' Same layout as GenerateModelResponse, but the body wrapper element is named
''' RegenerateModelResponse.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="RegenerateModelResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class RegenerateModelResponse

    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ConsoleApplication1.MeinBerichtsserver.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Warnings() As ConsoleApplication1.MeinBerichtsserver.Warning

    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal ServerInfoHeader As ConsoleApplication1.MeinBerichtsserver.ServerInfoHeader, ByVal Warnings() As ConsoleApplication1.MeinBerichtsserver.Warning)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Warnings = Warnings
    End Sub
End Class
