' Collects a group loan's details, derives its interest, total, group installment and per-member
' shares, and submits everything to the app API. On load, the duration and collection-type lists
' are filled from global config, and loan type titles are fetched from the API. Picking a loan
' type fetches its interest rate and then recalculates. Edits to amount, capacity, duration or
' installment type also recalculate. All three requests share one pattern: a dictionary holding
' cid and an action key set to "true" is serialized to JSON and sent by PUT to
' MyConfig.GLobalData.APP_API, with the progress bar shown while the call runs.
Imports System.Net.Http
Imports Guna.UI2.WinForms
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class GroupLoanEntry

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Computes simple interest on the whole amount and spreads the total over the installment
    ''' count and then over the group. For example, interest 10, amount 12000, duration "1Y",
    ''' Monthly and capacity 10 give interest 1200, total 13200, 12 installments, group EMI 1100,
    ''' per-member EMI 110 and per-member loan 1200.
    ''' </summary>
    Public Function calculateMe()
        Try
            ' Text converts implicitly to Double. An empty or non-numeric field throws, and the
            ' Catch clears the previous results.
            Dim int As Double = interest.Text
            Dim amt As Double = amount.Text
            ' Duration values carry a "Y" suffix, so "2Y" becomes 2 years.
            Dim duration As Double = loan_for.Text.Replace("Y", "")
            Dim capacity As Double = Me.group_capacity.Text
            Dim withInterst As Double = 0
            Dim with_loans As Double = 0
            Dim emis As Double = 0
            Dim per_emi As Double = 0
            Dim per_loan As Double = 0

            Dim ints As Double = Math.Round(((int * amt) / 100), 2)
            withInterst = ints + amt

            Dim total_installment As Double = 0
            ' Any installment type other than the exact text "Daily" is counted monthly. Daily
            ' over 1 year with total 13200 gives 13200 / 365 = 36.16 per installment.
            If installment_type.Text = "Daily" Then
                total_installment = (365 * duration)
            Else
                total_installment = (12 * duration)
            End If

            ' These are Double divisions, so a zero duration or capacity yields Infinity or NaN
            ' text rather than reaching the Catch.
            emis = Math.Round(withInterst / total_installment, 2)

            per_emi = Math.Round(emis / capacity, 2)
            per_loan = Math.Round(amt / capacity, 2)

            with_interest.Text = ints
            withAmount.Text = withInterst
            Me.emi.Text = emis
            per_user_emi.Text = per_emi
            per_user_loan.Text = per_loan

        Catch ex As Exception
            with_interest.Text = ""
            withAmount.Text = ""
            Me.emi.Text = ""
            per_user_emi.Text = ""
            per_user_loan.Text = ""
        End Try
    End Function

    Private Sub installment_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles installment_type.SelectedIndexChanged
        Me.calculateMe()
    End Sub

    Private Sub group_capacity_TextChanged(sender As Object, e As EventArgs) Handles group_capacity.TextChanged
        Me.calculateMe()
    End Sub

    Private Sub amount_TextChanged(sender As Object, e As EventArgs) Handles amount.TextChanged
        Me.calculateMe()
    End Sub

    Private Sub loan_for_SelectedIndexChanged(sender As Object, e As EventArgs) Handles loan_for.SelectedIndexChanged
        Me.calculateMe()
    End Sub
    ''' <summary>
    ''' Requests the titles of Group loan types and appends them to loan_type without clearing
    ''' existing items. The server answers either "Failed" or a JSON array of objects that each
    ''' carry a "title".
    ''' </summary>
    Public Async Function GET_LOAN_TYEPESHttp() As Task
        Using client As New HttpClient()
            Dim data As New Dictionary(Of String, String)
            data.Add("cid", MyConfig.GLobalData.cid)
            data.Add("type", "Group")
            data.Add("GET_LOAN_TYEPES", "true")
            CircularProgressBar.Show()
            Dim json = JsonConvert.SerializeObject(data)
            Dim content As New StringContent(json, System.Text.Encoding.UTF8, "application/text")
            Dim response = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ''response received from server
            Dim result = Await response.Content.ReadAsStringAsync()
            ' A body that passes these checks but is not a JSON array makes JArray.Parse throw out
            ' of this method.
            If response.IsSuccessStatusCode AndAlso result.ToString IsNot Nothing AndAlso result.ToString <> "Failed" Then
                Dim parsed As JArray = JArray.Parse(result)
                For Each item As JObject In parsed
                    loan_type.Items.Add(item("title").ToString)
                Next
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString)
            End If
        End Using
    End Function
    ''' <summary>
    ''' Looks up the selected loan type by its displayed title and copies its interest into the
    ''' form.
    ''' </summary>
    Public Async Function GET_SINGLE_LOAN_INFO_HTTP() As Task
        Using client As New HttpClient()
            Dim data As New Dictionary(Of String, String)
            data.Add("cid", MyConfig.GLobalData.cid)
            data.Add("title", loan_type.Text)
            data.Add("type", "Group")
            data.Add("GET_SINGLE_LOAN_INFO", "true")
            CircularProgressBar.Show()
            Dim json = JsonConvert.SerializeObject(data)
            Dim content As New StringContent(json, System.Text.Encoding.UTF8, "application/text")
            Dim response = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ''response received from server
            Dim result = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso result.ToString IsNot Nothing AndAlso result.ToString <> "Failed" Then
                Dim parsed As JArray = JArray.Parse(result)
                ' Each returned item overwrites interest, so if several match, the last one wins.
                For Each item As JObject In parsed
                    Me.interest.Text = item("interest").ToString
                Next
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString)
            End If
        End Using
    End Function

    ''' <summary>
    ''' interest has no TextChanged handler here, so the totals are recomputed after the rate
    ''' is fetched.
    ''' </summary>
    Private Async Sub loan_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles loan_type.SelectedIndexChanged
        Await GET_SINGLE_LOAN_INFO_HTTP()
        Me.calculateMe()
    End Sub

    ''' <summary>
    ''' The two local lists are filled before the awaited request, so they are usable even if the
    ''' request is slow or fails.
    ''' </summary>
    Private Async Sub GroupLoanEntry_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loan_for.Items.AddRange(MyConfig.GLobalData.loan_for)
        installment_type.Items.AddRange(MyConfig.GLobalData.collection_type)
        Await GET_LOAN_TYEPESHttp()
    End Sub

    Private Async Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        Await ADD_LOAN_GROUPHttp()
    End Sub

    ''' <summary>
    ''' Sends the typed fields and the computed fields exactly as displayed, so a failed calculation
    ''' submits empty strings. The approval and status values are always fixed to Pending and
    ''' Active.
    ''' </summary>
    Public Async Function ADD_LOAN_GROUPHttp() As Task
        Using client As New HttpClient()
            Dim data As New Dictionary(Of String, String)
            data.Add("cid", MyConfig.GLobalData.cid)
            data.Add("branch", MyConfig.GLobalData.branch)
            data.Add("uid", MyConfig.GLobalData.uid)

            data.Add("group_name", Me.group_name.Text)
            data.Add("group_code", Me.group_code.Text)
            data.Add("group_capacity", Me.group_capacity.Text)

            data.Add("loan_type", loan_type.Text)
            data.Add("interest", Me.interest.Text)
            data.Add("installment_type", Me.installment_type.Text)
            data.Add("loan_amount", Me.amount.Text)
            data.Add("loan_for", Me.loan_for.Text)
            data.Add("loan_interest", Me.with_interest.Text)
            data.Add("total_discloser", Me.withAmount.Text)
            data.Add("group_emi", Me.emi.Text)
            data.Add("per_user_emi", Me.per_user_emi.Text)
            data.Add("per_user_loan", Me.per_user_loan.Text)
            data.Add("approval", "Pending")
            data.Add("status", "Active")
            data.Add("ADD_LOAN_GROUP", "true")

            CircularProgressBar.Show()
            Dim json = JsonConvert.SerializeObject(data)
            Dim content As New StringContent(json, System.Text.Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Nothing
            ' Only connection failures and timeouts or cancellations are caught here. Any other
            ' exception propagates to the click handler.
            Try
                response = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            Catch ex As Exception When TypeOf ex Is HttpRequestException OrElse TypeOf ex Is TaskCanceledException
                CircularProgressBar.Hide()
                MessageBox.Show("Sorry! we can not proceed! ")
                Exit Function
            End Try
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            If response.IsSuccessStatusCode Then
                Dim result = Await response.Content.ReadAsStringAsync()
                ' The server's reply text is shown to the user as-is.
                MessageBox.Show(result)
            Else
                MessageBox.Show("Sorry! we can not proceed! ")
            End If
        End Using
    End Function
End Class
