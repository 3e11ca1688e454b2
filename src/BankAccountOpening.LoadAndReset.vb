' Fills, clears and rebuilds a bank account opening form from a remote API. Each fetch sends a PUT
' to the configured API address whose body is a JSON dictionary holding "cid" and a flag key that
' names the request. It then parses the reply as a JSON array and copies its fields into the
' form's controls. The shared uid chooses which account GET_BANK_AC_BY_UID_HTTP loads, so it must
' be set before that call. The reset button sets uid back to Nothing and rebuilds every control.
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class BankAccountOpening
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared and untyped, so one Object value is seen by every instance of this form and survives
    ''' the reset, which sets it to Nothing explicitly.
    ''' </summary>
    Public Shared Property uid()
        Get
            Return _uid
        End Get
        Set(ByVal value)
            _uid = value
        End Set
    End Property




    ''' <summary>
    ''' Disposing releases the form and all its controls and images, so this instance cannot be
    ''' shown again.
    ''' </summary>
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()


    End Sub


    ''' <summary>
    ''' Empties the text fields the account fetch fills, except mobile, phone and frc; those are
    ''' overwritten by the fetch loop anyway. Runs synchronously, and callers do not await it.
    ''' </summary>
    Public Function CLEAR_GET_BANK_AC_BY_UID() As Task

        member_code.Clear()
        form_no.Clear()
        mname.Clear()
        gurdian.Clear()
        address.Clear()
        dob.Clear()
        age.Clear()
        pin_code.Clear()
        mstate.Clear()
        nominee_name.Clear()
        nominee_address.Clear()
        nominee_dob.Clear()
        nominee_age.Clear()
        nominee_mobile.Clear()
        nominee_phone.Clear()
        nominee_id_proof.Clear()
        nominee_id_proof_no.Clear()
        nominee_relation.Clear()
        executive_code.Clear()
        guarntor_ac_no.Clear()
        guarntor_name.Clear()
        remarks.Clear()

    End Function

    ''' <summary>
    ''' Clears a narrower set than the fetch reset: dob, mstate, mobile, phone, nominee_dob,
    ''' nominee_id_proof and nominee_relation keep their values. It also clears associate_rank,
    ''' which the account fetch never fills.
    ''' </summary>
    Public Function INSERT_SAVINGS_ACC_clear() As Task

        member_code.Clear()
        form_no.Clear()
        mname.Clear()
        gurdian.Clear()
        address.Clear()
        age.Clear()
        pin_code.Clear()

        nominee_name.Clear()
        nominee_address.Clear()


        nominee_age.Clear()
        nominee_mobile.Clear()
        nominee_phone.Clear()



        nominee_id_proof_no.Clear()

        executive_code.Clear()
        associate_rank.Clear()

        guarntor_ac_no.Clear()
        guarntor_name.Clear()
        remarks.Clear()

    End Function

    ''' <summary>
    ''' Clears only the member's personal and contact fields, leaving the codes, nominee and
    ''' guarantor fields as they are.
    ''' </summary>
    Public Function GET_SINGLE_MEMBER_WITH_CODE_clear() As Task

        mname.Clear()
        gurdian.Clear()
        address.Clear()
        age.Clear()
        pin_code.Clear()
        mobile.Clear()
        phone.Clear()

    End Function

    ''' <summary>
    ''' One routine, selectImage, serves both picture boxes; it receives the box to fill.
    ''' </summary>
    Private Sub photo_Click(sender As Object, e As EventArgs) Handles photo.Click

        selectImage(photo)

    End Sub


    Private Sub sign_Click(sender As Object, e As EventArgs) Handles sign.Click

        selectImage(sign)

    End Sub



    ''' <summary>
    ''' Full reset. The images are disposed first to free their bitmaps. The controls are copied to
    ''' an array and the collection is cleared before each is disposed, so the loop never walks a
    ''' collection that is changing.
    ''' </summary>
    Private Sub Guna2Button5_Click(sender As Object, e As EventArgs) Handles Guna2Button5.Click
        uid = Nothing
        photo.Image?.Dispose()
        sign.Image?.Dispose()
        ' An upper bound of Count - 1 gives exactly Count slots; with no controls this is an empty
        ' array.
        Dim oldControls(Controls.Count - 1) As Control
        Controls.CopyTo(oldControls, 0)
        Controls.Clear()
        For Each oldControl As Control In oldControls
            oldControl.Dispose()
        Next
        InitializeComponent()
        ' Runs the load handler again so the new controls get the same setup as on first open.
        BankAccountOpening_Load(e, e)

    End Sub

    Private Sub Guna2Button7_Click(sender As Object, e As EventArgs) Handles Guna2Button7.Click
        Me.Dispose()
        Me.Hide()
        BankAccountSearch.Show()
    End Sub

    ''' <summary>
    ''' Example body: {"id":"17","cid":…,"GET_BANK_AC_BY_UID_ID":"true"}. Each array element
    ''' overwrites the same fields, so with several elements the last one wins.
    ''' </summary>
    Public Async Function GET_BANK_AC_BY_UID_HTTP() As Task

        Using client = New HttpClient

            Dim parameters = New Dictionary(Of String, String)()

            parameters.Add("id", uid)

            parameters.Add("cid", MyConfig.GLobalData.cid)
            parameters.Add("GET_BANK_AC_BY_UID_ID", "true")
            CircularProgressBar.Show()


            Dim json = JsonConvert.SerializeObject(parameters)

            ' The JSON text is sent as the raw request body.
            Dim q = New StringContent(json, Encoding.UTF8, "application/text")

            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, q)

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim result As String = Await response.Content.ReadAsStringAsync
            debugme(result.ToString)

            ' A reply of exactly "Failed" counts as an error even with a success status; the
            ' message then shows only the status, e.g. "Error: OK".
            If response.IsSuccessStatusCode AndAlso result.ToString IsNot Nothing AndAlso result.ToString <> "Failed" Then

                ' Clearing first means an empty array leaves the form blank instead of showing the
                ' previous account.
                CLEAR_GET_BANK_AC_BY_UID()

                Dim users As JArray = JArray.Parse(result)

                For Each user As JObject In users

                    member_code.Text = user.Item("member_code").ToString
                    form_no.Text = user.Item("form_no").ToString
                    mname.Text = user.Item("name").ToString
                    gurdian.Text = user.Item("gurdian").ToString
                    address.Text = user.Item("address").ToString
                    dob.Text = user.Item("dob").ToString
                    mobile.Text = user.Item("mobile").ToString
                    phone.Text = user.Item("phone").ToString
                    age.Text = user.Item("age").ToString
                    pin_code.Text = user.Item("pin_code").ToString
                    mstate.Text = user.Item("state").ToString
                    nominee_name.Text = user.Item("nominee_name").ToString
                    nominee_address.Text = user.Item("nominee_address").ToString
                    nominee_dob.Text = user.Item("nominee_dob").ToString
                    nominee_age.Text = user.Item("nominee_age").ToString
                    nominee_mobile.Text = user.Item("nominee_mobile").ToString
                    nominee_phone.Text = user.Item("nominee_phone").ToString
                    nominee_id_proof.Text = user.Item("nominee_id_proof").ToString
                    nominee_id_proof_no.Text = user.Item("nominee_id_proof_no").ToString
                    nominee_relation.Text = user.Item("nominee_relation").ToString
                    executive_code.Text = user.Item("executive_code").ToString

                    guarntor_ac_no.Text = user.Item("guarntor_ac_no").ToString
                    guarntor_name.Text = user.Item("guarntor_name").ToString
                    remarks.Text = user.Item("remarks").ToString
                    open_date.Value = user.Item("open_date").ToString
                    frc.Text = user.Item("frc").ToString
                    ' Image names are relative to APP_ROOT, e.g. image "a.jpg" loads APP_ROOT +
                    ' "/img/a.jpg". The photo and signature are each loaded only when their name is present.
                    If user.Item("image") IsNot Nothing AndAlso user.Item("image").ToString <> "" Then
                        SetImageFromUrl(MyConfig.GLobalData.APP_ROOT + "/img/" + user.Item("image").ToString, photo)
                    End If
                    If user.Item("signature") IsNot Nothing AndAlso user.Item("signature").ToString <> "" Then
                        SetImageFromUrl(MyConfig.GLobalData.APP_ROOT + "/img/" + user.Item("signature").ToString, sign)
                    End If


                Next
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If

        End Using

    End Function

    ''' <summary>
    ''' Sends no id, only cid and the flag, and adds each element's "name" to the branch list.
    ''' </summary>
    Public Async Function GET_BRANCH_NAMEHttp() As Task

        Using client = New HttpClient

            Dim parameters = New Dictionary(Of String, String)()


            parameters.Add("cid", MyConfig.GLobalData.cid)
            parameters.Add("GET_BRANCH_NAME", "true")
            CircularProgressBar.Show()


            Dim json = JsonConvert.SerializeObject(parameters)

            Dim q = New StringContent(json, Encoding.UTF8, "application/text")

            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, q)

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim result As String = Await response.Content.ReadAsStringAsync


            If response.IsSuccessStatusCode AndAlso result.ToString IsNot Nothing AndAlso result.ToString <> "Failed" Then

                Dim users As JArray = JArray.Parse(result)

                For Each user As JObject In users

                    ' Items are appended and never cleared, so a second call lists every branch
                    ' twice.
                    branch.Items.Add(user.Item("name").ToString)

                Next
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If

        End Using

    End Function


End Class
