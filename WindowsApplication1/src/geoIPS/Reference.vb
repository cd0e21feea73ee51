' Wraps two SOAP operations of a remote geo-IP service as a client proxy: GetGeoIP sends an IP
' address string, and GetGeoIPContext sends no argument. Both return a GeoIP record built from the
' response. Each operation has a blocking form that calls Invoke and unpacks the first result. It
' also has an Async pair that calls InvokeAsync with a lazily created callback, which raises a
' Completed event carrying a matching event-args class. The constructor reads the endpoint from
' application settings, and Url and UseDefaultCredentials share a flag so that credentials
' switched on automatically for a local endpoint are switched off when the endpoint moves
' elsewhere.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace geoIPS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="GeoIPServiceSoap", [Namespace]:="http://www.webservicex.net/")>  _
    Partial Public Class GeoIPService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Callback handed to InvokeAsync for GetGeoIP; it is created on the first async call and
        ''' reused afterwards.
        ''' </summary>
        Private GetGeoIPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same cached callback, for GetGeoIPContext.
        ''' </summary>
        Private GetGeoIPContextOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials were switched on automatically for a local
        ''' endpoint; the Url setter clears those credentials only in that state.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter below before the credential flag
            ' is decided.
            Me.Url = Global.WindowsApplication1.My.MySettings.Default.WindowsApplication1_geoIPS_GeoIPService
            ' Only an endpoint on localhost at port 1024 or above counts as local; any other
            ' endpoint marks the setting explicit and leaves credentials as they are.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must follow the line above, because the shadowed UseDefaultCredentials setter
                ' has just set this flag to True.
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
                ' All three must hold: the old URL is local, credentials were turned on
                ' automatically, and the new URL is not local. Example: moving from localhost port
                ' 8080 to a remote host clears them. An endpoint of localhost port 80 never set
                ' them, because its port is below 1024.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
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
                ' Any caller assignment, even of the current value, marks the setting explicit, so
                ' a later Url change will not undo it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event GetGeoIPCompleted As GetGeoIPCompletedEventHandler
        
        '''<remarks/>
        Public Event GetGeoIPContextCompleted As GetGeoIPContextCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.webservicex.net/GetGeoIP", RequestNamespace:="http://www.webservicex.net/", ResponseNamespace:="http://www.webservicex.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetGeoIP(ByVal IPAddress As String) As GeoIP
            ' Invoke blocks until the response arrives and returns the deserialized response
            ' values; the single return value sits at index zero.
            Dim results() As Object = Me.Invoke("GetGeoIP", New Object() {IPAddress})
            Return CType(results(0),GeoIP)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetGeoIPAsync(ByVal IPAddress As String)
            Me.GetGeoIPAsync(IPAddress, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetGeoIPAsync(ByVal IPAddress As String, ByVal userState As Object)
            ' Creating the delegate once means every async call passes the same callback instance.
            If (Me.GetGeoIPOperationCompleted Is Nothing) Then
                Me.GetGeoIPOperationCompleted = AddressOf Me.OnGetGeoIPOperationCompleted
            End If
            ' userState comes back in the event args and is the key CancelAsync uses to find this
            ' call.
            Me.InvokeAsync("GetGeoIP", New Object() {IPAddress}, Me.GetGeoIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetGeoIPOperationCompleted(ByVal arg As Object)
            ' InvokeAsync calls this when the request ends; with no handler attached, the outcome,
            ' including any error, is dropped.
            If (Not (Me.GetGeoIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' args, whose Result property unpacks the GeoIP.
                RaiseEvent GetGeoIPCompleted(Me, New GetGeoIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.webservicex.net/GetGeoIPContext", RequestNamespace:="http://www.webservicex.net/", ResponseNamespace:="http://www.webservicex.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetGeoIPContext() As GeoIP
            ' New Object(-1) {} is an empty argument array, because this operation takes no
            ' parameters.
            Dim results() As Object = Me.Invoke("GetGeoIPContext", New Object(-1) {})
            Return CType(results(0),GeoIP)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetGeoIPContextAsync()
            Me.GetGeoIPContextAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetGeoIPContextAsync(ByVal userState As Object)
            If (Me.GetGeoIPContextOperationCompleted Is Nothing) Then
                Me.GetGeoIPContextOperationCompleted = AddressOf Me.OnGetGeoIPContextOperationCompleted
            End If
            Me.InvokeAsync("GetGeoIPContext", New Object(-1) {}, Me.GetGeoIPContextOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetGeoIPContextOperationCompleted(ByVal arg As Object)
            ' As for GetGeoIP, nothing is raised when no handler is attached.
            If (Not (Me.GetGeoIPContextCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetGeoIPContextCompleted(Me, New GetGeoIPContextCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending async call that was started with the same userState.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or an empty URL is treated as not local, so no Uri is built for it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New System.Uri throws for a relative or malformed string, so a bad configured URL
            ' fails here during construction.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.webservicex.net/")>  _
    Partial Public Class GeoIP
        
        ''' <summary>
        ''' Status code from the service, stored as received; nothing in this proxy checks it before
        ''' callers read CountryName.
        ''' </summary>
        Private returnCodeField As Integer
        
        Private ipField As String
        
        Private returnCodeDetailsField As String
        
        Private countryNameField As String
        
        Private countryCodeField As String
        
        '''<remarks/>
        Public Property ReturnCode() As Integer
            Get
                Return Me.returnCodeField
            End Get
            Set
                Me.returnCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IP() As String
            Get
                Return Me.ipField
            End Get
            Set
                Me.ipField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReturnCodeDetails() As String
            Get
                Return Me.returnCodeDetailsField
            End Get
            Set
                Me.returnCodeDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CountryName() As String
            Get
                Return Me.countryNameField
            End Get
            Set
                Me.countryNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CountryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set
                Me.countryCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetGeoIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only the proxy's completion callback builds these args from the InvokeAsync
        ''' results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GeoIP
            Get
                ' Throws if the call failed or was cancelled, so check Error and Cancelled before
                ' reading Result.
                Me.RaiseExceptionIfNecessary
                ' The single return value is at index zero, as in the blocking GetGeoIP.
                Return CType(Me.results(0),GeoIP)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetGeoIPContextCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GeoIP
            Get
                ' The same rule applies here: reading Result after a failed or cancelled call
                ' throws instead of returning Nothing.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GeoIP)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub GetGeoIPCompletedEventHandler(ByVal sender As Object, ByVal e As GetGeoIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub GetGeoIPContextCompletedEventHandler(ByVal sender As Object, ByVal e As GetGeoIPContextCompletedEventArgs)
    
End Namespace
