Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports ValdeZo.MyConfig

''' <summary>
''' Moves a member to another branch and/or under another introducer: Enter in the member code
''' shows the member, Enter in the new introducer code shows that name, Transfer saves.
''' </summary>
Public Class MemberTransfer

    Public Sub New()
        InitializeComponent()
        ' Started without Await, so the form can appear before the branch list fills. No progress
        ' bar is shown for this request.
        GET_BRANCH_NAMEHttp()
    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Appends the name of each returned branch to the office_name choices, in the server's order.
    ''' </summary>
    Async Function GET_BRANCH_NAMEHttp() As Task
        Using httpClient As New HttpClient()
            Dim json = JsonConvert.SerializeObject(
                 New Dictionary(Of String, String) From {
                     {"cid", GLobalData.cid},
                     {"GET_BRANCH_NAME", "true"}
                 })
            Dim content As New StringContent(json, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(GLobalData.APP_API, content)
            Dim responseData = Await response.Content.ReadAsStringAsync()

            ' A 200 reply reading "Failed" also lands in the else branch and shows "Error: OK".
            If response.IsSuccessStatusCode AndAlso responseData.ToString() IsNot Nothing AndAlso Not responseData.ToString = "Failed" Then
                For Each item As JObject In JArray.Parse(responseData)
                    office_name.Items.Add(item("name").ToString)
                Next
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' Finds the member by member_code and shows the name, current branch and current introducer,
    ''' the values a transfer will change.
    ''' </summary>
    Public Async Function GET_SINGLE_MEMBER_WITH_CODEHttp() As Task
        Using httpClient As New HttpClient()
            Dim formData As New Dictionary(Of String, String) From {
                {"member_code", member_code.Text},
                {"cid", GLobalData.cid},
                {"GET_SINGLE_MEMBER_WITH_CODE", "true"}
            }
            CircularProgressBar.Show()
            Dim stringContent = New StringContent(JsonConvert.SerializeObject(formData), Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseContent As String = Await response.Content.ReadAsStringAsync()
            ' The three fields are emptied before the status is checked. A failed lookup therefore
            ' leaves them blank instead of still showing the previous member.
            mname.Clear()
            current_branch.Clear()
            current_intro.Clear()
            If response.IsSuccessStatusCode AndAlso responseContent.ToString IsNot Nothing AndAlso responseContent.ToString <> "Failed" Then
                For Each jsonObject As JObject In JArray.Parse(responseContent)
                    mname.Text = jsonObject("name").ToString()
                    current_branch.Text = jsonObject("office_name").ToString()
                    ' The introducer shows as code and name joined by a space, so "17" and "X"
                    ' give "17 X". If several objects come back, the last one's values stay.
                    current_intro.Text = jsonObject("intro_code").ToString() & " " & jsonObject("intro_name").ToString()
                Next
            Else
                MessageBox.Show("Member not found!")
            End If
        End Using
    End Function

    ''' <summary>
    ''' Unlike the member entry lookup, this one clears intro_name first. An unknown code therefore
    ''' leaves the name empty, and that empty name is what Transfer would then send.
    ''' </summary>
    Public Async Function GET_INTRO_NAME_HTTP() As Task
        Using httpClient As New HttpClient()
            Dim formData As New Dictionary(Of String, String) From {
                {"executive_code", intro_code.Text},
                {"cid", GLobalData.cid},
                {"GET_INTRO_NAME", "true"}
            }
            CircularProgressBar.Show()
            Dim stringContent = New StringContent(JsonConvert.SerializeObject(formData), Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseContent As String = Await response.Content.ReadAsStringAsync()
            intro_name.Clear()
            If response.IsSuccessStatusCode AndAlso responseContent.ToString IsNot Nothing AndAlso responseContent.ToString <> "Failed" Then
                For Each jsonObject As JObject In JArray.Parse(responseContent)
                    intro_name.Text = jsonObject("name").ToString()
                Next
            Else
                MessageBox.Show("Introducer not found!")
            End If
        End Using
    End Function

    ''' <summary>
    ''' Sends the branch picked in office_name and the introducer code and name as they stand on
    ''' screen, keyed to member_code. Neither lookup has to have run first, and empty fields go as
    ''' empty strings.
    ''' </summary>
    Public Async Function TRANSFER_MEMBERHttp() As Task
        Using httpClient As New HttpClient()
            Dim formData As New Dictionary(Of String, String) From {
                {"cid", GLobalData.cid},
                {"member_code", member_code.Text},
                {"office_name", office_name.Text},
                {"intro_code", intro_code.Text},
                {"intro_name", intro_name.Text},
                {"TRANSFER_MEMBER", "true"}
            }
            CircularProgressBar.Show()
            Dim stringContent = New StringContent(JsonConvert.SerializeObject(formData), Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' On a 2xx status the server's reply text is shown. Otherwise the status name is
            ' shown, so a 404 gives "Error: NotFound".
            If response.IsSuccessStatusCode Then
                MessageBox.Show(Await response.Content.ReadAsStringAsync())
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' Enter (character 13) in member_code runs the member lookup, and Enter in intro_code below
    ''' runs the introducer lookup.
    ''' </summary>
    Private Async Sub member_code_KeyPress(sender As Object, e As KeyPressEventArgs) Handles member_code.KeyPress
        If e.KeyChar = Chr(13) Then
            Await GET_SINGLE_MEMBER_WITH_CODEHttp()
        End If
    End Sub

    Private Async Sub intro_code_KeyPress(sender As Object, e As KeyPressEventArgs) Handles intro_code.KeyPress
        If e.KeyChar = Chr(13) Then
            Await GET_INTRO_NAME_HTTP()
        End If
    End Sub

    ''' <summary>
    ''' Awaited in an Async Sub, so the UI stays responsive while the transfer request runs.
    ''' </summary>
    Private Async Sub transferBTN_Click(sender As Object, e As EventArgs) Handles transferBTN.Click
        Await TRANSFER_MEMBERHttp()
    End Sub
End Class
