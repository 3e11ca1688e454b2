Imports System.Net.Http
Imports System.IO

''' <summary>
''' Software > Download Backup: saves the company's data that APP_BACKUP_API answers to a file.
''' </summary>
Public Class BackupDownload
    Private Async Sub downloadBTN_Click(sender As Object, e As EventArgs) Handles downloadBTN.Click
        Dim dialog As New SaveFileDialog()
        dialog.Filter = "JSON files (*.json)|*.json|All files (*.*)|*.*"
        ' Suggests a name of the form backup-<cid>-<yyyyMMdd>.json from the company id and today's
        ' local date.
        dialog.FileName = "backup-" & MyConfig.GLobalData.cid & "-" & DateTime.Now.ToString("yyyyMMdd") & ".json"
        If dialog.ShowDialog() = DialogResult.OK Then
            Await downloadBackup(dialog.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the reply was a success status and its body was written to filePath;
    ''' every outcome ends in one message box after the indicator closes.
    ''' </summary>
    Public Async Function downloadBackup(ByVal filePath As String) As Task(Of Boolean)
        Dim message As String
        Dim saved As Boolean = False
        Using client As New HttpClient
            CircularProgressBar.Show()
            Try
                ' The company id is escaped for the query and Nothing becomes an empty string, so
                ' an id "a b" goes as "a%20b".
                Dim response As HttpResponseMessage = Await client.GetAsync(MyConfig.GLobalData.APP_BACKUP_API & "?cid=" & Uri.EscapeDataString(If(MyConfig.GLobalData.cid, "")))
                If response.IsSuccessStatusCode Then
                    ' WriteAllText replaces any existing file, and an error while writing, such as
                    ' a denied path, is caught below like a network error.
                    File.WriteAllText(filePath, Await response.Content.ReadAsStringAsync())
                    message = "Backup saved to " & filePath
                    saved = True
                Else
                    message = "Error: " & response.StatusCode
                End If
            Catch ex As Exception
                message = "Error: " & ex.Message
            End Try
            CircularProgressBar.Hide()
            CircularProgressBar.Dispose()
        End Using
        MessageBox.Show(message)
        Return saved
    End Function

    Private Sub close_Click(sender As Object, e As EventArgs) Handles closeBTN.Click
        Me.Dispose()
    End Sub
End Class
