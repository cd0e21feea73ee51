' Describes, as WCF message contracts, the SOAP responses of five Reporting Services subscription
' and extension operations. Each class names its response wrapper element and namespace. Each
' carries a ServerInfoHeader as a SOAP header rather than in the body. Only the
' GetExtensionSettings and ListSubscriptions responses also return a body array. The others send
' an empty wrapper element, so the header is their whole payload.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization


<System.ServiceModel.MessageContractAttribute(WrapperName:="SetSubscriptionPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class SetSubscriptionPropertiesResponse
    
    ''' <summary>
    ''' Because of MessageHeaderAttribute, this field travels as a SOAP header element in the
    ''' reporting namespace, outside the SetSubscriptionPropertiesResponse wrapper.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Leaves ServerInfoHeader as Nothing, so the header is set field by field afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the supplied header reference as given, with no check for Nothing.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetDataDrivenSubscriptionPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Partial Public Class SetDataDrivenSubscriptionPropertiesResponse
    
    ''' <summary>
    ''' Same header placement as the other responses; no body member follows, so the data-driven set
    ''' call returns nothing else.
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

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteSubscriptionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class DeleteSubscriptionResponse
    
    ''' <summary>
    ''' A delete returns only this header; its wrapper element in the body stays empty.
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

<System.ServiceModel.MessageContractAttribute(WrapperName:="GetExtensionSettingsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class GetExtensionSettingsResponse
    
    ''' <summary>
    ''' Read from the SOAP header, so it can be filled even when ExtensionParameters is empty or
    ''' Nothing.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' As the sole body member, Order 0 puts it first and only inside the
    ''' GetExtensionSettingsResponse wrapper element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public ExtensionParameters() As ExtensionParameter
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Both arguments are kept by reference, so a caller that later changes elements of the
    ''' ExtensionParameters array changes this message too.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal ExtensionParameters() As ExtensionParameter)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.ExtensionParameters = ExtensionParameters
    End Sub
End Class

<System.ServiceModel.MessageContractAttribute(WrapperName:="ListSubscriptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class ListSubscriptionsResponse
    
    ''' <summary>
    ''' Header placement matches the other responses, so code that reads server information can
    ''' treat every response here the same way.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Subscription array inside the ListSubscriptionsResponse wrapper; Order 0 because it is the
    ''' only body part.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public SubscriptionItems() As Subscription
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference unchanged; Nothing or an empty array both pass straight through.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal SubscriptionItems() As Subscription)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.SubscriptionItems = SubscriptionItems
    End Sub
End Class
