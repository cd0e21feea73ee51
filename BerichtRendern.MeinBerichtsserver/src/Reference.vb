Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetExecutionInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the call's outputs by position. Index 0 is the return value, and any out
    ''' parameters follow in the order the service declares them. Every getter below reads a
    ''' fixed index, so the array has to keep that layout.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly builds these arguments. Event handlers receive
    ''' them but cannot construct them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState are read from the base class, not from results.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the caller's array reference, not a copy, so later changes to that array show
        ' through the getters.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ExecutionInfo
        Get
            ' Throws if the call failed or was cancelled, so a failed call never reaches the
            ' read of results. An error is wrapped in a TargetInvocationException; a cancel
            ' raises InvalidOperationException. Handlers that want to avoid the throw must
            ' check Error and Cancelled first.
            Me.RaiseExceptionIfNecessary
            ' This is a reference cast. A Nothing element comes back as Nothing, and an
            ' element of any other type throws InvalidCastException.
            Return CType(Me.results(0),ExecutionInfo)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetExecutionInfo2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Positional outputs of GetExecutionInfo2. Only index 0 is read, so a one-element array is
    ''' enough for Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Carries the outputs, the error and the cancel flag together, so one object gives a
    ''' completion handler everything it needs. Nothing here checks that results is non-Nothing or
    ''' long enough.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' VB requires MyBase.New to be the first statement, so the base state is complete before
        ' results is stored.
        MyBase.New(exception, cancelled, userState)
        ' If results is Nothing and the call succeeded, the failure appears later as a
        ' NullReferenceException at the index read in Result, not here.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ExecutionInfo2
        Get
            ' Error is tested before Cancelled. A call that both failed and was cancelled
            ' therefore surfaces as the wrapped error, not as InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' Same order as in GetExecutionInfoCompletedEventArgs: the check runs before the
            ' index read, so a failed call throws instead of casting.
            Return CType(Me.results(0),ExecutionInfo2)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDocumentMapCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A single output: the DocumentMapNode root at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A non-Nothing exception becomes Error. In that case Result throws before it ever reads the
    ''' array, so results may be Nothing or empty without a further failure.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' userState comes back unchanged as UserState, so a handler can match this completion to
        ' the call that started it when several calls are in flight.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DocumentMapNode
        Get
            ' Reading Error or Cancelled directly never throws. Only this getter turns them into
            ' exceptions.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element passes through as Nothing, so callers must allow for an empty
            ' result.
            Return CType(Me.results(0),DocumentMapNode)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class LoadDrillthroughTargetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same one-slot layout as GetExecutionInfoCompletedEventArgs, with an ExecutionInfo at index
    ''' 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A cancelled call arrives with cancelled set to True. Result then throws
    ''' InvalidOperationException even if results holds data.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ExecutionInfo
        Get
            ' Each read runs the check again and rereads the slot. Two reads of Result return the
            ' same object, because nothing is rebuilt between them.
            Me.RaiseExceptionIfNecessary
            ' Returns the same ExecutionInfo type as GetExecutionInfoCompletedEventArgs, so
            ' one routine can handle both results.
            Return CType(Me.results(0),ExecutionInfo)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class LoadDrillthroughTarget2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot, holding the ExecutionInfo2 from the drillthrough load.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Nothing is copied or validated, so the object reflects the call exactly as the caller
    ''' reported it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ExecutionInfo2
        Get
            ' The check throws before the cast when Error is set. An InvalidCastException from the
            ' next line can therefore only come from a successful call whose slot holds another
            ' type.
            Me.RaiseExceptionIfNecessary
            ' Returns ExecutionInfo2, the same type as
            ' GetExecutionInfo2CompletedEventArgs.Result, so the two results can share
            ' handling code.
            Return CType(Me.results(0),ExecutionInfo2)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ToggleItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds the Boolean outcome, boxed as Object.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The Boolean stays boxed in the array and is unboxed again on each read of Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A handler must check Error before it trusts a False result, since a failed
            ' ToggleItem throws here instead of returning False.
            Me.RaiseExceptionIfNecessary
            ' With Option Strict Off this converts from Object at run time. A Nothing element
            ' yields False rather than an exception, so False cannot be told apart from an
            ' absent value here.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class NavigateDocumentMapCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds the Integer outcome, boxed.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Any number of handlers receive this one instance, and all of them read the same array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' After this check the slot is converted from Object at run time. A Double 2.5 would
            ' become 2 and 3.5 would become 4, because the Integer conversion rounds halves to
            ' even.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element converts to 0 rather than throwing, so 0 can mean either a
            ' real zero or no value.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class NavigateBookmarkCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots, the Integer at index 0 and the UniqueName String at index 1. Both getters work
    ''' only if the array has at least two elements.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor accepts a one-element array without complaint. The short length shows up
    ''' only when UniqueName is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Result and UniqueName each run the check. A handler that reads both after a failure
            ' throws at whichever it reads first.
            Me.RaiseExceptionIfNecessary
            ' The Integer return value at index 0 becomes 0 if the element is Nothing.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property UniqueName() As String
        Get
            ' Each property repeats the check, so reading UniqueName after a failed call
            ' throws just as Result does.
            Me.RaiseExceptionIfNecessary
            ' Index 1 is the first out value after the return value. If the array holds only
            ' one element, this throws IndexOutOfRangeException.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FindStringCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot, holding FindString's Integer result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception, cancel flag and user state go to the base class untouched, as in the other
    ''' argument classes here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Past this check, a String element such as "7" converts to 7, while "seven" throws
            ' InvalidCastException.
            Me.RaiseExceptionIfNecessary
            ' The result becomes 0 when the element is Nothing, so 0 cannot be told apart from
            ' an absent value.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SortCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots in the order Result, ReportItem, NumPages. The getters hard-code 0, 1 and 2.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A two-element array still constructs. Only NumPages would then throw
    ''' IndexOutOfRangeException, when it is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' The check runs in each of the three getters, not in the constructor, so a failed
            ' Sort can still be built and passed to handlers.
            Me.RaiseExceptionIfNecessary
            ' Sort fills three slots. For example, results = {1, "Table1", 12} gives Result 1,
            ' ReportItem "Table1" and NumPages 12.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ReportItem() As String
        Get
            ' Reading ReportItem alone still throws for a failed call, even though Result was
            ' never touched.
            Me.RaiseExceptionIfNecessary
            ' ReportItem reads index 1. A Nothing element returns Nothing, and a non-String
            ' element is converted at run time under Option Strict Off.
            Return CType(Me.results(1),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property NumPages() As Integer
        Get
            ' An element of 12 comes back as 12, and a Nothing element gives 0. A page count of 0
            ' may therefore mean that no value was stored.
            Me.RaiseExceptionIfNecessary
            ' NumPages sits at index 2, after ReportItem. If the order of the out values
            ' changes, these reads return the wrong field or fail the cast.
            Return CType(Me.results(2),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Sort2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The first two slots match Sort. Index 2 holds an ExecutionInfo2 object instead of a page
    ''' count.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Three elements are needed for every getter to work, the same minimum as Sort.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' As in the other getters, the check comes first, so a failed call never reaches the
            ' conversion.
            Me.RaiseExceptionIfNecessary
            ' The Integer return value at index 0 becomes 0 if the element is Nothing, as in
            ' Sort.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ReportItem() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 1 holds the same String value as in Sort, so only index 2 differs between
            ' the two classes.
            Return CType(Me.results(1),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ExecutionInfo() As ExecutionInfo2
        Get
            ' Unlike NumPages in Sort, this getter returns Nothing rather than 0 when index 2 is
            ' Nothing, because the target is a reference type.
            Me.RaiseExceptionIfNecessary
            ' Sort2 keeps an ExecutionInfo2 at index 2 where Sort keeps the Integer page
            ' count. Code written against one class cannot read that slot the same way in the
            ' other.
            Return CType(Me.results(2),ExecutionInfo2)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListRenderingExtensionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot, holding an Extension array at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array reference is stored as given. A handler that changes the returned Extension array
    ''' changes what later reads of Result see.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Extension()
        Get
            ' Both Nothing and an empty array are possible results, so a handler that loops over
            ' Result has to test for Nothing before using Length.
            Me.RaiseExceptionIfNecessary
            ' The cast is to the array type as a whole, and the elements are not converted one
            ' by one. The stored object must already be an Extension array or Nothing.
            Return CType(Me.results(0),Extension())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub GetExecutionInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetExecutionInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub GetExecutionInfo2CompletedEventHandler(ByVal sender As Object, ByVal e As GetExecutionInfo2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub GetDocumentMapCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentMapCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub LoadDrillthroughTargetCompletedEventHandler(ByVal sender As Object, ByVal e As LoadDrillthroughTargetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub LoadDrillthroughTarget2CompletedEventHandler(ByVal sender As Object, ByVal e As LoadDrillthroughTarget2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub ToggleItemCompletedEventHandler(ByVal sender As Object, ByVal e As ToggleItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub NavigateDocumentMapCompletedEventHandler(ByVal sender As Object, ByVal e As NavigateDocumentMapCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub NavigateBookmarkCompletedEventHandler(ByVal sender As Object, ByVal e As NavigateBookmarkCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub FindStringCompletedEventHandler(ByVal sender As Object, ByVal e As FindStringCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub SortCompletedEventHandler(ByVal sender As Object, ByVal e As SortCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub Sort2CompletedEventHandler(ByVal sender As Object, ByVal e As Sort2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub ListRenderingExtensionsCompletedEventHandler(ByVal sender As Object, ByVal e As ListRenderingExtensionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum ExtensionTypeEnum
    
    '''<remarks/>
    Delivery
    
    '''<remarks/>
    Render
    
    '''<remarks/>
    Data
    
    '''<remarks/>
    All
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub LoadReport2CompletedEventHandler(ByVal sender As Object, ByVal e As LoadReport2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub LoadReportDefinition2CompletedEventHandler(ByVal sender As Object, ByVal e As LoadReportDefinition2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub LoadReportCompletedEventHandler(ByVal sender As Object, ByVal e As LoadReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub LoadReportDefinitionCompletedEventHandler(ByVal sender As Object, ByVal e As LoadReportDefinitionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub ResetExecution2CompletedEventHandler(ByVal sender As Object, ByVal e As ResetExecution2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub ResetExecutionCompletedEventHandler(ByVal sender As Object, ByVal e As ResetExecutionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub SetExecutionParameters2CompletedEventHandler(ByVal sender As Object, ByVal e As SetExecutionParameters2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub SetExecutionParametersCompletedEventHandler(ByVal sender As Object, ByVal e As SetExecutionParametersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub GetRenderResourceCompletedEventHandler(ByVal sender As Object, ByVal e As GetRenderResourceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub RenderCompletedEventHandler(ByVal sender As Object, ByVal e As RenderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub Render2CompletedEventHandler(ByVal sender As Object, ByVal e As Render2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub RenderStreamCompletedEventHandler(ByVal sender As Object, ByVal e As RenderStreamCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub SetExecutionCredentials2CompletedEventHandler(ByVal sender As Object, ByVal e As SetExecutionCredentials2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub SetExecutionCredentialsCompletedEventHandler(ByVal sender As Object, ByVal e As SetExecutionCredentialsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub LogonUserCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub LogoffCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
Public Delegate Sub ListSecureMethodsCompletedEventHandler(ByVal sender As Object, ByVal e As ListSecureMethodsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum ParameterStateEnum
    
    '''<remarks/>
    HasValidValue
    
    '''<remarks/>
    MissingValidValue
    
    '''<remarks/>
    HasOutstandingDependencies
    
    '''<remarks/>
    DynamicValuesUnavailable
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum ParameterTypeEnum
    
    '''<remarks/>
    [Boolean]
    
    '''<remarks/>
    DateTime
    
    '''<remarks/>
    [Integer]
    
    '''<remarks/>
    Float
    
    '''<remarks/>
    [String]
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class LoadReport2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A single slot holding the ExecutionInfo2 returned by LoadReport2.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built once per completed call and passed to the handlers. It holds no state beyond the array
    ''' and the base fields.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ExecutionInfo2
        Get
            ' A cancelled LoadReport2 throws here, so no ExecutionInfo2 is returned for it.
            Me.RaiseExceptionIfNecessary
            ' This is a reference cast, so the handler receives the very object stored in the
            ' array. Changes to its fields show through every other reference to it.
            Return CType(Me.results(0),ExecutionInfo2)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class LoadReportDefinition2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots: the ExecutionInfo2 at index 0 and the Warning array at index 1.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A one-element array constructs fine, but Warnings would then throw IndexOutOfRangeException.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ExecutionInfo2
        Get
            ' Result and Warnings repeat the same check, so a failure cannot be read past through
            ' either property.
            Me.RaiseExceptionIfNecessary
            ' Slot 0, cast by reference. Nothing passes through unchanged.
            Return CType(Me.results(0),ExecutionInfo2)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Warnings() As Warning()
        Get
            ' Warnings throws for a failed or cancelled call just as Result does.
            Me.RaiseExceptionIfNecessary
            ' The whole array is cast at once. An empty array and Nothing are both possible, so
            ' test for Nothing before looping.
            Return CType(Me.results(1),Warning())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class LoadReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot holding an ExecutionInfo.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same constructor pattern as its Load counterparts: nothing is copied and nothing is checked.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ExecutionInfo
        Get
            ' The check runs before the index read, so a failed load never reaches the cast.
            Me.RaiseExceptionIfNecessary
            ' This is the same ExecutionInfo type that the example program gets from the
            ' synchronous LoadReport. Code that reads ReportPath and ExecutionID works on either
            ' path.
            Return CType(Me.results(0),ExecutionInfo)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class LoadReportDefinitionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same two-slot layout as LoadReportDefinition2CompletedEventArgs, except that index 0 holds
    ''' an ExecutionInfo.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array needs two elements for both getters.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ExecutionInfo
        Get
            ' Each read of Result repeats the failure check before touching the array.
            Me.RaiseExceptionIfNecessary
            ' Index 0, cast by reference.
            Return CType(Me.results(0),ExecutionInfo)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Warnings() As Warning()
        Get
            ' The check is repeated here, so reading only Warnings still raises the error of a
            ' failed call.
            Me.RaiseExceptionIfNecessary
            ' Index 1 holds the Warning array, cast whole. An Object array of Warning items would
            ' throw InvalidCastException.
            Return CType(Me.results(1),Warning())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ResetExecution2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot holding the ExecutionInfo2 of the reset.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class keeps the exception, cancel flag and user state. Only results is stored here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ExecutionInfo2
        Get
            ' A failed ResetExecution2 throws here, so Result never hands back an old or partial
            ' object.
            Me.RaiseExceptionIfNecessary
            ' Index 0, a reference cast to ExecutionInfo2.
            Return CType(Me.results(0),ExecutionInfo2)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ResetExecutionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot holding an ExecutionInfo.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same construction as ResetExecution2CompletedEventArgs. Only the type read from index 0
    ''' differs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ExecutionInfo
        Get
            ' The check comes before the index read, as in every getter of this set.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element returns Nothing, so a handler must allow for an absent
            ' ExecutionInfo.
            Return CType(Me.results(0),ExecutionInfo)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetExecutionParameters2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot holding the ExecutionInfo2 after the parameters were set.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Nothing here checks that results has an element, and a failed call never needs one.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ExecutionInfo2
        Get
            ' Throws the wrapped error or InvalidOperationException before the slot is read.
            Me.RaiseExceptionIfNecessary
            ' Index 0, cast by reference to ExecutionInfo2.
            Return CType(Me.results(0),ExecutionInfo2)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetExecutionParametersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot holding an ExecutionInfo.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The layout and the construction match SetExecutionParameters2CompletedEventArgs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ExecutionInfo
        Get
            ' The failure check runs on every read of Result.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when the element is Nothing, and throws InvalidCastException for an
            ' element of an unrelated type.
            Return CType(Me.results(0),ExecutionInfo)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetRenderResourceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots: the resource bytes at index 0 and the MIME type String at index 1.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Both getters need an array of at least two elements.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Byte()
        Get
            ' A failed call throws here, before any bytes are read.
            Me.RaiseExceptionIfNecessary
            ' A reference cast to Byte(). The element must already be a byte array, since no
            ' Base64 or string decoding happens here.
            Return CType(Me.results(0),Byte())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property MimeType() As String
        Get
            ' MimeType repeats the check, so it cannot be read past a failure either.
            Me.RaiseExceptionIfNecessary
            ' Index 1 is converted from Object at run time. A Nothing element gives Nothing.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RenderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Six slots, in the same order as Render's synchronous outputs in the example program: bytes,
    ''' extension, MIME type, encoding, warnings, stream ids. For example, {bytes, "xml",
    ''' "text/xml", "utf-8", Nothing, ids} gives MimeType "text/xml" and Encoding "utf-8".
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The example program reaches this class only through its RenderCompleted handler. That
    ''' handler reads Result and MimeType and then signals Main to finish.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Byte()
        Get
            ' Every one of the six getters starts with this check, so no output of a failed render
            ' can be read.
            Me.RaiseExceptionIfNecessary
            ' The bytes come back as stored, without decoding. Turning them into text, as the
            ' example does with UTF-8, only fits text formats such as XML.
            Return CType(Me.results(0),Byte())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Extension() As String
        Get
            ' The failure check comes first here as well.
            Me.RaiseExceptionIfNecessary
            ' Index 1, the second output of Render. A Nothing element gives Nothing for the
            ' extension.
            Return CType(Me.results(1),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property MimeType() As String
        Get
            ' MimeType is checked like the other outputs.
            Me.RaiseExceptionIfNecessary
            ' MimeType sits at index 2, the same index RenderStream uses, even though Encoding
            ' moves between the two layouts.
            Return CType(Me.results(2),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Encoding() As String
        Get
            ' A cancelled render throws InvalidOperationException here too.
            Me.RaiseExceptionIfNecessary
            ' Encoding is at index 3. RenderStream keeps its encoding at index 1, so these indices
            ' cannot be copied between the two classes.
            Return CType(Me.results(3),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Warnings() As Warning()
        Get
            ' Warnings applies the same check before its read.
            Me.RaiseExceptionIfNecessary
            ' The Warning array at index 4, cast as a whole.
            Return CType(Me.results(4),Warning())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property StreamIds() As String()
        Get
            ' The last getter also checks before reading.
            Me.RaiseExceptionIfNecessary
            ' StreamIds is the last slot. With an array shorter than six elements, only the
            ' getters whose index is missing throw IndexOutOfRangeException.
            Return CType(Me.results(5),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Render2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same six-slot layout as RenderCompletedEventArgs, so both classes can be read with the same
    ''' index logic.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array needs at least six elements for every getter to succeed.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Byte()
        Get
            ' A failed Render2 throws before any output is read.
            Me.RaiseExceptionIfNecessary
            ' Index 0, the rendered bytes, cast by reference without decoding.
            Return CType(Me.results(0),Byte())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Extension() As String
        Get
            ' Each getter repeats the check.
            Me.RaiseExceptionIfNecessary
            ' Index 1, the extension String.
            Return CType(Me.results(1),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property MimeType() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 2, the MIME type, the same index as in Render.
            Return CType(Me.results(2),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Encoding() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 3, the encoding.
            Return CType(Me.results(3),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Warnings() As Warning()
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 4, the Warning array, cast as a whole.
            Return CType(Me.results(4),Warning())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property StreamIds() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 5, the String array of stream ids.
            Return CType(Me.results(5),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RenderStreamCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots: bytes at index 0, encoding at index 1 and MIME type at index 2. Encoding's
    ''' index differs from Render's layout.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Three elements are needed for every getter.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Byte()
        Get
            ' A failed RenderStream throws here.
            Me.RaiseExceptionIfNecessary
            ' The stream bytes, cast by reference with no conversion.
            Return CType(Me.results(0),Byte())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Encoding() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Encoding is at index 1, where Render keeps the extension.
            Return CType(Me.results(1),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property MimeType() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' MimeType is at index 2, matching Render and Render2.
            Return CType(Me.results(2),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetExecutionCredentials2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot holding an ExecutionInfo2.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same construction as the other single-result classes here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ExecutionInfo2
        Get
            ' The check runs before the slot is read.
            Me.RaiseExceptionIfNecessary
            ' A reference cast. Nothing passes through.
            Return CType(Me.results(0),ExecutionInfo2)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetExecutionCredentialsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot holding an ExecutionInfo.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the caller's array as is.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ExecutionInfo
        Get
            ' A cancelled call throws InvalidOperationException here.
            Me.RaiseExceptionIfNecessary
            ' Index 0, cast by reference to ExecutionInfo.
            Return CType(Me.results(0),ExecutionInfo)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListSecureMethodsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot holding a String array at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array needs one element for Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            ' Result throws for a failed or cancelled call before reading.
            Me.RaiseExceptionIfNecessary
            ' A String() element comes back as is. An Object() holding strings would throw
            ' InvalidCastException, because the whole array is cast at once.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class
