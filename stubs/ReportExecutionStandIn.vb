' Stand-in for the report server's execution web service ReportExecution2005 (SOAP 1.1,
' document/literal), a host program that cannot run here. A plain stand-in: LoadReport (a report
' of ReportServiceStandIn's catalog) and LoadReportDefinition open an execution kept in memory,
' its id in the ExecutionHeader; Render gives the loaded definition's text box values in each
' format that ListRenderingExtensions lists; GetExecutionInfo tells the loaded report's path.
' Every other operation answers an empty response element.
Module ReportExecutionStandIn

    Public Class Execution
        ''' <summary>
        ''' Unlike the report server, executions here never expire: each stays in Executions until
        ''' the program stops.
        ''' </summary>
        Public ID As String = Guid.NewGuid().ToString()
        Public Path As String
        Public Definition() As Byte
    End Class

    ' The open executions by id.
    Private ReadOnly Executions As New Dictionary(Of String, Execution)()

    ' The rendering formats: name, file extension, MIME type.
    Private ReadOnly Formats()() As String = {New String() {"XML", "xml", "text/xml"}, New String() {"CSV", "csv", "text/csv"}, New String() {"HTML4.0", "htm", "text/html"}}

    Public Function Handle(ByVal operation As XmlElement, ByVal header As XmlElement, ByRef responseHeader As String) As String
        Dim op As String = operation.LocalName
        Dim result As String = ""
        SyncLock Executions
            Select Case op
                Case "LoadReport", "LoadReportDefinition"
                    Dim execution As New Execution()
                    If op = "LoadReport" Then
                        Dim item As ReportServiceStandIn.CatalogItem
                        SyncLock ReportServiceStandIn.Catalog
                            item = ReportServiceStandIn.Find(Arg(operation, "Report"), "Report")
                        End SyncLock
                        execution.Path = item.Path
                        execution.Definition = item.Definition
                    Else
                        execution.Definition = Convert.FromBase64String(If(Arg(operation, "Definition"), ""))
                    End If
                    Executions(execution.ID) = execution
                    responseHeader = "<ExecutionHeader xmlns=""" & ReportServiceStandIn.Ns & """><ExecutionID>" & execution.ID & "</ExecutionID></ExecutionHeader>"
                    result = Info(execution)
                Case "GetExecutionInfo"
                    result = Info(Find(header))
                Case "ListRenderingExtensions"
                    Dim extensions As New StringBuilder()
                    For Each format() As String In Formats
                        ' Only these three formats are listed, each with just ExtensionType and
                        ' Name; the report server lists more extensions and more fields.
                        extensions.Append("<Extension><ExtensionType>Render</ExtensionType><Name>" & format(0) & "</Name></Extension>")
                    Next
                    result = "<Extensions>" & extensions.ToString() & "</Extensions>"
                Case "Render"
                    Dim definition As New XmlDocument()
                    Using stream As New MemoryStream(Find(header).Definition)
                        definition.Load(stream)
                    End Using
                    Dim texts As New List(Of String)()
                    For Each value As XmlNode In definition.SelectNodes("//*[local-name()='Textbox']//*[local-name()='Value']")
                        texts.Add(value.InnerText)
                    Next
                    ' The DeviceInfo argument is ignored here, unlike the report server, which
                    ' hands it to the renderer.
                    Dim name As String = Arg(operation, "Format")
                    Dim format() As String = Array.Find(Formats, Function(f) String.Equals(f(0), name, StringComparison.OrdinalIgnoreCase))
                    If format Is Nothing Then Throw New SoapFault("rsRenderingExtensionNotFound", "The rendering extension '" & name & "' is not available.")
                    Dim text As String
                    Select Case format(0)
                        Case "XML"
                            text = "<Report>" & String.Concat(texts.ConvertAll(Function(t) "<Textbox>" & Esc(t) & "</Textbox>")) & "</Report>"
                        Case "CSV"
                            text = String.Join(vbCrLf, texts.ConvertAll(Function(t) """" & t.Replace("""", """""") & """"))
                        Case Else
                            text = "<html><body>" & String.Concat(texts.ConvertAll(Function(t) "<p>" & Esc(t) & "</p>")) & "</body></html>"
                    End Select
                    result = "<Result>" & Convert.ToBase64String(Encoding.UTF8.GetBytes(text)) & "</Result><Extension>" & format(1) &
                        "</Extension><MimeType>" & format(2) & "</MimeType><Encoding>utf-8</Encoding>"
            End Select
        End SyncLock
        Return "<" & op & "Response xmlns=""" & ReportServiceStandIn.Ns & """>" & result & "</" & op & "Response>"
    End Function

    Private Function Info(ByVal execution As Execution) As String
        ' This carries only the ID and the path; the report server's execution info also carries
        ' parameters and data sources.
        Return "<executionInfo><ExecutionID>" & execution.ID & "</ExecutionID><ReportPath>" & Esc(execution.Path) & "</ReportPath></executionInfo>"
    End Function

    ' The execution that the request's ExecutionHeader names; a fault where there is none.
    Private Function Find(ByVal header As XmlElement) As Execution
        Dim id As XmlNode = If(header Is Nothing, Nothing, header.SelectSingleNode("*[local-name()='ExecutionHeader']/*[local-name()='ExecutionID']"))
        Dim execution As Execution = Nothing
        If id Is Nothing OrElse Not Executions.TryGetValue(id.InnerText, execution) Then
            Throw New SoapFault("rsExecutionNotFound", "The report execution cannot be found.")
        End If
        Return execution
    End Function

End Module
