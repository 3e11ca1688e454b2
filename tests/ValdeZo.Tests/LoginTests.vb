''' <summary>
''' Logs in through the login form with the administrator credentials against a fresh Api instance,
''' checks the rank and cid globals a successful login sets, then waits for the open Dashboard to
''' show the name "Administrator".
''' </summary>
Public Class LoginTests
    <Fact>
    Public Sub AdminLogsInAndDashboardShowsTheName()
        Using api As New Api()
            Ui.Run(Async Function()
                       Dim login As New ValdeZo.Login()
                       login.Show()
                       Dim ok = Await login.LoginAsync(GLobalData.APP_API, "admin@valdezo.example", "admin123")
                       Assert.True(ok)
                       Assert.Equal("Admin", GLobalData.rank)
                       Assert.Equal("1", GLobalData.cid)
                       Dim dash = Application.OpenForms.OfType(Of ValdeZo.Dashboard)().Single()
                       Await Ui.Until(Function() dash.useridLBL.Text = "Administrator")
                   End Function)
        End Using
    End Sub
End Class
