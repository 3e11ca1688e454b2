''' <summary>
''' Checks that UseApiSetting, given the app assembly's path, sets the API, PDF export and root
''' addresses in GLobalData, then restores the root through UseApiRoot so later tests keep their
''' address.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub AppConfigSettingBecomesTheApiAddress()
        Dim exe = GetType(ValdeZo.Login).Assembly.Location
        Try
            ValdeZo.My.MyApplication.UseApiSetting(exe)
            Assert.Equal("http://127.0.0.1:8080/api", GLobalData.APP_API)
            Assert.Equal("http://127.0.0.1:8080/api/pdf/export.php", GLobalData.APP_PDF_API)
            Assert.Equal("http://127.0.0.1:8080", GLobalData.APP_ROOT)
        Finally
            ValdeZo.My.MyApplication.UseApiRoot("https://banks.vendor.example")
        End Try
    End Sub
End Class
