Imports System.Windows.Forms
Imports Xunit

Public Class BerichtTests
    Implements IClassFixture(Of StandInFixture)

    Private Const Rdl As String = "<?xml version=""1.0"" encoding=""utf-8""?><Report xmlns=""http://schemas.microsoft.com/sqlserver/reporting/2005/01/reportdefinition""><Width>16cm</Width></Report>"

    Private Const Verbindung As String = "Data Source=localhost;Initial Catalog=AdventureWorks;User ID=sa;Password=stand-in"

    ' On one form, sets the text boxes of each step and clicks the button, and gives back the texts
    ' of the message boxes it shows, closing each one.
    Private Shared Function Klicke(ByVal knopf As String, ByVal ParamArray schritte() As Dictionary(Of String, String)) As List(Of String)
        Dim meldungen As New List(Of String)
        Using form As New BerichtErstellenUndWeitergeben.frmBenutzeroberflaeche()
            form.Show()
            Dim timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each offen As Form In Application.OpenForms
                                           Dim text As Reflection.FieldInfo = offen.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                           If text IsNot Nothing Then
                                               meldungen.Add(CStr(text.GetValue(offen)))
                                               offen.Close()
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            Try
                For Each texte As Dictionary(Of String, String) In schritte
                    For Each feld As KeyValuePair(Of String, String) In texte
                        form.Controls(feld.Key).Text = feld.Value
                    Next
                    CType(form.Controls(knopf), Button).PerformClick()
                Next
            Finally
                timer.Dispose()
            End Try
        End Using
        Return meldungen
    End Function

    ' The report as the report-server stand-in holds it, read back with GetReportDefinition.
    Private Shared Function Gespeichert(ByVal pfad As String) As String
        Dim antwort As New Xml.XmlDocument()
        Using client As New Net.WebClient()
            client.Headers("Content-Type") = "text/xml; charset=utf-8"
            antwort.LoadXml(client.UploadString("http://localhost:80/ReportServer/ReportService2005.asmx",
                "<Envelope xmlns=""http://schemas.xmlsoap.org/soap/envelope/""><Body><GetReportDefinition xmlns=""http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices""><Report>" &
                pfad & "</Report></GetReportDefinition></Body></Envelope>"))
        End Using
        Return Text.Encoding.UTF8.GetString(Convert.FromBase64String(antwort.DocumentElement.InnerText))
    End Function

    ' The texts of the nodes at the path (prefix r: the report definition's namespace) in the RDL file.
    Private Shared Function Werte(ByVal datei As String, ByVal pfad As String) As IEnumerable(Of String)
        Dim rdl As New Xml.XmlDocument()
        rdl.Load(datei)
        Dim ns As New Xml.XmlNamespaceManager(rdl.NameTable)
        ns.AddNamespace("r", "http://schemas.microsoft.com/sqlserver/reporting/2005/01/reportdefinition")
        Return rdl.SelectNodes(pfad, ns).Cast(Of Xml.XmlNode)().Select(Function(knoten) knoten.InnerText).ToList()
    End Function

    ' J3: "Bericht weitergeben" publishes the RDL file under the name into the folder.
    <Fact>
    Public Sub BerichtWeitergeben()
        Dim datei As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(datei, Rdl)
        Dim meldungen As List(Of String) = Klicke("btnWeitergeben", New Dictionary(Of String, String) From {
            {"tbxRdlSpeicherort", datei}, {"tbxServerSpeicherort", "/"}, {"tbxBerichtname", "Weitergegeben"}})
        Assert.Equal({"Bericht wurde erfolgreich weitergegeben."}, meldungen)
        Assert.Equal(Rdl, Gespeichert("/Weitergegeben"))
    End Sub

    ' Into a missing folder the message box shows the server's error detail.
    <Fact>
    Public Sub FehlenderOrdnerZeigtFehlerdetail()
        Dim datei As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(datei, Rdl)
        Dim meldungen As List(Of String) = Klicke("btnWeitergeben", New Dictionary(Of String, String) From {
            {"tbxRdlSpeicherort", datei}, {"tbxServerSpeicherort", "/Fehlt"}, {"tbxBerichtname", "Weitergegeben"}})
        Assert.Single(meldungen)
        Assert.StartsWith("Bericht konnte nicht weitergegeben werden: ", meldungen(0))
        Assert.Contains("rsItemNotFound", meldungen(0))
    End Sub

    ' J2: "RDL erstellen" runs the query and writes a report definition of its columns, but rowguid.
    <Fact>
    Public Sub RdlErstellen()
        Dim datei As String = IO.Path.GetTempFileName()
        Dim meldungen As List(Of String) = Klicke("btnRdlErstellen", New Dictionary(Of String, String) From {
            {"tbxSqlVerbindung", Verbindung}, {"tbxSqlAnweisung", "SELECT * FROM Person.Contact"}, {"tbxRdlSpeicherort", datei}})
        Assert.Equal({"Datei " & datei & " geschrieben."}, meldungen)
        Dim spalten() As String = {"ContactID", "Title", "FirstName", "LastName", "EmailAddress", "Phone", "ModifiedDate"}
        Assert.Equal(spalten, Werte(datei, "//r:Header//r:Value"))
        Assert.Equal(spalten.Select(Function(spalte) "=Fields!" & spalte & ".Value"), Werte(datei, "//r:Details//r:Value"))
        Assert.Equal(spalten, Werte(datei, "//r:Field/r:DataField"))
        Assert.Equal(spalten.Length, Werte(datei, "//r:TableColumn").Count())
        Assert.Equal(Verbindung, Werte(datei, "//r:ConnectString").Single())
        Assert.Equal("SELECT * FROM Person.Contact", Werte(datei, "//r:CommandText").Single())
    End Sub

    ' A failing query, a mistyped connection string and a file that cannot be written each show
    ' their message, and the form goes on.
    <Fact>
    Public Sub FehlerZeigenMeldungen()
        Dim ordner As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        Dim meldungen As List(Of String) = Klicke("btnRdlErstellen", New Dictionary(Of String, String) From {
            {"tbxSqlVerbindung", Verbindung}, {"tbxSqlAnweisung", "SELECT * FROM Person.Kontakt"}, {"tbxRdlSpeicherort", IO.Path.Combine(ordner, "Kontakt.rdl")}},
            New Dictionary(Of String, String) From {{"tbxSqlVerbindung", "Data Sorce=localhost"}, {"tbxSqlAnweisung", "SELECT * FROM Person.Contact"}},
            New Dictionary(Of String, String) From {{"tbxSqlVerbindung", Verbindung}})
        Assert.Equal(3, meldungen.Count)
        Assert.Contains("no such table: Person.Kontakt", meldungen(0))
        Assert.Contains("data sorce", meldungen(1))
        Assert.StartsWith("Datei " & IO.Path.Combine(ordner, "Kontakt.rdl") & " konnte nicht geschrieben werden: ", meldungen(2))
    End Sub

    ' A second query on the same form gives a definition of its own columns only, and a query
    ' with "<" stays well-formed XML.
    <Fact>
    Public Sub ZweiteAbfrageErsetztDieErste()
        Dim datei As String = IO.Path.GetTempFileName()
        Dim abfrage As String = "SELECT FirstName, LastName FROM Person.Contact WHERE ContactID < 3"
        Klicke("btnRdlErstellen", New Dictionary(Of String, String) From {
            {"tbxSqlVerbindung", Verbindung}, {"tbxSqlAnweisung", "SELECT * FROM Person.Contact"}, {"tbxRdlSpeicherort", datei}},
            New Dictionary(Of String, String) From {{"tbxSqlAnweisung", abfrage}})
        Assert.Equal({"FirstName", "LastName"}, Werte(datei, "//r:Header//r:Value"))
        Assert.Equal(abfrage, Werte(datei, "//r:CommandText").Single())
    End Sub

End Class
