Imports System.ServiceModel
Imports ConsoleApplication1.MeinBerichtsserver
Imports Xunit

''' <summary>
''' Uses the report service through a plain WCF channel built from the contract interface, without a
''' generated client class.
''' </summary>
Public Class ChannelTests
    Implements IClassFixture(Of StandInFixture)

    ' J8: through a channel of the contract, publish a report, list its folder, read the definition
    ' back and delete it.
    <Fact>
    Public Sub PublishesListsReadsBackAndDeletes()
        Dim factory As New ChannelFactory(Of ReportingService2005Soap)(New BasicHttpBinding(), "http://localhost:80/ReportServer/ReportService2005.asmx")
        Dim server As ReportingService2005Soap = factory.CreateChannel()
        Dim rdl() As Byte = Text.Encoding.UTF8.GetBytes("<Report><Body/></Report>")
        ' Overwrite true keeps a report left over from an earlier run from making the create fail.
        server.CreateReport(New CreateReportRequest With {.Report = "Tests006", .Parent = "/", .Overwrite = True, .Definition = rdl})
        ' With a filter, Assert.Single also fails if the name appears twice, so the root must hold
        ' exactly one item named Tests006.
        Dim item As CatalogItem = Assert.Single(server.ListChildren(New ListChildrenRequest With {.Item = "/"}).CatalogItems, Function(child) child.Name = "Tests006")
        Assert.Equal("/Tests006", item.Path)
        Assert.Equal(ItemTypeEnum.Report, item.Type)
        ' The definition must come back as exactly the bytes that were sent.
        Assert.Equal(rdl, server.GetReportDefinition(New GetReportDefinitionRequest With {.Report = "/Tests006"}).Definition)
        server.DeleteItem(New DeleteItemRequest With {.Item = "/Tests006"})
        ' Listing the root again after the delete shows the item is gone.
        Assert.DoesNotContain(server.ListChildren(New ListChildrenRequest With {.Item = "/"}).CatalogItems, Function(child) child.Name = "Tests006")
        factory.Close()
    End Sub

End Class
