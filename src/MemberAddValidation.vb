''' <summary>
''' Hides this form when the button is clicked, keeping the form instance loaded rather than closing
''' it.
''' </summary>
Public Class MemberAddValidation

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Hide()
    End Sub
End Class
