' Sends the member details shown on this form to the app's web API as an update. Clicking the save
' button runs the whole request. The form's text fields are copied into string pairs, along with
' the global cid and an update flag, and turned into JSON. The JSON is sent in a PUT request while
' a progress bar is visible. The server's reply, or the error status code, is then shown in a
' message box.
Imports System.Drawing.Drawing2D
Imports System.Net.Http
Imports System.Text
Imports System.Text.Json
Imports System.Text.Json.Serialization
Imports ValdeZo.MyConfig
Imports Newtonsoft.Json.Linq
Partial Public Class MemberEdit
    Inherits System.Windows.Forms.Form

    Public Async Function UPDATE_MEMBER_INFOHttp() As Task
        Using client As New HttpClient
            ' Define the JSON data
            Dim data As New Dictionary(Of String, String)

            data.Add("cid", MyConfig.GLobalData.cid)

            ' Every value is sent exactly as typed, with no checks or type changes. Dates and
            ' amounts therefore reach the server as raw text. Dictionary.Add throws on a repeated
            ' key, so every key in this list must stay unique.
            data.Add("member_code", member_code.Text)
            data.Add("email", email.Text)

            data.Add("office_name", office_name.Text)
            data.Add("join_date", join_date.Text)
            data.Add("form_no", form_no.Text)
            ' The key "name" is read from the mname control, and "address" below is read from
            ' paddress.
            data.Add("name", mname.Text)
            data.Add("gurdian", gurdian.Text)
            data.Add("p_address", p_address.Text)
            data.Add("dob", dob.Text)
            data.Add("age", age.Text)
            data.Add("address", paddress.Text)
            data.Add("state", mstate.Text)
            data.Add("pin_code", pin_code.Text)
            data.Add("category", category.Text)

            data.Add("maritial_status", maritial_status.Text)
            data.Add("blood_group", blood_group.Text)
            data.Add("gender", gender.Text)
            data.Add("id_proof", id_proof.Text)
            data.Add("id_proof_no", id_proof_no.Text)
            data.Add("address_proof", address_proof.Text)
            data.Add("address_proof_no", address_proof_no.Text)
            data.Add("pan_no", pan_no.Text)
            data.Add("occupation", occupation.Text)
            data.Add("nominee_name", nominee_name.Text)

            data.Add("nominee_address", nominee_address.Text)

            data.Add("nominee_dob", nominee_dob.Text)
            data.Add("nominee_relation", nominee_relation.Text)

            data.Add("reg_amount", reg_amount.Text)
            data.Add("gst", gst.Text)
            data.Add("share_amount", share_amount.Text)
            data.Add("share_no", share_no.Text)
            data.Add("intro_name", intro_name.Text)
            data.Add("intro_code", intro_code.Text)

            data.Add("remarks", remarks.Text)

            data.Add("mobile", mobile.Text)
            data.Add("phone", phone.Text)
            ' This marker goes in the same JSON object as the fields, with the string value
            ' "true".
            data.Add("UPDATE_MEMBER_INFO", "true")
            CircularProgressBar.Show()

            Dim json As String = Newtonsoft.Json.JsonConvert.SerializeObject(data)
            Dim content As StringContent = New StringContent(json, Encoding.UTF8, "application/text")
            ' Send the PUT request
            Dim response As HttpResponseMessage = Await client.PutAsync(GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Check the response status code
            If response.IsSuccessStatusCode Then
                ' Get the response content
                Dim responseContent As String = Await response.Content.ReadAsStringAsync()

                MessageBox.Show(responseContent)
            Else

                ' StatusCode.ToString gives the enum name, so a 404 shows as "Error: NotFound".
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If


        End Using
    End Function
    Private Async Sub saveBTN_Click(sender As Object, e As EventArgs) Handles saveBTN.Click

        ' The handler waits for the update to finish and adds nothing else.
        Await UPDATE_MEMBER_INFOHttp()
    End Sub

End Class
