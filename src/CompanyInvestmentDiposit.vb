''' <summary>
''' Form whose Guna2Button3 click only hides it, keeping the instance alive.
''' </summary>
Public Class CompanyInvestmentDiposit
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Hide()
    End Sub
End Class
