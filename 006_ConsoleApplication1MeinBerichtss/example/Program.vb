Imports System.ServiceModel
Imports ConsoleApplication1.MeinBerichtsserver

' Works through the contract ReportingService2005Soap on a channel from a ChannelFactory, against
' the report-server stand-in on this machine: publishes the RDL file named (a report with one text
' box if none) as /Kanalbericht, lists the root folder, reads the definition back and deletes it.
Module Program

    Sub Main(ByVal args() As String)
        Dim rdl() As Byte = If(args.Length > 0, IO.File.ReadAllBytes(args(0)),
            Text.Encoding.UTF8.GetBytes("<Report><Body><ReportItems><Textbox Name=""t1""><Value>Hallo</Value></Textbox></ReportItems></Body></Report>"))
        Dim factory As New ChannelFactory(Of ReportingService2005Soap)(New BasicHttpBinding(), "http://localhost:80/ReportServer/ReportService2005.asmx")
        Dim server As ReportingService2005Soap = factory.CreateChannel()
        server.CreateReport(New CreateReportRequest With {.Report = "Kanalbericht", .Parent = "/", .Overwrite = True, .Definition = rdl})
        Console.WriteLine("Published /Kanalbericht")
        For Each item As CatalogItem In server.ListChildren(New ListChildrenRequest With {.Item = "/"}).CatalogItems
            Console.WriteLine("Listed: " & item.Type.ToString() & " " & item.Path)
        Next
        Dim definition() As Byte = server.GetReportDefinition(New GetReportDefinitionRequest With {.Report = "/Kanalbericht"}).Definition
        Console.WriteLine("Definition read back (" & definition.Length & " bytes):")
        Console.WriteLine(Text.Encoding.UTF8.GetString(definition))
        server.DeleteItem(New DeleteItemRequest With {.Item = "/Kanalbericht"})
        Console.WriteLine("Deleted /Kanalbericht")
        factory.Close()
    End Sub

End Module
