Imports System.Net.Http

''' <summary>
''' The print screen: callers set print, table_name, value and type, then Show. It asks the
''' document service for that print and shows the document it answers.
''' </summary>
Public Class PrintForm
    ''' <summary>
    ''' The four request values. Callers set them before Show, because Load reads them at once, and
    ''' any left as Nothing is sent as an empty parameter.
    ''' </summary>
    Public print As String
    Public table_name As String
    Public value As String
    Public type As String

    Private Async Sub PrintForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Print " & print
        Await getDocument()
    End Sub

    Public Async Function getDocument() As Task
        ' Each value is escaped, so a table_name of "a b&c" goes out as "a%20b%26c" and cannot
        ' break the query. The company id comes from the shared MyConfig.GLobalData.
        Dim url As String = MyConfig.GLobalData.APP_PDF_API & "?table=" & Uri.EscapeDataString(If(table_name, "")) &
            "&cid=" & Uri.EscapeDataString(If(MyConfig.GLobalData.cid, "")) & "&type=" & Uri.EscapeDataString(If(type, "")) &
            "&value=" & Uri.EscapeDataString(If(value, "")) & "&print=" & Uri.EscapeDataString(If(print, ""))
        Using client As New HttpClient
            CircularProgressBar.Show()
            Try
                Dim response As HttpResponseMessage = Await client.GetAsync(url)
                If response.IsSuccessStatusCode Then
                    ' Every LF in the answer becomes CR LF before it is shown.
                    document.Text = (Await response.Content.ReadAsStringAsync()).Replace(vbLf, vbCrLf)
                Else
                    MessageBox.Show("Error: " & response.StatusCode)
                End If
            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message)
            End Try
            ' Hiding and disposing come after the Try, so they run on success, on an error status
            ' and on an exception alike.
            CircularProgressBar.Hide()
            CircularProgressBar.Dispose()
        End Using
    End Function

    Private Sub close_Click(sender As Object, e As EventArgs) Handles closeBTN.Click
        Me.Dispose()
    End Sub
End Class
