' A Windows Forms screen for editing a stored personal loan entry. On load it fills the duration
' and installment-type lists from GLobalData, requests the loan type titles, and, when id is set,
' fetches the stored loan into the fields. Pressing Enter in the member or agent code box looks up
' that person's details. The calculate button derives installment counts and the EMI from
' duration, amount and interest, and the save button sends the whole form back with an update
' flag. Every request PUTs a JSON dictionary to GLobalData.APP_API, with cid from GLobalData and a
' flag key naming the operation; replies are JSON arrays or the text Failed.
Imports System.Net.Http
Imports System.Net.WebRequestMethods
Imports System.Text
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports ValdeZo.MyConfig
Public Class PersonalLoanEdit
    ''' <summary>
    ''' Untyped key of the loan being edited, sent as "id" when loading and saving; it must be set
    ''' before the form loads, since Load fetches a stored record only when it is not Nothing.
    ''' </summary>
    Public Property id
    ''' <summary>
    ''' True only while GET_SINGLE_E_LOAN_INFO_HTTP sets the loan_type selection, so the selection
    ''' handler returns without requesting the default interest.
    ''' </summary>
    Private loadingRecord As Boolean
    ''' <summary>
    ''' Runs synchronously before a successful member lookup refills these boxes; agent_code is
    ''' deliberately left alone, so an agent code already present survives and blocks the intro_code
    ''' fill.
    ''' </summary>
    Public Function CLEAR_GET_USER_INFO_WITH_M_CODE() As Task
        mname.Clear()
        gurdian.Clear()
        address.Clear()
        mobile.Clear()
        Phone.Clear()
        nominee_name.Clear()
        nominee_address.Clear()
        nominee_id_proof_no.Clear()
        relation.Clear()
        nominee_id_proof.Clear()
    End Function
    ''' <summary>
    ''' Derives remaining installments as total minus paid, e.g. 24 total and 5 paid give 19; if
    ''' paid exceeds total, say 30 of 24, the user is alerted, rest becomes 24 and paid is reset to
    ''' 0.
    ''' </summary>
    Function getRestInstallments()
        ' Empty or non-numeric counts make CDbl throw; the user is alerted and installment_rest
        ' is cleared.
        Try
            Dim total = CDbl(installment_total.Text)
            Dim paid = CDbl(installment_paid.Text)
            Dim result = total - paid
            If result >= 0 Then
                installment_rest.Text = result
            Else
                alert("Please enter a valid range", "Error!")
                installment_rest.Text = total
                installment_paid.Text = 0
            End If
        Catch ex As Exception
            alert("Please enter a valid range", "Error!")
            installment_rest.Clear()
        End Try
    End Function
    ''' <summary>
    ''' Sets the installment count from the duration and type, then recomputes the remainder; e.g.
    ''' "2Y" gives 24 for Monthly, 730 for Daily and 1 for any other type. Any conversion error is
    ''' swallowed, leaving the fields as they were.
    ''' </summary>
    Private Function CalculateInstallments()
        Try
            ' Only the letter Y is stripped, so duration items must be a number followed by Y for
            ' CDbl to succeed.
            Dim year = CDbl(loan_for.Text.Replace("Y", ""))
            Dim type = installment_type.Text
            Dim total_installment = 0.0
            If type = "Monthly" Then
                total_installment = year * 12
            ElseIf type = "Daily" Then
                total_installment = year * 365
            Else
                total_installment = 1
            End If
            installment_total.Text = total_installment
            getRestInstallments()
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Applies flat interest once to the principal, regardless of years, then spreads the total
    ''' over the installments. E.g. amount 10000, interest "12%", "2Y" Monthly: interest 1200, total
    ''' 11200, EMI 11200/12/2 = 466.67; Daily gives 11200/365/2 = 15.34. Other installment types
    ''' leave the EMI fields untouched.
    ''' </summary>
    Public Function generateEMI()
        Dim year As Double
        Dim amount As Double
        Dim interest As Double
        If loan_for.Text.Length > 0 Then
            ' Amount and interest must be numeric (interest may end in %), since these conversions
            ' sit outside the Try blocks below and any exception reaches the caller.
            year = CDbl(loan_for.Text.Replace("Y", ""))
            amount = CDbl(Me.amount.Text)
            interest = CDbl(Me.interest.Text.Replace("%", ""))


            If installment_type.Text = "Daily" Then
                Try
                    Dim interest_amount = Math.Round((amount * interest / 100), 2)
                    with_interest.Text = interest_amount

                    total_collection.Text = interest_amount + amount
                    Dim total = interest_amount + amount
                    Dim total_installments = total
                    emi.Text = Math.Round(((((total_installments) / 365) / year)), 2)
                Catch ex As Exception
                    debugme(ex.Message)
                End Try
            ElseIf installment_type.Text = "Monthly" Then
                Try
                    Dim interest_amount = Math.Round((amount * interest / 100), 2)
                    with_interest.Text = interest_amount

                    total_collection.Text = interest_amount + amount
                    Dim total = interest_amount + amount
                    Dim total_installments = total
                    emi.Text = Math.Round(((((total_installments) / 12) / year)), 2)
                Catch ex As Exception
                    debugme(ex.Message)
                End Try
            End If
        End If

    End Function

    ''' <summary>
    ''' Back button: disposes this form and shows LoanEntry.
    ''' </summary>
    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Dispose()
        Hide()
        LoanEntry.Show()
    End Sub

    ''' <summary>
    ''' Closes the form without opening another screen.
    ''' </summary>
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Dispose()
        hide()
    End Sub

    ''' <summary>
    ''' Clears the loan fields that a stored record then refills; called only after a successful
    ''' record fetch, so a failed fetch leaves the old values visible.
    ''' </summary>
    Public Function CLEAR_GET_SINGLE_E_LOAN_INFO() As Task
        interest.Clear()
        start_date.Clear()
        amount.Clear()
        emi.Clear()
        installment_total.Clear()
        installment_paid.Clear()
        installment_rest.Clear()
        member_code.Clear()
        agent_code.Clear()
    End Function
    ''' <summary>
    ''' Installment count and remainder are computed first, then the interest, total collection and
    ''' EMI fields.
    ''' </summary>
    Private Sub calculate_Click(sender As Object, e As EventArgs) Handles calculate.Click
        If member_code.Text IsNot Nothing Then
            CalculateInstallments()
            generateEMI()
        End If
    End Sub
    ''' <summary>
    ''' Appends every returned title to loan_type without clearing it first, so calling this again
    ''' would duplicate entries. It must finish before a stored record is selected by title.
    ''' </summary>
    Public Async Function GET_LOAN_TYEPESHttp() As Task
        Using httpClient As New HttpClient()
            Dim data As New Dictionary(Of String, String) From {
                    {"cid", GLobalData.cid},
                    {"type", "Single"},
                    {"GET_LOAN_TYEPES", "true"}
                }
            CircularProgressBar.Show()
            Dim json = Newtonsoft.Json.JsonConvert.SerializeObject(data)
            ' The body is JSON even though the content type is labelled application/text.
            Dim stringContent As New StringContent(json, Encoding.UTF8, "application/text")
            Dim response = Await httpClient.PutAsync(GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseValue = Await response.Content.ReadAsStringAsync()
            ' The server returns the literal body Failed when there is no data; anything else is
            ' parsed as a JSON array of objects, and JArray.Parse throws on a non-array body.
            If response.IsSuccessStatusCode AndAlso responseValue.ToString IsNot Nothing AndAlso responseValue.ToString <> "Failed" Then
                Dim jResults As JArray = JArray.Parse(responseValue)
                For Each jResult As JObject In jResults
                    loan_type.Items.Add(jResult("title").ToString)

                Next
            Else
                MessageBox.Show("Loan data not found!")
            End If
        End Using
    End Function
    ''' <summary>
    ''' Fetches the configured interest for the selected loan title; if several rows come back, the
    ''' last one's interest wins.
    ''' </summary>
    Public Async Function GET_SINGLE_LOAN_INFO_HTTP() As Task
        Using httpClient As New HttpClient()
            Dim data As New Dictionary(Of String, String) From {
                    {"cid", GLobalData.cid},
                    {"title", loan_type.Text},
                    {"type", "Single"},
                    {"GET_SINGLE_LOAN_INFO", "true"}
                }
            CircularProgressBar.Show()
            Dim json = Newtonsoft.Json.JsonConvert.SerializeObject(data)
            Dim stringContent As New StringContent(json, Encoding.UTF8, "application/text")
            Dim response = Await httpClient.PutAsync(GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseValue = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso responseValue.ToString IsNot Nothing AndAlso responseValue.ToString <> "Failed" Then
                Dim jResults As JArray = JArray.Parse(responseValue)
                For Each jResult As JObject In jResults
                    interest.Text = jResult("interest").ToString
                Next
            Else
                MessageBox.Show("Error!")
            End If
        End Using
    End Function
    ''' <summary>
    ''' Looks up a member by code and fills the member and nominee fields from the reply, clearing
    ''' them first only once the reply is known to be good.
    ''' </summary>
    Public Async Function GET_USER_INFO_WITH_M_CODE_HTTP() As Task
        Using httpClient As New HttpClient()

            Dim data As New Dictionary(Of String, String) From {
                {"cid", GLobalData.cid},
                {"member_code", member_code.Text},
                {"GET_USER_INFO_WITH_M_CODE", "true"}
            }

            CircularProgressBar.Show()
            Dim json = JsonConvert.SerializeObject(data)
            Dim stringContent As New StringContent(json, Encoding.UTF8, "application/text")
            Dim response = Await httpClient.PutAsync(GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseValue = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso responseValue.ToString IsNot Nothing AndAlso responseValue.ToString <> "Failed" Then
                CLEAR_GET_USER_INFO_WITH_M_CODE()
                Dim jResults As JArray = JArray.Parse(responseValue)
                For Each jResult As JObject In jResults
                    mname.Text = jResult("name").ToString
                    gurdian.Text = jResult("gurdian").ToString
                    address.Text = jResult("address").ToString
                    mobile.Text = jResult("mobile").ToString
                    Phone.Text = jResult("phone").ToString
                    nominee_name.Text = jResult("nominee_name").ToString
                    nominee_address.Text = jResult("nominee_address").ToString
                    relation.Text = jResult("nominee_relation").ToString
                    nominee_id_proof.Text = jResult("nominee_id_proof").ToString
                    nominee_id_proof_no.Text = jResult("nominee_id_proof_no").ToString
                    ' Keeps an agent code already typed or loaded from the record; only an empty
                    ' box takes the member's intro_code.
                    If String.IsNullOrEmpty(agent_code.Text) Then
                        agent_code.Text = jResult("intro_code").ToString
                    End If
                Next
            Else
                MessageBox.Show("Error: " + response.StatusCode.ToString)
            End If
        End Using
    End Function
    Private Async Sub member_code_KeyPress(sender As Object, e As KeyPressEventArgs) Handles member_code.KeyPress
        ' Character 13 is the Enter key, so lookups run only when the user confirms the code.
        If e.KeyChar = ChrW(13) Then
            Await GET_USER_INFO_WITH_M_CODE_HTTP()
        End If
    End Sub

    Private Async Sub agent_code_KeyPress(sender As Object, e As KeyPressEventArgs) Handles agent_code.KeyPress
        If e.KeyChar = ChrW(13) Then
            Await GET_AGENT_INFO_HTTP()
        End If
    End Sub
    ''' <summary>
    ''' Looks up the agent by the code in agent_code, sent as executive_code, and shows name and
    ''' rank.
    ''' </summary>
    Public Async Function GET_AGENT_INFO_HTTP() As Task
        Using httpClient As New HttpClient()

            Dim data As New Dictionary(Of String, String) From {
                {"cid", GLobalData.cid},
                {"executive_code", agent_code.Text},
                {"GET_AGENT_INFO", "true"}
            }

            CircularProgressBar.Show()
            Dim json = JsonConvert.SerializeObject(data)
            Dim stringContent As New StringContent(json, Encoding.UTF8, "application/text")
            Dim response = Await httpClient.PutAsync(GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseValue = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso responseValue.ToString IsNot Nothing AndAlso responseValue.ToString <> "Failed" Then
                Dim jResults As JArray = JArray.Parse(responseValue)
                For Each jResult As JObject In jResults
                    agent_name.Text = jResult("name").ToString
                    agent_rank.Text = jResult("rank").ToString
                Next
            Else
                MessageBox.Show("Error: " + response.StatusCode.ToString)
            End If
        End Using
    End Function
    ''' <summary>
    ''' Despite the name, this sends UPDATE_LOAN_ENTRY with the current id, so it rewrites the
    ''' stored record. Each save resets approval to Pending and status to Active, and emi.Text goes
    ''' out twice, as installment_amount and as emi. The server's reply body is shown to the user
    ''' unchanged.
    ''' </summary>
    Public Async Function ADD_NEW_LOAN_ENTRYHttp() As Task
        Using httpClient As New HttpClient()

            Dim data As New Dictionary(Of String, String) From {
                {"id", id},
                {"cid", GLobalData.cid},
                {"branch", GLobalData.branch},
                {"bid", GLobalData.bid},
                {"uid", GLobalData.uid},
                {"title", loan_type.Text},
                {"member_name", mname.Text},
                {"member_code", member_code.Text},
                {"total_collection", total_collection.Text},
                {"installment_total", installment_total.Text},
                {"installment_paid", installment_paid.Text},
                {"installment_rest", installment_rest.Text},
                {"installment_amount", emi.Text},
                {"amount", amount.Text},
                {"interest", interest.Text},
                {"emi", emi.Text},
                {"duration", loan_for.Text},
                {"loan_type", loan_type.Text},
                {"installment_type", installment_type.Text},
                {"approval", "Pending"},
                {"status", "Active"},
                {"executive_code", agent_code.Text},
                {"start_date", start_date.Text},
                {"UPDATE_LOAN_ENTRY", "true"}
            }
            CircularProgressBar.Show()
            Dim json = Newtonsoft.Json.JsonConvert.SerializeObject(data)
            Dim stringContent As New StringContent(json, Encoding.UTF8, "application/text")
            Dim rp As HttpResponseMessage = Await httpClient.PutAsync(GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            If rp.IsSuccessStatusCode Then
                Dim responseContent As String = Await rp.Content.ReadAsStringAsync()
                MessageBox.Show(responseContent)
            Else
                ' Handle error response from server
                MessageBox.Show("Error!")
            End If
        End Using
    End Function
    ''' <summary>
    ''' A stored record load does not fill mname, so saving an edited record needs the member lookup
    ''' (Enter in member_code) to have run first.
    ''' </summary>
    Private Async Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        If mname.Text.Length > 0 Then
            Await ADD_NEW_LOAN_ENTRYHttp()
        Else
            alert("Please enter details!", "Error!")
        End If
    End Sub

    ''' <summary>
    ''' Picking a loan type replaces the interest field with that type's configured rate, except
    ''' during a record load.
    ''' </summary>
    Private Async Sub loan_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles loan_type.SelectedIndexChanged
        If loadingRecord Then Return
        Await GET_SINGLE_LOAN_INFO_HTTP()
    End Sub

    ''' <summary>
    ''' Fetches the stored loan by id and fills the loan fields. Combo values are set by
    ''' SelectedItem, so they rely on the lists filled during Load.
    ''' </summary>
    Public Async Function GET_SINGLE_E_LOAN_INFO_HTTP() As Task
        Using httpClient As New HttpClient()
            Dim data As New Dictionary(Of String, String) From {
                {"cid", GLobalData.cid},
                {"id", id},
                {"GET_SINGLE_E_LOAN_INFO", "true"}
            }
            CircularProgressBar.Show()
            Dim json = Newtonsoft.Json.JsonConvert.SerializeObject(data)
            Dim stringContent As New StringContent(json, Encoding.UTF8, "application/text")
            Dim response = Await httpClient.PutAsync(GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseValue = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso responseValue.ToString IsNot Nothing AndAlso responseValue.ToString <> "Failed" Then
                CLEAR_GET_SINGLE_E_LOAN_INFO()
                Dim jResults As JArray = JArray.Parse(responseValue)
                For Each jResult As JObject In jResults
                    ' Selecting the loan type raises SelectedIndexChanged; the loadingRecord flag
                    ' keeps it from requesting the default interest over the stored one.
                    loadingRecord = True
                    loan_type.SelectedItem = jResult("loan_type").ToString
                    loadingRecord = False
                    ' Set after loadingRecord is cleared; only loan_type's handler checks the
                    ' flag, so these selections trigger no requests.
                    installment_type.SelectedItem = jResult("installment_type").ToString
                    interest.Text = jResult("interest").ToString
                    start_date.Text = jResult("start_date").ToString
                    loan_for.SelectedItem = jResult("duration").ToString
                    amount.Text = jResult("amount").ToString
                    total_collection.Text = jResult("total_collection").ToString
                    emi.Text = jResult("installment_amount").ToString
                    installment_total.Text = jResult("installment_total").ToString
                    installment_paid.Text = jResult("installment_paid").ToString
                    installment_rest.Text = jResult("installment_rest").ToString
                    ' Setting member_code here does not run the member lookup, which fires only on
                    ' an Enter key press.
                    member_code.Text = jResult("member_code").ToString
                    agent_code.Text = jResult("executive_code").ToString
                Next
            Else
                MessageBox.Show("Data fetching error!")
            End If
        End Using
    End Function

    'this works like onload function
    Private Async Sub PersonalLoanEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Lists are filled and loan types awaited before the record is fetched so that
        ' SelectedItem can find the stored values among the items.
        loan_for.Items.AddRange(GLobalData.loan_for)
        installment_type.Items.AddRange(GLobalData.collection_type)
        Await GET_LOAN_TYEPESHttp()
        ' With no id the form stays blank apart from the filled lists.
        If Not id Is Nothing Then
            Await GET_SINGLE_E_LOAN_INFO_HTTP()
        End If
    End Sub
End Class
