Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Message contract for the GetReportParameters reply. Because IsWrapped is true, the body
''' members are read from inside a GetReportParametersResponse element in the reporting services
''' namespace. That wrapper name, not the class name, must match the reply. DebuggerStepThrough
''' makes the debugger step over these members.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportParametersResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class GetReportParametersResponse
    
    ''' <summary>
    ''' Read from the SOAP header rather than the body, so it stays Nothing when a reply carries
    ''' no such header.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Order fixes where this element sits inside the wrapper. Expect Nothing as well as an
    ''' empty array when the reply holds no parameters.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Parameters() As ReportParameter
    
    ''' <summary>
    ''' The serializer creates the reply through this parameterless constructor and then fills
    ''' the fields, so it has to stay.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's array reference as given and does not copy it.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Parameters() As ReportParameter)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Parameters = Parameters
    End Sub
End Class

''' <summary>
''' The body is an empty wrapper element, so the header is the only data this reply returns.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetReportParametersResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class SetReportParametersResponse
    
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
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetExecutionOptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class SetExecutionOptionsResponse
    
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
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetExecutionOptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class GetExecutionOptionsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Orders 0 and 1 put ExecutionSetting ahead of the schedule element. Swapping them changes
    ''' the element order the reply is expected to have.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public ExecutionSetting As ExecutionSettingEnum
    
    ''' <summary>
    ''' Each XmlElement attribute ties one element name to one concrete type: NoSchedule,
    ''' ScheduleDefinition or ScheduleReference. A further schedule type would need its own
    ''' attribute here before it could be read into Item.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("NoSchedule", GetType(NoSchedule)),  _
     System.Xml.Serialization.XmlElementAttribute("ScheduleDefinition", GetType(ScheduleDefinition)),  _
     System.Xml.Serialization.XmlElementAttribute("ScheduleReference", GetType(ScheduleReference)),  _
     System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Item As ScheduleDefinitionOrReference
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Item may hold any of the three schedule types mapped above.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal ExecutionSetting As ExecutionSettingEnum, ByVal Item As ScheduleDefinitionOrReference)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.ExecutionSetting = ExecutionSetting
        Me.Item = Item
    End Sub
End Class

''' <summary>
''' Header-only reply like SetReportParametersResponse. Only WrapperName differs, and it must
''' match the element the reply uses.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetCacheOptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class SetCacheOptionsResponse
    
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
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateReportExecutionSnapshotResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class UpdateReportExecutionSnapshotResponse
    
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
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="FlushCacheResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class FlushCacheResponse
    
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
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListJobsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class ListJobsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Like Parameters, this array can be Nothing as well as empty, so check it before indexing
    ''' or looping.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Jobs() As Job
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Jobs() As Job)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Jobs = Jobs
    End Sub
End Class
