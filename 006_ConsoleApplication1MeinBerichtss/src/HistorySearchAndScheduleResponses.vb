Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Security.Permissions
Imports System.ServiceModel


''' <summary>
''' This reply has no body members, so the wrapper element is empty and only the header carries
''' data.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteReportHistorySnapshotResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class DeleteReportHistorySnapshotResponse
    
    ''' <summary>
    ''' Read from the SOAP header outside the empty DeleteReportHistorySnapshotResponse wrapper; it
    ''' stays Nothing when the reply has no matching header in this namespace.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the header as passed; Nothing is allowed, which gives the same object state as the
    ''' parameterless constructor.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

''' <summary>
''' Same shape as ListReportHistoryResponse: one header plus an array of catalog items in the
''' body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="FindItemsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class FindItemsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Written at Order 0 inside the FindItemsResponse wrapper; the array may come back Nothing as
    ''' well as empty, so test both before looping or indexing Items(0).
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Items() As CatalogItem
    
    ''' <summary>
    ''' Items and ServerInfoHeader both start as Nothing here, so a For Each over Items on a fresh
    ''' instance throws until Items is set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Both references are kept as passed; the Items array is shared with the caller, so an item
    ''' the caller replaces later also changes in this response.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Items() As CatalogItem)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Items = Items
    End Sub
End Class

''' <summary>
''' Delete, set-properties and pause replies share this header-only shape. Only the wrapper name
''' tells them apart.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteScheduleResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class DeleteScheduleResponse
    
    ''' <summary>
    ''' As in the other header-only replies, this field is the only data a DeleteScheduleResponse
    ''' carries.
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
''' Header-only reply; its wrapper element must be named SetSchedulePropertiesResponse in the
''' reporting services namespace for a reply to match this type.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetSchedulePropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class SetSchedulePropertiesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the header reference unchanged, Nothing included.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

''' <summary>
''' The last of the three header-only schedule replies; renaming its WrapperName would break the
''' match with the PauseScheduleResponse element even though the fields stay the same.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PauseScheduleResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class PauseScheduleResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the header as given; Nothing gives the same state as the parameterless constructor.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class
