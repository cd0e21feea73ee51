Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim mSvc As New geoIPS.GeoIPService
        Dim strIP As String = TextBox1.Text
        ' For an IP string, GetHostEntry does a reverse DNS lookup and blocks the UI.
        ' A name that does not resolve, or an address without a reverse record, shows the reason.
        Try
            Label1.Text = System.Net.Dns.GetHostEntry(strIP).HostName
        Catch ex As System.Net.Sockets.SocketException
            Label1.Text = ex.Message
        End Try
        Label2.Text = mSvc.GetGeoIP(strIP).CountryName
        Label3.Text = mSvc.GetGeoIP(strIP).CountryCode
    End Sub
End Class
