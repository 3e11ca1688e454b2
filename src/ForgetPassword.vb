''' <summary>
''' Form whose two links either return to the login form or open the configured support address
''' through the system shell.
''' </summary>
Public Class ForgetPassword
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.Hide()
        Login.Show()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Dim link As String = MyConfig.GLobalData.APP_SUPPORT

        ' UseShellExecute lets the shell open a non-executable target, such as a web address, with
        ' its default handler.
        Process.Start(New ProcessStartInfo(link) With {.UseShellExecute = True})

    End Sub
End Class
