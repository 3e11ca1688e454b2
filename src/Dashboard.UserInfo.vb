' Looks up a user by uid over HTTP, then either shows the user's name and stores their numeric id
' globally or calls blocked() on a transport error, an error status, a "Failed" body, an empty
' list or a non-Active status.
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json

Partial Public Class Dashboard
    Inherits Form

    ''' <summary>
    ''' Being an Async Sub, it returns to the caller at the first Await and cannot be awaited.
    ''' </summary>
    Public Async Sub setENV(ByVal API As String, ByVal uid As String)

        Dim postData As New Dictionary(Of String, String)()

        ' Serialize Data
        Dim json = JsonConvert.SerializeObject(postData)
        Dim postdata1 As New StringContent(json, Encoding.UTF8, "application/json")

        Using client As New HttpClient
            Dim response As String
            CircularProgressBar.Show()
            Try
                ' uid is appended unescaped, so API ".../user" with uid "7" requests
                ' ".../user?uid=7&getuinfo=true".
                Dim rspo As HttpResponseMessage = Await client.GetAsync(API & "?uid=" & uid & "&getuinfo=true")
                If rspo.IsSuccessStatusCode Then
                    response = Await rspo.Content.ReadAsStringAsync()
                Else
                    blocked()
                    Return
                End If
            Catch ex As HttpRequestException
                blocked()
                Return
            Catch ex As System.Threading.Tasks.TaskCanceledException
                blocked()
                Return
            End Try
            CircularProgressBar.Hide()
            CircularProgressBar.Dispose()
            If response = "Failed" Then
                blocked()
                Return
            End If
            Dim userList As List(Of UserRequiredData) = JsonConvert.DeserializeObject(Of List(Of UserRequiredData))(response)
            ' Only the first entry counts; [{"status":"Active","name":"Ann","id":"5"}] shows Ann
            ' and sets uid to 5.
            If userList.Count > 0 Then
                If userList(0).status = "Active" Then
                    useridLBL.Text = userList(0).name
                    MyConfig.GLobalData.uid = CInt(userList(0).id)
                Else
                    blocked()
                End If
            Else
                blocked()
            End If
        End Using

    End Sub
End Class
