''' <summary>
''' Tells the user a newer version exists, showing the running version, and either hands off to
''' ConstFunctions.update or hides itself and shows Login.
''' </summary>
Public Class UpdateSoftware
    Private Sub UpdateSoftware_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = MyConfig.GLobalData.APP_NAME
        versionLBL.Text = "A new version of the software is available. You have v" & MyConfig.GLobalData.APP_VER & "."
    End Sub

    Private Sub updateBTN_Click(sender As Object, e As EventArgs) Handles updateBTN.Click
        ConstFunctions.update()
    End Sub

    Private Sub closeBTN_Click(sender As Object, e As EventArgs) Handles closeBTN.Click
        Me.Hide()
        Login.Show()
    End Sub
End Class
