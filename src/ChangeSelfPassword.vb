Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Form that shows a member's contact details and sends a new password for that member to the
''' configured API endpoint; the caller sets id before the form loads.
''' </summary>
Public Class ChangeSelfPassword
    ''' <summary>
    ''' Member identifier set by the caller; the Load handler reads it to fill the hidden uuid box
    ''' and to fetch the member.
    ''' </summary>
    Public Property id As String

    ''' <summary>
    ''' Disposes and hides the form without sending anything to the server.
    ''' </summary>
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Sends a PUT whose JSON body holds the company id, the member id and the
    ''' GET_MEMBER_USER_BY_ID flag, then fills the name, address, phone and email boxes from the
    ''' reply.
    ''' </summary>
    Public Async Function GET_MEMBER_BY_ID_HTTP(member_id As String) As Task
        Using client As New HttpClient()
            Dim data1 As New Dictionary(Of String, String) From {
                {"cid", MyConfig.GLobalData.cid},
                {"id", member_id},
                {"GET_MEMBER_USER_BY_ID", "true"}
            }
            CircularProgressBar.Show()
            Dim jsonData As String = JsonConvert.SerializeObject(data1)
            Dim content As StringContent = New StringContent(jsonData, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseContent = Await response.Content.ReadAsStringAsync()
            Dim jsonResponse = TryCast(responseContent, String)
            ' The reply is read as a JSON array of member objects unless its text is exactly
            ' "Failed"; if the array holds several members, each one overwrites the boxes, so the
            ' last one stays shown.
            If response.IsSuccessStatusCode AndAlso jsonResponse.ToString() IsNot Nothing AndAlso Not jsonResponse.ToString = "Failed" Then
                Dim object1 As JArray = JArray.Parse(jsonResponse)
                For Each member As JObject In object1

                    mname.Text = member("name").ToString()
                    maddress.Text = member("address").ToString()
                    mphone.Text = member("phone").ToString()
                    email.Text = member("email").ToString()

                Next

            Else
                ' Error handling
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' Copies id into the hidden uuid box before the fetch, because UPDATE_USER_PASSWORD takes the
    ''' member id from uuid.Text, not from the property.
    ''' </summary>
    Private Async Sub ChangePassword_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        uuid.Text = id
        uuid.Hide()
        Await GET_MEMBER_BY_ID_HTTP(id)
    End Sub

    ''' <summary>
    ''' Sends the uuid value, company id, confirmed password and UPDATE_MEMBER_USER_PASSWORD flag;
    ''' on a success status it shows the server's reply text and closes the form, otherwise it shows
    ''' the status code and keeps the form open.
    ''' </summary>
    Public Async Function UPDATE_USER_PASSWORD() As Task
        Using client As New HttpClient()
            ' Prepare the data
            Dim data1 As New Dictionary(Of String, String) From {
                {"id", uuid.Text},
                {"cid", MyConfig.GLobalData.cid},
                {"password", ncpassword.Text},
                {"UPDATE_MEMBER_USER_PASSWORD", "true"}
            }
            CircularProgressBar.Show()
            Dim jsonData As String = JsonConvert.SerializeObject(data1)
            Dim content As StringContent = New StringContent(jsonData, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            If response.IsSuccessStatusCode Then
                Dim responseBody As String = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(responseBody)
                Me.Dispose()
                Me.Hide()
            Else
                ' Error handling
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function


    Private Async Sub updateAccount_Click(sender As Object, e As EventArgs) Handles updateAccount.Click
        ' Sends only when both password boxes match exactly, so sending ncpassword equals sending
        ' npassword; on a mismatch nothing happens and no message is shown.
        If npassword.Text = ncpassword.Text Then
            Await UPDATE_USER_PASSWORD()
        End If
    End Sub
End Class
