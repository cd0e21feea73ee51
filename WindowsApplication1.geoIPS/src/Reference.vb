' Describes the data returned by a remote IP-to-country lookup and the event arguments delivered
' when such a lookup finishes asynchronously. GeoIP is a plain property bag that XML serialization
' fills from the service response, mapped to the service's XML namespace. Each completion event
' argument class carries the raw results array with any error, cancellation flag and caller state,
' and exposes the first result as a GeoIP. Reading Result checks for failure first, so callers
' should inspect Error or Cancelled before touching it.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.webservicex.net/")>  _
Public Class GeoIP
    Inherits Object
    
    ''' <summary>
    ''' No backing field is validated; any the response leaves out keeps its default, so strings may
    ''' be Nothing and the return code zero.
    ''' </summary>
    Private returnCodeField As Integer
    
    Private ipField As String
    
    Private returnCodeDetailsField As String
    
    Private countryNameField As String
    
    Private countryCodeField As String
    
    Public Property ReturnCode() As Integer
        Get
            Return Me.returnCodeField
        End Get
        Set
            Me.returnCodeField = value
        End Set
    End Property
    
    Public Property IP() As String
        Get
            Return Me.ipField
        End Get
        Set
            Me.ipField = value
        End Set
    End Property
    
    Public Property ReturnCodeDetails() As String
        Get
            Return Me.returnCodeDetailsField
        End Get
        Set
            Me.returnCodeDetailsField = value
        End Set
    End Property
    
    Public Property CountryName() As String
        Get
            Return Me.countryNameField
        End Get
        Set
            Me.countryNameField = value
        End Set
    End Property
    
    Public Property CountryCode() As String
        Get
            Return Me.countryCodeField
        End Get
        Set
            Me.countryCodeField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub GetGeoIPCompletedEventHandler(ByVal sender As Object, ByVal e As GetGeoIPCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetGeoIPCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly can build these; the results array reference is stored as given,
    ''' not copied.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GeoIP
        Get
            ' Throws a TargetInvocationException wrapping Error if the call failed, or an
            ' InvalidOperationException if it was cancelled, so the cast below runs only for a
            ' completed call.
            Me.RaiseExceptionIfNecessary
            ' Expects the first element to exist and be a GeoIP or Nothing; any other type raises
            ' InvalidCastException.
            Return CType(Me.results(0),GeoIP)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub GetGeoIPContextCompletedEventHandler(ByVal sender As Object, ByVal e As GetGeoIPContextCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetGeoIPContextCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GeoIP
        Get
            ' Same guard as GetGeoIPCompletedEventArgs.Result: a failed or cancelled call throws
            ' here instead of returning a partial value.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GeoIP)
        End Get
    End Property
End Class
