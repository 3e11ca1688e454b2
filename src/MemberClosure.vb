''' <summary>
''' Hides this window without closing it when Guna2Button8 is clicked, so it can be shown again.
''' </summary>
Public Class MemberClosure

    Private Sub Guna2Button8_Click(sender As Object, e As EventArgs) Handles Guna2Button8.Click

        Me.Hide()
    End Sub

    Private Sub GroupBox8_Enter(sender As Object, e As EventArgs) Handles GroupBox8.Enter

    End Sub
End Class
