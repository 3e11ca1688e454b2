Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Partial Public Class MemberEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends every entry field as one JSON object of string pairs to APP_API by PUT. The
    ''' INSERT_NEW_MEMBER key set to "true" picks the action on that single endpoint, the same
    ''' pattern the other screens use with their own flag keys. Nothing is checked before sending,
    ''' so empty boxes go as empty strings.
    ''' </summary>
    Public Async Function INSERT_NEW_MEMBERHttp() As Task


        Using httpClient As New HttpClient()

            ' Each prefix is joined to its name with one space, so "Mr." and "Ram" give "Mr. Ram",
            ' and an empty prefix leaves a leading space. gst goes as CStr of a Boolean, "True" or
            ' "False". branch_name repeats office_name, and approval and status are fixed values
            ' for a new member.
            Dim formData As New Dictionary(Of String, String) From {
                {"cid", MyConfig.GLobalData.cid},
                {"office_name", office_name.Text},
                {"join_date", join_date.Text},
                {"form_no", form_no.Text},
                {"name", namePrefix.Text & " " & mname.Text},
                {"gurdian", gnamePrefix.Text & " " & gurdian.Text},
                {"dob", dob.Text},
                {"age", age.Text},
                {"p_address", p_address.Text},
                {"address", paddress.Text},
                {"state", mstate.Text},
                {"pin_code", pin_code.Text},
                {"category", category.Text},
                {"maritial_status", maritial_status.Text},
                {"blood_group", blood_group.Text},
                {"gender", gender.Text},
                {"id_proof", id_proof.Text},
                {"id_proof_no", id_proof_no.Text},
                {"address_proof", address_proof.Text},
                {"address_proof_no", address_proof_no.Text},
                {"pan_no", pan_no.Text},
                {"occupation", occupation.Text},
                {"nominee_name", nname_prefix.Text & " " & nominee_name.Text},
                {"nominee_address", nominee_address.Text},
                {"nominee_dob", nominee_dob.Text},
                {"nominee_age", nominee_age.Text},
                {"nominee_relation", nominee_relation.Text},
                {"nominee_mobile", nominee_mobile.Text},
                {"nominee_phone", nominee_phone.Text},
                {"nominee_id_proof", nominee_id_proof.Text},
                {"nominee_id_proof_no", nominee_id_no.Text},
                {"phone", phone.Text},
                {"mobile", mobile.Text},
                {"email", email.Text},
                {"branch_name", office_name.Text},
                {"gst", CStr(gst.Checked)},
                {"reg_amount", reg_amount.Text},
                {"gst_amount", gst_amount.Text},
                {"share_amount", share_amount.Text},
                {"share_no", share_no.Text},
                {"pay_mode", pay_mode.Text},
                {"diposit_ac", diposit_ac.Text},
                {"intro_name", intro_name.Text},
                {"intro_code", intro_code.Text},
                {"photo", ImageToBase64(mphoto.Image)},
                {"signature", ImageToBase64(msignature.Image)},
                {"doc1", ImageToBase64(mdoc1.Image)},
                {"doc2", ImageToBase64(mdoc2.Image)},
                {"remarks", remarks.Text},
                {"approval", "Pending"},
                {"status", "Active"},
                {"mpin", "1234"},
                {"INSERT_NEW_MEMBER", "true"}
            }
            CircularProgressBar.Show()
            Dim Jsondata = JsonConvert.SerializeObject(formData)
            ' The body is JSON but is labelled application/text, the way every request in these
            ' screens is sent.
            Dim stringContent = New StringContent(Jsondata, Encoding.UTF8, "application/text")
            ' Send the PUT request
            Dim response As HttpResponseMessage
            ' Only the send is guarded. A network failure (HttpRequestException) or a timeout or
            ' cancel (TaskCanceledException) hides the progress bar, shows the message and ends
            ' the save. Any other exception, or one raised while reading the reply body, leaves
            ' this method.
            Try
                response = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, stringContent)
            Catch ex As Exception When TypeOf ex Is HttpRequestException OrElse TypeOf ex Is TaskCanceledException
                CircularProgressBar.Hide()
                MessageBox.Show("Error: " & ex.Message)
                Return
            End Try
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Check the response status
            If response.IsSuccessStatusCode Then
                ' Successful response
                Dim responseContent As String = Await response.Content.ReadAsStringAsync()
                ' Success here means only a 2xx status, and the server's reply text is shown as it
                ' is. A non-2xx reply shows the status enum name instead, so a 500 gives "Error:
                ' InternalServerError".
                MessageBox.Show(responseContent)
                If MyConfig.GLobalData.DSI_DEBUG = True Then
                    My.Computer.Clipboard.SetText(responseContent)
                End If

            Else
                ' Error response
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function
    ''' <summary>
    ''' Awaited inside an Async Sub, so the click returns at once and the form stays responsive
    ''' while the insert request runs.
    ''' </summary>
    Private Async Sub saveBTN_Click(sender As Object, e As EventArgs) Handles saveBTN.Click
        Await INSERT_NEW_MEMBERHttp()
    End Sub
    ''' <summary>
    ''' Looks up the introducer by the code typed in intro_code and writes the returned name into
    ''' intro_name.
    ''' </summary>
    Public Async Function GET_INTRO_NAME_HTTP() As Task


        Using httpClient As New HttpClient()

            Dim formData As New Dictionary(Of String, String) From {
                {"executive_code", intro_code.Text},
                {"cid", MyConfig.GLobalData.cid},
                {"GET_INTRO_NAME", "true"}
            }
            CircularProgressBar.Show()
            Dim Jsondata = JsonConvert.SerializeObject(formData)
            Dim stringContent = New StringContent(Jsondata, Encoding.UTF8, "application/text")
            ' Send the PUT request
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseContent As String = Await response.Content.ReadAsStringAsync()
            ' Check the response status
            If response.IsSuccessStatusCode AndAlso responseContent.ToString IsNot Nothing AndAlso responseContent.ToString <> "Failed" Then
                ' Successful response
                CLEAR_GET_INTRO_NAME()
                ' A non-2xx status or a "Failed" body goes to the else branch, so a 200 reply
                ' reading "Failed" shows "Error: OK". Otherwise the body must be a JSON array of
                ' objects that each have a name key, and when several come back the last name
                ' stays. On failure this method does not touch intro_name.
                Dim jsonArray As JArray = JArray.Parse(responseContent)
                ' Iterate over the JSON array
                For Each jsonObject As JObject In jsonArray
                    ' Access properties of each object
                    intro_name.Text = jsonObject("name").ToString()
                Next
            Else
                ' Error response
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function
    ''' <summary>
    ''' Only Enter (character 13) starts the lookup. Other keys type normally, because e.Handled is
    ''' not set.
    ''' </summary>
    Private Async Sub intro_code_KeyPress(sender As Object, e As KeyPressEventArgs) Handles intro_code.KeyPress
        If e.KeyChar = Chr(13) Then
            Await GET_INTRO_NAME_HTTP()
        End If
    End Sub
End Class
