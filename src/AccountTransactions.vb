' Lists account transactions fetched from the app API in a grid and lets the user print a money
' receipt for one of them. On load, a preset account_no fills acc_no and loads that account's
' transactions; otherwise the last 500 transactions across all accounts are loaded. Both loaders
' PUT a JSON body carrying the cid to GLobalData.APP_API, build a DataTable from the returned
' array and rebind DataGridView1, clearing uuid. Clicking a row copies its hidden ID into the
' hidden uuid box, and the print button passes that ID to PrintForm.
Imports System.Net.Http
Imports ValdeZo.MyConfig

Public Class AccountTransactions
    ''' <summary>
    ''' Must be set before the form loads to choose the single-account path; it is only read in the
    ''' Load handler.
    ''' </summary>
    Public Property account_no As String

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        ' A disposed form cannot be shown again, so a new instance is needed to reopen this view.
        Me.Dispose()
        Me.Hide()
    End Sub

    Private Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        ' These PrintForm fields are assigned before the selection check, so they change even when
        ' the check stops the print.
        PrintForm.print = "MONEY_RECEIPT"
        PrintForm.table_name = "members"
        ' Prints the ID of the row last clicked since the grid was last loaded.
        If uuid.Text = "" Then
            MessageBox.Show("Select a transaction first.")
            Return
        End If
        ' PrintForm gets the transaction ID as its value, with type "id".
        PrintForm.value = uuid.Text
        PrintForm.type = "id"
        PrintForm.Show()
    End Sub

    Private Sub dataGridView1_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim index As Integer
        index = e.RowIndex
        ' RowIndex is -1 for header clicks, so those leave the stored ID unchanged.
        If index >= 0 Then
            Dim selectedRow As DataGridViewRow = Me.DataGridView1.Rows(index)
            ' The ID column is hidden but still exists in each row, so it can be read here.
            Dim id As String = selectedRow.Cells("ID").Value.ToString()
            uuid.Text = id
        End If
    End Sub

    Private Async Sub AccountTransactions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' uuid only holds the selected ID and is never meant to be seen.
        uuid.Hide()

        ' Only Nothing selects the all-accounts path; an empty string still takes the
        ' single-account path.
        If account_no IsNot Nothing Then
            acc_no.Text = account_no
            Await getaccount_transactionsTableSingle()
        Else
            Await getaccount_transactionsTable()
        End If
    End Sub
    ''' <summary>
    ''' Loads the latest transactions for every account by sending the GET_LAST_500_TRANSACTIONS
    ''' flag with the cid.
    ''' </summary>
    Private Async Function getaccount_transactionsTable() As Task(Of String)
        Using httpClient = New HttpClient()
            Dim urls = New Dictionary(Of String, String)
            urls.Add("cid", GLobalData.cid)
            urls.Add("GET_LAST_500_TRANSACTIONS", "true")
            CircularProgressBar.Show()
            ' The dictionary serializes to a flat object such as
            ' {"cid":"…","GET_LAST_500_TRANSACTIONS":"true"}.
            Dim json As String = Newtonsoft.Json.JsonConvert.SerializeObject(urls)
            Dim content As StringContent = New StringContent(json, System.Text.Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Nothing
            Try
                response = Await httpClient.PutAsync(GLobalData.APP_API, content)
            Catch ex As Exception When TypeOf ex Is HttpRequestException OrElse TypeOf ex Is TaskCanceledException
                CircularProgressBar.Hide()
                MessageBox.Show("Error: " + ex.Message)
                Return Nothing
            End Try
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim responseContent = Await response.Content.ReadAsStringAsync()

            ' A body of exactly "Failed" counts as an error; a failed status shows the status
            ' code, while a successful status with that body shows the body.
            If response.IsSuccessStatusCode AndAlso responseContent.ToString() IsNot Nothing AndAlso responseContent.ToString() <> "Failed" Then
                ' Expects a JSON array of objects each holding id, ac_no, txn_type, txn_amount,
                ' current_balance, date and time; every value is stored as text.
                Dim jsonArray As Newtonsoft.Json.Linq.JArray = Newtonsoft.Json.Linq.JArray.Parse(responseContent)
                Dim dtAmc As DataTable = New DataTable()
                dtAmc.Columns.Add("ID")
                dtAmc.Columns.Add("Ac no")
                dtAmc.Columns.Add("Txn type")
                dtAmc.Columns.Add("Txn amount")
                dtAmc.Columns.Add("Available Balance")
                dtAmc.Columns.Add("Date")
                dtAmc.Columns.Add("Time")
                For Each jObj As Newtonsoft.Json.Linq.JObject In jsonArray
                    Dim id = jObj("id").ToString
                    Dim ac_no = jObj("ac_no").ToString
                    Dim txn_type = jObj("txn_type").ToString
                    Dim txn_amount = jObj("txn_amount").ToString
                    Dim current_balance = jObj("current_balance").ToString
                    Dim datee = jObj("date").ToString
                    Dim time = jObj("time").ToString
                    dtAmc.Rows.Add(id, ac_no, txn_type, txn_amount, current_balance, datee, time)
                Next
                ' Unbinding first is needed because Rows.Clear throws on a bound grid; uuid is
                ' emptied so an earlier selection cannot be printed against the new data.
                Me.DataGridView1.DataSource = Nothing
                uuid.Text = ""
                Me.DataGridView1.Rows.Clear()
                Me.DataGridView1.DataSource = dtAmc
                Me.DataGridView1.Columns("ID").Visible = False
            Else
                MessageBox.Show("Error: " + If(response.IsSuccessStatusCode, responseContent, response.StatusCode.ToString()))
            End If
        End Using
    End Function

    ''' <summary>
    ''' Same flow as the all-accounts loader, but sends the GET_LAST_TRANSACTIONS_BY_AC flag
    ''' together with the account number.
    ''' </summary>
    Private Async Function getaccount_transactionsTableSingle() As Task(Of String)
        Using httpClient = New HttpClient()
            Dim urls = New Dictionary(Of String, String)
            urls.Add("cid", GLobalData.cid)
            ' Reads acc_no when called, so a refresh uses whatever number the user has typed.
            urls.Add("acc_no", acc_no.Text)
            urls.Add("GET_LAST_TRANSACTIONS_BY_AC", "true")
            CircularProgressBar.Show()
            Dim json As String = Newtonsoft.Json.JsonConvert.SerializeObject(urls)
            Dim content As StringContent = New StringContent(json, System.Text.Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Nothing
            Try
                response = Await httpClient.PutAsync(GLobalData.APP_API, content)
            Catch ex As Exception When TypeOf ex Is HttpRequestException OrElse TypeOf ex Is TaskCanceledException
                CircularProgressBar.Hide()
                MessageBox.Show("Error: " + ex.Message)
                Return Nothing
            End Try
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim responseContent = Await response.Content.ReadAsStringAsync()

            If response.IsSuccessStatusCode AndAlso responseContent.ToString() IsNot Nothing AndAlso responseContent.ToString() <> "Failed" Then
                Dim jsonArray As Newtonsoft.Json.Linq.JArray = Newtonsoft.Json.Linq.JArray.Parse(responseContent)
                Dim dtAmc As DataTable = New DataTable()

                dtAmc.Columns.Add("ID")
                dtAmc.Columns.Add("Ac no")
                dtAmc.Columns.Add("Txn type")
                dtAmc.Columns.Add("Txn amount")
                dtAmc.Columns.Add("Available Balance")
                dtAmc.Columns.Add("Date")
                dtAmc.Columns.Add("Time")

                For Each jObj As Newtonsoft.Json.Linq.JObject In jsonArray
                    Dim id = jObj("id").ToString
                    Dim ac_no = jObj("ac_no").ToString
                    Dim txn_type = jObj("txn_type").ToString
                    Dim txn_amount = jObj("txn_amount").ToString
                    Dim current_balance = jObj("current_balance").ToString
                    Dim datee = jObj("date").ToString
                    Dim time = jObj("time").ToString
                    dtAmc.Rows.Add(id, ac_no, txn_type, txn_amount, current_balance, datee, time)
                Next

                Me.DataGridView1.DataSource = Nothing
                uuid.Text = ""
                Me.DataGridView1.Rows.Clear()
                Me.DataGridView1.DataSource = dtAmc
                Me.DataGridView1.Columns("ID").Visible = False
            Else
                MessageBox.Show("Error: " + If(response.IsSuccessStatusCode, responseContent, response.StatusCode.ToString()))
            End If
        End Using
    End Function

    ''' <summary>
    ''' Refreshing always uses the single-account query, even when the form first opened with all
    ''' accounts.
    ''' </summary>
    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Await getaccount_transactionsTableSingle()
    End Sub
End Class
