' Request message for ExecuteBatch. Its body is an empty ExecuteBatch wrapper element, and
' BatchHeader travels as a SOAP header, so every setting the call carries lives in that header.
Imports System.Xml.Serialization
Imports System.ServiceModel

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteBatch", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true)>  _
Public Class ExecuteBatchRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills in the header in one step instead of setting the field after using the empty
    ''' constructor.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader)
        MyBase.New
        Me.BatchHeader = BatchHeader
    End Sub
End Class
