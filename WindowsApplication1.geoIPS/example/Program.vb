Imports System.Xml.Serialization
Imports WindowsApplication1.geoIPS

' Reads a GeoIP answer, as the geo-IP service sends it, from the file named on the command line
' (GeoIP.xml beside the program if none is named) and prints its fields.
Module Program

    Sub Main(ByVal args() As String)
        Dim file As String = If(args.Length > 0, args(0), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GeoIP.xml"))
        Dim answer As GeoIP
        Using reader As IO.Stream = IO.File.OpenRead(file)
            answer = CType(New XmlSerializer(GetType(GeoIP), "http://www.webservicex.net/").Deserialize(reader), GeoIP)
        End Using
        Console.WriteLine("IP:                " & answer.IP)
        Console.WriteLine("CountryName:       " & answer.CountryName)
        Console.WriteLine("CountryCode:       " & answer.CountryCode)
        Console.WriteLine("ReturnCode:        " & answer.ReturnCode)
        Console.WriteLine("ReturnCodeDetails: " & answer.ReturnCodeDetails)
    End Sub

End Module
