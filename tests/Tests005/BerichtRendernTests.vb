Imports System.Web.Services.Protocols
Imports BerichtRendern.MeinBerichtsserver
Imports Xunit

''' <summary>
''' Publishes small reports to the report server over raw SOAP and then drives them through the
''' generated execution proxy, both synchronously and through its Completed events.
''' </summary>
Public Class BerichtRendernTests
    Implements IClassFixture(Of StandInFixture)

    ''' <summary>
    ''' The single text box t1 holding "Hallo, Welt" is what the HTML and CSV asserts below expect,
    ''' and t1 is the item that ToggleItem and Sort name.
    ''' </summary>
    Private Const Definition As String = "<Report><Body><ReportItems><Textbox Name=""t1""><Value>Hallo, Welt</Value></Textbox></ReportItems></Body></Report>"

    ' Publishes a report of one text box on the report server (ReportService2005's CreateReport)
    ' and gives its path.
    Private Shared Function Publish(ByVal name As String) As String
        Using client As New Net.WebClient()
            client.Headers(Net.HttpRequestHeader.ContentType) = "text/xml; charset=utf-8"
            ' The definition travels base64-encoded inside the envelope, and Overwrite true lets a
            ' test publish under the same name again on a later run.
            client.UploadString("http://localhost:80/ReportServer/ReportService2005.asmx",
                "<s:Envelope xmlns:s=""http://schemas.xmlsoap.org/soap/envelope/""><s:Body><CreateReport xmlns=""http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"">" &
                "<Report>" & name & "</Report><Parent>/</Parent><Overwrite>true</Overwrite><Definition>" &
                Convert.ToBase64String(Text.Encoding.UTF8.GetBytes(Definition)) & "</Definition></CreateReport></s:Body></s:Envelope>")
        End Using
        ' The returned path joins the Parent "/" sent above with the name, so "J6" gives "/J6".
        Return "/" & name
    End Function

    ''' <summary>
    ''' The synchronous Render hands back extension, MIME type, encoding, warnings and stream IDs
    ''' through ByRef parameters, so they need variables; only the returned bytes are kept, decoded
    ''' as UTF-8.
    ''' </summary>
    Private Shared Function Render(ByVal service As ReportExecutionService, ByVal format As String) As String
        Dim extension As String = Nothing, mimeType As String = Nothing, encoding As String = Nothing
        Dim warnings() As Warning = Nothing, streamIds() As String = Nothing
        Return Text.Encoding.UTF8.GetString(service.Render(format, Nothing, extension, mimeType, encoding, warnings, streamIds))
    End Function

    ' J6: a report on the server is loaded and rendered, synchronously and through the events.
    <Fact>
    Public Sub LoadsAndRendersAReportBothWays()
        Dim path As String = Publish("J6")
        Dim service As New ReportExecutionService()
        ' Render below uses the report this call loaded, so the load has to come first on the same
        ' service object.
        Assert.Equal(path, service.LoadReport(path, Nothing).ReportPath)
        Assert.Equal("<html><body><p>Hallo, Welt</p></body></html>", Render(service, "HTML4.0"))

        ' One AutoResetEvent serves both callbacks: it resets after each successful wait, so the
        ' second WaitOne blocks until RenderCompleted rather than passing on the load's earlier
        ' signal.
        Dim done As New Threading.AutoResetEvent(False)
        Dim loaded As LoadReportCompletedEventArgs = Nothing
        Dim rendered As RenderCompletedEventArgs = Nothing
        AddHandler service.LoadReportCompleted, Sub(sender As Object, e As LoadReportCompletedEventArgs)
                                                    loaded = e
                                                    done.Set()
                                                End Sub
        AddHandler service.RenderCompleted, Sub(sender As Object, e As RenderCompletedEventArgs)
                                                rendered = e
                                                done.Set()
                                            End Sub
        ' The render is started only after the load has completed, because it needs the loaded
        ' report.
        service.LoadReportAsync(path, Nothing)
        Assert.True(done.WaitOne(10000))
        Assert.Equal(path, loaded.Result.ReportPath)
        service.RenderAsync("CSV", Nothing)
        Assert.True(done.WaitOne(10000))
        Assert.Equal("""Hallo, Welt""", Text.Encoding.UTF8.GetString(rendered.Result))
        ' The MIME type, a ByRef value of the synchronous call, arrives here as a property of the
        ' event arguments.
        Assert.Equal("text/csv", rendered.MimeType)
    End Sub

    ' J7: the other execution operations reach the server and return its answer.
    <Fact>
    Public Sub OtherExecutionOperationsReachTheServer()
        Dim path As String = Publish("J7")
        Dim service As New ReportExecutionService()
        service.LoadReport(path, Nothing)
        Assert.Equal(path, service.GetExecutionInfo().ReportPath)
        Assert.Equal(New String() {"XML", "CSV", "HTML4.0"}, Array.ConvertAll(service.ListRenderingExtensions(), Function(x) x.Name))
        ' One set of variables takes the ByRef values of every call below; none of them is
        ' checked.
        Dim answer As String = Nothing, number As Integer, warnings() As Warning = Nothing, streamIds() As String = Nothing, info As ExecutionInfo2 = Nothing
        ' The calls from here on assert nothing: the test passes when each one returns without a
        ' SoapException.
        service.GetExecutionInfo2()
        service.SetExecutionParameters(New ParameterValue() {}, "de-DE")
        service.SetExecutionParameters2(New ParameterValue() {}, "de-DE")
        service.SetExecutionCredentials(New DataSourceCredentials() {})
        service.SetExecutionCredentials2(New DataSourceCredentials() {})
        service.ResetExecution()
        service.ResetExecution2()
        service.Render2("XML", Nothing, PageCountMode.Actual, answer, answer, answer, warnings, streamIds)
        service.RenderStream("HTML4.0", "s1", Nothing, answer, answer)
        service.GetRenderResource("HTML4.0", Nothing, answer)
        service.GetDocumentMap()
        service.ToggleItem("t1")
        service.NavigateDocumentMap("d1")
        service.NavigateBookmark("b1", answer)
        service.FindString(1, 1, "Hallo")
        service.Sort("t1", SortDirectionEnum.Ascending, True, answer, number)
        service.Sort2("t1", SortDirectionEnum.Descending, True, PageCountMode.Estimate, answer, info)
        service.LoadReport2(path, Nothing)
        service.LoadDrillthroughTarget("d1")
        service.LoadDrillthroughTarget2("d1")
        service.LoadReportDefinition(Text.Encoding.UTF8.GetBytes(Definition), warnings)
        service.LoadReportDefinition2(Text.Encoding.UTF8.GetBytes(Definition), warnings)
        service.ListSecureMethods()
        service.LogonUser("benutzer", "kennwort", Nothing)
        service.Logoff()
    End Sub

    <Fact>
    Public Sub AnUnknownFormatIsTheServersFault()
        Dim service As New ReportExecutionService()
        service.LoadReport(Publish("Format"), Nothing)
        ' The server answers an unknown format with a SOAP fault, which the proxy raises as
        ' SoapException with the error code in Detail.
        Dim fault As SoapException = Assert.Throws(Of SoapException)(Sub() Render(service, "PDF"))
        Assert.Contains("rsRenderingExtensionNotFound", fault.Detail.InnerText)
    End Sub

    <Fact>
    Public Sub AnUnknownReportIsTheServersFault()
        Dim service As New ReportExecutionService()
        ' No publish comes first, so the path names no report and the load itself faults.
        Dim fault As SoapException = Assert.Throws(Of SoapException)(Sub() service.LoadReport("/Fehlt", Nothing))
        Assert.Contains("rsItemNotFound", fault.Detail.InnerText)
    End Sub

    <Fact>
    Public Sub AFailedAsyncCallRaisesCompletedWithError()
        ' No report is loaded on this object, so the render fails, and the failure comes through
        ' the event's Error instead of being thrown.
        Dim service As New ReportExecutionService()
        Dim done As New Threading.ManualResetEvent(False)
        Dim rendered As RenderCompletedEventArgs = Nothing
        AddHandler service.RenderCompleted, Sub(sender As Object, e As RenderCompletedEventArgs)
                                                rendered = e
                                                done.Set()
                                            End Sub
        service.RenderAsync("XML", Nothing)
        Assert.True(done.WaitOne(10000))
        Assert.IsType(Of SoapException)(rendered.Error)
    End Sub

End Class
