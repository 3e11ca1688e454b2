' Loads one member record from the app's API and fills this edit form's text boxes and image boxes
' with it. There are two near-identical lookups: one by member id, run when the form loads, and
' one by member code, run from the search button. Each serializes a small dictionary as JSON and
' sends it by PUT to GLobalData.APP_API, with a flag key naming the operation, while
' CircularProgressBar is shown. It then calls CLEAR_GET_MEMBER_BY_ID and copies fields from the
' returned JSON array. Both rely on GLobalData.cid, APP_API and APP_ROOT being set before they
' run.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Net.Http
Imports ValdeZo.MyConfig
Imports System.Text

Partial Public Class MemberEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fetches by the id passed in, not by any control's text; MemberEdit_Load is the caller and
    ''' passes the form's member_id.
    ''' </summary>
    Public Async Function GET_MEMBER_BY_ID_HTTP(member_id As String) As Task
        Using client As New HttpClient()
            ' The server tells operations apart by which flag key is present, so "true" is sent as
            ' a string next to the cid and the member id.
            Dim values As New Dictionary(Of String, String) From {
                {"cid", GLobalData.cid},
                {"id", member_id},
                {"GET_MEMBER_BY_ID", "true"}
            }
            CircularProgressBar.Show()
            Dim jsonin As String = JsonConvert.SerializeObject(values)
            ' The body is JSON text even though its content type is labelled application/text, so
            ' the endpoint has to read it as a raw string.
            Dim httpRequestMessage As New StringContent(jsonin, Encoding.UTF8, "application/text")
            ' The await resumes on the form's UI thread, so the code after it can set control
            ' properties directly.
            Dim response As HttpResponseMessage = Await client.PutAsync(GLobalData.APP_API, httpRequestMessage)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim txt As String = Await response.Content.ReadAsStringAsync()
            ' A body of exactly "Failed" is handled like an HTTP error, so a 200 reply with that
            ' text goes to the Else branch.
            If response.IsSuccessStatusCode AndAlso txt.ToString IsNot Nothing AndAlso Not txt.ToString = "Failed" Then
                CLEAR_GET_MEMBER_BY_ID()
                ' JArray.Parse throws if the reply is not a JSON array, for example a bare object.
                ' The exception then propagates to whoever awaits this method.
                Dim jsonDoc = JArray.Parse(txt)
                ' Each element overwrites the same controls, so with several records the last one
                ' stays shown. An empty array fills nothing after CLEAR_GET_MEMBER_BY_ID has run.
                For Each item As JObject In jsonDoc
                    member_code.Text = item("member_code").ToString
                    join_date.Text = item("date").ToString
                    email.Text = item("email").ToString
                    office_name.Text = item("office_name").ToString
                    ' This second assignment replaces the value just taken from the date key, so
                    ' the box ends up showing the join_date field.
                    join_date.Text = item("join_date").ToString
                    form_no.Text = item("form_no").ToString
                    mname.Text = item("name").ToString
                    gurdian.Text = item("gurdian").ToString
                    p_address.Text = item("p_address").ToString
                    dob.Text = item("dob").ToString
                    age.Text = item("age").ToString
                    paddress.Text = item("address").ToString
                    mstate.Text = item("state").ToString
                    pin_code.Text = item("pin_code").ToString
                    category.Text = item("category").ToString
                    maritial_status.Text = item("maritial_status").ToString
                    blood_group.Text = item("blood_group").ToString
                    gender.Text = item("gender").ToString
                    id_proof.Text = item("id_proof").ToString
                    id_proof_no.Text = item("id_proof_no").ToString
                    address_proof.Text = item("address_proof").ToString
                    address_proof_no.Text = item("address_proof_no").ToString
                    pan_no.Text = item("pan_no").ToString
                    occupation.Text = item("occupation").ToString
                    nominee_name.Text = item("nominee_name").ToString
                    nominee_address.Text = item("nominee_address").ToString
                    nominee_dob.Text = item("nominee_dob").ToString
                    nominee_relation.Text = item("nominee_relation").ToString
                    nominee_phone.Text = item("nominee_phone").ToString
                    nominee_mobile.Text = item("nominee_mobile").ToString
                    nominee_id_proof.Text = item("nominee_id_proof").ToString
                    nominee_id_no.Text = item("nominee_id_proof_no").ToString
                    reg_amount.Text = item("reg_amount").ToString
                    share_amount.Text = item("share_amount").ToString
                    share_no.Text = item("share_no").ToString
                    intro_name.Text = item("intro_name").ToString
                    intro_code.Text = item("intro_code").ToString
                    remarks.Text = item("remarks").ToString
                    mobile.Text = item("mobile").ToString
                    phone.Text = item("phone").ToString
                    If Not item("photo").ToString Is Nothing Then
                        ' Each image path joins APP_ROOT, "/img/" and the stored file name; a
                        ' photo value of a.jpg becomes APP_ROOT followed by /img/a.jpg.
                        SetImageFromUrl(GLobalData.APP_ROOT + "/img/" + item("photo").ToString, mphoto)
                        SetImageFromUrl(GLobalData.APP_ROOT + "/img/" + item("signature").ToString, msignature)
                        SetImageFromUrl(GLobalData.APP_ROOT + "/img/" + item("doc1").ToString, mdoc1)
                        SetImageFromUrl(GLobalData.APP_ROOT + "/img/" + item("doc2").ToString, mdoc2)
                    End If
                Next
            Else
                ' StatusCode.ToString gives the enum name, so a successful call whose body was
                ' "Failed" shows "Error: OK".
                MessageBox.Show("Error: " + response.StatusCode.ToString)
            End If
        End Using
    End Function

    ''' <summary>
    ''' Same request shape as the id lookup, keyed on the code typed in the search box. Unlike that
    ''' lookup, this one also fills gst, but not date.
    ''' </summary>
    Public Async Function GET_MEMBER_BY_MEMBER_CODE_HTTP() As Task
        Using client As New HttpClient()
            Dim values As New Dictionary(Of String, String) From {
                {"cid", GLobalData.cid},
                {"member_code", searchMemberText.Text},
                {"GET_MEMBER_BY_MEMBER_CODE", "true"}
            }
            CircularProgressBar.Show()
            Dim jsonin As String = JsonConvert.SerializeObject(values)
            Dim httpRequestMessage As New StringContent(jsonin, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(GLobalData.APP_API, httpRequestMessage)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim txt As String = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso txt.ToString IsNot Nothing AndAlso Not txt.ToString = "Failed" Then
                ' Uses the same clearing routine as the id lookup before any field is written.
                CLEAR_GET_MEMBER_BY_ID()
                Dim jsonDoc = JArray.Parse(txt)
                For Each item As JObject In jsonDoc
                    member_code.Text = item("member_code").ToString
                    email.Text = item("email").ToString
                    office_name.Text = item("office_name").ToString
                    join_date.Text = item("join_date").ToString
                    form_no.Text = item("form_no").ToString
                    mname.Text = item("name").ToString
                    gurdian.Text = item("gurdian").ToString
                    p_address.Text = item("p_address").ToString
                    dob.Text = item("dob").ToString
                    age.Text = item("age").ToString
                    paddress.Text = item("address").ToString
                    mstate.Text = item("state").ToString
                    pin_code.Text = item("pin_code").ToString
                    category.Text = item("category").ToString
                    maritial_status.Text = item("maritial_status").ToString
                    blood_group.Text = item("blood_group").ToString
                    gender.Text = item("gender").ToString
                    id_proof.Text = item("id_proof").ToString
                    id_proof_no.Text = item("id_proof_no").ToString
                    address_proof.Text = item("address_proof").ToString
                    address_proof_no.Text = item("address_proof_no").ToString
                    pan_no.Text = item("pan_no").ToString
                    occupation.Text = item("occupation").ToString
                    nominee_name.Text = item("nominee_name").ToString
                    nominee_address.Text = item("nominee_address").ToString
                    nominee_dob.Text = item("nominee_dob").ToString
                    nominee_relation.Text = item("nominee_relation").ToString
                    nominee_phone.Text = item("nominee_phone").ToString
                    nominee_mobile.Text = item("nominee_mobile").ToString
                    nominee_id_proof.Text = item("nominee_id_proof").ToString
                    nominee_id_no.Text = item("nominee_id_proof_no").ToString
                    reg_amount.Text = item("reg_amount").ToString
                    gst.Text = item("gst").ToString
                    share_amount.Text = item("share_amount").ToString
                    share_no.Text = item("share_no").ToString
                    intro_name.Text = item("intro_name").ToString
                    intro_code.Text = item("intro_code").ToString
                    remarks.Text = item("remarks").ToString
                    mobile.Text = item("mobile").ToString
                    phone.Text = item("phone").ToString
                    ' Here the four images load with no surrounding check, unlike the id lookup's
                    ' block.
                    SetImageFromUrl(GLobalData.APP_ROOT + "/img/" + item("photo").ToString, mphoto)
                    SetImageFromUrl(GLobalData.APP_ROOT + "/img/" + item("signature").ToString, msignature)
                    SetImageFromUrl(GLobalData.APP_ROOT + "/img/" + item("doc1").ToString, mdoc1)
                    SetImageFromUrl(GLobalData.APP_ROOT + "/img/" + item("doc2").ToString, mdoc2)
                Next
            Else
                MessageBox.Show("Error: " + response.StatusCode.ToString)
            End If
        End Using
    End Function

    ''' <summary>
    ''' Being Async Sub, the click handler returns at once while the lookup runs, and another click
    ''' starts a second request.
    ''' </summary>
    Private Async Sub searchMember_Click(sender As Object, e As EventArgs) Handles searchMember.Click
        Await GET_MEMBER_BY_MEMBER_CODE_HTTP()
    End Sub
    ''' <summary>
    ''' member_id must be set on the form before it loads. When it is Nothing, a message is shown,
    ''' no request is sent and no fields are filled.
    ''' </summary>
    Private Async Sub MemberEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If member_id Is Nothing Then
            MessageBox.Show("Sorry! we can not proceed")
        Else
            ' The id lookup is awaited here, so the form is filled from the server reply during
            ' Load.
            Await GET_MEMBER_BY_ID_HTTP(member_id)
        End If


    End Sub
End Class
