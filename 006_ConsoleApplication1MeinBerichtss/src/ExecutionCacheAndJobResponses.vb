Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' SetExecutionOptionsResponse has no body members, so with IsWrapped its wrapper element in the
''' reporting services namespace arrives empty and only the SOAP header fills a field; a reply with
''' another wrapper name or namespace does not match this type.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetExecutionOptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class SetExecutionOptionsResponse
    
    ''' <summary>
    ''' Taken from a SOAP header with this namespace; when the reply lacks that header the field
    ''' stays Nothing, so check it before reading its members.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Creates an empty reply; nothing sets the header here, so code building one by hand fills
    ''' ServerInfoHeader afterwards or uses the other constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the header reference as given; Nothing is accepted without a check.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

''' <summary>
''' Unlike the Set reply above, this wrapper carries two body members, ExecutionSetting and Item,
''' which arrive together inside the one GetExecutionOptionsResponse element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetExecutionOptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class GetExecutionOptionsResponse
    
    ''' <summary>
    ''' This header sits outside the wrapper element, so the Order values of the body members below
    ''' do not affect where it is read from.
    ''' </summary>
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
    
    ''' <summary>
    ''' ServerInfoHeader and Item start as Nothing, but ExecutionSetting, being an enum, starts at
    ''' zero rather than Nothing, so a freshly created reply cannot be told apart from one that
    ''' carried the value zero.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Item may hold any of the three schedule types mapped above.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal ExecutionSetting As ExecutionSettingEnum, ByVal Item As ScheduleDefinitionOrReference)
        MyBase.New
        ' Values are stored as passed, with no check; Item and the header are shared references,
        ' so later changes to those objects show up here.
        Me.ServerInfoHeader = ServerInfoHeader
        Me.ExecutionSetting = ExecutionSetting
        ' The runtime type of Item picks the element name: an Item created as a ScheduleReference
        ' is written as a ScheduleReference element, and reading that element back gives TypeOf
        ' Item Is ScheduleReference = True.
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
    
    ''' <summary>
    ''' Nothing when the reply carries no ServerInfoHeader in the reporting services namespace.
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

''' <summary>
''' Header-only reply: the wrapper name UpdateReportExecutionSnapshotResponse must match, and no
''' body field exists to read a result from.
''' </summary>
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

''' <summary>
''' Header-only reply under the wrapper name FlushCacheResponse; ServerInfoHeader is its only field.
''' </summary>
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

''' <summary>
''' The only reply in this file with an array body member; Jobs is written at Order 0 inside the
''' ListJobsResponse wrapper.
''' </summary>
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
    
    ''' <summary>
    ''' Both references are stored as passed: the Jobs array is not copied, so changes made to the
    ''' caller's array afterwards appear in Jobs.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Jobs() As Job)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Jobs = Jobs
    End Sub
End Class
