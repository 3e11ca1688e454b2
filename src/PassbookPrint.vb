Public Class PassbookPrint
    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Me.Dispose()
        Me.Hide()
    End Sub
    Sub PrintPassBook()

    End Sub
    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Async Sub updateCompany_Click(sender As Object, e As EventArgs) Handles updateCompany.Click
        ' Only a null or empty account number is rejected, so whitespace or non-numeric text still
        ' reaches PrintForm.
        If String.IsNullOrEmpty(acc_no.Text()) Then
            MessageBox.Show("Please enter a valid account number")
        Else
            ' The table, type and value are set on PrintForm before Show, so they are in place
            ' when the form opens.
            PrintForm.table_name = "accounts"
            PrintForm.type = "passbook"
            PrintForm.value = acc_no.Text()
            PrintForm.Show()
        End If
    End Sub
End Class
