' A loan entry form that looks up a member and an agent by code, loads loan types and their
' interest rates from the server, and submits a new loan. Choosing a duration, installment type,
' amount or start date recalculates the installment counts and a flat-interest EMI through
' CalculateInstallments, getRestInstallments and generateEMI. These helpers share state only
' through the form's text boxes, re-parsing each value from text every time it runs. Each HTTP
' helper follows the same pattern: it serializes a dictionary to a JSON object, PUTs it to
' MyConfig.GLobalData.APP_API and reads the reply as a JSON array of objects.
Imports System.Net.Http
Imports System.Text
Imports Guna.UI2.WinForms
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class LoanEntry
    ''' <summary>
    ''' The loan-type request is started without Await and its task is handed to showLoadError, so
    ''' the constructor goes on filling the duration and installment-type lists while the request is
    ''' still in flight.
    ''' </summary>
    Sub New()
        InitializeComponent()
        showLoadError(GET_LOAN_TYEPESHttp())
        loan_for.Items.AddRange(MyConfig.GLobalData.loan_for)
        installment_type.Items.AddRange(MyConfig.GLobalData.collection_type)
    End Sub

    ''' <summary>
    ''' Resets the member, nominee and agent fields, but not member_code or any loan figure; the
    ''' member lookup calls it before filling, so fields absent from the reply stay blank.
    ''' </summary>
    Function CLEAR_GET_USER_INFO_WITH_M_CODE() As Task
        mname.Clear()
        gurdian.Clear()
        address.Clear()
        mobile.Clear()
        Phone.Clear()
        nominee_name.Clear()
        nominee_address.Clear()
        nominee_id_proof_no.Clear()
        agent_code.Clear()
        agent_name.Clear()
        agent_rank.Clear()
        relation.Clear()
        nominee_id_proof.Clear()
    End Function

    ''' <summary>
    ''' Derives the remaining installments as total minus paid, for example 24 total and 5 paid
    ''' gives 19; it reads the numbers back from the text boxes that CalculateInstallments and
    ''' start_date_ValueChanged write.
    ''' </summary>
    Function getRestInstallments()
        Try
            ' The implicit String-to-Double conversions throw on empty or non-numeric text, and
            ' the empty Catch then leaves installment_rest unchanged.
            Dim tot_ins As Double = installment_total.Text
            Dim paid_ins As Double = installment_paid.Text
            Dim paid_should_ins As Double = installment_should_paid.Text
            Dim rest_installment As Double = (tot_ins - paid_ins)
            ' If more were paid than exist, for example 30 paid against 24, rest becomes the total
            ' and paid is reset to 0; that reset fires amount_TextChanged again.
            If rest_installment >= 0 Then
                installment_rest.Text = rest_installment
            Else
                alert("Please enter a valid range", "Error!")
                installment_rest.Text = tot_ins
                installment_paid.Text = 0
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Turns the duration and installment type into a total count, for example 2Y gives 24 when
    ''' Monthly and 730 when Daily, then refreshes the remaining count.
    ''' </summary>
    Private Function CalculateInstallments()
        'Calculating installments
        Try
            ' Duration items carry a Y suffix that is stripped here, so 2Y parses as 2; a
            ' non-numeric value throws and the empty Catch keeps the old total.
            Dim duration As Double = loan_for.Text.Replace("Y", "")
            Dim install_type As String = installment_type.Text
            Dim total_installments As Double = 0
            If install_type = "Monthly" Then
                total_installments = (duration * 12)
            ElseIf install_type = "Daily" Then
                total_installments = (duration * 365)
            Else
                ' Any other installment type, including none selected, counts as a single
                ' installment.
                total_installments = 1
            End If
            installment_total.Text = total_installments
            getRestInstallments()
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Computes flat interest on the principal, independent of years, then spreads the total
    ''' evenly, for example 10000 at 12% gives 1200 interest and 11200 collection, so EMI is
    ''' 11200/12/2 = 466.67 monthly or 11200/365/2 = 15.34 daily over 2Y.
    ''' </summary>
    Function generateEMI()

        ' With no duration chosen nothing is computed, which avoids dividing by a missing year
        ' count.
        If loan_for.Text.Length > 0 Then
            Try
            Dim year As Double = loan_for.Text.Replace("Y", "")
            Dim principalAmount As Double = amount.Text
            Dim interest_t As Double = interest.Text.Replace("%", "")

            ' Any type other than Daily or Monthly leaves with_interest, total_collection and emi
            ' as they were.
            If installment_type.Text = "Daily" Then
                Try
                    Dim interestAmt As Double = Math.Round((principalAmount * interest_t) / 100, 2)
                    with_interest.Text = interestAmt
                    total_collection.Text = interestAmt + principalAmount
                    Dim totalPayable As Double = interestAmt + principalAmount
                    emi.Text = Math.Round(totalPayable / 365 / year, 2)
                Catch ex As Exception
                    debugme(ex.Message)
                End Try
            ElseIf installment_type.Text = "Monthly" Then
                Try
                    Dim interestAmt As Double = Math.Round((principalAmount * interest_t) / 100, 2)
                    with_interest.Text = interestAmt
                    total_collection.Text = interestAmt + principalAmount
                    Dim totalPayable As Double = interestAmt + principalAmount
                    emi.Text = Math.Round(totalPayable / 12 / year, 2)
                Catch ex As Exception
                    debugme(ex.Message)
                End Try
            End If
            Catch ex As Exception
                debugme(ex.Message)
            End Try
        End If

    End Function

    Private Sub loan_for_SelectedIndexChanged(sender As Object, e As EventArgs) Handles loan_for.SelectedIndexChanged
        CalculateInstallments()
        generateEMI()
    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        CLEAR_GET_USER_INFO_WITH_M_CODE()
    End Sub

    ''' <summary>
    ''' Runs whenever the amount or any installment count changes; because its own writes to these
    ''' fields fire it again, each pass recomputes everything from the current text.
    ''' </summary>
    Private Sub amount_TextChanged(sender As Object, e As EventArgs) Handles amount.TextChanged, due_installments.TextChanged, installment_should_paid.TextChanged, installment_rest.TextChanged, installment_paid.TextChanged, installment_total.TextChanged
        CalculateInstallments()
        generateEMI()
        Try
            Dim paid_ins As Double = installment_paid.Text
            Dim paid_should_ins As Double = installment_should_paid.Text
            ' Due installments are those that should have been paid minus those paid, for example
            ' 6 and 4 give 2; start_date_ValueChanged sets both counts equal, so due starts at 0.
            due_installments.Text = paid_should_ins - paid_ins
        Catch ex As Exception
        End Try
    End Sub

    Private Sub installment_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles installment_type.SelectedIndexChanged
        CalculateInstallments()
        generateEMI()
    End Sub

    Private Sub LoanEntry_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        start_date.Value = Date.Now
    End Sub

    ''' <summary>
    ''' Seeds the paid and should-paid counts from the time elapsed since the start date, counting
    ''' the starting period itself, so a 3-month gap gives 4 and a zero gap gives 1.
    ''' </summary>
    Private Sub start_date_ValueChanged(sender As Object, e As EventArgs) Handles start_date.ValueChanged
        If installment_type.Text = "Monthly" Then
            ' Only Monthly uses the month difference; Daily, or no type selected, falls through to
            ' the day difference.
            Dim mnsL As Double = GET_DATE_DIFFERENCE_IN_MONTH(start_date.Text)
            If mnsL = 0 Then
                installment_paid.Text = 1
                installment_should_paid.Text = 1
            Else
                installment_paid.Text = mnsL + 1
                installment_should_paid.Text = mnsL + 1
            End If
        Else
            Dim mnsL As Double = GET_DATE_DIFFERENCE_IN_DAYS(start_date.Text)
            If mnsL = 0 Then
                installment_paid.Text = 1
                installment_should_paid.Text = 1
            Else
                installment_paid.Text = mnsL + 1
                installment_should_paid.Text = mnsL + 1
            End If
        End If
        ' Writing the two counts above has already fired amount_TextChanged; this call recomputes
        ' the total and rest once more after both counts are set.
        CalculateInstallments()
    End Sub

#Region "HTTPS REQUEST"
    '<<<<<<<<<<<<<<<<<<<=============================HTTP REQUEST FUNCTION=====================================================>>>>>>>>>>>>>>>>>>>>>>>

    Public Async Function GET_LOAN_TYEPESHttp() As Task
        ' Everything before the first Await runs synchronously inside the constructor, including
        ' showing the progress bar and starting the PUT.
        Using client As New HttpClient()
            ' The flag key set to "true" marks which request the server should handle; cid ties it
            ' to the configured company.
            Dim formContent As New Dictionary(Of String, String) From {
                    {"cid", MyConfig.GLobalData.cid},
                    {"type", "Single"},
                    {"GET_LOAN_TYEPES", "true"}
                }
            CircularProgressBar.Show()
            Dim jsonContent As String = JsonConvert.SerializeObject(formContent)
            Dim stringContent As New StringContent(jsonContent, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim result As String = Await response.Content.ReadAsStringAsync()
            ' Only a success status whose body is not the literal "Failed" is parsed; anything
            ' else shows the status code.
            If response.IsSuccessStatusCode AndAlso result.ToString IsNot Nothing AndAlso result.ToString <> "Failed" Then
                Dim jsonArray As JArray = JArray.Parse(result)
                ' Every element must be a JSON object with a title; each title is appended to
                ' loan_type, so a repeated call adds duplicates.
                For Each item As JObject In jsonArray
                    loan_type.Items.Add(item("title").ToString())
                Next
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    Private Async Sub loan_type_KeyPress(sender As Object, e As KeyPressEventArgs) Handles loan_type.KeyPress
        If e.KeyChar = Char.ConvertFromUtf32(13) Then

        End If
    End Sub

    ''' <summary>
    ''' Fetches the interest rate for the loan type named in loan_type; it runs on each selection
    ''' change.
    ''' </summary>
    Public Async Function GET_SINGLE_LOAN_INFO_HTTP() As Task
        Using client As New HttpClient()
            Dim formContent As New Dictionary(Of String, String) From {
                    {"cid", MyConfig.GLobalData.cid},
                    {"title", loan_type.Text},
                    {"type", "Single"},
                    {"GET_SINGLE_LOAN_INFO", "true"}
                }
            CircularProgressBar.Show()
            Dim jsonContent As String = JsonConvert.SerializeObject(formContent)
            Dim stringContent As New StringContent(jsonContent, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim result As String = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso result.ToString IsNot Nothing AndAlso result.ToString <> "Failed" Then
                Dim jsonArray As JArray = JArray.Parse(result)
                ' If several objects come back, the last one's interest wins.
                For Each item As JObject In jsonArray
                    interest.Text = item("interest").ToString()
                Next
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' Fills the member and nominee fields from the member code; agent_code is filled from the
    ''' member's intro_code, while agent_name and agent_rank stay cleared until an agent lookup
    ''' runs.
    ''' </summary>
    Public Async Function GET_USER_INFO_WITH_M_CODE_HTTP() As Task
        Using client As New HttpClient()
            Dim formContent As New Dictionary(Of String, String) From {
                    {"cid", MyConfig.GLobalData.cid},
                    {"member_code", member_code.Text},
                    {"GET_USER_INFO_WITH_M_CODE", "true"}
                }
            CircularProgressBar.Show()
            Dim jsonContent As String = JsonConvert.SerializeObject(formContent)
            Dim stringContent As New StringContent(jsonContent, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim result As String = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso result.ToString IsNot Nothing AndAlso result.ToString <> "Failed" Then
                ' Clearing happens only after a good reply, so a failed lookup keeps the
                ' previously shown member.
                CLEAR_GET_USER_INFO_WITH_M_CODE()
                Dim jsonArray As JArray = JArray.Parse(result)
                For Each item As JObject In jsonArray
                    mname.Text = item("name").ToString()
                    gurdian.Text = item("gurdian").ToString()
                    address.Text = item("address").ToString()
                    mobile.Text = item("mobile").ToString()
                    Phone.Text = item("phone").ToString()
                    nominee_name.Text = item("nominee_name").ToString()
                    nominee_address.Text = item("nominee_address").ToString()
                    relation.Text = item("nominee_relation").ToString()
                    nominee_id_proof.Text = item("nominee_id_proof").ToString()
                    nominee_id_proof_no.Text = item("nominee_id_proof_no").ToString()
                    agent_code.Text = item("intro_code").ToString()
                Next
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    Private Async Sub member_code_KeyPress(sender As Object, e As KeyPressEventArgs) Handles member_code.KeyPress
        ' Character 13 is the Enter key, so the lookup runs only when Enter is pressed, not on
        ' every keystroke.
        If e.KeyChar = Char.ConvertFromUtf32(13) Then
            Await GET_USER_INFO_WITH_M_CODE_HTTP()
        End If
    End Sub

    Private Async Sub agent_code_KeyPress(sender As Object, e As KeyPressEventArgs) Handles agent_code.KeyPress
        If e.KeyChar = Char.ConvertFromUtf32(13) Then
            Await GET_AGENT_INFO_HTTP()
        End If
    End Sub

    ''' <summary>
    ''' Fills the agent name and rank from agent_code; like the other lookups, the last returned
    ''' object wins.
    ''' </summary>
    Public Async Function GET_AGENT_INFO_HTTP() As Task
        Using client As New HttpClient()
            Dim formContent As New Dictionary(Of String, String) From {
                    {"cid", MyConfig.GLobalData.cid},
                    {"executive_code", agent_code.Text},
                    {"GET_AGENT_INFO", "true"}
                }
            CircularProgressBar.Show()
            Dim jsonContent As String = JsonConvert.SerializeObject(formContent)
            Dim stringContent As New StringContent(jsonContent, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim result As String = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso result.ToString IsNot Nothing AndAlso result.ToString <> "Failed" Then
                Dim jsonArray As JArray = JArray.Parse(result)
                For Each item As JObject In jsonArray
                    agent_name.Text = item("name").ToString()
                    agent_rank.Text = item("rank").ToString()
                Next
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' Sends the whole form as one loan record; every figure is sent exactly as the text boxes show
    ''' it, and approval and status are fixed to Pending and Active.
    ''' </summary>
    Public Async Function ADD_NEW_LOAN_ENTRYHttp() As Task
        Using client As New HttpClient()
            Dim formContent As New Dictionary(Of String, String) From {
                    {"cid", MyConfig.GLobalData.cid},
                    {"branch", MyConfig.GLobalData.branch},
                    {"bid", MyConfig.GLobalData.bid},
                    {"uid", MyConfig.GLobalData.uid},
                    {"title", loan_type.Text},
                    {"member_name", mname.Text},
                    {"member_code", member_code.Text},
                    {"total_collection", total_collection.Text},
                    {"installment_total", installment_total.Text},
                    {"installment_paid", installment_paid.Text},
                    {"installment_rest", installment_rest.Text},
                    {"installment_due", due_installments.Text},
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
                    {"ADD_NEW_LOAN_ENTRY", "true"}
                }
            CircularProgressBar.Show()
            Dim jsonContent As String = JsonConvert.SerializeObject(formContent)
            Dim stringContent As New StringContent(jsonContent, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            ' Unlike the lookups, the reply body is not checked for "Failed"; on any success
            ' status the body is shown as it is.
            If response.IsSuccessStatusCode Then
                Dim result As String = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(result)
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    '<<<<<<<<<<<<<<<<<<<=============================HTTP REQUEST FUNCTION=====================================================>>>>>>>>>>>>>>>>>>>>>>>
#End Region

    ''' <summary>
    ''' The only check before saving is that a member name is present, which the member lookup or
    ''' manual typing provides.
    ''' </summary>
    Private Async Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        If mname.Text.Length > 0 Then
            Await ADD_NEW_LOAN_ENTRYHttp()
        Else
            alert("Please enter details!", "Error!")
        End If
    End Sub

    ''' <summary>
    ''' Changing the loan type refetches its interest, but the EMI is recomputed only by the amount,
    ''' duration, type and count handlers shown above.
    ''' </summary>
    Private Async Sub loan_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles loan_type.SelectedIndexChanged
        Await GET_SINGLE_LOAN_INFO_HTTP()
    End Sub
End Class
