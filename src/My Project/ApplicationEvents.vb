Imports System.Configuration
Imports Microsoft.VisualBasic.ApplicationServices

Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(sender As Object, e As StartupEventArgs) Handles Me.Startup
            UseApiSetting(GetType(MyApplication).Assembly.Location)
        End Sub

        ''' <summary>
        ''' Points every service address at the APP_ROOT setting of the program's .config file.
        ''' GLobalData builds its addresses once from APP_ROOT, so each one is set directly.
        ''' With the setting absent the built-in addresses stay.
        ''' </summary>
        Friend Shared Sub UseApiSetting(exePath As String)
            Dim setting = ConfigurationManager.OpenExeConfiguration(exePath).AppSettings.Settings("APP_ROOT")
            If setting IsNot Nothing Then UseApiRoot(setting.Value.TrimEnd("/"c))
        End Sub

        Friend Shared Sub UseApiRoot(root As String)
            MyConfig.GLobalData.APP_ROOT = root
            MyConfig.GLobalData.APP_API = root & "/api"
            MyConfig.GLobalData.APP_BACKUP_API = root & "/api/backup/"
            MyConfig.GLobalData.APP_PDF_API = root & "/api/pdf/export.php"
            MyConfig.GLobalData.APP_IMGS = root & "/img/"
            MyConfig.GLobalData.APP_REGISTER = root & "/new"
            MyConfig.GLobalData.APP_UPDATE = root & "/update"
        End Sub
    End Class

End Namespace
