' Loads approved loan transactions from the HTTP API into a grid and lets the user act on a
' selected row. The list is either complete or filtered by a member code. On load, the controls
' that need a selected row are hidden and the full list is fetched. Clicking a row puts its hidden
' ID into the hidden uuid textbox and shows the pay and distribute buttons; their handlers read
' that ID from uuid. Both fetch methods PUT a JSON body, parse a JSON array reply, and rebuild a
' DataTable bound to the grid.
Imports System.Net.Http
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports ValdeZo.MyConfig

Public Class LoanApproval
    ''' <summary>
    ''' Header clicks arrive with RowIndex -1, so only clicks on data rows select a loan.
    ''' </summary>
    Private Sub dataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 Then
            ' The "ID" column is hidden in the grid but still exists, so its value can be read
            ' here.
            Dim id As String = DataGridView1.Rows(e.RowIndex).Cells("ID").Value.ToString()
            ' uuid holds the selected ID for payEMI_Click and loanDistributed_Click.
            uuid.Text = id
            ' The action buttons appear only after a row click, so their handlers read an ID set
            ' here.
            payEMI.Show()
            loanDistributed.Show()
        End If
    End Sub
    Private Sub payEMI_Click(sender As Object, e As EventArgs) Handles payEMI.Click
        ' The payment form gets the selected ID through its id member before it is shown.
        LoanEMiPayment.id = uuid.Text
        LoanEMiPayment.Show()
    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    Private Async Sub LoanApproval_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' These controls stay hidden until a row is picked, because they depend on uuid.
        uuid.Hide()
        payEMI.Hide()
        loanDistributed.Hide()
        ' The full, unfiltered approved list fills the grid when the form opens.
        Await getloan_transactionsTable()
    End Sub
    Private Async Function getloan_transactionsTable() As Task(Of String)
        Using client As New HttpClient()

            ' cid comes from GLobalData, and the flag key chooses which query the API runs; both
            ' are serialized as string pairs.
            Dim data As New Dictionary(Of String, String) From {
            {"cid", GLobalData.cid},
            {"GET_LOAN_LOAN_TXNS_APPROVED", "true"}
        }
            ' The spinner is visible only while the PUT is awaited.
            CircularProgressBar.Show()
            Dim jsonData As String = JsonConvert.SerializeObject(data)
            ' The dictionary becomes a JSON object such as
            ' {"cid":"…","GET_LOAN_LOAN_TXNS_APPROVED":"true"}, sent as UTF-8.
            Dim content As New StringContent(jsonData, System.Text.Encoding.UTF8, "application/text")
            Dim response = Await client.PutAsync(GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseContent = Await response.Content.ReadAsStringAsync()
            ' A non-success status, or a body that is exactly "Failed", goes to the Else branch; a
            ' 200 reply with body "Failed" therefore shows "Error: OK".
            If response.IsSuccessStatusCode AndAlso responseContent.ToString() IsNot Nothing AndAlso responseContent.ToString() <> "Failed" Then
                Dim result = responseContent.ToString()

                ' The reply must be a JSON array of objects. Every object needs all sixteen keys
                ' read below, because a missing key makes the indexer return Nothing and ToString
                ' then throws.
                Dim resultArray As JArray = JArray.Parse(result)
                ' All columns are untyped text, and their order must match the argument order of
                ' Rows.Add below.
                Dim loanTable As New DataTable()
                loanTable.Columns.Add("ID")
                loanTable.Columns.Add("Loan id")
                loanTable.Columns.Add("Member code")
                loanTable.Columns.Add("Member name")
                loanTable.Columns.Add("Loan Amount")
                loanTable.Columns.Add("Executive code")
                loanTable.Columns.Add("Installment Amount")
                loanTable.Columns.Add("Due Installments")
                loanTable.Columns.Add("Rest Installments")
                loanTable.Columns.Add("Disbursement")
                loanTable.Columns.Add("Start date")
                loanTable.Columns.Add("End date")
                loanTable.Columns.Add("Duration")
                loanTable.Columns.Add("Loan type")
                loanTable.Columns.Add("Installment type")
                loanTable.Columns.Add("Approval")

                ' Each snake_case JSON field is copied as text into the matching display column,
                ' one grid row per array element.
                For Each item As JObject In resultArray
                    Dim ID As String = item("id").ToString()
                    Dim loan_id As String = item("loan_id").ToString()
                    Dim member_code As String = item("member_code").ToString()
                    Dim member_name As String = item("member_name").ToString()
                    Dim amount As String = item("amount").ToString()
                    Dim exe_code As String = item("executive_code").ToString()
                    Dim EMI_amount As String = item("installment_amount").ToString()
                    Dim installment_due As String = item("installment_due").ToString()
                    Dim installment_rest As String = item("installment_rest").ToString()
                    Dim disbursement As String = item("disbursement").ToString()
                    Dim start_date As String = item("start_date").ToString()
                    Dim end_date As String = item("end_date").ToString()
                    Dim duration As String = item("duration").ToString()
                    Dim loan_type As String = item("loan_type").ToString()
                    Dim installment_type As String = item("installment_type").ToString()
                    Dim approval As String = item("approval").ToString()
                    ' Add a new row to the DataTable
                    loanTable.Rows.Add(ID, loan_id, member_code, member_name, amount, exe_code, EMI_amount, installment_due, installment_rest, disbursement, start_date, end_date, duration, loan_type, installment_type, approval)
                Next
                ' The grid is unbound first, because Rows.Clear throws on a data-bound
                ' DataGridView.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                ' Binding generates the grid columns from the table, so the "ID" column exists to
                ' be hidden only after this line.
                DataGridView1.DataSource = loanTable
                ' Hide the "ID" column
                DataGridView1.Columns("ID").Visible = False

            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If

        End Using
    End Function
    ''' <summary>
    ''' Same flow and table layout as getloan_transactionsTable, but the request also carries the
    ''' member_code textbox value under a different flag key, so the grid shows only that member's
    ''' approved loans.
    ''' </summary>
    Private Async Function getloan_transactionsTableByMemberCode() As Task(Of String)
        Using client As New HttpClient()

            ' The textbox text is sent exactly as typed, including when it is empty.
            Dim data As New Dictionary(Of String, String) From {
            {"cid", GLobalData.cid},
            {"member_code", member_code.Text},
            {"GET_LOAN_LOAN_TXNS_BY_MID_APPROVED", "true"}
        }
            CircularProgressBar.Show()
            Dim jsonData As String = JsonConvert.SerializeObject(data)
            Dim content As New StringContent(jsonData, System.Text.Encoding.UTF8, "application/text")
            Dim response = Await client.PutAsync(GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseContent = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso responseContent.ToString() IsNot Nothing AndAlso responseContent.ToString() <> "Failed" Then
                Dim result = responseContent.ToString()

                Dim resultArray As JArray = JArray.Parse(result)
                Dim loanTable As New DataTable()
                loanTable.Columns.Add("ID")
                loanTable.Columns.Add("Loan id")
                loanTable.Columns.Add("Member code")
                loanTable.Columns.Add("Member name")
                loanTable.Columns.Add("Loan Amount")
                loanTable.Columns.Add("Executive code")
                loanTable.Columns.Add("Installment Amount")
                loanTable.Columns.Add("Due Installments")
                loanTable.Columns.Add("Rest Installments")
                loanTable.Columns.Add("Disbursement")
                loanTable.Columns.Add("Start date")
                loanTable.Columns.Add("End date")
                loanTable.Columns.Add("Duration")
                loanTable.Columns.Add("Loan type")
                loanTable.Columns.Add("Installment type")
                loanTable.Columns.Add("Approval")

                For Each item As JObject In resultArray
                    Dim ID As String = item("id").ToString()
                    Dim loan_id As String = item("loan_id").ToString()
                    ' Inside the loop this local shadows the member_code textbox; the request
                    ' above had already read the textbox.
                    Dim member_code As String = item("member_code").ToString()
                    Dim member_name As String = item("member_name").ToString()
                    Dim amount As String = item("amount").ToString()
                    Dim exe_code As String = item("executive_code").ToString()
                    Dim EMI_amount As String = item("installment_amount").ToString()
                    Dim installment_due As String = item("installment_due").ToString()
                    Dim installment_rest As String = item("installment_rest").ToString()
                    Dim disbursement As String = item("disbursement").ToString()
                    Dim start_date As String = item("start_date").ToString()
                    Dim end_date As String = item("end_date").ToString()
                    Dim duration As String = item("duration").ToString()
                    Dim loan_type As String = item("loan_type").ToString()
                    Dim installment_type As String = item("installment_type").ToString()
                    Dim approval As String = item("approval").ToString()
                    ' Add a new row to the DataTable
                    loanTable.Rows.Add(ID, loan_id, member_code, member_name, amount, exe_code, EMI_amount, installment_due, installment_rest, disbursement, start_date, end_date, duration, loan_type, installment_type, approval)
                Next
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = loanTable
                ' Hide the "ID" column
                DataGridView1.Columns("ID").Visible = False

            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If

        End Using
    End Function
    ''' <summary>
    ''' The search button replaces the grid contents with the filtered list.
    ''' </summary>
    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Await getloan_transactionsTableByMemberCode()
    End Sub

    Private Async Sub loanDistributed_Click(sender As Object, e As EventArgs) Handles loanDistributed.Click

        ' The update targets the row whose id column equals the ID stored in uuid, and is awaited
        ' so that it finishes before the reload.
        Await ConstFunctions.UPDATE_APPROVAL("Distributed", "id", uuid.Text, "LOAN_DISTRIBUTED")
        ' Reloading shows the changed approval state, but it fetches the full list and so drops
        ' any member-code filter.
        Await Me.getloan_transactionsTable()
    End Sub
End Class
