''' <summary>
''' Guna2Button3's click handler closes this form by disposing it, then hiding it.
''' </summary>
Public Class CompanyInvestmentWithdrawl
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub
End Class
