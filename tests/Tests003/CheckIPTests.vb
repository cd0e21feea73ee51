Imports System.Configuration
Imports System.Windows.Forms
Imports Xunit

Public Class CheckIPTests
    Implements IClassFixture(Of StandInFixture)

    Shared Sub New()
        ' Mono's settings provider reads the config of the entry program, which here is the test
        ' runner: hand the program's own App.config (this assembly's config) to its settings.
        Dim section As ClientSettingsSection = CType(ConfigurationManager.GetSection("applicationSettings/WindowsApplication1.My.MySettings"), ClientSettingsSection)
        Dim settings As SettingsBase = CType(GetType(WindowsApplication1.Form1).Assembly.GetType("WindowsApplication1.My.MySettings").GetProperty("Default").GetValue(Nothing), SettingsBase)
        For Each setting As SettingElement In section.Settings
            settings(setting.Name) = setting.Value.ValueXml.InnerText
        Next
    End Sub

    Private Shared Function CheckIP(ByVal ip As String) As String()
        Using form As New WindowsApplication1.Form1()
            form.Show()
            form.Controls("TextBox1").Text = ip
            CType(form.Controls("Button1"), Button).PerformClick()
            Return {form.Controls("Label1").Text, form.Controls("Label2").Text, form.Controls("Label3").Text}
        End Using
    End Function

    ' J4: "Check IP" shows host name, country name and country code of the typed IP.
    <Fact>
    Public Sub ShowsHostNameCountryAndCode()
        Assert.Equal({"193.99.144.80", "Germany", "DE"}, CheckIP("193.99.144.80"))
    End Sub

    ' The host name comes from reverse DNS; an address the country data lacks gets empty names.
    <Fact>
    Public Sub LocalAddressGetsItsHostNameAndNoCountry()
        Assert.Equal({"localhost", "", ""}, CheckIP("127.0.0.1"))
    End Sub

    ' A mistyped name that does not resolve shows the reason as host name, and no country.
    <Fact>
    Public Sub UnresolvableNameShowsTheReason()
        Dim labels As String() = CheckIP("kein-rechner.invalid")
        Assert.Contains("kein-rechner.invalid", labels(0))
        Assert.Equal({"", ""}, labels.Skip(1))
    End Sub

End Class
