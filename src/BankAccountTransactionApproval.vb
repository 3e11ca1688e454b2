Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
''' <summary>
''' Staff screen that lists pending account transactions and approves one at a time; the approve
''' button only appears after a row is picked.
''' </summary>
Public Class BankAccountTransactionApproval
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()

    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' This call is not awaited, so the constructor returns at the first Await and the grid
        ' fills once the reply arrives.
        showLoadError(getaccount_transactionsTable())
        ' Add any initialization after the InitializeComponent() call.
        uuid.Hide()
        ' uuid stays empty until a row is clicked, so approve is hidden until then.
        aprove.Hide()

    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' RowIndex is -1 for a header click, which has no transaction id.
        If e.RowIndex >= 0 AndAlso Not DataGridView1.Rows(e.RowIndex).IsNewRow Then
            ' The hidden "ID" column holds the transaction id
            Dim uuidColumnName As String = "ID"
            ' The "ID" name must match the column added in getaccount_transactionsTable.
            Dim indexCol = DataGridView1.Columns(uuidColumnName).Index

            ' Get the ID value from the clicked row
            Dim uuidValue As String = DataGridView1.Rows(e.RowIndex).Cells(indexCol).Value.ToString()

            uuid.Text = uuidValue
            aprove.Show()

        End If
    End Sub

    Private Sub BankAccountTransactionApproval_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' On a non-success status or a "Failed" reply, the grid keeps whatever rows it already had.
    ''' </summary>
    Private Async Function getaccount_transactionsTable() As Task(Of String)
        ' Create an instance of HttpClient
        Using client As New HttpClient()
            ' Create a dictionary with the request data
            Dim loginData As New Dictionary(Of String, String)
            loginData.Add("cid", MyConfig.GLobalData.cid)

            ' Both requests go to the same APP_API address and differ only by this flag key.
            loginData.Add("GET_PENDING_BANK_TRANSACTIONS", "true")

            CircularProgressBar.Show()
            ' Serialize the request data to JSON
            Dim json As String = JsonConvert.SerializeObject(loginData)

            ' Create a StringContent with the JSON data
            Dim content As New StringContent(json, Encoding.UTF8, "application/text")

            ' Send a PUT request to the API
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Read the response content as a string
            Dim result As String = Await response.Content.ReadAsStringAsync()
            ' Check if the response status code is a success
            If response.IsSuccessStatusCode Then
                ' Parse the JSON response

                If result.ToString IsNot Nothing AndAlso result.ToString <> "Failed" Then

                    ' Any other text must be a JSON array of objects, or parsing throws.
                    Dim pendingRows As JArray = JArray.Parse(result)

                    Dim dt As New DataTable()
                    dt.Columns.Add("ID")
                    dt.Columns.Add("Ac no")
                    dt.Columns.Add("Name")
                    dt.Columns.Add("Gurdian")
                    dt.Columns.Add("Phone")
                    dt.Columns.Add("Scheam")
                    dt.Columns.Add("Current balance")
                    dt.Columns.Add("Last txn no")
                    dt.Columns.Add("Txn type")
                    dt.Columns.Add("Txn amount")
                    dt.Columns.Add("Txn branch")
                    dt.Columns.Add("Txn mode")
                    dt.Columns.Add("Remarks")
                    dt.Columns.Add("Date")
                    dt.Columns.Add("Time")
                    For Each jj As JObject In pendingRows
                        ' Each object needs all fifteen keys, because a missing key gives Nothing
                        ' and ToString then throws.
                        Dim id As String = jj("id").ToString()
                        Dim ac_no As String = jj("ac_no").ToString()
                        Dim name As String = jj("name").ToString()
                        Dim gurdian As String = jj("gurdian").ToString()
                        Dim phone As String = jj("phone").ToString()
                        Dim scheam As String = jj("scheam").ToString()
                        Dim current_balance As String = jj("current_balance").ToString()
                        Dim last_txn_no As String = jj("last_txn_no").ToString()
                        Dim txn_type As String = jj("txn_type").ToString()
                        Dim txn_amount As String = jj("txn_amount").ToString()
                        Dim txn_branch As String = jj("txn_branch").ToString()
                        Dim txn_mode As String = jj("txn_mode").ToString()
                        Dim remarks As String = jj("remarks").ToString()
                        Dim date_s As String = jj("date").ToString()
                        Dim time As String = jj("time").ToString()
                        ' Values must follow the column order set above.
                        dt.Rows.Add(id, ac_no, name, gurdian, phone, scheam, current_balance, last_txn_no, txn_type, txn_amount, txn_branch, txn_mode, remarks, date_s, time)
                    Next
                    ' Rows.Clear throws on a bound grid, so the binding is dropped first.
                    DataGridView1.DataSource = Nothing
                    DataGridView1.Rows.Clear()
                    DataGridView1.DataSource = dt
                    DataGridView1.Columns("ID").Visible = False


                End If
            End If
        End Using
    End Function


    Public Async Function UPDATE_TXN_STATUS_BY_ADMINHttp() As Task
        Using client As New HttpClient()
            ' Create a dictionary with the request data
            Dim loginData As New Dictionary(Of String, String)
            loginData.Add("cid", MyConfig.GLobalData.cid)
            loginData.Add("id", uuid.Text)
            ' This screen only ever sends "Approved".
            loginData.Add("approval", "Approved")
            loginData.Add("UPDATE_TXN_STATUS_BY_ADMIN", "true")
            ' Hidden while the request is pending so the same id cannot be sent twice.
            aprove.Hide()
            CircularProgressBar.Show()

            ' Serialize the request data to JSON
            Dim json As String = JsonConvert.SerializeObject(loginData)

            ' Create a StringContent with the JSON data
            Dim content As New StringContent(json, Encoding.UTF8, "application/text")

            ' Send a PUT request to the API
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)

            ' Check the response status code
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            If response.IsSuccessStatusCode Then
                ' Read the response content as a string
                Dim result As String = Await response.Content.ReadAsStringAsync()

                MessageBox.Show(result)
                ' Hidden again so the same id cannot be sent twice before another row is picked.
                aprove.Hide()
                ' Reloading shows the service's current pending list after the approval.
                Await getaccount_transactionsTable()


            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
                aprove.Show()
            End If
        End Using
    End Function
    Private Async Sub aprove_Click(sender As Object, e As EventArgs) Handles aprove.Click
        Await UPDATE_TXN_STATUS_BY_ADMINHttp()
    End Sub
End Class
