' Saves, updates and looks up bank account records by sending JSON to the single API address in
' MyConfig.GLobalData.APP_API with HTTP PUT. Each request names its operation with a flag key set
' to "true", not with a different URL. The save button chooses update or insert depending on
' whether uid is set. Pressing Enter in the member code box fetches that member and copies the
' reply into the form's fields. Each call creates its own HttpClient, shows the progress bar while
' the request runs, and reports the server's reply in a message box.
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text.Json.Serialization
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class BankAccountOpening
    ''' <summary>
    ''' Collects the form's text fields and the session values cid and uid into a dictionary, then
    ''' sends it serialized as a flat JSON object. Dictionary.Add throws on a duplicate key, so
    ''' adding any key twice would fail before the request is sent. The session uid is sent under
    ''' the key "eid".
    ''' </summary>
    Public Async Function INSERT_SAVINGS_ACCHttp() As Task
        Using _httpClient As New Net.Http.HttpClient
            Dim collection As Dictionary(Of String, String) = New Dictionary(Of String, String)()
            collection.Add("cid", MyConfig.GLobalData.cid)
            collection.Add("eid", MyConfig.GLobalData.uid)
            collection.Add("member_code", member_code.Text)
            collection.Add("branch", branch.Text)
            collection.Add("account_type", account_type.Text)
            collection.Add("access_type", access_type.Text)
            collection.Add("form_no", form_no.Text)
            collection.Add("name", mname.Text)
            collection.Add("gurdian", gurdian.Text)
            collection.Add("address", address.Text)
            collection.Add("dob", dob.Text)
            collection.Add("age", age.Text)
            collection.Add("pin_code", pin_code.Text)
            collection.Add("state", mstate.Text)
            collection.Add("mobile", mobile.Text)
            collection.Add("phone", phone.Text)
            collection.Add("nominee_name", nominee_name.Text)
            collection.Add("nominee_address", nominee_address.Text)
            collection.Add("nominee_dob", nominee_dob.Text)
            collection.Add("nominee_age", nominee_age.Text)
            collection.Add("nominee_mobile", nominee_mobile.Text)
            collection.Add("nominee_phone", nominee_phone.Text)
            collection.Add("nominee_id_proof", nominee_id_proof.Text)
            collection.Add("nominee_id_proof_no", nominee_id_proof_no.Text)
            collection.Add("nominee_relation", nominee_relation.Text)
            collection.Add("open_date", open_date.Text)
            ' The executive_code box is sent as associate_code. The update sends it under the same
            ' key, and the lookup fills the box from intro_code.
            collection.Add("associate_code", executive_code.Text)
            collection.Add("frc", frc.Text)
            collection.Add("associate_rank", associate_rank.Text)
            collection.Add("guarntor_ac_no", guarntor_ac_no.Text)
            collection.Add("guarntor_name", guarntor_name.Text)
            collection.Add("remarks", remarks.Text)
            ' Every new account is submitted with approval "Pending" and status "Active", whatever
            ' the form shows.
            collection.Add("approval", "Pending")
            collection.Add("status", "Active")
            ' The server picks the operation from this flag key. All three requests in this class
            ' go to the same APP_API address.
            collection.Add("INSERT_SAVINGS_ACC", "true")
            CircularProgressBar.Show()
            Dim content As New StringContent(JsonConvert.SerializeObject(collection), Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await _httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Only a 2xx status leads to the body being read and shown as-is. Any other status
            ' shows just the status name, for example "Error: NotFound", and the body is never
            ' read.
            If response.IsSuccessStatusCode() Then
                Dim apiResponse As String = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(apiResponse)
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString)
            End If
        End Using
    End Function
    ''' <summary>
    ''' Sends the typed member code with cid and fills the form from the JSON array that comes back.
    ''' The whole lookup is driven by the Enter key handler below.
    ''' </summary>
    Public Async Function GET_SINGLE_MEMBER_WITH_CODEHttp() As Task
        Dim response As HttpResponseMessage
        Using _httpClient As New Net.Http.HttpClient
            Dim collection As Dictionary(Of String, String) = New Dictionary(Of String, String)()
            collection.Add("member_code", member_code.Text)
            collection.Add("cid", MyConfig.GLobalData.cid)
            collection.Add("GET_SINGLE_MEMBER_WITH_CODE", "true")
            CircularProgressBar.Show()
            Dim content As New StringContent(JsonConvert.SerializeObject(collection), Encoding.UTF8, "application/text")
            response = Await _httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' The body is read before the status is checked, so it is read even for a failed
            ' status.
            Dim apiResponse As String = Await response.Content.ReadAsStringAsync()
            Dim responsedata = apiResponse
            ' The form is filled only for a success status whose body is not the literal text
            ' "Failed". Any other body must be a JSON array of objects, or JArray.Parse throws.
            If (response.IsSuccessStatusCode AndAlso responsedata.ToString() IsNot Nothing) AndAlso responsedata.ToString() <> "Failed" Then
                ' The clear routine runs once, before any field is filled from the reply.
                GET_SINGLE_MEMBER_WITH_CODE_clear()
                Dim jsonArray As JArray
                jsonArray = JArray.Parse(responsedata)
                ' Each object writes to the same text boxes, so if the array holds several
                ' objects, the last one's values stay. An empty array leaves the fields as the
                ' clear routine left them. Every key read here must be present: a missing key
                ' yields Nothing, and calling ToString on it throws.
                For Each jsonObj As JObject In jsonArray
                    mname.Text = jsonObj("name").ToString()
                    gurdian.Text = jsonObj("gurdian").ToString()
                    address.Text = jsonObj("address").ToString()
                    dob.Text = jsonObj("dob").ToString()
                    age.Text = jsonObj("age").ToString()
                    pin_code.Text = jsonObj("pin_code").ToString()

                    mobile.Text = jsonObj("mobile").ToString()
                    phone.Text = jsonObj("phone").ToString()
                    nominee_name.Text = jsonObj("nominee_name").ToString()
                    nominee_address.Text = jsonObj("nominee_address").ToString()
                    nominee_dob.Text = jsonObj("nominee_dob").ToString()
                    nominee_age.Text = jsonObj("nominee_age").ToString()
                    nominee_mobile.Text = jsonObj("nominee_mobile").ToString()
                    nominee_phone.Text = jsonObj("nominee_phone").ToString()
                    nominee_id_proof.Text = jsonObj("nominee_id_proof").ToString()
                    nominee_id_proof_no.Text = jsonObj("nominee_id_proof_no").ToString()
                    nominee_relation.Text = jsonObj("nominee_relation").ToString()
                    ' The server field intro_code fills the same box that insert and update send
                    ' back as associate_code.
                    executive_code.Text = jsonObj("intro_code").ToString()
                    mstate.Text = jsonObj("state").ToString()
                    remarks.Text = jsonObj("remarks").ToString()
                    ' Images load only when "photo" exists and is not JSON null. The URL is
                    ' APP_ROOT + "/img/" + the stored name, so a photo value of "a.jpg" loads
                    ' APP_ROOT/img/a.jpg. The signature load sits inside the same check, so it
                    ' depends only on the photo being present.
                    If (jsonObj("photo") IsNot Nothing AndAlso jsonObj("photo").Type <> JTokenType.Null) Then


                        ConstFunctions.SetImageFromUrl(MyConfig.GLobalData.APP_ROOT + "/img/" + jsonObj("photo").ToString(), photo)
                        ConstFunctions.SetImageFromUrl(MyConfig.GLobalData.APP_ROOT + "/img/" + jsonObj("signature").ToString(), sign)

                    End If
                Next

            End If
        End Using


    End Function
    ''' <summary>
    ''' Edits the record whose id comes from uid. Unlike the insert, it sends no member_code, eid,
    ''' frc, approval or status, and it adds a "photo" entry taken from the photo control's Text.
    ''' </summary>
    Public Async Function UPDATE_BANK_AC_INFOHttp() As Task
        Using _httpClient As New Net.Http.HttpClient
            Dim collection As Dictionary(Of String, String) = New Dictionary(Of String, String)()
            collection.Add("id", uid.ToString())
            collection.Add("cid", MyConfig.GLobalData.cid)
            collection.Add("branch", branch.Text)
            collection.Add("open_date", open_date.Text)
            collection.Add("account_type", account_type.Text)
            collection.Add("access_type", access_type.Text)
            collection.Add("form_no", form_no.Text)
            collection.Add("name", mname.Text)
            collection.Add("phone", phone.Text)
            collection.Add("mobile", mobile.Text)
            collection.Add("gurdian", gurdian.Text)
            collection.Add("address", address.Text)
            collection.Add("dob", dob.Text)
            collection.Add("age", age.Text)
            collection.Add("photo", photo.Text)
            collection.Add("pin_code", pin_code.Text)
            collection.Add("state", mstate.Text)
            collection.Add("nominee_name", nominee_name.Text)
            collection.Add("nominee_address", nominee_address.Text)
            collection.Add("nominee_dob", nominee_dob.Text)
            collection.Add("nominee_age", nominee_age.Text)
            collection.Add("nominee_mobile", nominee_mobile.Text)
            collection.Add("nominee_phone", nominee_phone.Text)
            collection.Add("nominee_id_proof", nominee_id_proof.Text)
            collection.Add("nominee_id_proof_no", nominee_id_proof_no.Text)
            collection.Add("nominee_relation", nominee_relation.Text)
            collection.Add("associate_code", executive_code.Text)
            collection.Add("associate_rank", associate_rank.Text)
            collection.Add("guarntor_ac_no", guarntor_ac_no.Text)
            collection.Add("guarntor_name", guarntor_name.Text)
            collection.Add("remarks", remarks.Text)
            collection.Add("UPDATE_BANK_AC_INFO", "true")
            CircularProgressBar.Show()
            Dim content As New StringContent(JsonConvert.SerializeObject(collection), Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await _httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            If response.IsSuccessStatusCode() Then
                Dim apiResponse As String = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(apiResponse)
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString)
            End If
        End Using
    End Function
    ''' <summary>
    ''' A non-Nothing uid means an existing record was loaded for editing, so the save updates it.
    ''' Otherwise a new savings account is inserted.
    ''' </summary>
    Private Async Sub Guna2Button6_Click(sender As Object, e As EventArgs) Handles Guna2Button6.Click
        If uid IsNot Nothing Then
            Await UPDATE_BANK_AC_INFOHttp()
        Else
            Await INSERT_SAVINGS_ACCHttp()
        End If

    End Sub
    ''' <summary>
    ''' Chr(13) is the carriage return that the Enter key produces. Other keys are left alone, and
    ''' the lookup uses whatever member_code text is present at that moment.
    ''' </summary>
    Private Async Sub member_code_KeyPress(sender As Object, e As KeyPressEventArgs) Handles member_code.KeyPress
        If e.KeyChar = Chr(13) Then
            Await GET_SINGLE_MEMBER_WITH_CODEHttp()

        End If
    End Sub


End Class
