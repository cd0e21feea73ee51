' Stand-in for the report server's management web service ReportService2005 (SOAP 1.1,
' document/literal), a host program that cannot run here. A plain stand-in: it keeps a catalog of
' folders and reports in memory, root "/", and serves CreateFolder, CreateReport, ListChildren,
' GetReportDefinition and DeleteItem; every other operation answers an empty response element.
Module ReportServiceStandIn

    Public Const Ns As String = "http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"

    Public Class CatalogItem
        Public ID As String = Guid.NewGuid().ToString()
        Public Path As String
        Public Type As String
        Public Definition() As Byte
        Public ReadOnly Property Name() As String
            Get
                Return Path.Substring(Path.LastIndexOf("/"c) + 1)
            End Get
        End Property
    End Class

    ' The catalog by path; the root folder "/" is always there.
    Public ReadOnly Catalog As New Dictionary(Of String, CatalogItem)(StringComparer.OrdinalIgnoreCase) From {{"/", New CatalogItem With {.Path = "/", .Type = "Folder"}}}

    Public Function Handle(ByVal operation As XmlElement, ByVal header As XmlElement, ByRef responseHeader As String) As String
        Dim op As String = operation.LocalName
        Dim result As String = ""
        SyncLock Catalog
            Select Case op
                Case "CreateFolder"
                    Add(Arg(operation, "Parent"), Arg(operation, "Folder"), "Folder", Nothing, False)
                Case "CreateReport"
                    Dim definition() As Byte = Convert.FromBase64String(If(Arg(operation, "Definition"), ""))
                    Try
                        Using stream As New MemoryStream(definition)
                            Dim document As New XmlDocument()
                            document.Load(stream)
                        End Using
                    Catch ex As XmlException
                        ' Only well-formedness is checked; the report server also validates the
                        ' definition against the report definition schema and rejects other XML.
                        Throw New SoapFault("rsInvalidReportDefinition", "The report definition is not valid: " & ex.Message)
                    End Try
                    Add(Arg(operation, "Parent"), Arg(operation, "Report"), "Report", definition, Arg(operation, "Overwrite") = "true")
                Case "ListChildren"
                    Dim folder As String = Find(Arg(operation, "Item")).Path
                    Dim recursive As Boolean = Arg(operation, "Recursive") = "true"
                    Dim items As New StringBuilder()
                    For Each item As CatalogItem In Catalog.Values
                        Dim parent As String = ParentOf(item.Path)
                        If item.Path <> "/" AndAlso (parent = folder OrElse recursive AndAlso (folder = "/" OrElse parent.StartsWith(folder & "/"))) Then
                            ' Only ID, Name, Path and Type are filled in; the report server's
                            ' catalog items also carry dates, owners and sizes.
                            items.Append("<CatalogItem><ID>" & item.ID & "</ID><Name>" & Esc(item.Name) & "</Name><Path>" & Esc(item.Path) &
                                "</Path><Type>" & item.Type & "</Type></CatalogItem>")
                        End If
                    Next
                    result = "<CatalogItems>" & items.ToString() & "</CatalogItems>"
                Case "GetReportDefinition"
                    result = "<Definition>" & Convert.ToBase64String(Find(Arg(operation, "Report"), "Report").Definition) & "</Definition>"
                Case "DeleteItem"
                    Dim path As String = Find(Arg(operation, "Item")).Path
                    If path = "/" Then Throw New SoapFault("rsAccessDenied", "The root folder cannot be deleted.")
                    For Each key As String In New List(Of String)(Catalog.Keys)
                        If key = path OrElse key.StartsWith(path & "/") Then Catalog.Remove(key)
                    Next
            End Select
        End SyncLock
        ' CreateReport answers no Warnings here, unlike the report server.
        Return "<" & op & "Response xmlns=""" & Ns & """>" & result & "</" & op & "Response>"
    End Function

    Private Function ParentOf(ByVal path As String) As String
        Dim slash As Integer = path.LastIndexOf("/"c)
        Return If(slash <= 0, "/", path.Substring(0, slash))
    End Function

    ' The item at that path, of that type if one is named; a fault where there is none.
    Public Function Find(ByVal path As String, Optional ByVal type As String = Nothing) As CatalogItem
        Dim item As CatalogItem = Nothing
        If path Is Nothing OrElse Not Catalog.TryGetValue(path, item) OrElse (type IsNot Nothing AndAlso item.Type <> type) Then
            Throw New SoapFault("rsItemNotFound", "The item '" & path & "' cannot be found.")
        End If
        Return item
    End Function

    Private Sub Add(ByVal parent As String, ByVal name As String, ByVal type As String, ByVal definition() As Byte, ByVal overwrite As Boolean)
        Dim folder As CatalogItem = Find(parent, "Folder")
        ' The name is not checked for characters such as a slash, which the report server rejects.
        Dim path As String = If(folder.Path = "/", "", folder.Path) & "/" & name
        If Catalog.ContainsKey(path) AndAlso Not (overwrite AndAlso Catalog(path).Type = type) Then
            Throw New SoapFault("rsItemAlreadyExists", "The item '" & path & "' already exists.")
        End If
        Catalog(path) = New CatalogItem With {.Path = path, .Type = type, .Definition = definition}
    End Sub

End Module
