' Lists a company's loan transactions in a grid and lets an admin edit, approve, reject or delete
' the selected loan. Each fetch PUTs a JSON dictionary holding cid and an operation flag to
' GLobalData.APP_API, parses the reply as a JSON array and rebinds DataGridView1 to a new
' DataTable. Clicking a row copies its hidden ID into uuid, and every action reads the loan id
' from there. Approve, reject and delete each reload the full list afterwards, and that reload
' hides the approve, reject and delete buttons again until another row is clicked.
Imports Guna.UI2.WinForms
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Net.Http
Imports System.Text
Imports ValdeZo.MyConfig
Public Class LoanSearch

    ''' <summary>
    ''' Closes the search window by disposing the form.
    ''' </summary>
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        deleteBTN.Hide()
        ' A constructor cannot await, so the load task is handed to showLoadError instead, and the
        ' grid fills in after the constructor returns.
        showLoadError(getloan_transactionsTable())
        uuid.Hide()
        edtBTN.Hide()

        reject_btn.Hide()
        approve_btn.Hide()
    End Sub
    Private Sub dataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' RowIndex is -1 for a header click, so only data rows set the selection.
        If e.RowIndex >= 0 Then
            ' Reads the ID column even though it is hidden, because a hidden column still holds
            ' its values.
            Dim clickedCell = Me.DataGridView1.Rows(e.RowIndex).Cells("ID").Value.ToString()


            uuid.Text = clickedCell
            ' The comparison is exact and case-sensitive. Any other rank can still select a row
            ' but never sees the action buttons.
            If GLobalData.rank = "Admin" Then
                edtBTN.Show()
                reject_btn.Show()
                approve_btn.Show()
                deleteBTN.Show()

            End If

        End If

    End Sub

    Private Sub edtBTN_Click(sender As Object, e As EventArgs) Handles edtBTN.Click
        ' Passes the selected loan's ID to the edit form through its id member before showing that
        ' form.
        PersonalLoanEdit.id = uuid.Text
        PersonalLoanEdit.Show()
    End Sub
    Private Async Function getloan_transactionsTable() As Task(Of String)

        ' The action buttons are hidden on every full reload, so a new row click is needed before
        ' approve, reject or delete can be used again.
        Me.reject_btn.Hide()
        Me.approve_btn.Hide()
        Me.deleteBTN.Hide()
        Using client As HttpClient = New HttpClient()
            Dim postData = New Dictionary(Of String, String)


            postData.Add("cid", GLobalData.cid)

            ' The key name tells the API which operation to run, and the value is the string
            ' "true".
            postData.Add("GET_LOAN_LOAN_TXNS", "true")
            CircularProgressBar.Show()

            Dim jsonContent = JsonConvert.SerializeObject(postData)

            ' The JSON text is sent UTF-8 encoded with the media type application/text.
            Dim data = New StringContent(jsonContent, Encoding.UTF8, "application/text")
            Dim response = Await client.PutAsync(GLobalData.APP_API, data)
            ' The progress indicator is disposed and hidden as soon as the response arrives,
            ' before the body is read.
            CircularProgressBar.Dispose() : CircularProgressBar.Hide()

            Dim json = Await response.Content.ReadAsStringAsync()
            Debug.WriteLine(json)
            ' Both tests must pass. For example, a 200 reply whose body is exactly "Failed" still
            ' shows the Error box, and a body that is not a JSON array makes JArray.Parse throw.
            If (response.IsSuccessStatusCode = True) AndAlso (json.ToString() IsNot Nothing AndAlso json.ToString() <> "Failed") Then

                Dim jsonArray = JArray.Parse(json)
                Dim dataTable As New DataTable()

                dataTable.Columns.Add("ID")
                dataTable.Columns.Add("Loan id")
                dataTable.Columns.Add("Member code")
                dataTable.Columns.Add("Member name")
                dataTable.Columns.Add("Loan Amount")
                dataTable.Columns.Add("Emi")
                dataTable.Columns.Add("Emi Start Date")
                dataTable.Columns.Add("Total EMI")
                dataTable.Columns.Add("EMI Paid")
                dataTable.Columns.Add("Executive code")
                dataTable.Columns.Add("End date")
                dataTable.Columns.Add("Duration")
                dataTable.Columns.Add("Loan type")
                dataTable.Columns.Add("Installment type")
                dataTable.Columns.Add("Approval")


                ' Each element must be an object with all fifteen keys. A missing key makes
                ' pdt(key) Nothing, and its ToString call then throws.
                For Each pdt As JObject In jsonArray
                    Dim id = pdt("id").ToString()
                    Dim loan_id = pdt("loan_id").ToString()
                    Dim member_code = pdt("member_code").ToString()
                    Dim member_name = pdt("member_name").ToString()
                    Dim amount = pdt("amount").ToString()
                    Dim installment_amount = pdt("installment_amount").ToString()
                    Dim start_date = pdt("start_date").ToString()
                    Dim installment_total = pdt("installment_total").ToString()
                    Dim installment_paid = pdt("installment_paid").ToString()
                    Dim executive_code = pdt("executive_code").ToString()
                    Dim end_date = pdt("end_date").ToString()
                    Dim duration = pdt("duration").ToString()
                    Dim loan_type = pdt("loan_type").ToString()
                    Dim installment_type = pdt("installment_type").ToString()
                    Dim approval = pdt("approval").ToString()

                    ' The values must keep the same order as the columns added above, because
                    ' Rows.Add fills the columns by position.
                    dataTable.Rows.Add(New Object() {id, loan_id, member_code, member_name, amount, installment_amount, start_date, installment_total, installment_paid, executive_code, end_date, duration, loan_type, installment_type, approval})

                Next


                ' The grid is unbound before Rows.Clear because clearing rows on a data-bound grid
                ' throws. It is then bound to the new table.
                Me.DataGridView1.DataSource = Nothing : Me.DataGridView1.Rows.Clear() : Me.DataGridView1.DataSource = dataTable
                ' The ID column stays in the table for the row-click handler and is only hidden
                ' from view.
                Me.DataGridView1.Columns("ID").Visible = False
            Else

                MessageBox.Show("Error")

            End If
        End Using
    End Function

    ''' <summary>
    ''' Works the same way as the full load but filters by the member_code text box. Unlike the full
    ''' load, it does not hide the action buttons, so they stay visible if a row was selected
    ''' earlier.
    ''' </summary>
    Private Async Function getloan_transactionsTableByMemberCode() As Task(Of String)

        Using client As HttpClient = New HttpClient()
            Dim postData = New Dictionary(Of String, String)


            postData.Add("cid", GLobalData.cid)
            ' This line refers to the member_code text box. Inside the loop below, a local
            ' variable named member_code shadows it.
            postData.Add("member_code", member_code.Text)

            ' A different operation flag makes the API return only that member's loans.
            postData.Add("GET_LOAN_LOAN_TXNS_BY_MID", "true")
            CircularProgressBar.Show()

            Dim jsonContent = JsonConvert.SerializeObject(postData)

            Dim data = New StringContent(jsonContent, Encoding.UTF8, "application/text")
            Dim response = Await client.PutAsync(GLobalData.APP_API, data)
            CircularProgressBar.Dispose() : CircularProgressBar.Hide()

            Dim json = Await response.Content.ReadAsStringAsync()
            Debug.WriteLine(json)
            If (response.IsSuccessStatusCode = True) AndAlso (json.ToString() IsNot Nothing AndAlso json.ToString() <> "Failed") Then

                Dim jsonArray = JArray.Parse(json)
                Dim dataTable As New DataTable()

                dataTable.Columns.Add("ID")
                dataTable.Columns.Add("Loan id")
                dataTable.Columns.Add("Member code")
                dataTable.Columns.Add("Member name")
                dataTable.Columns.Add("Loan Amount")
                dataTable.Columns.Add("Emi")
                dataTable.Columns.Add("Emi Start Date")
                dataTable.Columns.Add("Total EMI")
                dataTable.Columns.Add("EMI Paid")
                dataTable.Columns.Add("Executive code")
                dataTable.Columns.Add("End date")
                dataTable.Columns.Add("Duration")
                dataTable.Columns.Add("Loan type")
                dataTable.Columns.Add("Installment type")
                dataTable.Columns.Add("Approval")


                For Each pdt As JObject In jsonArray
                    Dim id = pdt("id").ToString()
                    Dim loan_id = pdt("loan_id").ToString()
                    Dim member_code = pdt("member_code").ToString()
                    Dim member_name = pdt("member_name").ToString()
                    Dim amount = pdt("amount").ToString()
                    Dim installment_amount = pdt("installment_amount").ToString()
                    Dim start_date = pdt("start_date").ToString()
                    Dim installment_total = pdt("installment_total").ToString()
                    Dim installment_paid = pdt("installment_paid").ToString()
                    Dim executive_code = pdt("executive_code").ToString()
                    Dim end_date = pdt("end_date").ToString()
                    Dim duration = pdt("duration").ToString()
                    Dim loan_type = pdt("loan_type").ToString()
                    Dim installment_type = pdt("installment_type").ToString()
                    Dim approval = pdt("approval").ToString()

                    dataTable.Rows.Add(New Object() {id, loan_id, member_code, member_name, amount, installment_amount, start_date, installment_total, installment_paid, executive_code, end_date, duration, loan_type, installment_type, approval})

                Next

                Me.DataGridView1.DataSource = Nothing : Me.DataGridView1.Rows.Clear() : Me.DataGridView1.DataSource = dataTable
                Me.DataGridView1.Columns("ID").Visible = False
            Else

                MessageBox.Show("Error")

            End If
        End Using
    End Function

    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click

        ' The search button runs the member-code fetch.
        Await getloan_transactionsTableByMemberCode()
    End Sub

    Private Async Sub approve_btn_Click(sender As Object, e As EventArgs) Handles approve_btn.Click

        ' Sends the status "Approved" for the id in uuid under the UPDATE_LOAN_APPROVAL operation.
        ' The result is not checked, and the full list is reloaded either way, which drops any
        ' member-code filter.
        Dim success = Await ConstFunctions.UPDATE_APPROVAL("Approved", "id", Me.uuid.Text, "UPDATE_LOAN_APPROVAL")
        Await getloan_transactionsTable()

    End Sub

    Private Async Sub reject_btn_Click(sender As Object, e As EventArgs) Handles reject_btn.Click
        ' Uses the status string "Reject" under the same operation and reloads the full list
        ' afterwards.
        Dim success = Await ConstFunctions.UPDATE_APPROVAL("Reject", "id", Me.uuid.Text, "UPDATE_LOAN_APPROVAL")
        Await getloan_transactionsTable()
    End Sub

    ''' <summary>
    ''' Posts the selected id with cid and the DELETE_SINGLE_LOAN flag. The list is reloaded only
    ''' when the HTTP status is a success.
    ''' </summary>
    Public Async Function DELETE_SINGLE_LOANHttp() As Task

        Using client As HttpClient = New HttpClient()


            Dim postData = New Dictionary(Of String, String)

            postData.Add("id", Me.uuid.Text)
            postData.Add("cid", GLobalData.cid)
            postData.Add("DELETE_SINGLE_LOAN", "true")
            CircularProgressBar.Show()

            Dim jsonContent = JsonConvert.SerializeObject(postData)

            Dim data = New StringContent(jsonContent, Encoding.UTF8, "application/text")
            Dim response = Await client.PutAsync(GLobalData.APP_API, data)
            CircularProgressBar.Dispose() : CircularProgressBar.Hide()
            If (response.IsSuccessStatusCode = True) Then


                ' On success the server's reply text is shown to the user as it stands, before the
                ' reload.
                Dim json = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(json)
                Await getloan_transactionsTable()

            Else
                ' On a failed status only the Error box is shown, and the grid is left as it was.
                MessageBox.Show("Error")
            End If


        End Using


    End Function

    Private Async Sub deleteBTN_Click(sender As Object, e As EventArgs) Handles deleteBTN.Click

        ' The delete request is sent only when the confirmation prompt returns True.
        If ConstFunctions.confirmation("Do you want to delete this loan request?") Then
            Await DELETE_SINGLE_LOANHttp()
        End If
    End Sub
End Class
