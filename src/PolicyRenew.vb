' Lets a user look up one policy, review its dues and submit a renewal payment to a remote API.
' Every request is a PUT of a flat JSON dictionary of strings to MyConfig.GLobalData.APP_API,
' carrying cid and a flag key that names the operation, and any reply other than "Failed" is
' parsed as a JSON array of rows. On load the form looks up the record whose id is in value and
' fills the deposit account list, while the search button looks up by policy number instead.
' Either lookup clears the fields, fills them from the rows and sets the payable, which drives the
' renew button's visibility through the two TextChanged handlers. Renew sends the form's current
' fields and closes the form when the server answers "Success".
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class PolicyRenew
    ''' <summary>
    ''' Record id that the load lookup sends as its id parameter and copies into uuid, so it has to
    ''' be set before the form is shown.
    ''' </summary>
    Property value As String


    Private Async Sub PolicyRenew_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' uuid stays hidden but carries the row id that edtBTN_Click and the renewal send, and
        ' renew stays hidden until a lookup yields a payable.
        Me.uuid.Hide()
        Me.renewBTN.Hide()
        ' Awaited only at the end, so the load continues once the request is sent. The uuid text set below is
        ' later replaced by the row id when the response arrives.
        Dim policyLookup As Task = GET_SINGLE_POLICY_INFO_BY_ID_HTTP()
        ' The chosen payment mode text is sent as payment_mode by the renewal.
        Me.paymentMode.Items.AddRange(MyConfig.GLobalData.payMode)

        Me.uuid.Text = value
        ' Runs alongside the policy lookup without being awaited and fills bank_ac whenever its
        ' own reply comes.
        GET_BANK_NAMEHttp()

        Try
            Await policyLookup
        Catch ex As Exception
            ' The progress bar is hidden here because the lookup can throw before it reaches its
            ' own hide step.
            CircularProgressBar.Hide()
            MessageBox.Show("Error: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Empties the fields a lookup fills and hides renew. Clearing installments fires
    ''' installments_TextChanged while installment_amt is already empty, so the parse fails and
    ''' totalPaybale briefly shows 0 before it is cleared on the next step. installment_paid,
    ''' installment_rest and policy_date are left untouched.
    ''' </summary>
    Public Function CLEAR_GET_SINGLE_POLICY_INFO_BY_ID() As Task

        Me.policy_id.Clear()
        Me.policy.Clear()
        Me.member_code.Clear()
        Me.collection_type.Clear()
        Me.mobile.Clear()
        Me.installment_amt.Clear()
        Me.executive_code.Clear()
        Me.due_amount.Clear()
        Me.latefee.Clear()
        Me.interest.Clear()
        Me.member_name.Clear()
        Me.uuid.Clear()
        Me.installments.Clear()
        Me.totalPaybale.Clear()
        Me.renewBTN.Hide()


    End Function
    ''' <summary>
    ''' Clears the member, policy and amount fields but leaves uuid, installments, totalPaybale and
    ''' the renew button as they are.
    ''' </summary>
    Public Function RENEW_TRANSACTION_clear() As Task
        Me.member_code.Clear()
        Me.executive_code.Clear()
        Me.member_name.Clear()
        Me.mobile.Clear()
        Me.policy_id.Clear()
        Me.policy.Clear()
        Me.collection_type.Clear()
        Me.due_amount.Clear()
        Me.latefee.Clear()
        Me.due_amount.Clear()
        Me.installment_amt.Clear()
        Me.interest.Clear()


    End Function
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        ' Closes the form without sending anything.
        Me.Dispose()
        Me.Hide()
    End Sub

    Private Sub edtBTN_Click(sender As Object, e As EventArgs) Handles edtBTN.Click
        ' Hands PrintForm the table, key column and this row's id, then shows it.
        PrintForm.print = "POLICY_TXN"
        PrintForm.table_name = "policy_transactions"
        PrintForm.value = Me.uuid.Text
        PrintForm.type = "id"
        PrintForm.Show()
    End Sub

    ''' <summary>
    ''' Recomputes the payable as installment count times EMI, so 3 installments at 500 give 1500.
    ''' Renew is hidden when the product is 0. If either text fails to parse,
    ''' the button is hidden and the payable shows 0.
    ''' </summary>
    Private Sub installments_TextChanged(sender As Object, e As EventArgs) Handles installments.TextChanged
        Dim total As Double = 0
        Try
            Dim instrate As Double = CDbl(Me.installment_amt.Text)

            total = CDbl(Me.installments.Text) * instrate
            If total = 0 Then
                Me.renewBTN.Hide()
            Else
                Me.renewBTN.Show()
            End If
        Catch ex As Exception
            Me.renewBTN.Hide()
        End Try
        Me.totalPaybale.Text = total
    End Sub

    ''' <summary>
    ''' Only ever shows renew, so a value of 0 or less, or text that is not a number, leaves the
    ''' button as it was. Hiding is done by installments_TextChanged and the clear routine.
    ''' </summary>
    Private Sub totalPaybale_TextChanged(sender As Object, e As EventArgs) Handles totalPaybale.TextChanged
        Try
            If CDbl(Me.totalPaybale.Text) > 0 Then
                Me.renewBTN.Show()
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Adds the ac_no of each returned row to the deposit account list, appending to any items
    ''' already there.
    ''' </summary>
    Public Async Function GET_BANK_NAMEHttp() As Task

        Using client = New HttpClient()
            Dim parameters = New Dictionary(Of String, String) From {
                {"cid", MyConfig.GLobalData.cid},
                {"GET_BANK_NAME", "true"}
        }
            Dim jsonParams = JsonConvert.SerializeObject(parameters)
            ' The dictionary is sent as a JSON object such as {"cid":…,"GET_BANK_NAME":"true"}
            ' under an application/text content type.
            Dim httpContent = New StringContent(jsonParams, Encoding.UTF8, "application/text")
            Dim response = Await client.PutAsync(MyConfig.GLobalData.APP_API, httpContent)
            Dim responseString = Await response.Content.ReadAsStringAsync()

            ' A 200 reply whose body is Failed falls to the else branch and shows "Error: OK",
            ' since only the status code is reported.
            If response.IsSuccessStatusCode AndAlso responseString.ToString IsNot Nothing AndAlso responseString.ToString() <> "Failed" Then
                Dim obj = JArray.Parse(responseString)

                For Each item In obj
                    Dim row As JObject = item
                    Me.bank_ac.Items.Add(row("ac_no").ToString)

                Next

            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function
    ''' <summary>
    ''' Looks up the row whose id is value, refills the form from it and sets the payable to
    ''' installment_due times installment_amt, so 4 due at 250 gives 1000.
    ''' </summary>
    Public Async Function GET_SINGLE_POLICY_INFO_BY_ID_HTTP() As Task
        Using client = New HttpClient()
            Dim parameters As New Dictionary(Of String, String)
            parameters.Add("cid", MyConfig.GLobalData.cid)
            parameters.Add("id", Me.value)
            parameters.Add("GET_SINGLE_POLICY_INFO_BY_ID", "true")
            CircularProgressBar.Show()
            Dim jsonParams = JsonConvert.SerializeObject(parameters)
            Dim httpContent = New StringContent(jsonParams, Encoding.UTF8, "application/text")
            Dim response = Await client.PutAsync(MyConfig.GLobalData.APP_API, httpContent)
            ' The progress bar goes away once the response arrives, before the body is read.
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseString = Await response.Content.ReadAsStringAsync()

            If response.IsSuccessStatusCode AndAlso responseString.ToString IsNot Nothing AndAlso responseString.ToString() <> "Failed" Then
                Call CLEAR_GET_SINGLE_POLICY_INFO_BY_ID()
                debugme(responseString.ToString)
                Dim obj = JArray.Parse(responseString)
                ' If several rows come back, each one overwrites the same fields, so the last row
                ' wins. installment_amt is assigned before installments, so the TextChanged
                ' handler fired by the installments assignment already multiplies by the new rate.
                For Each item In obj
                    Dim row As JObject = item
                    Me.policy_id.Text = row("policy_id").ToString
                    Me.policy.Text = row("policy").ToString
                    Me.member_code.Text = row("member_code").ToString
                    Me.collection_type.Text = row("collection_type").ToString
                    Me.member_name.Text = row("member_name").ToString
                    Me.mobile.Text = row("mobile").ToString
                    Me.installment_amt.Text = row("installment_amt").ToString
                    Me.executive_code.Text = row("executive_code").ToString
                    Me.due_amount.Text = row("installment_due").ToString

                    ' installments starts at the due count, and when the user edits it the
                    ' TextChanged handler recomputes the payable.
                    Me.installments.Text = row("installment_due").ToString
                    Me.latefee.Text = row("latefee").ToString
                    Me.interest.Text = row("interest").ToString
                    Me.installment_paid.Text = row("installment_paid").ToString
                    Me.installment_rest.Text = row("installment_rest").ToString
                    Me.policy_date.Text = row("policy_date").ToString
                    Me.uuid.Text = row("id").ToString

                Next
                ' Repeats the product from due_amount, which holds the same installment_due value.
                ' Renew is shown once both texts parse, even when the product is 0, and a parse
                ' failure keeps whatever state the handlers left.
                Try
                    Dim due_amount As Double = CDbl(Me.due_amount.Text)
                    Dim instrate As Double = CDbl(Me.installment_amt.Text)
                    Me.renewBTN.Show()
                    Dim total As Double = due_amount * instrate

                    Me.totalPaybale.Text = total

                Catch ex As Exception

                End Try
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function
    ''' <summary>
    ''' Follows the same flow as the ID lookup but is keyed by the policy number typed into
    ''' policy_id_search. installment_paid, installment_rest and policy_date are not filled here, so
    ''' they keep any earlier values.
    ''' </summary>
    Public Async Function GET_SINGLE_POLICY_INFO_BY_POLID_HTTP() As Task
        Using client = New HttpClient()
            Dim parameters As New Dictionary(Of String, String)
            parameters.Add("cid", MyConfig.GLobalData.cid)
            parameters.Add("policy_id", Me.policy_id_search.Text)
            parameters.Add("GET_SINGLE_POLICY_INFO_BY_POL", "true")
            CircularProgressBar.Show()
            Dim jsonParams = JsonConvert.SerializeObject(parameters)
            Dim httpContent = New StringContent(jsonParams, Encoding.UTF8, "application/text")
            Dim response = Await client.PutAsync(MyConfig.GLobalData.APP_API, httpContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseString = Await response.Content.ReadAsStringAsync()

            If response.IsSuccessStatusCode AndAlso responseString.ToString IsNot Nothing AndAlso responseString.ToString() <> "Failed" Then
                Call CLEAR_GET_SINGLE_POLICY_INFO_BY_ID()
                Dim obj = JArray.Parse(responseString)
                For Each item In obj
                    Dim row As JObject = item
                    Me.policy_id.Text = row("policy_id").ToString
                    Me.policy.Text = row("policy").ToString
                    Me.member_code.Text = row("member_code").ToString
                    Me.member_name.Text = row("member_name").ToString
                    Me.collection_type.Text = row("collection_type").ToString
                    Me.mobile.Text = row("mobile").ToString
                    Me.installment_amt.Text = row("installment_amt").ToString
                    Me.executive_code.Text = row("executive_code").ToString
                    Me.due_amount.Text = row("installment_due").ToString

                    Me.installments.Text = row("installment_due").ToString
                    Me.latefee.Text = row("latefee").ToString
                    Me.interest.Text = row("interest").ToString
                    Me.uuid.Text = row("id").ToString

                Next
                Try
                    Dim due_amount As Double = CDbl(Me.due_amount.Text)
                    Dim instrate As Double = CDbl(Me.installment_amt.Text)
                    Me.renewBTN.Show()
                    Dim total As Double = due_amount * instrate

                    Me.totalPaybale.Text = total

                Catch ex As Exception

                End Try
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function
    ''' <summary>
    ''' Submits the renewal from the form's current text. collection_amt is the shown payable and
    ''' installment_count is the possibly edited installments, marked Pending approval and Active,
    ''' with the global uid as renewed_by.
    ''' </summary>
    Public Async Function RENEW_TRANSACTIONHttp() As Task
        Using client = New HttpClient()
            Dim parameters As New Dictionary(Of String, String)
            parameters.Add("id", Me.uuid.Text)
            parameters.Add("cid", MyConfig.GLobalData.cid)
            parameters.Add("member_code", Me.member_code.Text)
            parameters.Add("executive_code", Me.executive_code.Text)
            parameters.Add("member_name", Me.member_name.Text)
            parameters.Add("member_phone", Me.mobile.Text)
            parameters.Add("renewed_by", MyConfig.GLobalData.uid)
            parameters.Add("policy_id", Me.policy_id.Text)
            parameters.Add("policy", Me.policy.Text)
            parameters.Add("collection_type", Me.collection_type.Text)
            parameters.Add("collection_amt", Me.totalPaybale.Text)
            parameters.Add("latefee", Me.latefee.Text)
            parameters.Add("payment_mode", Me.paymentMode.Text)
            parameters.Add("diposit_account", Me.bank_ac.Text)
            parameters.Add("installment_count", Me.installments.Text)

            parameters.Add("approval", "Pending")
            parameters.Add("status", "Active")
            parameters.Add("RENEW_TRANSACTION", "true")
            CircularProgressBar.Show()
            Dim jsonParams = JsonConvert.SerializeObject(parameters)
            Dim httpContent = New StringContent(jsonParams, Encoding.UTF8, "application/text")
            Dim response = Await client.PutAsync(MyConfig.GLobalData.APP_API, httpContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Any success status shows the reply body, but the form closes only when that body is
            ' exactly Success; otherwise it stays open with its fields intact.
            If response.IsSuccessStatusCode Then
                Dim responseString = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(responseString)
                If responseString.ToString() = "Success" Then
                    Me.Dispose()
                    Me.Hide()
                End If
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        ' Runs the policy-number lookup for the search button.
        Await GET_SINGLE_POLICY_INFO_BY_POLID_HTTP()
    End Sub

    Private Async Sub renewBTN_Click(sender As Object, e As EventArgs) Handles renewBTN.Click
        Await RENEW_TRANSACTIONHttp()
    End Sub
End Class
