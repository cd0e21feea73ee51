' Turns a user-entered SQL query and connection string into a report definition (RDL) and
' publishes a saved definition to a report server. The button btnRdlErstellen calls
' generiereBerichtsdefinition, which calls getData to fill the shared DataSet _ds, builds the XML
' in _sRdl from the first table's column schema, and has writeFile save it to the path in
' tbxRdlSpeicherort. Publishing reads whatever file is at that path rather than _sRdl, so a
' definition must already exist there.
Imports System.Web.Services.Protocols
Imports System.IO

Public Class frmBenutzeroberflaeche
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the complete report XML assembled by generiereBerichtsdefinition, which writeFile then
    ''' saves.
    ''' </summary>
    Private _sRdl As String
    Private _ds As New DataSet
    ''' <summary>
    ''' The same name goes into both the DataSource element and the Query's DataSourceName, which is
    ''' how the dataset is tied to its connection.
    ''' </summary>
    Private _sDataSourceName As String = "meineDatenquelle"
    ''' <summary>
    ''' The adapter is reused for every query, and getData replaces its SelectCommand each time.
    ''' </summary>
    Private _sqlDataAdapter As New SqlClient.SqlDataAdapter

    ' Klick auf den Button "RDL erstellen"
    Private Sub btnRdlErstellen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRdlErstellen.Click
        generiereBerichtsdefinition()
    End Sub

    ' Generiert den Inhalt der RDL und schreibt ihn in die Datei, die unter rdlSpeicherort.Text angegeben ist.
    Private Sub generiereBerichtsdefinition()
        Cursor.Current = Cursors.WaitCursor

        ' Die Abfrage wird durchgeführt, so dass das Dataset gefüllt wird 
        getData()
        ' Ohne Ergebnis der Abfrage (die Meldung wurde gezeigt) wird keine Datei geschrieben
        If Me._ds.Tables.Count = 0 Then
            Cursor.Current = Cursors.Default
            Return
        End If

        ' Der Berichtsdefinitions-Körper einschließlich DataSource und Connectstring
        Me._sRdl = "<?xml version=""1.0"" encoding=""utf-8""?>" &
                    "<Report " &
                    "xmlns= ""http://schemas.microsoft.com/sqlserver/reporting/2005/01/reportdefinition"" " &
                    "xmlns:rd=""http://schemas.microsoft.com/SQLServer/reporting/reportdesigner"">" &
                "<DataSources>" &
                "<DataSource Name=""" & Me._sDataSourceName & """>" &
                "<ConnectionProperties>" &
                    "<DataProvider>SQL</DataProvider>" &
                    "<ConnectString>" & System.Security.SecurityElement.Escape(Me.tbxSqlVerbindung.Text) & "</ConnectString>" &
                    "<IntegratedSecurity>true</IntegratedSecurity>" &
                "</ConnectionProperties>" &
            "</DataSource>" &
            "</DataSources>"

        ' Dann kommen die Einträge für den Bericht < Body >, < DataSets > usw. 
        Dim t As DataColumn
        ' This counter starts at 0, is never reset, and grows for every column, including rowguid,
        ' so textbox names stay unique across header and detail rows. With three columns, the
        ' header uses textbox0 to textbox2 and the details use textbox3 to textbox5.
        Dim nAnzahlCellsInRowCount As Short

        Me._sRdl &= "<Body><ReportItems><Table Name=""table1""><Style />"
        Me._sRdl &= "<Header><TableRows><TableRow><Height>0.48552cm</Height><TableCells>" & vbLf

        ' Einträge für die Überschriften generieren; ohne DataColumn "rowguid" 
        For Each t In Me._ds.Tables(0).Columns
            If t.ColumnName <> "rowguid" Then
                Me._sRdl &= "<TableCell><ReportItems>" &
                            "<Textbox Name=""textbox" & nAnzahlCellsInRowCount.ToString & """>" &
                            "<Style><FontWeight>900</FontWeight><BorderStyle><Default>Solid</Default></BorderStyle></Style>" &
                            "<Value>" & t.ColumnName & "</Value>" &
                            "</Textbox></ReportItems></TableCell>" & vbLf
            End If
            ' The counter increases even for a skipped rowguid column, so that column leaves a gap
            ' in the numbering.
            nAnzahlCellsInRowCount += 1
        Next

        Me._sRdl &= "</TableCells></TableRow></TableRows></Header>"
        Me._sRdl &= "<Details><TableRows><TableRow>" &
            "<Height>0.48552cm</Height><TableCells>"

        ' Die <Cell>-Einträge für die Zeilen generieren 
        For Each t In Me._ds.Tables(0).Columns

            ' The detail expression =Fields!Name.Value refers to the Field entries generated
            ' further down, so this filter must match the one used there.
            If t.ColumnName <> "rowguid" Then
                Me._sRdl &= "<TableCell><ReportItems>" &
                                    "<Textbox Name=""textbox" & nAnzahlCellsInRowCount.ToString & """>" &
                                    "<Style><BorderStyle><Default>Solid</Default></BorderStyle></Style>" &
                                    "<Value>=Fields!" & t.ColumnName & ".Value</Value>" &
                                "</Textbox></ReportItems></TableCell>" & vbLf
            End If
            nAnzahlCellsInRowCount += 1
        Next

        Me._sRdl &= "</TableCells></TableRow></TableRows></Details>"

        ' TableColumns generieren (in Table eingebettet); ohne Spalte mit "rowguid" 
        Me._sRdl &= "<TableColumns>" & vbLf

        ' One TableColumn is emitted per cell, so this loop must skip the same rowguid column as
        ' the header and detail loops, or the column and cell counts would differ.
        For Each t In Me._ds.Tables(0).Columns
            If t.ColumnName <> "rowguid" Then
                Me._sRdl &= "<TableColumn>" &
                                    "<Width>4.00cm</Width>" &
                            "</TableColumn>" & vbLf
            End If
        Next

        ' The body width is fixed at 16cm, which is four columns of 4cm each, whatever the actual
        ' column count.
        Me._sRdl &= "</TableColumns></Table></ReportItems>" &
            "<Style />" &
            "<Height>1cm</Height>" &
            "</Body><Width>16cm</Width>"

        ' Über alle Columns des DataSets iterieren 
        Me._sRdl &= "<DataSets><DataSet Name=""DataSet1""><Fields>" & vbLf

        For Each t In Me._ds.Tables(0).Columns
            If t.ColumnName <> "rowguid" Then
                ' The type name comes from the .NET type of the column, for example System.Int32
                ' or System.String.
                Me._sRdl &= "<Field Name=""" & t.ColumnName & """>" &
                                "<DataField>" & t.ColumnName & "</DataField>" &
                                "<rd:TypeName>" & t.DataType.ToString & "</rd:TypeName>" &
                            "</Field>" & vbLf
            End If
        Next
        Me._sRdl &= "</Fields>"

        ' The command text is the same statement getData executed, escaped so that characters such
        ' as < or & keep the XML well formed.
        Me._sRdl &= "<Query><DataSourceName>" & Me._sDataSourceName &
                "</DataSourceName><CommandText>" & System.Security.SecurityElement.Escape(Me.tbxSqlAnweisung.Text) &
            "</CommandText></Query></DataSet></DataSets>" &
        "<rd:SnapToGrid>true</rd:SnapToGrid></Report>"

        ' Dateneinträge in eine neu zu erstellende Datei schreiben 
        writeFile()
        Cursor.Current = Cursors.Default
    End Sub

    'Ausführung der Datenabfrage
    Private Sub getData()

        Dim oCmd As New SqlClient.SqlCommand
        Dim oSqlCnxn As New SqlClient.SqlConnection
        ' Die Tabellen einer früheren Abfrage werden verworfen
        Me._ds.Reset()

        Try
            ' Connection erzeugen und öffnen 
            oCmd.CommandText = Me.tbxSqlAnweisung.Text
            ' No explicit Open is needed, because Fill opens a closed connection itself and closes
            ' it again afterwards.
            oSqlCnxn.ConnectionString = Me.tbxSqlVerbindung.Text
            oCmd.Connection = oSqlCnxn
            _sqlDataAdapter.SelectCommand = oCmd
            ' Fill names the first result table "Table", and the report generation only reads
            ' Tables(0).
            _sqlDataAdapter.Fill(Me._ds)

        Catch oSqlException As SqlClient.SqlException
            ' Errors are only displayed; the empty DataSet makes generiereBerichtsdefinition stop
            ' without writing a file.
            MessageBox.Show(oSqlException.Message)
        Catch oException As Exception
            MessageBox.Show(oException.Message)
        End Try
    End Sub

    'Schreiben der Dateiinhalte
    Private Sub writeFile()
        Try
            ' Creating the StreamWriter from a path overwrites an existing file and writes UTF-8,
            ' matching the encoding declared in the XML header.
            Dim oStreamWriter As New StreamWriter(Me.tbxRdlSpeicherort.Text)
            oStreamWriter.Write(Me._sRdl)
            oStreamWriter.Close()

            MessageBox.Show("Datei " & Me.tbxRdlSpeicherort.Text & " geschrieben.")
        Catch oException As Exception
            MessageBox.Show("Datei " & Me.tbxRdlSpeicherort.Text & " konnte nicht geschrieben werden: " & oException.Message)
        End Try
    End Sub

    Private Sub btnWeitergeben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWeitergeben.Click

        Cursor.Current = Cursors.WaitCursor
        ' A SOAP proxy for the report server web service, which is why SOAP faults are caught
        ' below.
        Dim rs As New Berichtsserver.ReportingService2005()
        ' The server is called with the Windows identity of the current user.
        rs.Credentials = System.Net.CredentialCache.DefaultCredentials

        ' Berichtsdefinition lesen 
        Dim definition As Byte() = Nothing
        Dim warnings As Berichtsserver.Warning() = Nothing
        Dim name As String
        name = Me.tbxBerichtname.Text

        Try
            Dim stream As FileStream = File.OpenRead(Me.tbxRdlSpeicherort.Text)
            ' VB array bounds are inclusive, so an upper bound of Length - 1 gives exactly Length
            ' bytes.
            definition = New [Byte](CInt(stream.Length) - 1) {}

            stream.Read(definition, 0, CInt(stream.Length))
            stream.Close()
        Catch e1 As IOException
            MessageBox.Show("Bericht konnte nicht weitergegeben werden: " & e1.Message)
            Cursor.Current = Cursors.Default
            Return
        End Try

        Try
            ' Passing True overwrites a report of the same name in the target folder; Nothing
            ' means no extra properties are set.
            warnings = rs.CreateReport(name, Me.tbxServerSpeicherort.Text, True, definition, Nothing)
            MessageBox.Show("Bericht wurde erfolgreich weitergegeben.")
        Catch e2 As SoapException
            ' The SOAP fault detail carries the server's own error description, which Message
            ' alone would not show.
            MessageBox.Show("Bericht konnte nicht weitergegeben werden: " & e2.Detail.InnerXml)
            Cursor.Current = Cursors.Default
        Catch e3 As Exception
            MessageBox.Show(e3.Message)
        End Try
        ' The cursor is reset here on every path that reaches the end, including after a generic
        ' exception.
        Cursor.Current = Cursors.Default
    End Sub
End Class
