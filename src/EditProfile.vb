''' <summary>
''' Two button handlers dispose and hide this form, and the second then shows the ChangePassword
''' form's default instance.
''' </summary>
Public Class EditProfile
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    Private Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        Me.Dispose()
        Me.Hide()
        ChangePassword.Show()
    End Sub
End Class
