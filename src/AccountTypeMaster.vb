''' <summary>
''' Hides its own window when Guna2Button3 is clicked.
''' </summary>
Public Class AccountTypeMaster

    ''' <summary>
    ''' Hides rather than closes, so this instance stays reusable.
    ''' </summary>
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Hide()
    End Sub
End Class
