Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json

Public Class ChangePassword
    ''' <summary>
    ''' Member id that the caller must set before the form loads; Load copies it into the hidden
    ''' uuid box, which UPDATE_USER_PASSWORD reads later.
    ''' </summary>
    Public Property id As String
    ''' <summary>
    ''' Closes the form without sending anything.
    ''' </summary>
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Hide()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Fetches one member's details by sending a PUT to APP_API whose JSON body holds cid, the
    ''' member id and the GET_MEMBER_BY_ID flag, then fills the read-only fields from the reply.
    ''' </summary>
    Public Async Function GET_MEMBER_BY_ID_HTTP(member_id As String) As Task
        Using client As New HttpClient
            Dim data As New Dictionary(Of String, String)
            data.Add("cid", MyConfig.GLobalData.cid)
            data.Add("id", member_id)
            data.Add("GET_MEMBER_BY_ID", "true")
            CircularProgressBar.Show()

            Dim body As String = JsonConvert.SerializeObject(data)
            Dim content As New StringContent(body, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim deserialized As String = Await response.Content.ReadAsStringAsync()
            ' The body must be a JSON array. A literal "Failed" body counts as an error even when
            ' the status code is a success one.
            If response.IsSuccessStatusCode() AndAlso deserialized.ToString() IsNot Nothing AndAlso Not deserialized.ToString() = "Failed" Then
                Dim full As JArray = JArray.Parse(deserialized)
                ' Every element overwrites the same text boxes, so the last one shows. An empty
                ' array leaves the fields unchanged.
                For Each member As JObject In full
                    mname.Text = member("name").ToString
                    maddress.Text = member("address").ToString
                    mphone.Text = member("phone").ToString
                    email.Text = member("email").ToString
                    branch.Text = member("office_name").ToString
                Next
            Else
                ' With a 200 status but a "Failed" body, this shows "Error: OK".
                MessageBox.Show("Error: " + response.StatusCode.ToString)
            End If
        End Using

    End Function

    ''' <summary>
    ''' The id is fetched here, so it must already be set when the form is first shown.
    ''' </summary>
    Private Async Sub ChangePassword_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        uuid.Text = id
        uuid.Hide()
        Await GET_MEMBER_BY_ID_HTTP(id)
    End Sub

    ''' <summary>
    ''' Sends the confirmation box's text as the new password. The click handler has already checked
    ''' that it equals npassword.
    ''' </summary>
    Public Async Function UPDATE_USER_PASSWORD() As Task
        Using client As New HttpClient
            Dim data As New Dictionary(Of String, String)
            data.Add("id", uuid.Text)
            data.Add("cid", MyConfig.GLobalData.cid)
            data.Add("password", ncpassword.Text)
            data.Add("UPDATE_USER_PASSWORD", "true")
            CircularProgressBar.Show()
            Dim body As String = JsonConvert.SerializeObject(data)
            Dim content As New StringContent(body, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Handle the response
            Dim responseContent As String = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso Not responseContent = "Failed" Then
                ' On success, the server's reply text is shown as is and the form closes.
                MessageBox.Show(responseContent)
                Me.Dispose()
                Me.Hide()
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString)
            End If
        End Using
    End Function

    Private Async Sub updateAccount_Click(sender As Object, e As EventArgs) Handles updateAccount.Click
        Dim pwd As String = npassword.Text
        Dim cpwd As String = ncpassword.Text
        ' If the two boxes differ, the handler returns with no message. Two empty boxes match, so
        ' an empty password is still sent.
        If pwd = cpwd Then
            Await UPDATE_USER_PASSWORD()
        Else
            Exit Sub
        End If
    End Sub


End Class
