' Shows a lender's loan repayment transactions in a grid. When the form loads, it hides two
' controls and asks the API for every transaction under the current cid. The search button asks
' only for the loan id typed into loan_id. Both requests send a small JSON object by PUT to the
' configured API URL and show a progress indicator while waiting. They then turn the JSON array
' reply into a DataTable bound to DataGridView1. A non-success status or a body of "Failed" shows
' a message with the status code instead.
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class LoanAccountLedger
    ''' <summary>
    ''' Handler for Guna2Button3 that ends this form by disposing and hiding it.
    ''' </summary>
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    Private Async Function getloan_transactionsTable() As Task(Of String)
        Using httpClient As New Net.Http.HttpClient()

            ' The request body is a flat string map: cid from the global config plus a flag key
            ' set to "true". It serializes to, for example,
            ' {"cid":"7","GET_LOAN_C_TRANSACTIONS":"true"}.
            Dim dataToSend = New Dictionary(Of String, String)
            dataToSend.Add("cid", MyConfig.GLobalData.cid)
            dataToSend.Add("GET_LOAN_C_TRANSACTIONS", "true")

            CircularProgressBar.Show()

            Dim json As String = JsonConvert.SerializeObject(dataToSend)
            Dim content As New Net.Http.StringContent(json, System.Text.Encoding.UTF8, "application/text")
            ' Awaiting the PUT gives control back to the UI thread until the reply arrives. The
            ' progress bar is removed only after the await completes.
            Dim res As Net.Http.HttpResponseMessage = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()


            Dim responseBody As String = Await res.Content.ReadAsStringAsync()

            ' Only a success status with a body other than exactly "Failed" is parsed. Everything
            ' else goes to the message box below.
            If res.IsSuccessStatusCode AndAlso responseBody.ToString() IsNot Nothing AndAlso responseBody.ToString() <> "Failed" Then
                'process the data
                Dim jArray As JArray = JArray.Parse(responseBody)
                ' The reply must be a top-level JSON array of objects. Each object must carry all
                ' nine keys read in the loop.
                Dim dataTable As New DataTable()
                ' Define the columns in the DataTable
                dataTable.Columns.Add("ID")
                dataTable.Columns.Add("Loan id")
                dataTable.Columns.Add("Member code")
                dataTable.Columns.Add("Member name")
                dataTable.Columns.Add("Total paid")
                dataTable.Columns.Add("Executive code")
                dataTable.Columns.Add("Emi")
                dataTable.Columns.Add("Date")
                dataTable.Columns.Add("Time")
                ' Rows.Add fills columns by position, so arguments follow the column order, not
                ' the read order. For example, total_pid goes fifth, into "Total paid", ahead of
                ' executive_code.
                For Each jsonObj As JObject In jArray
                    Dim id As String = jsonObj("id").ToString()
                    Dim loan_id As String = jsonObj("loan_id").ToString()
                    Dim member_code As String = jsonObj("member_code").ToString()
                    Dim member_name As String = jsonObj("member_name").ToString()
                    Dim executive_code As String = jsonObj("executive_code").ToString()
                    Dim emi As String = jsonObj("emi").ToString()
                    Dim total_pid As String = jsonObj("total_pid").ToString()
                    Dim _date As String = jsonObj("date").ToString()
                    Dim _time As String = jsonObj("time").ToString()

                    ' Add the data to the DataTable
                    dataTable.Rows.Add(
                        id,
                        loan_id,
                        member_code,
                        member_name,
                        total_pid,
                         executive_code,
                         emi,
                         _date,
                         _time
                    )
                Next

                'Clear all
                DataGridView1.DataSource = Nothing
                ' DataSource is detached first because calling Rows.Clear on a bound grid throws.
                DataGridView1.Rows.Clear()
                ' Assign the DataTable to the DataGridView control
                DataGridView1.DataSource = dataTable
                ' Each row keeps its ID in the table, but the column is hidden from view after
                ' binding.
                DataGridView1.Columns("ID").Visible = False
            Else
                ' Only the status code is shown. A 200 reply whose body is "Failed" therefore
                ' displays "Error: OK".
                MessageBox.Show("Error: " & res.StatusCode.ToString)
            End If
        End Using
    End Function

    ''' <summary>
    ''' Follows the same request, parse and bind steps as getloan_transactionsTable. It adds
    ''' loan_id.Text and uses a different flag key, and an empty text box sends an empty string as
    ''' loan_id.
    ''' </summary>
    Private Async Function getloan_transactionsTableByLID() As Task(Of String)
        Using httpClient As New Net.Http.HttpClient()

            Dim dataToSend = New Dictionary(Of String, String)
            dataToSend.Add("cid", MyConfig.GLobalData.cid)
            dataToSend.Add("loan_id", loan_id.Text)
            dataToSend.Add("getloan_transactionsTableByLID", "true")

            CircularProgressBar.Show()

            Dim json As String = JsonConvert.SerializeObject(dataToSend)
            Dim content As New Net.Http.StringContent(json, System.Text.Encoding.UTF8, "application/text")
            Dim res As Net.Http.HttpResponseMessage = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()


            Dim responseBody As String = Await res.Content.ReadAsStringAsync()

            If res.IsSuccessStatusCode AndAlso responseBody.ToString() IsNot Nothing AndAlso responseBody.ToString() <> "Failed" Then
                'process the data
                Dim jArray As JArray = JArray.Parse(responseBody)
                Dim dataTable As New DataTable()
                ' Define the columns in the DataTable
                dataTable.Columns.Add("ID")
                dataTable.Columns.Add("Loan id")
                dataTable.Columns.Add("Member code")
                dataTable.Columns.Add("Member name")
                dataTable.Columns.Add("Total paid")
                dataTable.Columns.Add("Executive code")
                dataTable.Columns.Add("Emi")
                dataTable.Columns.Add("Date")
                dataTable.Columns.Add("Time")
                For Each jsonObj As JObject In jArray
                    Dim id As String = jsonObj("id").ToString()
                    ' This local loan_id shadows the form's loan_id control for the rest of the
                    ' loop body.
                    Dim loan_id As String = jsonObj("loan_id").ToString()
                    Dim member_code As String = jsonObj("member_code").ToString()
                    Dim member_name As String = jsonObj("member_name").ToString()
                    Dim executive_code As String = jsonObj("executive_code").ToString()
                    Dim emi As String = jsonObj("emi").ToString()
                    Dim total_pid As String = jsonObj("total_pid").ToString()
                    Dim _date As String = jsonObj("date").ToString()
                    Dim _time As String = jsonObj("time").ToString()

                    ' Add the data to the DataTable
                    dataTable.Rows.Add(
                        id,
                        loan_id,
                        member_code,
                        member_name,
                        total_pid,
                        executive_code,
                        emi,
                          _date,
                         _time
                    )
                Next

                'Clear all
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                ' Assign the DataTable to the DataGridView control
                DataGridView1.DataSource = dataTable
                DataGridView1.Columns("ID").Visible = False
            Else
                MessageBox.Show("Error: " & res.StatusCode.ToString)
            End If
        End Using
    End Function

    ''' <summary>
    ''' Search button that reloads the grid with the transactions for the loan id currently typed
    ''' in.
    ''' </summary>
    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click

        Await getloan_transactionsTableByLID()


    End Sub

    ''' <summary>
    ''' The grid is filled with all transactions for the cid on load. uuid and printBTN stay hidden,
    ''' since nothing in this form shows them again.
    ''' </summary>
    Private Async Sub LoanAccountLedger_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        uuid.Hide()
        printBTN.Hide()

        Await getloan_transactionsTable()


    End Sub
End Class
