Option Strict Off
Option Explicit On
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="ReportExecutionServiceSoap", [Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ReportExecutionService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The SOAP header object that every call on this instance shares. Operations whose header
    ''' attribute says Direction Out (LoadReport, LoadReport2, LoadReportDefinition,
    ''' LoadReportDefinition2, LoadDrillthroughTarget, LoadDrillthroughTarget2) replace it from the
    ''' response. Operations that name the header with no direction send its current value with the
    ''' request. So a load call, or a hand-set ExecutionHeaderValue, has to come before
    ''' SetExecutionParameters, Render, Sort and the other execution calls, or those calls send
    ''' whatever header is held. Each later load overwrites it, so one instance follows one
    ''' execution at a time.
    ''' </summary>
    Private executionHeaderValueField As ExecutionHeader
        ''' <summary>
        ''' Completion delegate for ListSecureMethodsAsync. Like every *OperationCompleted field
        ''' below, it stays Nothing until the first async call of its operation, which points it at
        ''' the matching private On...OperationCompleted method. Every later call of that operation
        ''' reuses the same delegate instance.
        ''' </summary>
        Private ListSecureMethodsOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for LoadReportAsync, bound lazily to OnLoadReportOperationCompleted.
        ''' </summary>
        Private LoadReportOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for LoadReport2Async. It is kept apart from the LoadReport one so
        ''' that each event gets its own typed argument class.
        ''' </summary>
        Private LoadReport2OperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for LoadReportDefinitionAsync, bound lazily to
        ''' OnLoadReportDefinitionOperationCompleted.
        ''' </summary>
        Private LoadReportDefinitionOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for LoadReportDefinition2Async, bound lazily on its first use.
        ''' </summary>
        Private LoadReportDefinition2OperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for SetExecutionCredentialsAsync, bound lazily to
        ''' OnSetExecutionCredentialsOperationCompleted.
        ''' </summary>
        Private SetExecutionCredentialsOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for SetExecutionCredentials2Async, bound lazily on its first use.
        ''' </summary>
        Private SetExecutionCredentials2OperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for SetExecutionParametersAsync, bound lazily to
        ''' OnSetExecutionParametersOperationCompleted.
        ''' </summary>
        Private SetExecutionParametersOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for SetExecutionParameters2Async, bound lazily on its first use.
        ''' </summary>
        Private SetExecutionParameters2OperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for ResetExecutionAsync, bound lazily to
        ''' OnResetExecutionOperationCompleted.
        ''' </summary>
        Private ResetExecutionOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for ResetExecution2Async, bound lazily on its first use.
        ''' </summary>
        Private ResetExecution2OperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for RenderAsync. Its handler raises RenderCompleted with the
        ''' rendered bytes and the out values still packed in the results array.
        ''' </summary>
        Private RenderOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for Render2Async, bound lazily to OnRender2OperationCompleted.
        ''' </summary>
        Private Render2OperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for RenderStreamAsync, bound lazily to
        ''' OnRenderStreamOperationCompleted.
        ''' </summary>
        Private RenderStreamOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for GetExecutionInfoAsync, bound lazily on its first use.
        ''' </summary>
        Private GetExecutionInfoOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for GetExecutionInfo2Async, bound lazily on its first use.
        ''' </summary>
        Private GetExecutionInfo2OperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for GetDocumentMapAsync, bound lazily to
        ''' OnGetDocumentMapOperationCompleted.
        ''' </summary>
        Private GetDocumentMapOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for LoadDrillthroughTargetAsync, bound lazily on its first use.
        ''' </summary>
        Private LoadDrillthroughTargetOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for LoadDrillthroughTarget2Async, bound lazily on its first use.
        ''' </summary>
        Private LoadDrillthroughTarget2OperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for ToggleItemAsync, bound lazily to OnToggleItemOperationCompleted.
        ''' </summary>
        Private ToggleItemOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for NavigateDocumentMapAsync, bound lazily on its first use.
        ''' </summary>
        Private NavigateDocumentMapOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for NavigateBookmarkAsync, bound lazily to
        ''' OnNavigateBookmarkOperationCompleted.
        ''' </summary>
        Private NavigateBookmarkOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for FindStringAsync, bound lazily to OnFindStringOperationCompleted.
        ''' </summary>
        Private FindStringOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for SortAsync, bound lazily to OnSortOperationCompleted.
        ''' </summary>
        Private SortOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for Sort2Async, bound lazily to OnSort2OperationCompleted.
        ''' </summary>
        Private Sort2OperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for GetRenderResourceAsync, bound lazily on its first use.
        ''' </summary>
        Private GetRenderResourceOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for ListRenderingExtensionsAsync, bound lazily on its first use.
        ''' </summary>
        Private ListRenderingExtensionsOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for LogonUserAsync. Its handler raises LogonUserCompleted with plain
        ''' AsyncCompletedEventArgs because the operation returns nothing.
        ''' </summary>
        Private LogonUserOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' Completion delegate for LogoffAsync, which also reports through plain
        ''' AsyncCompletedEventArgs.
        ''' </summary>
        Private LogoffOperationCompleted As System.Threading.SendOrPostCallback
        ''' <summary>
        ''' True once the credential choice counts as deliberate, either because a caller set
        ''' UseDefaultCredentials or because the constructor found a non-local URL. While it is
        ''' False, the Url setter may switch default credentials back off. The constructor is the
        ''' only place that sets it to False.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
    
    '''<remarks/>
    Public Sub New()
        ' The base constructor runs first, so the base Url and credential properties exist before
        ' the endpoint is assigned below.
        MyBase.New
        ' The endpoint comes from the application settings. The assignment goes through the
        ' shadowing Url setter of this class, not straight to the base property, so the
        ' local-to-remote credential check runs here as well.
        Me.Url = Global.BerichtRendern.MeinBerichtsserver.My.MySettings.Default.BerichtRendern_MeinBerichtsserver_WaehrungsrechnerKlasse
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            ' Uses the shadowing property, so the current user's default credentials go with
            ' requests to the local endpoint; that setter also sets the explicit flag to True.
            Me.UseDefaultCredentials = true
            ' Must come after the line above, which has just set the flag to True. Resetting it
            ' marks the credentials as chosen automatically, so a later move to a non-local Url
            ' lets the Url setter take them away again. Swapping these two lines would leave the
            ' flag True and keep default credentials on remote hosts.
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For a non-local endpoint the flag is set as if the caller had decided. Later Url
            ' changes then never touch the credential setting, which stays whatever the base class
            ' or caller gives it.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    '''<remarks/>
    Public Property ExecutionHeaderValue() As ExecutionHeader
        Get
            ' Returns the header last received from a load call or set by hand. It is Nothing
            ' until one of those happens.
            Return Me.executionHeaderValueField
        End Get
        Set
            ' Setting it by hand, for example to an ExecutionHeader holding an ExecutionID kept
            ' from an earlier load, makes the header-sending calls carry that ID without a load
            ' call on this instance.
            Me.executionHeaderValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base Url so that moving the proxy off a local endpoint can withdraw default
    ''' credentials that the constructor turned on by itself.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            ' Reads straight from the base property; only the setter adds behaviour.
            Return MyBase.Url
        End Get
        Set
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Writes through MyBase rather than the shadowing property, so the flag stays
                ' False. A later switch back to a local URL therefore does not turn credentials on
                ' again, because only the constructor does that.
                MyBase.UseDefaultCredentials = false
            End If
            ' The new address is stored whatever the credential check decided; the check only
            ' affects credentials.
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base property so that any caller assignment, True or False, is recorded as
    ''' deliberate and protected from the automatic reset in the Url setter.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            ' Reads the base value, which may have been set automatically by the constructor.
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            ' Applies the caller's choice to the base protocol before the flag records that it was
            ' deliberate.
            MyBase.UseDefaultCredentials = value
            ' From now on the Url setter leaves credentials alone, whatever URLs follow.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    '''<remarks/>
    Public Event ListSecureMethodsCompleted As ListSecureMethodsCompletedEventHandler
    
    '''<remarks/>
    Public Event LoadReportCompleted As LoadReportCompletedEventHandler
    
    '''<remarks/>
    Public Event LoadReport2Completed As LoadReport2CompletedEventHandler
    
    '''<remarks/>
    Public Event LoadReportDefinitionCompleted As LoadReportDefinitionCompletedEventHandler
    
    '''<remarks/>
    Public Event LoadReportDefinition2Completed As LoadReportDefinition2CompletedEventHandler
    
    '''<remarks/>
    Public Event SetExecutionCredentialsCompleted As SetExecutionCredentialsCompletedEventHandler
    
    '''<remarks/>
    Public Event SetExecutionCredentials2Completed As SetExecutionCredentials2CompletedEventHandler
    
    '''<remarks/>
    Public Event SetExecutionParametersCompleted As SetExecutionParametersCompletedEventHandler
    
    '''<remarks/>
    Public Event SetExecutionParameters2Completed As SetExecutionParameters2CompletedEventHandler
    
    '''<remarks/>
    Public Event ResetExecutionCompleted As ResetExecutionCompletedEventHandler
    
    '''<remarks/>
    Public Event ResetExecution2Completed As ResetExecution2CompletedEventHandler
    
    '''<remarks/>
    Public Event RenderCompleted As RenderCompletedEventHandler
    
    '''<remarks/>
    Public Event Render2Completed As Render2CompletedEventHandler
    
    '''<remarks/>
    Public Event RenderStreamCompleted As RenderStreamCompletedEventHandler
    
    '''<remarks/>
    Public Event GetExecutionInfoCompleted As GetExecutionInfoCompletedEventHandler
    
    '''<remarks/>
    Public Event GetExecutionInfo2Completed As GetExecutionInfo2CompletedEventHandler
    
    '''<remarks/>
    Public Event GetDocumentMapCompleted As GetDocumentMapCompletedEventHandler
    
    '''<remarks/>
    Public Event LoadDrillthroughTargetCompleted As LoadDrillthroughTargetCompletedEventHandler
    
    '''<remarks/>
    Public Event LoadDrillthroughTarget2Completed As LoadDrillthroughTarget2CompletedEventHandler
    
    '''<remarks/>
    Public Event ToggleItemCompleted As ToggleItemCompletedEventHandler
    
    '''<remarks/>
    Public Event NavigateDocumentMapCompleted As NavigateDocumentMapCompletedEventHandler
    
    '''<remarks/>
    Public Event NavigateBookmarkCompleted As NavigateBookmarkCompletedEventHandler
    
    '''<remarks/>
    Public Event FindStringCompleted As FindStringCompletedEventHandler
    
    '''<remarks/>
    Public Event SortCompleted As SortCompletedEventHandler
    
    '''<remarks/>
    Public Event Sort2Completed As Sort2CompletedEventHandler
    
    '''<remarks/>
    Public Event GetRenderResourceCompleted As GetRenderResourceCompletedEventHandler
    
    '''<remarks/>
    Public Event ListRenderingExtensionsCompleted As ListRenderingExtensionsCompletedEventHandler
    
    '''<remarks/>
    Public Event LogonUserCompleted As LogonUserCompletedEventHandler
    
    '''<remarks/>
    Public Event LogoffCompleted As LogoffCompletedEventHandler
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSecureMethods", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ListSecureMethods() As String()
        ' The operation has no header attribute, so the execution header is not part of this
        ' request. New Object(-1) {} is an array with zero elements, because -1 is its upper
        ' bound. Invoke blocks until the response is read and returns the return value at index 0.
        Dim results() As Object = Me.Invoke("ListSecureMethods", New Object(-1) {})
        ' A direct CType cast; a response element of another type would throw InvalidCastException
        ' here instead of returning a wrong value.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ListSecureMethodsAsync()
        ' Passes Nothing as userState; each overload without userState below does the same.
        Me.ListSecureMethodsAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ListSecureMethodsAsync(ByVal userState As Object)
        ' Lazy binding of the completion delegate, shared with every later ListSecureMethodsAsync
        ' call.
        If (Me.ListSecureMethodsOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so completion always reports to the proxy that
            ' started the call.
            Me.ListSecureMethodsOperationCompleted = AddressOf Me.OnListSecureMethodsOperationCompleted
        End If
        ' Returns at once. The request runs in the background, and the base class calls the
        ' delegate through the SendOrPostCallback mechanism when the response arrives or the call
        ' fails or is cancelled. The userState is passed through unchanged, and CancelAsync can
        ' later name the call by that same object.
        Me.InvokeAsync("ListSecureMethods", New Object(-1) {}, Me.ListSecureMethodsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The shared path for results back to the caller: unpack the base class's completion argument
    ''' and raise the typed event.
    ''' </summary>
    Private Sub OnListSecureMethodsOperationCompleted(ByVal arg As Object)
        ' VB keeps event handlers in a hidden field named after the event plus "Event". When no
        ' handler is attached, the result, including any Error, is dropped without notice.
        If (Not (Me.ListSecureMethodsCompletedEvent) Is Nothing) Then
            ' The argument is always the InvokeCompletedEventArgs that the base class builds for
            ' InvokeAsync; nothing else is posted to this delegate.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded as they are. The typed args
            ' class reads the return value from Results, so handlers should check Error and
            ' Cancelled before reading it.
            RaiseEvent ListSecureMethodsCompleted(Me, New ListSecureMethodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/LoadReport", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LoadReport(ByVal Report As String, ByVal HistoryID As String) As <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ExecutionInfo
        ' Sends Report and HistoryID as the two request elements, in that order. The Out header
        ' direction makes the base class replace ExecutionHeaderValue with the header from the
        ' response. That is how the execution ID reaches the calls that send the header.
        Dim results() As Object = Me.Invoke("LoadReport", New Object() {Report, HistoryID})
        ' Index 0 is the executionInfo element that the return attribute names.
        Return CType(results(0),ExecutionInfo)
    End Function
    
    '''<remarks/>
    Public Overloads Sub LoadReportAsync(ByVal Report As String, ByVal HistoryID As String)
        ' Convenience overload with no userState.
        Me.LoadReportAsync(Report, HistoryID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LoadReportAsync(ByVal Report As String, ByVal HistoryID As String, ByVal userState As Object)
        ' Lazy binding, shared with later LoadReportAsync calls.
        If (Me.LoadReportOperationCompleted Is Nothing) Then
            ' Binds the LoadReport completion handler once per instance.
            Me.LoadReportOperationCompleted = AddressOf Me.OnLoadReportOperationCompleted
        End If
        ' The header is updated only when the response is read, so code that depends on
        ' ExecutionHeaderValue has to wait for LoadReportCompleted. Starting a Render before then
        ' would send the header held from earlier.
        Me.InvokeAsync("LoadReport", New Object() {Report, HistoryID}, Me.LoadReportOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises LoadReportCompleted when a handler is attached; otherwise the outcome is discarded.
    ''' </summary>
    Private Sub OnLoadReportOperationCompleted(ByVal arg As Object)
        ' Checks the hidden backing field of LoadReportCompleted; with no handler nothing more
        ' happens.
        If (Not (Me.LoadReportCompletedEvent) Is Nothing) Then
            ' The base class's own completion argument is cast back to reach Results.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' LoadReportCompletedEventArgs reads its ExecutionInfo from Results, as the
            ' synchronous version reads results(0).
            RaiseEvent LoadReportCompleted(Me, New LoadReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/LoadReport2", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LoadReport2(ByVal Report As String, ByVal HistoryID As String) As <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ExecutionInfo2
        ' Same request shape as LoadReport, but it calls LoadReport2 and also replaces
        ' ExecutionHeaderValue from the response.
        Dim results() As Object = Me.Invoke("LoadReport2", New Object() {Report, HistoryID})
        ' The answer is cast to ExecutionInfo2, not ExecutionInfo.
        Return CType(results(0),ExecutionInfo2)
    End Function
    
    '''<remarks/>
    Public Overloads Sub LoadReport2Async(ByVal Report As String, ByVal HistoryID As String)
        ' Convenience overload with no userState.
        Me.LoadReport2Async(Report, HistoryID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LoadReport2Async(ByVal Report As String, ByVal HistoryID As String, ByVal userState As Object)
        ' Lazy binding, shared with later LoadReport2Async calls.
        If (Me.LoadReport2OperationCompleted Is Nothing) Then
            ' Binds the LoadReport2 completion handler once per instance.
            Me.LoadReport2OperationCompleted = AddressOf Me.OnLoadReport2OperationCompleted
        End If
        ' As with LoadReportAsync, the header only changes once the response has been read.
        Me.InvokeAsync("LoadReport2", New Object() {Report, HistoryID}, Me.LoadReport2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises LoadReport2Completed only if someone listens.
    ''' </summary>
    Private Sub OnLoadReport2OperationCompleted(ByVal arg As Object)
        ' No handler means the result and any Error are lost.
        If (Not (Me.LoadReport2CompletedEvent) Is Nothing) Then
            ' Cast back to the base class's argument type to reach the results.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in the typed args for LoadReport2.
            RaiseEvent LoadReport2Completed(Me, New LoadReport2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/LoadReportDefinition", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LoadReportDefinition(ByVal Definition() As Byte, <System.Runtime.InteropServices.OutAttribute()> ByRef warnings() As Warning) As <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ExecutionInfo
        ' Only Definition is sent. The warnings argument is ByRef with OutAttribute, so it is
        ' filled from the response and never sent. The response array holds executionInfo at index
        ' 0 and the warnings at index 1. The Out header replaces ExecutionHeaderValue, as
        ' LoadReport does.
        Dim results() As Object = Me.Invoke("LoadReportDefinition", New Object() {Definition})
        ' Assigned before the return, so the caller sees the warnings whenever the call succeeds.
        ' A missing element leaves warnings as Nothing rather than an empty array.
        warnings = CType(results(1),Warning())
        ' Index 0 is the executionInfo for the loaded definition.
        Return CType(results(0),ExecutionInfo)
    End Function
    
    '''<remarks/>
    Public Overloads Sub LoadReportDefinitionAsync(ByVal Definition() As Byte)
        ' Convenience overload with no userState.
        Me.LoadReportDefinitionAsync(Definition, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LoadReportDefinitionAsync(ByVal Definition() As Byte, ByVal userState As Object)
        ' Lazy binding, shared with later LoadReportDefinitionAsync calls.
        If (Me.LoadReportDefinitionOperationCompleted Is Nothing) Then
            ' Binds the LoadReportDefinition completion handler once per instance.
            Me.LoadReportDefinitionOperationCompleted = AddressOf Me.OnLoadReportDefinitionOperationCompleted
        End If
        ' The async form has no warnings parameter; they stay inside Results for the completed
        ' event's args to expose.
        Me.InvokeAsync("LoadReportDefinition", New Object() {Definition}, Me.LoadReportDefinitionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises LoadReportDefinitionCompleted for attached handlers only.
    ''' </summary>
    Private Sub OnLoadReportDefinitionOperationCompleted(ByVal arg As Object)
        ' No listener means the result is dropped.
        If (Not (Me.LoadReportDefinitionCompletedEvent) Is Nothing) Then
            ' Cast back to reach Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the whole results array, including the warnings at index 1, into the typed
            ' args.
            RaiseEvent LoadReportDefinitionCompleted(Me, New LoadReportDefinitionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/LoadReportDefinition2", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LoadReportDefinition2(ByVal Definition() As Byte, <System.Runtime.InteropServices.OutAttribute()> ByRef warnings() As Warning) As <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ExecutionInfo2
        ' Same as LoadReportDefinition but calls the 2 operation; the header is replaced from the
        ' response here too.
        Dim results() As Object = Me.Invoke("LoadReportDefinition2", New Object() {Definition})
        ' Warnings again come from index 1 and are Nothing if the response omits them.
        warnings = CType(results(1),Warning())
        ' Index 0 is cast to ExecutionInfo2.
        Return CType(results(0),ExecutionInfo2)
    End Function
    
    '''<remarks/>
    Public Overloads Sub LoadReportDefinition2Async(ByVal Definition() As Byte)
        ' Convenience overload with no userState.
        Me.LoadReportDefinition2Async(Definition, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LoadReportDefinition2Async(ByVal Definition() As Byte, ByVal userState As Object)
        ' Lazy binding, shared with later LoadReportDefinition2Async calls.
        If (Me.LoadReportDefinition2OperationCompleted Is Nothing) Then
            ' Binds the LoadReportDefinition2 completion handler once per instance.
            Me.LoadReportDefinition2OperationCompleted = AddressOf Me.OnLoadReportDefinition2OperationCompleted
        End If
        ' Starts the request; the warnings reach handlers only through the completed args.
        Me.InvokeAsync("LoadReportDefinition2", New Object() {Definition}, Me.LoadReportDefinition2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises LoadReportDefinition2Completed for attached handlers.
    ''' </summary>
    Private Sub OnLoadReportDefinition2OperationCompleted(ByVal arg As Object)
        ' With no handler the outcome is ignored.
        If (Not (Me.LoadReportDefinition2CompletedEvent) Is Nothing) Then
            ' Cast back to the base class's completion argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the raw results to the typed args for unpacking.
            RaiseEvent LoadReportDefinition2Completed(Me, New LoadReportDefinition2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetExecutionCredentials", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetExecutionCredentials(ByVal Credentials() As DataSourceCredentials) As <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ExecutionInfo
        ' The header attribute has no direction, which means In: the current ExecutionHeaderValue
        ' goes out with the request and is not replaced from the reply. Credentials therefore
        ' apply to whatever execution the held header names.
        Dim results() As Object = Me.Invoke("SetExecutionCredentials", New Object() {Credentials})
        ' The returned ExecutionInfo sits at index 0.
        Return CType(results(0),ExecutionInfo)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetExecutionCredentialsAsync(ByVal Credentials() As DataSourceCredentials)
        ' Convenience overload with no userState.
        Me.SetExecutionCredentialsAsync(Credentials, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetExecutionCredentialsAsync(ByVal Credentials() As DataSourceCredentials, ByVal userState As Object)
        ' Lazy binding, shared with later SetExecutionCredentialsAsync calls.
        If (Me.SetExecutionCredentialsOperationCompleted Is Nothing) Then
            ' Binds the SetExecutionCredentials completion handler once per instance.
            Me.SetExecutionCredentialsOperationCompleted = AddressOf Me.OnSetExecutionCredentialsOperationCompleted
        End If
        ' The header is serialized when the request is built, so changing ExecutionHeaderValue
        ' after this call does not affect the request already started.
        Me.InvokeAsync("SetExecutionCredentials", New Object() {Credentials}, Me.SetExecutionCredentialsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SetExecutionCredentialsCompleted when it has handlers.
    ''' </summary>
    Private Sub OnSetExecutionCredentialsOperationCompleted(ByVal arg As Object)
        ' No handler means the result is dropped.
        If (Not (Me.SetExecutionCredentialsCompletedEvent) Is Nothing) Then
            ' Cast back to reach the raw results.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in the typed args for this operation.
            RaiseEvent SetExecutionCredentialsCompleted(Me, New SetExecutionCredentialsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetExecutionCredentials2", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetExecutionCredentials2(ByVal Credentials() As DataSourceCredentials) As <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ExecutionInfo2
        ' Sends the held header like SetExecutionCredentials, but calls the 2 operation.
        Dim results() As Object = Me.Invoke("SetExecutionCredentials2", New Object() {Credentials})
        ' Index 0 is cast to ExecutionInfo2.
        Return CType(results(0),ExecutionInfo2)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetExecutionCredentials2Async(ByVal Credentials() As DataSourceCredentials)
        ' Convenience overload with no userState.
        Me.SetExecutionCredentials2Async(Credentials, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetExecutionCredentials2Async(ByVal Credentials() As DataSourceCredentials, ByVal userState As Object)
        ' Lazy binding, shared with later SetExecutionCredentials2Async calls.
        If (Me.SetExecutionCredentials2OperationCompleted Is Nothing) Then
            ' Binds the SetExecutionCredentials2 completion handler once per instance.
            Me.SetExecutionCredentials2OperationCompleted = AddressOf Me.OnSetExecutionCredentials2OperationCompleted
        End If
        ' Sends the current header with the credentials array.
        Me.InvokeAsync("SetExecutionCredentials2", New Object() {Credentials}, Me.SetExecutionCredentials2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SetExecutionCredentials2Completed for any listeners.
    ''' </summary>
    Private Sub OnSetExecutionCredentials2OperationCompleted(ByVal arg As Object)
        ' Silent when nobody listens.
        If (Not (Me.SetExecutionCredentials2CompletedEvent) Is Nothing) Then
            ' Cast back to the base class's argument type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args take the results array as it is.
            RaiseEvent SetExecutionCredentials2Completed(Me, New SetExecutionCredentials2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetExecutionParameters", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetExecutionParameters(ByVal Parameters() As ParameterValue, ByVal ParameterLanguage As String) As <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ExecutionInfo
        ' Sends Parameters and ParameterLanguage in that order together with the held execution
        ' header, so a load call has to come first for the values to attach to that execution.
        ' Nothing here checks the array; an empty or Nothing array is sent as it is.
        Dim results() As Object = Me.Invoke("SetExecutionParameters", New Object() {Parameters, ParameterLanguage})
        ' Index 0 holds the ExecutionInfo after the parameters are applied.
        Return CType(results(0),ExecutionInfo)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetExecutionParametersAsync(ByVal Parameters() As ParameterValue, ByVal ParameterLanguage As String)
        ' Convenience overload with no userState.
        Me.SetExecutionParametersAsync(Parameters, ParameterLanguage, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetExecutionParametersAsync(ByVal Parameters() As ParameterValue, ByVal ParameterLanguage As String, ByVal userState As Object)
        ' Lazy binding, shared with later SetExecutionParametersAsync calls.
        If (Me.SetExecutionParametersOperationCompleted Is Nothing) Then
            ' Binds the SetExecutionParameters completion handler once per instance.
            Me.SetExecutionParametersOperationCompleted = AddressOf Me.OnSetExecutionParametersOperationCompleted
        End If
        ' Same request shape as the synchronous call; the header is read at send time.
        Me.InvokeAsync("SetExecutionParameters", New Object() {Parameters, ParameterLanguage}, Me.SetExecutionParametersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SetExecutionParametersCompleted for attached handlers.
    ''' </summary>
    Private Sub OnSetExecutionParametersOperationCompleted(ByVal arg As Object)
        ' No handler means nothing happens.
        If (Not (Me.SetExecutionParametersCompletedEvent) Is Nothing) Then
            ' Cast back to reach Results.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args carry the ExecutionInfo from Results.
            RaiseEvent SetExecutionParametersCompleted(Me, New SetExecutionParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetExecutionParameters2", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetExecutionParameters2(ByVal Parameters() As ParameterValue, ByVal ParameterLanguage As String) As <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ExecutionInfo2
        ' Same as SetExecutionParameters but calls the 2 operation with the same two values and
        ' the held header.
        Dim results() As Object = Me.Invoke("SetExecutionParameters2", New Object() {Parameters, ParameterLanguage})
        ' Index 0 is cast to ExecutionInfo2.
        Return CType(results(0),ExecutionInfo2)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetExecutionParameters2Async(ByVal Parameters() As ParameterValue, ByVal ParameterLanguage As String)
        ' Convenience overload with no userState.
        Me.SetExecutionParameters2Async(Parameters, ParameterLanguage, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetExecutionParameters2Async(ByVal Parameters() As ParameterValue, ByVal ParameterLanguage As String, ByVal userState As Object)
        ' Lazy binding, shared with later SetExecutionParameters2Async calls.
        If (Me.SetExecutionParameters2OperationCompleted Is Nothing) Then
            ' Binds the SetExecutionParameters2 completion handler once per instance.
            Me.SetExecutionParameters2OperationCompleted = AddressOf Me.OnSetExecutionParameters2OperationCompleted
        End If
        ' Starts the request with the held header.
        Me.InvokeAsync("SetExecutionParameters2", New Object() {Parameters, ParameterLanguage}, Me.SetExecutionParameters2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SetExecutionParameters2Completed for listeners.
    ''' </summary>
    Private Sub OnSetExecutionParameters2OperationCompleted(ByVal arg As Object)
        ' Ignored without a handler.
        If (Not (Me.SetExecutionParameters2CompletedEvent) Is Nothing) Then
            ' Cast back to the base class's argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in the typed args.
            RaiseEvent SetExecutionParameters2Completed(Me, New SetExecutionParameters2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ResetExecution", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ResetExecution() As <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ExecutionInfo
        ' Sends no body parameters, only the held execution header, which names the execution to
        ' reset. The header is not replaced from the reply, so the instance keeps the same ID
        ' afterwards.
        Dim results() As Object = Me.Invoke("ResetExecution", New Object(-1) {})
        ' Index 0 is the ExecutionInfo the server returns for the reset execution.
        Return CType(results(0),ExecutionInfo)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ResetExecutionAsync()
        ' Convenience overload with no userState.
        Me.ResetExecutionAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ResetExecutionAsync(ByVal userState As Object)
        ' Lazy binding, shared with later ResetExecutionAsync calls.
        If (Me.ResetExecutionOperationCompleted Is Nothing) Then
            ' Binds the ResetExecution completion handler once per instance.
            Me.ResetExecutionOperationCompleted = AddressOf Me.OnResetExecutionOperationCompleted
        End If
        ' An empty parameter array, as in the synchronous form.
        Me.InvokeAsync("ResetExecution", New Object(-1) {}, Me.ResetExecutionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ResetExecutionCompleted for listeners.
    ''' </summary>
    Private Sub OnResetExecutionOperationCompleted(ByVal arg As Object)
        ' Dropped if no handler is attached.
        If (Not (Me.ResetExecutionCompletedEvent) Is Nothing) Then
            ' Cast back to reach Results.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args expose the returned ExecutionInfo.
            RaiseEvent ResetExecutionCompleted(Me, New ResetExecutionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ResetExecution2", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ResetExecution2() As <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ExecutionInfo2
        ' Header-only request like ResetExecution, against the 2 operation.
        Dim results() As Object = Me.Invoke("ResetExecution2", New Object(-1) {})
        ' Index 0 is cast to ExecutionInfo2.
        Return CType(results(0),ExecutionInfo2)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ResetExecution2Async()
        ' Convenience overload with no userState.
        Me.ResetExecution2Async(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ResetExecution2Async(ByVal userState As Object)
        ' Lazy binding, shared with later ResetExecution2Async calls.
        If (Me.ResetExecution2OperationCompleted Is Nothing) Then
            ' Binds the ResetExecution2 completion handler once per instance.
            Me.ResetExecution2OperationCompleted = AddressOf Me.OnResetExecution2OperationCompleted
        End If
        ' Starts the header-only request.
        Me.InvokeAsync("ResetExecution2", New Object(-1) {}, Me.ResetExecution2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ResetExecution2Completed for listeners.
    ''' </summary>
    Private Sub OnResetExecution2OperationCompleted(ByVal arg As Object)
        ' Ignored without a handler.
        If (Not (Me.ResetExecution2CompletedEvent) Is Nothing) Then
            ' Cast back to the base class's argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in the typed args.
            RaiseEvent ResetExecution2Completed(Me, New ResetExecution2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Render", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Render(ByVal Format As String, ByVal DeviceInfo As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Extension As String, <System.Runtime.InteropServices.OutAttribute()> ByRef MimeType As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Encoding As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As Warning, <System.Runtime.InteropServices.OutAttribute()> ByRef StreamIds() As String) As <System.Xml.Serialization.XmlElementAttribute("Result")> Byte()
        ' Only Format and DeviceInfo are sent, with the held execution header; the five ByRef
        ' arguments are outputs only. The response array is laid out as 0 rendered bytes, 1
        ' Extension, 2 MimeType, 3 Encoding, 4 Warnings, 5 StreamIds. Changing the order of the
        ' lines below would put values into the wrong outputs or throw on a cast.
        Dim results() As Object = Me.Invoke("Render", New Object() {Format, DeviceInfo})
        ' Index 1 is the file extension for the rendered format.
        Extension = CType(results(1),String)
        ' Index 2 is the MIME type.
        MimeType = CType(results(2),String)
        ' Index 3 is the encoding name.
        Encoding = CType(results(3),String)
        ' Index 4 holds the warnings; a missing element leaves Nothing.
        Warnings = CType(results(4),Warning())
        ' Index 5 lists the stream IDs, which the caller can pass one by one to RenderStream.
        StreamIds = CType(results(5),String())
        ' Index 0 is the rendered document. All outputs are assigned before this returns, so they
        ' are set only when Invoke succeeds; after an exception they keep their old values.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub RenderAsync(ByVal Format As String, ByVal DeviceInfo As String)
        ' Convenience overload with no userState.
        Me.RenderAsync(Format, DeviceInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RenderAsync(ByVal Format As String, ByVal DeviceInfo As String, ByVal userState As Object)
        ' Lazy binding, shared with later RenderAsync calls.
        If (Me.RenderOperationCompleted Is Nothing) Then
            ' Binds the Render completion handler once per instance.
            Me.RenderOperationCompleted = AddressOf Me.OnRenderOperationCompleted
        End If
        ' The async form has no output parameters; the handler's args read all six values from
        ' Results using the same index layout.
        Me.InvokeAsync("Render", New Object() {Format, DeviceInfo}, Me.RenderOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises RenderCompleted for listeners.
    ''' </summary>
    Private Sub OnRenderOperationCompleted(ByVal arg As Object)
        ' With no handler the rendered bytes are discarded.
        If (Not (Me.RenderCompletedEvent) Is Nothing) Then
            ' Cast back to reach the raw results.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the six-element results array in the typed args.
            RaiseEvent RenderCompleted(Me, New RenderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Render2", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Render2(ByVal Format As String, ByVal DeviceInfo As String, ByVal PaginationMode As PageCountMode, <System.Runtime.InteropServices.OutAttribute()> ByRef Extension As String, <System.Runtime.InteropServices.OutAttribute()> ByRef MimeType As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Encoding As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As Warning, <System.Runtime.InteropServices.OutAttribute()> ByRef StreamIds() As String) As <System.Xml.Serialization.XmlElementAttribute("Result")> Byte()
        ' Like Render with PaginationMode added as a third request value. The enum goes out by
        ' member name (Estimate or Actual) through XML serialization, not as a number.
        Dim results() As Object = Me.Invoke("Render2", New Object() {Format, DeviceInfo, PaginationMode})
        ' Index 1: extension, as in Render.
        Extension = CType(results(1),String)
        ' Index 2: MIME type.
        MimeType = CType(results(2),String)
        ' Index 3: encoding.
        Encoding = CType(results(3),String)
        ' Index 4: warnings, Nothing if absent.
        Warnings = CType(results(4),Warning())
        ' Index 5: stream IDs.
        StreamIds = CType(results(5),String())
        ' Index 0: the rendered bytes.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub Render2Async(ByVal Format As String, ByVal DeviceInfo As String, ByVal PaginationMode As PageCountMode)
        ' Convenience overload with no userState.
        Me.Render2Async(Format, DeviceInfo, PaginationMode, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Render2Async(ByVal Format As String, ByVal DeviceInfo As String, ByVal PaginationMode As PageCountMode, ByVal userState As Object)
        ' Lazy binding, shared with later Render2Async calls.
        If (Me.Render2OperationCompleted Is Nothing) Then
            ' Binds the Render2 completion handler once per instance.
            Me.Render2OperationCompleted = AddressOf Me.OnRender2OperationCompleted
        End If
        ' Sends all three inputs with the held header.
        Me.InvokeAsync("Render2", New Object() {Format, DeviceInfo, PaginationMode}, Me.Render2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises Render2Completed for listeners.
    ''' </summary>
    Private Sub OnRender2OperationCompleted(ByVal arg As Object)
        ' Silent without a handler.
        If (Not (Me.Render2CompletedEvent) Is Nothing) Then
            ' Cast back to the base class's argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args unpack the same six-element layout.
            RaiseEvent Render2Completed(Me, New Render2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/RenderStream", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RenderStream(ByVal Format As String, ByVal StreamID As String, ByVal DeviceInfo As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Encoding As String, <System.Runtime.InteropServices.OutAttribute()> ByRef MimeType As String) As <System.Xml.Serialization.XmlElementAttribute("Result")> Byte()
        ' Sends Format, StreamID and DeviceInfo in that order with the held header, so the stream
        ' has to belong to the execution that header names. The outputs come back as 1 Encoding
        ' and 2 MimeType, which is the reverse of their order in Render's results.
        Dim results() As Object = Me.Invoke("RenderStream", New Object() {Format, StreamID, DeviceInfo})
        ' Index 1 is the encoding here, not the MIME type.
        Encoding = CType(results(1),String)
        ' Index 2 is the MIME type.
        MimeType = CType(results(2),String)
        ' Index 0 holds the stream's bytes.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub RenderStreamAsync(ByVal Format As String, ByVal StreamID As String, ByVal DeviceInfo As String)
        ' Convenience overload with no userState.
        Me.RenderStreamAsync(Format, StreamID, DeviceInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RenderStreamAsync(ByVal Format As String, ByVal StreamID As String, ByVal DeviceInfo As String, ByVal userState As Object)
        ' Lazy binding, shared with later RenderStreamAsync calls.
        If (Me.RenderStreamOperationCompleted Is Nothing) Then
            ' Binds the RenderStream completion handler once per instance.
            Me.RenderStreamOperationCompleted = AddressOf Me.OnRenderStreamOperationCompleted
        End If
        ' Starts the request with the three inputs.
        Me.InvokeAsync("RenderStream", New Object() {Format, StreamID, DeviceInfo}, Me.RenderStreamOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises RenderStreamCompleted for listeners.
    ''' </summary>
    Private Sub OnRenderStreamOperationCompleted(ByVal arg As Object)
        ' Dropped when nobody listens.
        If (Not (Me.RenderStreamCompletedEvent) Is Nothing) Then
            ' Cast back to reach Results.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args read the bytes and both strings from Results.
            RaiseEvent RenderStreamCompleted(Me, New RenderStreamCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetExecutionInfo", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExecutionInfo() As <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ExecutionInfo
        ' Reads the state of the execution named by the held header; there are no body parameters
        ' and the header is not changed.
        Dim results() As Object = Me.Invoke("GetExecutionInfo", New Object(-1) {})
        ' Index 0 is the ExecutionInfo.
        Return CType(results(0),ExecutionInfo)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExecutionInfoAsync()
        ' Convenience overload with no userState.
        Me.GetExecutionInfoAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExecutionInfoAsync(ByVal userState As Object)
        ' Lazy binding, shared with later GetExecutionInfoAsync calls.
        If (Me.GetExecutionInfoOperationCompleted Is Nothing) Then
            ' Binds the GetExecutionInfo completion handler once per instance.
            Me.GetExecutionInfoOperationCompleted = AddressOf Me.OnGetExecutionInfoOperationCompleted
        End If
        ' Header-only request.
        Me.InvokeAsync("GetExecutionInfo", New Object(-1) {}, Me.GetExecutionInfoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetExecutionInfoCompleted for listeners.
    ''' </summary>
    Private Sub OnGetExecutionInfoOperationCompleted(ByVal arg As Object)
        ' Ignored without a handler.
        If (Not (Me.GetExecutionInfoCompletedEvent) Is Nothing) Then
            ' Cast back to the base class's argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in the typed args.
            RaiseEvent GetExecutionInfoCompleted(Me, New GetExecutionInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetExecutionInfo2", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExecutionInfo2() As <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ExecutionInfo2
        ' Header-only read against the 2 operation.
        Dim results() As Object = Me.Invoke("GetExecutionInfo2", New Object(-1) {})
        ' Index 0 is cast to ExecutionInfo2.
        Return CType(results(0),ExecutionInfo2)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExecutionInfo2Async()
        ' Convenience overload with no userState.
        Me.GetExecutionInfo2Async(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExecutionInfo2Async(ByVal userState As Object)
        ' Lazy binding, shared with later GetExecutionInfo2Async calls.
        If (Me.GetExecutionInfo2OperationCompleted Is Nothing) Then
            ' Binds the GetExecutionInfo2 completion handler once per instance.
            Me.GetExecutionInfo2OperationCompleted = AddressOf Me.OnGetExecutionInfo2OperationCompleted
        End If
        ' Starts the header-only request.
        Me.InvokeAsync("GetExecutionInfo2", New Object(-1) {}, Me.GetExecutionInfo2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetExecutionInfo2Completed for listeners.
    ''' </summary>
    Private Sub OnGetExecutionInfo2OperationCompleted(ByVal arg As Object)
        ' Silent without a handler.
        If (Not (Me.GetExecutionInfo2CompletedEvent) Is Nothing) Then
            ' Cast back to reach Results.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args expose the ExecutionInfo2.
            RaiseEvent GetExecutionInfo2Completed(Me, New GetExecutionInfo2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetDocumentMap", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentMap() As <System.Xml.Serialization.XmlElementAttribute("result")> DocumentMapNode
        ' Header-only request; the reply element is named "result", as the return attribute says,
        ' and it arrives at index 0.
        Dim results() As Object = Me.Invoke("GetDocumentMap", New Object(-1) {})
        ' Cast to DocumentMapNode; a Nothing result stays Nothing.
        Return CType(results(0),DocumentMapNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentMapAsync()
        ' Convenience overload with no userState.
        Me.GetDocumentMapAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentMapAsync(ByVal userState As Object)
        ' Lazy binding, shared with later GetDocumentMapAsync calls.
        If (Me.GetDocumentMapOperationCompleted Is Nothing) Then
            ' Binds the GetDocumentMap completion handler once per instance.
            Me.GetDocumentMapOperationCompleted = AddressOf Me.OnGetDocumentMapOperationCompleted
        End If
        ' Starts the header-only request.
        Me.InvokeAsync("GetDocumentMap", New Object(-1) {}, Me.GetDocumentMapOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetDocumentMapCompleted for listeners.
    ''' </summary>
    Private Sub OnGetDocumentMapOperationCompleted(ByVal arg As Object)
        ' Ignored without a handler.
        If (Not (Me.GetDocumentMapCompletedEvent) Is Nothing) Then
            ' Cast back to the base class's argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args carry the DocumentMapNode.
            RaiseEvent GetDocumentMapCompleted(Me, New GetDocumentMapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/LoadDrillthroughTarget", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LoadDrillthroughTarget(ByVal DrillthroughID As String) As <System.Xml.Serialization.XmlElementAttribute("ExecutionInfo")> ExecutionInfo
        ' Sends DrillthroughID with the Out header direction, so the reply replaces
        ' ExecutionHeaderValue with the target's header. The current execution's ID is lost unless
        ' the caller saved it first, for example to set it back through ExecutionHeaderValue.
        ' Because the header is Out only, the held ID is not sent with this request.
        Dim results() As Object = Me.Invoke("LoadDrillthroughTarget", New Object() {DrillthroughID})
        ' The element here is named "ExecutionInfo", unlike the lowercase name that the load calls
        ' use.
        Return CType(results(0),ExecutionInfo)
    End Function
    
    '''<remarks/>
    Public Overloads Sub LoadDrillthroughTargetAsync(ByVal DrillthroughID As String)
        ' Convenience overload with no userState.
        Me.LoadDrillthroughTargetAsync(DrillthroughID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LoadDrillthroughTargetAsync(ByVal DrillthroughID As String, ByVal userState As Object)
        ' Lazy binding, shared with later LoadDrillthroughTargetAsync calls.
        If (Me.LoadDrillthroughTargetOperationCompleted Is Nothing) Then
            ' Binds the LoadDrillthroughTarget completion handler once per instance.
            Me.LoadDrillthroughTargetOperationCompleted = AddressOf Me.OnLoadDrillthroughTargetOperationCompleted
        End If
        ' The header switches to the target's execution only once the response has been read.
        Me.InvokeAsync("LoadDrillthroughTarget", New Object() {DrillthroughID}, Me.LoadDrillthroughTargetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises LoadDrillthroughTargetCompleted for listeners.
    ''' </summary>
    Private Sub OnLoadDrillthroughTargetOperationCompleted(ByVal arg As Object)
        ' Dropped without a handler.
        If (Not (Me.LoadDrillthroughTargetCompletedEvent) Is Nothing) Then
            ' Cast back to reach Results.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args expose the target's ExecutionInfo.
            RaiseEvent LoadDrillthroughTargetCompleted(Me, New LoadDrillthroughTargetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/LoadDrillthroughTarget2", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LoadDrillthroughTarget2(ByVal DrillthroughID As String) As <System.Xml.Serialization.XmlElementAttribute("ExecutionInfo")> ExecutionInfo2
        ' Same as LoadDrillthroughTarget against the 2 operation; ExecutionHeaderValue is replaced
        ' from the reply here too.
        Dim results() As Object = Me.Invoke("LoadDrillthroughTarget2", New Object() {DrillthroughID})
        ' Index 0 is cast to ExecutionInfo2.
        Return CType(results(0),ExecutionInfo2)
    End Function
    
    '''<remarks/>
    Public Overloads Sub LoadDrillthroughTarget2Async(ByVal DrillthroughID As String)
        ' Convenience overload with no userState.
        Me.LoadDrillthroughTarget2Async(DrillthroughID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LoadDrillthroughTarget2Async(ByVal DrillthroughID As String, ByVal userState As Object)
        ' Lazy binding, shared with later LoadDrillthroughTarget2Async calls.
        If (Me.LoadDrillthroughTarget2OperationCompleted Is Nothing) Then
            ' Binds the LoadDrillthroughTarget2 completion handler once per instance.
            Me.LoadDrillthroughTarget2OperationCompleted = AddressOf Me.OnLoadDrillthroughTarget2OperationCompleted
        End If
        ' Starts the request; the header changes on completion.
        Me.InvokeAsync("LoadDrillthroughTarget2", New Object() {DrillthroughID}, Me.LoadDrillthroughTarget2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises LoadDrillthroughTarget2Completed for listeners.
    ''' </summary>
    Private Sub OnLoadDrillthroughTarget2OperationCompleted(ByVal arg As Object)
        ' Ignored without a handler.
        If (Not (Me.LoadDrillthroughTarget2CompletedEvent) Is Nothing) Then
            ' Cast back to the base class's argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in the typed args.
            RaiseEvent LoadDrillthroughTarget2Completed(Me, New LoadDrillthroughTarget2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ToggleItem", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ToggleItem(ByVal ToggleID As String) As <System.Xml.Serialization.XmlElementAttribute("Found")> Boolean
        ' Sends ToggleID with the held header; the reply's "Found" element is the Boolean at index
        ' 0.
        Dim results() As Object = Me.Invoke("ToggleItem", New Object() {ToggleID})
        ' VB's CType turns a Nothing element into False, so a missing value reads the same as not
        ' found.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ToggleItemAsync(ByVal ToggleID As String)
        ' Convenience overload with no userState.
        Me.ToggleItemAsync(ToggleID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ToggleItemAsync(ByVal ToggleID As String, ByVal userState As Object)
        ' Lazy binding, shared with later ToggleItemAsync calls.
        If (Me.ToggleItemOperationCompleted Is Nothing) Then
            ' Binds the ToggleItem completion handler once per instance.
            Me.ToggleItemOperationCompleted = AddressOf Me.OnToggleItemOperationCompleted
        End If
        ' Starts the request with the toggle ID.
        Me.InvokeAsync("ToggleItem", New Object() {ToggleID}, Me.ToggleItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ToggleItemCompleted for listeners.
    ''' </summary>
    Private Sub OnToggleItemOperationCompleted(ByVal arg As Object)
        ' Silent without a handler.
        If (Not (Me.ToggleItemCompletedEvent) Is Nothing) Then
            ' Cast back to reach Results.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args expose the Boolean.
            RaiseEvent ToggleItemCompleted(Me, New ToggleItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/NavigateDocumentMap", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NavigateDocumentMap(ByVal DocMapID As String) As <System.Xml.Serialization.XmlElementAttribute("PageNumber")> Integer
        ' Sends DocMapID with the held header and gets back a page number.
        Dim results() As Object = Me.Invoke("NavigateDocumentMap", New Object() {DocMapID})
        ' CType turns a Nothing element into 0, which cannot be told apart from a real 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub NavigateDocumentMapAsync(ByVal DocMapID As String)
        ' Convenience overload with no userState.
        Me.NavigateDocumentMapAsync(DocMapID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub NavigateDocumentMapAsync(ByVal DocMapID As String, ByVal userState As Object)
        ' Lazy binding, shared with later NavigateDocumentMapAsync calls.
        If (Me.NavigateDocumentMapOperationCompleted Is Nothing) Then
            ' Binds the NavigateDocumentMap completion handler once per instance.
            Me.NavigateDocumentMapOperationCompleted = AddressOf Me.OnNavigateDocumentMapOperationCompleted
        End If
        ' Starts the request with the document-map ID.
        Me.InvokeAsync("NavigateDocumentMap", New Object() {DocMapID}, Me.NavigateDocumentMapOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises NavigateDocumentMapCompleted for listeners.
    ''' </summary>
    Private Sub OnNavigateDocumentMapOperationCompleted(ByVal arg As Object)
        ' Dropped without a handler.
        If (Not (Me.NavigateDocumentMapCompletedEvent) Is Nothing) Then
            ' Cast back to the base class's argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args carry the page number.
            RaiseEvent NavigateDocumentMapCompleted(Me, New NavigateDocumentMapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/NavigateBookmark", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NavigateBookmark(ByVal BookmarkID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef UniqueName As String) As <System.Xml.Serialization.XmlElementAttribute("PageNumber")> Integer
        ' Sends BookmarkID with the held header. The results hold the page number at index 0 and
        ' UniqueName at index 1.
        Dim results() As Object = Me.Invoke("NavigateBookmark", New Object() {BookmarkID})
        ' Assigned before the return; a missing element leaves UniqueName as Nothing.
        UniqueName = CType(results(1),String)
        ' The page number; Nothing becomes 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub NavigateBookmarkAsync(ByVal BookmarkID As String)
        ' Convenience overload with no userState.
        Me.NavigateBookmarkAsync(BookmarkID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub NavigateBookmarkAsync(ByVal BookmarkID As String, ByVal userState As Object)
        ' Lazy binding, shared with later NavigateBookmarkAsync calls.
        If (Me.NavigateBookmarkOperationCompleted Is Nothing) Then
            ' Binds the NavigateBookmark completion handler once per instance.
            Me.NavigateBookmarkOperationCompleted = AddressOf Me.OnNavigateBookmarkOperationCompleted
        End If
        ' Starts the request with the bookmark ID.
        Me.InvokeAsync("NavigateBookmark", New Object() {BookmarkID}, Me.NavigateBookmarkOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises NavigateBookmarkCompleted for listeners.
    ''' </summary>
    Private Sub OnNavigateBookmarkOperationCompleted(ByVal arg As Object)
        ' Ignored without a handler.
        If (Not (Me.NavigateBookmarkCompletedEvent) Is Nothing) Then
            ' Cast back to reach Results.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args read both the page number and the unique name.
            RaiseEvent NavigateBookmarkCompleted(Me, New NavigateBookmarkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/FindString", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindString(ByVal StartPage As Integer, ByVal EndPage As Integer, ByVal FindValue As String) As <System.Xml.Serialization.XmlElementAttribute("PageNumber")> Integer
        ' StartPage, EndPage and FindValue are sent in that order with the held header. The
        ' integers are boxed into the object array, and no range check happens here; for example,
        ' an EndPage below StartPage goes out as it is.
        Dim results() As Object = Me.Invoke("FindString", New Object() {StartPage, EndPage, FindValue})
        ' Index 0 is the page number returned.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FindStringAsync(ByVal StartPage As Integer, ByVal EndPage As Integer, ByVal FindValue As String)
        ' Convenience overload with no userState.
        Me.FindStringAsync(StartPage, EndPage, FindValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FindStringAsync(ByVal StartPage As Integer, ByVal EndPage As Integer, ByVal FindValue As String, ByVal userState As Object)
        ' Lazy binding, shared with later FindStringAsync calls.
        If (Me.FindStringOperationCompleted Is Nothing) Then
            ' Binds the FindString completion handler once per instance.
            Me.FindStringOperationCompleted = AddressOf Me.OnFindStringOperationCompleted
        End If
        ' Starts the request with the three inputs.
        Me.InvokeAsync("FindString", New Object() {StartPage, EndPage, FindValue}, Me.FindStringOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises FindStringCompleted for listeners.
    ''' </summary>
    Private Sub OnFindStringOperationCompleted(ByVal arg As Object)
        ' Silent without a handler.
        If (Not (Me.FindStringCompletedEvent) Is Nothing) Then
            ' Cast back to the base class's argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args expose the page number.
            RaiseEvent FindStringCompleted(Me, New FindStringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Sort", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Sort(ByVal SortItem As String, ByVal Direction As SortDirectionEnum, ByVal Clear As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef ReportItem As String, <System.Runtime.InteropServices.OutAttribute()> ByRef NumPages As Integer) As <System.Xml.Serialization.XmlElementAttribute("PageNumber")> Integer
        ' Sends SortItem, Direction and Clear with the held header. Direction goes out by enum
        ' member name (None, Ascending or Descending). The reply is laid out as 0 page number, 1
        ' ReportItem, 2 NumPages.
        Dim results() As Object = Me.Invoke("Sort", New Object() {SortItem, Direction, Clear})
        ' Index 1: the report item name.
        ReportItem = CType(results(1),String)
        ' Index 2: the page count; Nothing becomes 0.
        NumPages = CType(results(2),Integer)
        ' Index 0: the page number.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SortAsync(ByVal SortItem As String, ByVal Direction As SortDirectionEnum, ByVal Clear As Boolean)
        ' Convenience overload with no userState.
        Me.SortAsync(SortItem, Direction, Clear, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SortAsync(ByVal SortItem As String, ByVal Direction As SortDirectionEnum, ByVal Clear As Boolean, ByVal userState As Object)
        ' Lazy binding, shared with later SortAsync calls.
        If (Me.SortOperationCompleted Is Nothing) Then
            ' Binds the Sort completion handler once per instance.
            Me.SortOperationCompleted = AddressOf Me.OnSortOperationCompleted
        End If
        ' Starts the request with the three inputs.
        Me.InvokeAsync("Sort", New Object() {SortItem, Direction, Clear}, Me.SortOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SortCompleted for listeners.
    ''' </summary>
    Private Sub OnSortOperationCompleted(ByVal arg As Object)
        ' Ignored without a handler.
        If (Not (Me.SortCompletedEvent) Is Nothing) Then
            ' Cast back to reach Results.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args unpack the three-element layout.
            RaiseEvent SortCompleted(Me, New SortCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ExecutionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Sort2", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Sort2(ByVal SortItem As String, ByVal Direction As SortDirectionEnum, ByVal Clear As Boolean, ByVal PaginationMode As PageCountMode, <System.Runtime.InteropServices.OutAttribute()> ByRef ReportItem As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ExecutionInfo As ExecutionInfo2) As <System.Xml.Serialization.XmlElementAttribute("PageNumber")> Integer
        ' Like Sort with PaginationMode as a fourth input. The third output is an ExecutionInfo2
        ' instead of a page count. Inside this method the name ExecutionInfo refers to the ByRef
        ' parameter, not to the class.
        Dim results() As Object = Me.Invoke("Sort2", New Object() {SortItem, Direction, Clear, PaginationMode})
        ' Index 1: the report item name.
        ReportItem = CType(results(1),String)
        ' Index 2: the ExecutionInfo2, Nothing if absent.
        ExecutionInfo = CType(results(2),ExecutionInfo2)
        ' Index 0: the page number.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Sort2Async(ByVal SortItem As String, ByVal Direction As SortDirectionEnum, ByVal Clear As Boolean, ByVal PaginationMode As PageCountMode)
        ' Convenience overload with no userState.
        Me.Sort2Async(SortItem, Direction, Clear, PaginationMode, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Sort2Async(ByVal SortItem As String, ByVal Direction As SortDirectionEnum, ByVal Clear As Boolean, ByVal PaginationMode As PageCountMode, ByVal userState As Object)
        ' Lazy binding, shared with later Sort2Async calls.
        If (Me.Sort2OperationCompleted Is Nothing) Then
            ' Binds the Sort2 completion handler once per instance.
            Me.Sort2OperationCompleted = AddressOf Me.OnSort2OperationCompleted
        End If
        ' Starts the request with all four inputs.
        Me.InvokeAsync("Sort2", New Object() {SortItem, Direction, Clear, PaginationMode}, Me.Sort2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises Sort2Completed for listeners.
    ''' </summary>
    Private Sub OnSort2OperationCompleted(ByVal arg As Object)
        ' Dropped without a handler.
        If (Not (Me.Sort2CompletedEvent) Is Nothing) Then
            ' Cast back to the base class's argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args carry the page number, the item name and the ExecutionInfo2.
            RaiseEvent Sort2Completed(Me, New Sort2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRenderResource", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRenderResource(ByVal Format As String, ByVal DeviceInfo As String, <System.Runtime.InteropServices.OutAttribute()> ByRef MimeType As String) As <System.Xml.Serialization.XmlElementAttribute("Result")> Byte()
        ' No header attribute, so this works without a loaded execution. The results hold the
        ' bytes at 0 and MimeType at 1.
        Dim results() As Object = Me.Invoke("GetRenderResource", New Object() {Format, DeviceInfo})
        ' Index 1: the MIME type of the resource.
        MimeType = CType(results(1),String)
        ' Index 0: the resource bytes.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetRenderResourceAsync(ByVal Format As String, ByVal DeviceInfo As String)
        ' Convenience overload with no userState.
        Me.GetRenderResourceAsync(Format, DeviceInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetRenderResourceAsync(ByVal Format As String, ByVal DeviceInfo As String, ByVal userState As Object)
        ' Lazy binding, shared with later GetRenderResourceAsync calls.
        If (Me.GetRenderResourceOperationCompleted Is Nothing) Then
            ' Binds the GetRenderResource completion handler once per instance.
            Me.GetRenderResourceOperationCompleted = AddressOf Me.OnGetRenderResourceOperationCompleted
        End If
        ' Starts the request; no header is sent.
        Me.InvokeAsync("GetRenderResource", New Object() {Format, DeviceInfo}, Me.GetRenderResourceOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetRenderResourceCompleted for listeners.
    ''' </summary>
    Private Sub OnGetRenderResourceOperationCompleted(ByVal arg As Object)
        ' Ignored without a handler.
        If (Not (Me.GetRenderResourceCompletedEvent) Is Nothing) Then
            ' Cast back to reach Results.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args read both results.
            RaiseEvent GetRenderResourceCompleted(Me, New GetRenderResourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListRenderingExtensions", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ListRenderingExtensions() As <System.Xml.Serialization.XmlArrayAttribute("Extensions")> Extension()
        ' No header and no parameters. The reply wraps the items in an "Extensions" array element,
        ' and XML deserialization turns it into an Extension array at index 0.
        Dim results() As Object = Me.Invoke("ListRenderingExtensions", New Object(-1) {})
        ' An empty list comes back as an empty array, a missing element as Nothing.
        Return CType(results(0),Extension())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ListRenderingExtensionsAsync()
        ' Convenience overload with no userState.
        Me.ListRenderingExtensionsAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ListRenderingExtensionsAsync(ByVal userState As Object)
        ' Lazy binding, shared with later ListRenderingExtensionsAsync calls.
        If (Me.ListRenderingExtensionsOperationCompleted Is Nothing) Then
            ' Binds the ListRenderingExtensions completion handler once per instance.
            Me.ListRenderingExtensionsOperationCompleted = AddressOf Me.OnListRenderingExtensionsOperationCompleted
        End If
        ' Starts the header-free request.
        Me.InvokeAsync("ListRenderingExtensions", New Object(-1) {}, Me.ListRenderingExtensionsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ListRenderingExtensionsCompleted for listeners.
    ''' </summary>
    Private Sub OnListRenderingExtensionsOperationCompleted(ByVal arg As Object)
        ' Silent without a handler.
        If (Not (Me.ListRenderingExtensionsCompletedEvent) Is Nothing) Then
            ' Cast back to the base class's argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args expose the Extension array.
            RaiseEvent ListRenderingExtensionsCompleted(Me, New ListRenderingExtensionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/LogonUser", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LogonUser(ByVal userName As String, ByVal password As String, ByVal authority As String)
        ' The three strings, including the password, travel as plain request parameters in the
        ' SOAP body, with no execution header. The results array is ignored because the operation
        ' returns nothing; failure surfaces only as the exception Invoke throws.
        Me.Invoke("LogonUser", New Object() {userName, password, authority})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LogonUserAsync(ByVal userName As String, ByVal password As String, ByVal authority As String)
        ' Convenience overload with no userState.
        Me.LogonUserAsync(userName, password, authority, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LogonUserAsync(ByVal userName As String, ByVal password As String, ByVal authority As String, ByVal userState As Object)
        ' Lazy binding, shared with later LogonUserAsync calls.
        If (Me.LogonUserOperationCompleted Is Nothing) Then
            ' Binds the LogonUser completion handler once per instance.
            Me.LogonUserOperationCompleted = AddressOf Me.OnLogonUserOperationCompleted
        End If
        ' Starts the request with the three credential strings.
        Me.InvokeAsync("LogonUser", New Object() {userName, password, authority}, Me.LogonUserOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises LogonUserCompleted for listeners.
    ''' </summary>
    Private Sub OnLogonUserOperationCompleted(ByVal arg As Object)
        ' Dropped without a handler, so a failed logon raised this way would go unseen.
        If (Not (Me.LogonUserCompletedEvent) Is Nothing) Then
            ' Cast back to reach Error and Cancelled.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' There are no results to carry, so the plain AsyncCompletedEventArgs is enough.
            RaiseEvent LogonUserCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Logoff", RequestNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub Logoff()
        ' No parameters and no header; any failure comes out as the exception from Invoke.
        Me.Invoke("Logoff", New Object(-1) {})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LogoffAsync()
        ' Convenience overload with no userState.
        Me.LogoffAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LogoffAsync(ByVal userState As Object)
        ' Lazy binding, shared with later LogoffAsync calls.
        If (Me.LogoffOperationCompleted Is Nothing) Then
            ' Binds the Logoff completion handler once per instance.
            Me.LogoffOperationCompleted = AddressOf Me.OnLogoffOperationCompleted
        End If
        ' Starts the parameterless request.
        Me.InvokeAsync("Logoff", New Object(-1) {}, Me.LogoffOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises LogoffCompleted for listeners.
    ''' </summary>
    Private Sub OnLogoffOperationCompleted(ByVal arg As Object)
        ' Ignored without a handler.
        If (Not (Me.LogoffCompletedEvent) Is Nothing) Then
            ' Cast back to reach Error and Cancelled.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No results, so plain AsyncCompletedEventArgs again.
            RaiseEvent LogoffCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' The base class keeps CancelAsync protected. This public Shadows wrapper lets callers
        ' cancel a pending *Async call by passing the userState they gave when they started it.
        ' Cancelled calls still reach their completed event, with Cancelled set.
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Decides whether a URL counts as local for automatic default credentials. It returns True
    ''' only for an absolute URL whose host is the name localhost, compared without regard to case,
    ''' and whose port is 1024 or above.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' Nothing and an empty string are reported as not local without parsing, so the
        ' constructor and Url setter can pass an unset URL.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            ' Not local, so neither the constructor nor the Url setter enables or clears
            ' credentials because of it.
            Return false
        End If
        ' System.Uri throws UriFormatException for a relative or malformed string; that exception
        ' is not caught and reaches the constructor or the Url setter.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            ' Both conditions hold, so the URL counts as local.
            Return true
        End If
        ' Any other host, or a port below 1024, is not local.
        Return false
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsNullable:=false)>  _
Public Class ExecutionHeader
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' The execution identifier carried in the SOAP header. Load and drillthrough calls fill it
    ''' from the response, and the other execution calls send it back.
    ''' </summary>
    Private executionIDField As String
    
    '''<remarks/>
    Public Property ExecutionID() As String
        Get
            ' Nothing until a response or a caller sets it.
            Return Me.executionIDField
        End Get
        Set
            ' Setting it by hand changes which execution later header-sending calls name.
            Me.executionIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ExecutionInfo
    
    ''' <summary>
    ''' Execution identifier as reported in the returned info object, apart from the one held in the
    ''' header.
    ''' </summary>
    Private executionIDField As String
    
    ''' <summary>
    ''' Path of the report that the execution belongs to, as returned by the service.
    ''' </summary>
    Private reportPathField As String
    
    '''<remarks/>
    Public Property ExecutionID() As String
        Get
            ' Returns the identifier from the deserialized response.
            Return Me.executionIDField
        End Get
        Set
            ' XML deserialization fills this through the setter; callers may overwrite it, but
            ' that does not change the header.
            Me.executionIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReportPath() As String
        Get
            ' Returns the report path from the response.
            Return Me.reportPathField
        End Get
        Set
            ' Filled by deserialization; changing it has no effect on the server.
            Me.reportPathField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class Extension
    
    ''' <summary>
    ''' Name of one rendering extension as returned by ListRenderingExtensions.
    ''' </summary>
    Private nameField As String
    
    '''<remarks/>
    Public Property Name() As String
        Get
            ' Returns the extension name, which could be passed as the Format argument to Render.
            Return Me.nameField
        End Get
        Set
            ' Filled by XML deserialization of each array item.
            Me.nameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ExecutionInfo2
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class DocumentMapNode
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class Warning
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ParameterValue
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class DataSourceCredentials
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum PageCountMode
    
    '''<remarks/>
    Estimate
    
    '''<remarks/>
    Actual
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum SortDirectionEnum
    
    '''<remarks/>
    None
    
    '''<remarks/>
    Ascending
    
    '''<remarks/>
    Descending
End Enum
