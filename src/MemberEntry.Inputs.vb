' Handles input on the member entry form. It resets fields, passes picture boxes to selectImage,
' and fills age boxes through getAgeFromDate. It also derives GST and share counts from the
' registration amount and fills three combo boxes from the app API. Typing in reg_amount writes
' share_amount, whose own handler then recomputes share_no, so both handlers run on one edit. The
' three fetch functions send the same PUT request shape, differing only in the flag key and in
' which JSON field lands in which combo box.
Imports System.Net.Http
Imports System.Drawing.Image
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports ValdeZo.MyConfig
Partial Public Class MemberEntry
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Only text boxes are reset. Date pickers, the gst and same_address checkboxes, the images
    ''' and nominee_age keep their values; gst_amount is emptied when reg_amount is cleared.
    ''' </summary>
    Function clearForm()
        member_code.Clear()
        form_no.Clear()
        mname.Clear()
        gurdian.Clear()
        p_address.Clear()
        age.Clear()
        paddress.Clear()
        pin_code.Clear()
        id_proof_no.Clear()
        address_proof_no.Clear()
        pan_no.Clear()
        occupation.Clear()
        ' Clearing raises reg_amount_TextChanged, and the empty text fails conversion there, so
        ' gst_amount and share_no are emptied by it.
        reg_amount.Clear()
        share_amount.Clear()
        share_no.Clear()
        intro_name.Clear()
        intro_code.Clear()
        remarks.Clear()
    End Function

    Private Sub mphoto_Click(sender As Object, e As EventArgs) Handles mphoto.Click
        selectImage(mphoto)

    End Sub

    Private Sub newBTN_Click(sender As Object, e As EventArgs) Handles newBTN.Click
        clearForm()
    End Sub

    Private Sub msignature_Click(sender As Object, e As EventArgs) Handles msignature.Click
        selectImage(msignature)

    End Sub

    Private Sub mdoc1_Click(sender As Object, e As EventArgs) Handles mdoc1.Click
        selectImage(mdoc1)
    End Sub

    Private Sub mdoc2_Click(sender As Object, e As EventArgs) Handles mdoc2.Click
        selectImage(mdoc2)

    End Sub

    Private Sub MemberEntry_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Private Sub Guna2Button7_Click(sender As Object, e As EventArgs) Handles Guna2Button7.Click
        MemberSearch.Show()

    End Sub

    Private Sub dob_ValueChanged(sender As Object, e As EventArgs) Handles dob.ValueChanged
        getAgeFromDate(dob, age)
    End Sub

    Private Sub nominee_dob_ValueChanged(sender As Object, e As EventArgs) Handles nominee_dob.ValueChanged
        getAgeFromDate(nominee_dob, nominee_age)
    End Sub

    Private Sub same_address_CheckedChanged(sender As Object, e As EventArgs) Handles same_address.CheckedChanged
        ' The address is copied once, at the moment the box becomes checked. Later edits to
        ' p_address are not mirrored, and unchecking leaves paddress as it is.
        If same_address.Checked = True Then
            paddress.Text = p_address.Text
        End If
    End Sub

    Function CLEAR_GET_INTRO_NAME() As Task
        intro_name.Clear()

    End Function

    Private Sub reg_amount_TextChanged(sender As Object, e As EventArgs) Handles reg_amount.TextChanged
        Try
            ' The text converts implicitly to Decimal, so empty or non-numeric input throws. The
            ' Catch then empties gst_amount and share_no so no previous values remain.
            Dim regAmount As Decimal = reg_amount.Text
            ' Setting share_amount raises share_amount_TextChanged, which recomputes share_no from
            ' this same value before the code below overwrites it.
            share_amount.Text = regAmount

            If gst.Checked = True Then
                ' Example: with regAmount 1000 and gst_percentage 18, this gives 1000 + 1000 * 18
                ' / 100 = 1180. When gst is unchecked, gst_amount just echoes the amount.
                Dim total_amount As Decimal = regAmount + regAmount * GLobalData.gst_percentage / 100
                gst_amount.Text = total_amount
            Else
                gst_amount.Text = regAmount
            End If

            Dim availableShare As Decimal
            ' Decimal division can leave a fraction. For example, 1005 with share_price 10 gives
            ' 100.5, and share_no shows it as is. A zero share_price throws and lands in the
            ' Catch.
            availableShare = regAmount / GLobalData.share_price

            ' Caps the count at the shares still available. For example, 100 computed against 50
            ' available shows 50.
            If availableShare > GLobalData.available_share Then
                availableShare = GLobalData.available_share
            End If


            share_no.Text = availableShare


        Catch ex As Exception
            ' Both fields are emptied so that no value computed from an earlier amount stays
            ' visible after invalid input.
            gst_amount.Clear()
            share_no.Clear()
        End Try
    End Sub


    Private Sub share_amount_TextChanged(sender As Object, e As EventArgs) Handles share_amount.TextChanged

        Try
            ' Uses the same conversion and cap as reg_amount_TextChanged. Its Catch is empty, so
            ' non-numeric text here leaves share_no at whatever it held before.
            Dim regAmount As Decimal = share_amount.Text
            Dim availableShare As Decimal
            availableShare = regAmount / GLobalData.share_price

            If availableShare > GLobalData.available_share Then
                availableShare = GLobalData.available_share
            End If
            share_no.Text = availableShare

        Catch ex As Exception

        End Try
    End Sub

    Async Function GET_BRANCH_NAMEHttp() As Task

        Using httpClient As New HttpClient()
            ' The body is a JSON object holding cid and a flag key that tells the API which list
            ' to return.
            Dim json = JsonConvert.SerializeObject(
                 New Dictionary(Of String, String) From {
                     {"cid", GLobalData.cid},
                     {"GET_BRANCH_NAME", "true"}
                 })
            Dim content As New StringContent(json, System.Text.Encoding.UTF8, "application/text")
            ' Sends the JSON with PutAsync to APP_API, declared as application/text, and waits for
            ' the whole body as a string.
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(GLobalData.APP_API, content)
            Dim responseData = Await response.Content.ReadAsStringAsync()

            ' Handle the response
            If response.IsSuccessStatusCode AndAlso responseData.ToString() IsNot Nothing AndAlso Not responseData.ToString = "Failed" Then
                ' A successful body is expected to be a JSON array of objects. A body that is not
                ' an array makes JArray.Parse throw out of this function.
                Dim jsonObject As JArray = JArray.Parse(responseData)
                For Each item As JObject In jsonObject
                    ' Items are appended without clearing office_name first, so calling this
                    ' function again adds duplicate entries.
                    office_name.Items.Add(item("name").ToString)
                Next
            Else
                ' A body of exactly "Failed" also reaches this branch even with a success status,
                ' so the message can then show a success code.
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    Async Function GET_STATE_NAMEHttp() As Task

        Using httpClient As New HttpClient()
            ' Uses the same request as GET_BRANCH_NAMEHttp, with the GET_STATE_NAME flag.
            Dim json = JsonConvert.SerializeObject(
                 New Dictionary(Of String, String) From {
                     {"cid", GLobalData.cid},
                     {"GET_STATE_NAME", "true"}
                 })
            Dim content As New StringContent(json, System.Text.Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(GLobalData.APP_API, content)
            Dim responseData = Await response.Content.ReadAsStringAsync()

            ' Handle the response
            If response.IsSuccessStatusCode AndAlso responseData.ToString() IsNot Nothing AndAlso Not responseData.ToString = "Failed" Then
                Dim jsonObject As JArray = JArray.Parse(responseData)
                For Each item As JObject In jsonObject
                    ' Each object's title field fills mstate, appended the same way as the branch
                    ' names.
                    mstate.Items.Add(item("title").ToString)
                Next
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function


    Async Function GET_BANK_NAMEHttp() As Task

        Using httpClient As New HttpClient()
            ' Uses the same request as the other fetches, with the GET_BANK_NAME flag.
            Dim json = JsonConvert.SerializeObject(
                 New Dictionary(Of String, String) From {
                     {"cid", GLobalData.cid},
                     {"GET_BANK_NAME", "true"}
                 })
            Dim content As New StringContent(json, System.Text.Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(GLobalData.APP_API, content)
            Dim responseData = Await response.Content.ReadAsStringAsync()

            ' Handle the response
            If response.IsSuccessStatusCode AndAlso responseData.ToString() IsNot Nothing AndAlso Not responseData.ToString = "Failed" Then
                Dim jsonObject As JArray = JArray.Parse(responseData)
                For Each item As JObject In jsonObject
                    ' Each object's ac_no field fills diposit_ac. As with the others, the list is
                    ' not cleared first.
                    diposit_ac.Items.Add(item("ac_no").ToString)
                Next
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

End Class
