''' <summary>
''' Clicking Guna2Button3 hides this instance rather than closing it.
''' </summary>
Public Class SavingsAccountApproval
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Hide()
    End Sub
End Class
