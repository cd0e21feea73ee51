Imports System.Xml.Serialization
Imports WindowsApplication1.geoIPS
Imports Xunit

''' <summary>
''' Checks how GeoIP maps to XML by deserializing a fixed answer, without calling the service.
''' </summary>
Public Class GeoIPTests

    ' J1: the answer as the service sends it fills every field of GeoIP.
    <Fact>
    Public Sub ReadsTheServiceAnswerIntoEveryField()
        ' An element whose name or namespace matched no member would be skipped without an error
        ' and leave that field at its default, which the asserts below would catch.
        Dim xml As String = "<GeoIP xmlns=""http://www.webservicex.net/""><ReturnCode>1</ReturnCode><IP>193.99.144.80</IP>" &
            "<ReturnCodeDetails>Success</ReturnCodeDetails><CountryName>Germany</CountryName><CountryCode>DE</CountryCode></GeoIP>"
        Dim answer As GeoIP = CType(New XmlSerializer(GetType(GeoIP), "http://www.webservicex.net/").Deserialize(New IO.StringReader(xml)), GeoIP)
        Assert.Equal(1, answer.ReturnCode)
        Assert.Equal("193.99.144.80", answer.IP)
        Assert.Equal("Success", answer.ReturnCodeDetails)
        Assert.Equal("Germany", answer.CountryName)
        Assert.Equal("DE", answer.CountryCode)
    End Sub

End Class
