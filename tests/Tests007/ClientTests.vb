Imports System.ServiceModel
Imports ConsoleApplication1.MeinBerichtsserver
Imports Xunit

Public Class ClientTests
    Implements IClassFixture(Of StandInFixture)

    Private ReadOnly client As New ReportingService2005SoapClient(New BasicHttpBinding(), New EndpointAddress("http://localhost:80/ReportServer/ReportService2005.asmx"))

    ' J9: create a folder, publish a report into it, list it, read the definition back, delete it.
    <Fact>
    Public Sub PublishesListsReadsBackAndDeletes()
        Dim rdl() As Byte = Text.Encoding.UTF8.GetBytes("<Report><Body/></Report>")
        Dim warnings() As Warning = Nothing
        Dim items() As CatalogItem = Nothing
        Dim definition() As Byte = Nothing
        client.CreateFolder(Nothing, "Tests007", "/", Nothing)
        client.CreateReport(Nothing, "Bericht", "/Tests007", False, rdl, Nothing, warnings)
        client.ListChildren("/Tests007", False, items)
        Assert.Equal("Bericht", Assert.Single(items).Name)
        Assert.Equal("/Tests007/Bericht", items(0).Path)
        Assert.Equal(ItemTypeEnum.Report, items(0).Type)
        client.GetReportDefinition("/Tests007/Bericht", definition)
        Assert.Equal(rdl, definition)
        client.DeleteItem(Nothing, "/Tests007")
        client.ListChildren("/", False, items)
        Assert.DoesNotContain(items, Function(item) item.Path = "/Tests007")
    End Sub

    ' J9: one call of each other operation group reaches the server and returns without a fault.
    <Fact>
    Public Sub EveryOtherGroupAnswers()
        Dim batchID As String = Nothing
        Dim values() As [Property] = Nothing
        Dim jobs() As Job = Nothing
        Dim schedules() As Schedule = Nothing
        Dim subscriptions() As Subscription = Nothing
        Dim policies() As Policy = Nothing
        Dim inherit As Boolean
        Dim perspectives() As ModelCatalogItem = Nothing
        client.EnableDataSource(Nothing, "/Daten")
        client.ListSchedules(schedules)
        client.ListSubscriptions("/", Nothing, subscriptions)
        client.GetPolicies("/", policies, inherit)
        client.ListModelPerspectives("/Modell", perspectives)
        client.CreateBatch(batchID)
        client.GetSystemProperties(Nothing, values)
        client.ListJobs(jobs)
    End Sub

    ' A server fault (here: publishing into a folder that does not exist) arrives as a FaultException
    ' with the server's error code in its detail. Mono's WCF reads a fault's detail as an
    ' ExceptionDetail unless the operation names a detail type, so the test names XmlElement.
    <Fact>
    Public Sub ServerFaultArrivesAsFaultException()
        client.Endpoint.Contract.Operations.Find("CreateReport").Faults.Add(New Description.FaultDescription("*") With {.DetailType = GetType(Xml.XmlElement)})
        Dim warnings() As Warning = Nothing
        Dim fault As FaultException(Of Xml.XmlElement) = Assert.Throws(Of FaultException(Of Xml.XmlElement))(
            Sub() client.CreateReport(Nothing, "Bericht", "/Fehlt", False, Text.Encoding.UTF8.GetBytes("<Report/>"), Nothing, warnings))
        Assert.Equal("rsItemNotFound", fault.Detail.InnerText)
        Assert.Contains("/Fehlt", fault.Message)
    End Sub

End Class
