Imports ConsoleApplication1.MeinBerichtsserver

' Does the catalog work through ReportingService2005SoapClient against the report server that
' App.config names (the stand-in on this machine): creates the folder /Beispiel, publishes
' Bericht.rdl (or the file named) into it, lists the folder, reads the definition back and
' deletes the folder again.
Module Program

    Sub Main(ByVal args() As String)
        Dim file As String = If(args.Length > 0, args(0), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Bericht.rdl"))
        Dim client As New ReportingService2005SoapClient()
        client.CreateFolder(Nothing, "Beispiel", "/", Nothing)
        Console.WriteLine("Created folder /Beispiel")
        Dim warnings() As Warning = Nothing
        client.CreateReport(Nothing, "Bericht", "/Beispiel", True, IO.File.ReadAllBytes(file), Nothing, warnings)
        Console.WriteLine("Published /Beispiel/Bericht from " & file)
        Dim items() As CatalogItem = Nothing
        client.ListChildren("/Beispiel", False, items)
        For Each item As CatalogItem In items
            Console.WriteLine("Listed: " & item.Type.ToString() & " " & item.Path)
        Next
        Dim definition() As Byte = Nothing
        client.GetReportDefinition("/Beispiel/Bericht", definition)
        Console.WriteLine("Definition read back (" & definition.Length & " bytes):")
        Console.WriteLine(Text.Encoding.UTF8.GetString(definition))
        client.DeleteItem(Nothing, "/Beispiel")
        Console.WriteLine("Deleted /Beispiel")
        client.Close()
    End Sub

End Module
