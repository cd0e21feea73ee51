' Stand-in for the geo-IP web service (namespace http://www.webservicex.net/), a server on the
' internet that cannot be reached here. It answers GetGeoIP, the one operation a job calls, and
' hands the country lookup on to Debian's geoip-bin (geoiplookup) with geoip-database.
Module GeoIPStandIn

    Private Const Ns As String = "http://www.webservicex.net/"

    Public Function Handle(ByVal operation As XmlElement, ByVal header As XmlElement, ByRef responseHeader As String) As String
        If operation.LocalName <> "GetGeoIP" Then Throw New SoapFault("NotSupported", "Operation " & operation.LocalName & " is not served.")
        Dim ip As String = Arg(operation, "IPAddress")
        Dim countryCode As String = ""
        Dim countryName As String = ""
        ' geoiplookup prints "GeoIP Country Edition: DE, Germany", or "... IP Address not found".
        Dim start As New ProcessStartInfo("geoiplookup", ip) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using lookup As Process = Process.Start(start)
            Dim line As String = lookup.StandardOutput.ReadToEnd()
            lookup.WaitForExit()
            Dim answer As String = line.Substring(line.IndexOf(":"c) + 1).Trim()
            Dim comma As Integer = answer.IndexOf(","c)
            If comma > 0 Then
                countryCode = answer.Substring(0, comma).Trim()
                countryName = answer.Substring(comma + 1).Trim()
            End If
        End Using
        Return "<GetGeoIPResponse xmlns=""" & Ns & """><GetGeoIPResult>" &
            "<ReturnCode>1</ReturnCode><IP>" & Esc(ip) & "</IP><ReturnCodeDetails>Success</ReturnCodeDetails>" &
            "<CountryName>" & Esc(countryName) & "</CountryName><CountryCode>" & Esc(countryCode) & "</CountryCode>" &
            "</GetGeoIPResult></GetGeoIPResponse>"
    End Function

End Module
