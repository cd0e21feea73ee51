Imports BerichtRendern.MeinBerichtsserver

' Loads the report on the report server whose path is named on the command line, renders it in
' the format named second (XML if none), synchronously and again asynchronously through
' RenderCompleted, and prints both results.
Module Program

    Sub Main(ByVal args() As String)
        Dim format As String = If(args.Length > 1, args(1), "XML")
        Dim service As New ReportExecutionService()
        Dim info As ExecutionInfo = service.LoadReport(args(0), Nothing)
        Console.WriteLine("Report " & info.ReportPath & ", execution " & info.ExecutionID)
        Dim extension As String = Nothing, mimeType As String = Nothing, encoding As String = Nothing
        Dim warnings() As Warning = Nothing, streamIds() As String = Nothing
        Dim result() As Byte = service.Render(format, Nothing, extension, mimeType, encoding, warnings, streamIds)
        Console.WriteLine("Render (" & mimeType & "):")
        Console.WriteLine(Text.Encoding.UTF8.GetString(result))
        Dim done As New Threading.ManualResetEvent(False)
        AddHandler service.RenderCompleted, Sub(sender As Object, e As RenderCompletedEventArgs)
                                                Console.WriteLine("RenderAsync, RenderCompleted (" & e.MimeType & "):")
                                                Console.WriteLine(Text.Encoding.UTF8.GetString(e.Result))
                                                done.Set()
                                            End Sub
        service.RenderAsync(format, Nothing)
        done.WaitOne()
    End Sub

End Module
