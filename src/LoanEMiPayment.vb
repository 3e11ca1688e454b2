' Loads one loan's EMI details from a remote API into a form, lets the user look up a loan by id,
' computes the total payable and submits an installment payment. Each request serializes a string
' dictionary holding GLobalData.cid plus a flag key naming the operation, and PUTs it to
' GLobalData.APP_API. A success status whose body is not "Failed" is parsed as a JSON array. On
' load the form fills payment modes, fetches the loan named by id if one is set, and then fills
' the bank accounts. After a successful payment, the loan id is copied into the search box and the
' lookup runs again, which refills the fields and reruns calculateTotal.
Imports ValdeZo.MyConfig
Imports System.Drawing.Drawing2D
Imports System.Net.Http
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Text
Public Class LoanEMiPayment
    ''' <summary>
    ''' Set before the form loads. When it is not Nothing, load fetches that loan, and the value is
    ''' sent as the "id" request field.
    ''' </summary>
    Public Property id As String

    ''' <summary>
    ''' Empties only the interest box; the lookup calls it before refilling, so other fields keep
    ''' their old values until the loop overwrites them.
    ''' </summary>
    Public Function CLEAR_GET_SINGLE_EMI() As Task
        Me.interest.Clear()
    End Function
    ''' <summary>
    ''' Total is installment amount times installment count, rounded to 2 decimals; for example
    ''' 1250.5 × 3 gives 3751.5. CDbl throws on blank or non-numeric text, and the empty Catch then
    ''' leaves totalPaybale as it was.
    ''' </summary>
    Public Function calculateTotal()
        Try
            Dim amount As Double = CDbl(Me.installment_amt.Text)
            Dim noInstall As Double = CDbl(Me.installments.Text)
            Me.totalPaybale.Text = CStr(Math.Round(amount * noInstall, 2))

        Catch ex As Exception

        End Try
    End Function
    Private Sub Guna2Button3_Click_1(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Fires on user edits and also when the fill loops write the count, so the total follows every
    ''' reload.
    ''' </summary>
    Private Sub installments_TextChanged(sender As Object, e As EventArgs) Handles installments.TextChanged
        calculateTotal()
    End Sub

    ''' <summary>
    ''' Adds each element's "ac_no" to bank_ac without clearing the list first, so running it again
    ''' appends duplicate entries.
    ''' </summary>
    Public Async Function GET_BANK_NAMEHttp() As Task
        Using client As New HttpClient()
            Dim json As String = JsonConvert.SerializeObject(New Dictionary(Of String, String) From {
            {"cid", GLobalData.cid},
            {"GET_BANK_NAME", "true"}
        })


            Dim Data1 As New StringContent(json, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(GLobalData.APP_API, Data1)

            Dim returns As String = Await response.Content.ReadAsStringAsync()

            ' Only an exact "Failed" body is rejected. Any other body is handed to JArray.Parse,
            ' which throws if the body is not a JSON array.
            If (response.IsSuccessStatusCode AndAlso returns.ToString() IsNot Nothing AndAlso returns.ToString() <> "Failed") Then
                Dim jsonArray As JArray = JArray.Parse(returns)

                For Each item As JObject In jsonArray
                    Me.bank_ac.Items.Add(item("ac_no").ToString())
                Next

            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())

            End If


        End Using

    End Function
    ''' <summary>
    ''' Fetches the loan for Me.id. Each loop pass overwrites every field, so if the array has
    ''' several elements, the last element's values remain.
    ''' </summary>
    Public Async Function GET_SINGLE_EMI_HTTP() As Task
        Using client As New HttpClient()
            Dim json As String = JsonConvert.SerializeObject(New Dictionary(Of String, String) From {
            {"cid", GLobalData.cid},
            {"id", Me.id},
            {"GET_SINGLE_EMI", "true"}
        })
            ' The progress bar is shown only for the request itself and is removed as soon as the
            ' response arrives, before the body is read.
            CircularProgressBar.Show()

            Dim Data1 As New StringContent(json, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(GLobalData.APP_API, Data1)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim returns As String = Await response.Content.ReadAsStringAsync()

            debugme(returns)
            If (response.IsSuccessStatusCode AndAlso returns.ToString() IsNot Nothing AndAlso returns.ToString() <> "Failed") Then
                Dim jsonArray As JArray = JArray.Parse(returns)

                For Each item As JObject In jsonArray
                    policy_id.Text = item("loan_id").ToString()
                    policy.Text = item("title").ToString()
                    member_code.Text = item("member_code").ToString()
                    member_name.Text = item("member_name").ToString()

                    collection_type.Text = item("installment_type").ToString()
                    executive_code.Text = item("executive_code").ToString()
                    installment_amt.Text = item("emi").ToString()
                    due_amount.Text = item("installment_due").ToString()
                    interest.Text = item("interest").ToString()
                    ' Both installments and due_amount take "installment_due", so the total
                    ' becomes emi × due installments. For example, emi 500 with installment_due 4
                    ' gives 2000.
                    installments.Text = item("installment_due").ToString()
                    installment_rest.Text = item("installment_rest").ToString()
                    installment_paid.Text = item("installment_paid").ToString()
                    loan_date.Text = item("date").ToString()
                Next
                calculateTotal()
            Else
                ' The error text joins the status code with the request message's text.
                MessageBox.Show("Error: " & response.StatusCode.ToString() + response.RequestMessage.ToString())
            End If


        End Using

    End Function

    ''' <summary>
    ''' Does the same fill as GET_SINGLE_EMI_HTTP, but keyed by the text in policy_id_search, and it
    ''' clears interest first. Any non-success status or "Failed" body ends in "No loan found!".
    ''' </summary>
    Public Async Function GET_SINGLE_EMI_HTTP_BY_LOAN_ID() As Task
        Using client As New HttpClient()
            Dim json As String = JsonConvert.SerializeObject(New Dictionary(Of String, String) From {
            {"cid", GLobalData.cid},
            {"loan_id", Me.policy_id_search.Text},
            {"GET_SINGLE_EMI_HTTP_BY_LOAN_ID", "true"}
        })
            CircularProgressBar.Show()

            Dim Data1 As New StringContent(json, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(GLobalData.APP_API, Data1)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim returns As String = Await response.Content.ReadAsStringAsync()

            If (response.IsSuccessStatusCode AndAlso returns.ToString() IsNot Nothing AndAlso returns.ToString() <> "Failed") Then
                ''clear current fields
                CLEAR_GET_SINGLE_EMI()
                ''loop json array data fill on from data 
                Dim jsonArray As JArray = JArray.Parse(returns)

                For Each item As JObject In jsonArray
                    policy_id.Text = item("loan_id").ToString()
                    policy.Text = item("title").ToString()
                    member_code.Text = item("member_code").ToString()
                    member_name.Text = item("member_name").ToString()

                    collection_type.Text = item("installment_type").ToString()
                    executive_code.Text = item("executive_code").ToString()
                    installment_amt.Text = item("emi").ToString()
                    due_amount.Text = item("installment_due").ToString()
                    interest.Text = item("interest").ToString()
                    installments.Text = item("installment_due").ToString()
                    installment_rest.Text = item("installment_rest").ToString()
                    installment_paid.Text = item("installment_paid").ToString()
                    loan_date.Text = item("date").ToString()
                Next
                calculateTotal()
            Else

                MessageBox.Show("No loan found! ")
            End If


        End Using

    End Function
    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Await GET_SINGLE_EMI_HTTP_BY_LOAN_ID()
    End Sub
    ''' <summary>
    ''' Payment modes are added and uuid hidden before any request. The bank list is awaited after
    ''' the loan fetch, so it fills last. With no id, an alert is shown instead of the fetch.
    ''' </summary>
    Private Async Sub LoanEMiPayment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.paymentMode.Items.AddRange(GLobalData.payMode)
        Me.uuid.Hide()
        If Me.id IsNot Nothing Then
            Await GET_SINGLE_EMI_HTTP()
        Else
            alert("ID " + Me.id, "ID not found! ")
        End If
        Await GET_BANK_NAMEHttp()
    End Sub
    ''' <summary>
    ''' Sends the payment built from the displayed text values, with GLobalData.uid alongside cid.
    ''' The amount is totalPaybale, so calculateTotal must have produced it. Approval is fixed to
    ''' "Pending" and status to "Active".
    ''' </summary>
    Public Async Function INSERT_LOAN_EMI_PAYMENTHttp() As Task
        Using client As New HttpClient()
            Dim json As String = JsonConvert.SerializeObject(New Dictionary(Of String, String) From {
            {"cid", GLobalData.cid},
            {"uid", GLobalData.uid},
            {"loan_id", Me.policy_id.Text},
            {"installments", Me.installments.Text},
            {"amount", Me.totalPaybale.Text},
            {"installment_type", Me.collection_type.Text},
            {"approval", "Pending"},
            {"status", "Active"},
            {"member_code", Me.member_code.Text},
            {"executive_code", Me.executive_code.Text},
            {"member_name", Me.member_name.Text},
            {"paymode", Me.paymentMode.Text},
            {"received", Me.bank_ac.Text},
            {"interest", Me.interest.Text},
            {"emi", Me.installment_amt.Text},
            {"INSERT_LOAN_EMI_PAYMENT", "true"}
        })
            CircularProgressBar.Show()

            Dim Data1 As New StringContent(json, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(GLobalData.APP_API, Data1)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Only the status code is checked here; the body is shown to the user unchanged.
            If response.IsSuccessStatusCode Then
                Dim result As String = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(result)
                ' The fields are refreshed from the loan that was just paid.
                Me.policy_id_search.Text = Me.policy_id.Text
                Await GET_SINGLE_EMI_HTTP_BY_LOAN_ID()
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function
    ''' <summary>
    ''' The payment runs only from this button, and its flow ends with the reload of the same loan.
    ''' </summary>
    Private Async Sub renewBTN_Click(sender As Object, e As EventArgs) Handles renewBTN.Click
        Await INSERT_LOAN_EMI_PAYMENTHttp()

    End Sub
End Class
