''' <summary>
''' Hides this window, without closing it, when Guna2Button3 is clicked.
''' </summary>
Public Class RegionMaster

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Hide()
    End Sub
End Class
