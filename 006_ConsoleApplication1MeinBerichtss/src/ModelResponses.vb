' Declares the typed responses for model operations of a reporting web service, used with WCF
' message contracts. Each class maps one SOAP response: a ServerInfoHeader read from the SOAP
' header, plus any body fields nested inside a wrapper element named by WrapperName. All the
' namespace strings must match the service's schema exactly. If one differs, the field will not
' match its element and stays Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' The debugger steps over this class's members. IsWrapped means the body fields sit inside one
''' GetModelDefinitionResponse element rather than directly under the SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetModelDefinitionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Public Class GetModelDefinitionResponse
    
    ''' <summary>
    ''' This value is filled from a SOAP header element, not from the wrapped body. It stays Nothing
    ''' when the response carries no such header.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' The XML carries the definition as base64 text. The base64Binary data type makes the
    ''' serializer decode it into raw bytes here. Order 0 makes it the first, and only, element
    ''' inside the wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
     System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Definition() As Byte
    
    ''' <summary>
    ''' This constructor leaves both fields Nothing, so an instance can be created empty and filled
    ''' field by field.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This stores the given header and array reference as they are, without validating them.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Definition() As Byte)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Definition = Definition
    End Sub
End Class

''' <summary>
''' This is the wrapped response for listing model perspectives. It has the same shape as the other
''' classes: one header plus one body array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListModelPerspectivesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Public Class ListModelPerspectivesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' The namespace is split across two literals joined with &amp;. This yields the same namespace
    ''' string as the other members, and it must stay exactly that string. An empty wrapper leaves
    ''' the array with zero elements or Nothing, so callers should check before indexing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservi"& _ 
        "ces", Order:=0)>  _
    Public ModelCatalogItems() As ModelCatalogItem
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal ModelCatalogItems() As ModelCatalogItem)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.ModelCatalogItems = ModelCatalogItems
    End Sub
End Class

''' <summary>
''' The wrapper carries no body members, so the only data this response returns is the optional
''' server header. Receiving it without a fault is the sign that the call finished.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetModelItemPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Public Class SetModelItemPoliciesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

''' <summary>
''' This is a header-only response like SetModelItemPoliciesResponse. Its wrapper element is
''' expected to be empty.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InheritModelItemParentSecurityResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Public Class InheritModelItemParentSecurityResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

''' <summary>
''' This is another header-only response. The wrapper name must match the element the service
''' returns for this operation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveAllModelItemPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Public Class RemoveAllModelItemPoliciesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

''' <summary>
''' This header-only response follows the same pattern. The two constructors either leave the header
''' Nothing or store the given reference.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetModelDrillthroughReportsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Public Class SetModelDrillthroughReportsResponse
    
    ''' <summary>
    ''' The header uses the same namespace as every other contract, so one ServerInfoHeader type is
    ''' shared across all responses.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class
