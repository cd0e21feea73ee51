' Client proxy that calls the SOAP operation konvertiereWaehrung with one Double argument named
' euro and hands back the service's untyped result. The synchronous call returns that result
' directly. The asynchronous call passes a shared callback to InvokeAsync, and that callback wraps
' the outcome in konvertiereWaehrungCompletedEventArgs and raises konvertiereWaehrungCompleted.
' The constructor, the Url setter and the UseDefaultCredentials setter share one flag that decides
' whether default credentials may be switched off automatically.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="WaehrungsrechnerKlasseSoap", [Namespace]:="http://tempuri.org/")>  _
Public Class WaehrungsrechnerKlasse
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Created on the first asynchronous call and reused by every later one.
    ''' </summary>
    Private konvertiereWaehrungOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' True once a caller has assigned UseDefaultCredentials, or when the URL was not local at
    ''' construction, so the Url setter leaves the credential choice alone.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    Public Sub New()
        MyBase.New
        Me.Url = Global.Webdienstclient.WaehrungsrechnerWebdienst.My.MySettings.Default.Webdienstclient_WaehrungsrechnerWebdienst_WaehrungsrechnerKlasse
        ' For example, host localhost on port 8080 enables default credentials, and the flag stays
        ' false so a later non-local Url can turn them off again.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' The old URL is tested before the assignment below. A switch from a local to a
            ' non-local URL drops default credentials only when no caller chose them.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Writes the base property directly so the explicit flag stays false.
                MyBase.UseDefaultCredentials = false
            End If
            MyBase.Url = value
        End Set
    End Property
    
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            ' Any assignment, even false, counts as an explicit choice.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    Public Event konvertiereWaehrungCompleted As konvertiereWaehrungCompletedEventHandler
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/konvertiereWaehrung", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function konvertiereWaehrung(ByVal euro As Double) As Object
        ' Sends a wrapped literal request, and index 0 of the returned array holds the operation's
        ' return value. Service faults surface as exceptions from Invoke.
        Dim results() As Object = Me.Invoke("konvertiereWaehrung", New Object() {euro})
        Return results(0)
    End Function
    
    Public Overloads Sub konvertiereWaehrungAsync(ByVal euro As Double)
        Me.konvertiereWaehrungAsync(euro, Nothing)
    End Sub
    
    Public Overloads Sub konvertiereWaehrungAsync(ByVal euro As Double, ByVal userState As Object)
        If (Me.konvertiereWaehrungOperationCompleted Is Nothing) Then
            Me.konvertiereWaehrungOperationCompleted = AddressOf Me.OnkonvertiereWaehrungOperationCompleted
        End If
        Me.InvokeAsync("konvertiereWaehrung", New Object() {euro}, Me.konvertiereWaehrungOperationCompleted, userState)
    End Sub
    
    Private Sub OnkonvertiereWaehrungOperationCompleted(ByVal arg As Object)
        ' Without a subscribed handler, the completed result is dropped.
        If (Not (Me.konvertiereWaehrungCompletedEvent) Is Nothing) Then
            ' InvokeAsync passes InvokeCompletedEventArgs to this callback, so the cast holds.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent konvertiereWaehrungCompleted(Me, New konvertiereWaehrungCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Cancels a pending call started with the same userState.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
    
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' A relative or malformed URL makes the Uri constructor throw.
        Dim wsUri As System.Uri = New System.Uri(url)
        ' Ports below 1024 never count as local, so localhost on port 80 returns false.
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class konvertiereWaehrungCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the response values, and Result reads index 0 of them.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Object
        Get
            ' Throws instead of returning when the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            Return Me.results(0)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for konvertiereWaehrungCompleted, receiving the proxy as sender.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub konvertiereWaehrungCompletedEventHandler(ByVal sender As Object, ByVal e As konvertiereWaehrungCompletedEventArgs)
