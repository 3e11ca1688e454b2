' Runs a payment screen for a group loan's EMI. On load it fills the payment modes, fetches the
' group's EMI details by the `id` property and lists the bank accounts. A search button can fetch
' details by a typed loan id instead. Each request is a dictionary serialized to JSON and sent by
' PUT to the configured API address, carrying the company id and a flag key that names the
' operation. Fetched fields fill the text boxes, and the total payable is derived from them. The
' renew button posts a payment built from those boxes and then reloads the details by `id`.
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class GroupLoanEMIPayment
    ''' <summary>
    ''' Must be set before the form loads, because Load only fetches details when it is not Nothing.
    ''' It is also the key used to reload after a payment is posted.
    ''' </summary>
    Public Property id As String

    ''' <summary>
    ''' Empties only the interest box. The other fields are overwritten when new search results are
    ''' written.
    ''' </summary>
    Public Function CLEAR_GET_SINGLE_EMI() As Task

        interest.Clear()
    End Function

    ''' <summary>
    ''' Multiplies the EMI by the installment count and rounds to two places; for example, an EMI of
    ''' 1250.5 with 3 installments gives 3751.5. If either box is empty or not numeric, CDbl throws,
    ''' the exception is swallowed and the previous total stays shown.
    ''' </summary>
    Public Function calculateTotal()
        Try
            Dim amt = CDbl(group_emi.Text)
            Dim inst = CDbl(installments.Text)

            totalPaybale.Text = Math.Round(amt * inst, 2)


        Catch ex As Exception

        End Try
    End Function


    ''' <summary>
    ''' The form is disposed before it is hidden.
    ''' </summary>
    Private Sub Guna2Button3_Click_1(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Also fires when the fetch methods write into this box, so the total follows both user edits
    ''' and loaded data.
    ''' </summary>
    Private Sub installments_TextChanged(sender As Object, e As EventArgs) Handles installments.TextChanged
        calculateTotal()
    End Sub

    ''' <summary>
    ''' Appends account numbers to bank_ac without clearing the list first, so each call adds the
    ''' whole list again.
    ''' </summary>
    Public Async Function GET_BANK_NAMEHttp() As Task
        Using httpClient = New HttpClient()
            Dim jsonData As String = JsonConvert.SerializeObject(New Dictionary(Of String, String) From {
        {"cid", MyConfig.GLobalData.cid},
        {"GET_BANK_NAME", "true"}
    })
            ' The body is JSON text but is labelled "application/text", so the server has to read
            ' the raw body.
            Dim jsonContent As New StringContent(jsonData, Encoding.UTF8, "application/text")

            ' Send a PUT request
            Dim responseOperation = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, jsonContent)
            Dim res = Await responseOperation.Content.ReadAsStringAsync()
            ' Check if the response is successful
            If responseOperation.IsSuccessStatusCode AndAlso res.ToString() IsNot Nothing _
     AndAlso res.ToString() <> "Failed" Then
                Dim jsonArrayParsed As JArray = JArray.Parse(res)
                ' Now you can access the JSON data
                For Each parsedJson As JObject In jsonArrayParsed
                    ' Access the parsed JSON data here
                    bank_ac.Items.Add(parsedJson("ac_no").ToString())

                Next

            Else
                MessageBox.Show("Error: " & responseOperation.StatusCode.ToString())
            End If
        End Using

    End Function


    ''' <summary>
    ''' If the array holds several objects, the loop overwrites the boxes for each one, so the last
    ''' object wins. An empty array leaves the boxes unchanged.
    ''' </summary>
    Public Async Function GET_SINGLE_EMI_HTTP() As Task
        Using httpClient = New HttpClient()
            Dim GetDic = New Dictionary(Of String, String)()
            GetDic.Add("cid", MyConfig.GLobalData.cid)
            GetDic.Add("id", id)
            GetDic.Add("GET_GROUP_EMI", "true")

            ' Serialize the dictionary to JSON
            CircularProgressBar.Show()
            Dim jsonData As String = JsonConvert.SerializeObject(GetDic)
            Dim jsonContent As New StringContent(jsonData, Encoding.UTF8, "application/text")
            ' Send a PUT request
            Dim responseOperation = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, jsonContent)
            ' The progress bar covers only the network round trip, not the parsing.
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim res = Await responseOperation.Content.ReadAsStringAsync()

            ' Check if the response is successful
            ConstFunctions.debugme(res)
            If responseOperation.IsSuccessStatusCode AndAlso res.ToString() IsNot Nothing _
             AndAlso res.ToString() <> "Failed" Then
                Dim jsonArrayParsed As JArray = JArray.Parse(res)

                ' Now you can access the JSON data
                For Each parsedJson As JObject In jsonArrayParsed
                    ' Access the parsed JSON data here

                    group_code.Text = parsedJson("group_code").ToString()
                    group_name.Text = parsedJson("group_name").ToString()
                    group_capacity.Text = parsedJson("group_capacity").ToString()
                    loan_for.Text = parsedJson("loan_for").ToString()
                    total_discloser.Text = parsedJson("total_discloser").ToString()
                    installment_type.Text = parsedJson("installment_type").ToString()
                    group_emi.Text = parsedJson("group_emi").ToString()
                    due_installments.Text = parsedJson("due_installments").ToString()
                    interest.Text = parsedJson("interest").ToString()
                    ' The installments box is prefilled with the due count, so by default the
                    ' total covers every due installment.
                    installments.Text = parsedJson("due_installments").ToString()


                Next
                ' Setting Text to an unchanged value raises no TextChanged. This explicit call
                ' therefore still recomputes when only the EMI changed.
                calculateTotal()


            Else
                MessageBox.Show("Error: " & responseOperation.StatusCode.ToString() & responseOperation.RequestMessage.ToString())
            End If
        End Using

    End Function
    ''' <summary>
    ''' Works like GET_SINGLE_EMI_HTTP, but the key is the loan id typed into the search box. Any
    ''' failure, including a bad status, shows the same not-found message.
    ''' </summary>
    Public Async Function GET_SINGLE_EMI_HTTP_BY_LOAN_ID() As Task
        Using httpClient = New HttpClient()
            Dim GetDic = New Dictionary(Of String, String)()
            GetDic.Add("cid", MyConfig.GLobalData.cid)
            GetDic.Add("loan_id", policy_id_search.Text)
            GetDic.Add("GET_GROUP_EMI_HTTP_BY_LOAN_ID", "true")

            ' Serialize the dictionary to JSON
            CircularProgressBar.Show()
            Dim jsonData As String = JsonConvert.SerializeObject(GetDic)
            Dim jsonContent As New StringContent(jsonData, Encoding.UTF8, "application/text")
            ' Send a PUT request
            Dim responseOperation = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, jsonContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim res = Await responseOperation.Content.ReadAsStringAsync()

            ' Check if the response is successful
            If responseOperation.IsSuccessStatusCode AndAlso res.ToString() IsNot Nothing _
             AndAlso res.ToString() <> "Failed" Then
                ' The clear happens only on success, so a failed search keeps the previous values
                ' on screen.
                CLEAR_GET_SINGLE_EMI()
                Dim jsonArrayParsed As JArray = JArray.Parse(res)

                ' Now you can access the JSON data
                For Each parsedJson As JObject In jsonArrayParsed
                    ' Access the parsed JSON data here

                    group_code.Text = parsedJson("group_code").ToString()
                    group_name.Text = parsedJson("group_name").ToString()
                    group_capacity.Text = parsedJson("group_capacity").ToString()
                    loan_for.Text = parsedJson("loan_for").ToString()
                    total_discloser.Text = parsedJson("total_discloser").ToString()
                    installment_type.Text = parsedJson("installment_type").ToString()
                    group_emi.Text = parsedJson("group_emi").ToString()
                    due_installments.Text = parsedJson("due_installments").ToString()
                    interest.Text = parsedJson("interest").ToString()
                    installments.Text = parsedJson("due_installments").ToString()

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
    ''' Payment modes load first, then the details request is awaited, and the bank accounts load
    ''' last. When id is Nothing, an alert is shown and no details are fetched, but the accounts
    ''' still load.
    ''' </summary>
    Private Async Sub LoanEMiPayment_Load(sender As Object, e As EventArgs) Handles Me.Load
        paymentMode.Items.AddRange(MyConfig.GLobalData.payMode)
        uuid.Hide()
        If (id IsNot Nothing) Then

            Await GET_SINGLE_EMI_HTTP()
        Else
            ConstFunctions.alert("ID " & id, "ID not found! ")
        End If
        Await GET_BANK_NAMEHttp()

    End Sub

    ''' <summary>
    ''' Builds the payment from the current box contents. The amount is the computed total, received
    ''' is the chosen bank account, and approval and status are fixed to "Pending" and "Active". The
    ''' values go out as text as they stand.
    ''' </summary>
    Public Async Function INSERT_LOAN_EMI_PAYMENTHttp() As Task
        Using httpClient = New HttpClient()
            Dim GetDic = New Dictionary(Of String, String)()
            GetDic.Add("cid", MyConfig.GLobalData.cid)
            GetDic.Add("uid", MyConfig.GLobalData.uid)
            GetDic.Add("group_code", group_code.Text)
            GetDic.Add("installments", installments.Text)
            GetDic.Add("amount", totalPaybale.Text)
            GetDic.Add("installment_type", installment_type.Text)
            GetDic.Add("approval", "Pending")
            GetDic.Add("status", "Active")
            GetDic.Add("paymode", paymentMode.Text)
            GetDic.Add("received", bank_ac.Text)
            GetDic.Add("interest", interest.Text)
            GetDic.Add("emi", group_emi.Text)
            GetDic.Add("INSERT_GROUP_LOAN_EMI_PAYMENT", "true")
            ' Serialize the dictionary to JSON
            CircularProgressBar.Show()

            Dim jsonData As String = JsonConvert.SerializeObject(GetDic)
            Dim jsonContent As New StringContent(jsonData, Encoding.UTF8, "application/text")
            ' Send a PUT request
            Dim responseOperation = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, jsonContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Check if the response is successful
            If responseOperation.IsSuccessStatusCode Then
                ' The response body is only read on success and is shown as-is, with no "Failed"
                ' check here.
                Dim msg As String = Await responseOperation.Content.ReadAsStringAsync()


                MessageBox.Show(msg)
                ' Refetches by id so the due installments and total reflect the payment just
                ' posted.
                Await GET_SINGLE_EMI_HTTP()

            Else
                MessageBox.Show("Error: " & responseOperation.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' Each click posts a new payment request.
    ''' </summary>
    Private Async Sub renewBTN_Click(sender As Object, e As EventArgs) Handles renewBTN.Click
        Await INSERT_LOAN_EMI_PAYMENTHttp()

    End Sub
End Class
