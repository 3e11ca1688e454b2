' Lists group loans from a remote API in a grid and lets the user act on one selected loan. On
' load the action buttons and the hidden uuid box are hidden, then getloans_groupTable sends a PUT
' with the company id and an operation flag, parses the returned JSON array into a DataTable and
' binds it to DataGridView1. Clicking a row copies its hidden ID into uuid and shows the buttons.
' Reject, approve and distribute pass that id to ConstFunctions.UPDATE_APPROVAL and then reload
' the grid, and the EMI button hands it to GroupLoanEMIPayment. Delete asks for confirmation,
' sends its own PUT and reloads on success.
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class GroupLoanList
    ''' <summary>
    ''' CellClick also fires for the Delete button column, so clicking Delete selects that row and
    ''' shows the action buttons as well.
    ''' </summary>
    Private Sub dataGridView1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Make sure the click is not on the header
        If e.RowIndex >= 0 Then
            ' Take the ID of the clicked row
            Dim selectedId As String = DataGridView1.Rows(e.RowIndex).Cells("ID").Value.ToString()
            ' uuid is the only shared state between the row click and every action handler, since
            ' they all read uuid.Text; the buttons stay hidden until this runs, so no action can
            ' fire before an id is set.
            uuid.Text = selectedId
            reject_btn.Show()
            approve_btn.Show()
            emiBTN.Show()
            distBTN.Show()
        End If
    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        ' Disposing a form destroys its window, which removes it from the screen.
        Me.Dispose()
        Me.Hide()

    End Sub

    Private Sub emiBTN_Click(sender As Object, e As EventArgs) Handles emiBTN.Click
        ' The id is set before Show, so the EMI form already has it when its Load runs on first
        ' display.
        GroupLoanEMIPayment.id = uuid.Text
        GroupLoanEMIPayment.Show()
    End Sub
    ''' <summary>
    ''' Callers await this method, so a status update always finishes before the grid is rebuilt
    ''' from fresh server data.
    ''' </summary>
    Private Async Function getloans_groupTable() As Task(Of String)
        Using client As New HttpClient()
            Dim httpResponseMessage As HttpResponseMessage

            Dim data As New Dictionary(Of String, String)
            data.Add("cid", MyConfig.GLobalData.cid)
            ' The body becomes {"cid":…,"GET_LOAN_GROUPS":"true"}; the flag key selects the
            ' operation on the shared APP_API endpoint, the same pattern the delete handler uses
            ' with DELETE_GROUP_LOAN.
            data.Add("GET_LOAN_GROUPS", "true")
            CircularProgressBar.Show()
            Dim jsonData As String = JsonConvert.SerializeObject(data)
            Dim content As New StringContent(jsonData, Encoding.UTF8, "application/text")

            httpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim responseData As String = Await httpResponseMessage.Content.ReadAsStringAsync()

            ' A success code whose body is the literal text "Failed" falls to the Else branch, so
            ' the user sees "Error: OK" rather than an empty grid.
            If httpResponseMessage.IsSuccessStatusCode AndAlso responseData.ToString() IsNot Nothing AndAlso responseData.ToString() <> "Failed" Then

                Dim TABLE As String = responseData
                ' JArray.Parse requires the top-level JSON to be an array, and each element is
                ' then cast to JObject by the loop.
                Dim itemArray As JArray = JArray.Parse(TABLE)

                ' Creating DataTable
                Dim ITEMTABLE_LOAN_GROUPS As New DataTable()

                ' Rows.Add fills columns by position, so this column order must match the argument
                ' order in the Rows.Add call below. The "ID" name is also what the click handlers
                ' read through Cells("ID").
                ITEMTABLE_LOAN_GROUPS.Columns.Add("ID")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Branch")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Group name")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Group code")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Group capacity")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Loan type")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Interest")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Installment type")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Loan amount")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Loan for")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Loan interest")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Loan disbursement")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Total discloser")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Group emi")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Per user emi")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Per user loan")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Date")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Time")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Approval")
                ITEMTABLE_LOAN_GROUPS.Columns.Add("Status")

                For Each item As JObject In itemArray
                    ' Extracting individual item details
                    Dim ID As String = item("id").ToString()
                    Dim branch As String = item("branch").ToString()
                    Dim group_name As String = item("group_name").ToString()

                    Dim group_code As String = item("group_code").ToString()
                    Dim group_capacity As String = item("group_capacity").ToString()
                    Dim loan_type As String = item("loan_type").ToString()
                    Dim interest As String = item("interest").ToString()
                    Dim installment_type As String = item("installment_type").ToString()
                    Dim loan_amount As String = item("loan_amount").ToString()
                    Dim loan_for As String = item("loan_for").ToString()
                    Dim loan_interest As String = item("loan_interest").ToString()
                    Dim disbursement As String = item("disbursement").ToString()
                    Dim total_discloser As String = item("total_discloser").ToString()
                    Dim group_emi As String = item("group_emi").ToString()
                    Dim per_user_emi As String = item("per_user_emi").ToString()
                    Dim per_user_loan As String = item("per_user_loan").ToString()
                    Dim date1 As String = item("date").ToString()
                    Dim time As String = item("time").ToString()
                    Dim approval As String = item("approval").ToString()

                    Dim status As String = item("status").ToString()

                    ITEMTABLE_LOAN_GROUPS.Rows.Add(ID, branch, group_name, group_code, group_capacity, loan_type,
                                              interest, installment_type, loan_amount, loan_for, loan_interest,
                                              disbursement, total_discloser, group_emi,
                                              per_user_emi, per_user_loan, date1,
                                              time, approval, status)
                Next

                ' Assuming DataGridView1 is your DataGridView
                DataGridView1.DataSource = Nothing
                ' Rows.Clear throws on a data-bound grid, so the DataSource is cleared first.
                DataGridView1.Rows.Clear()

                DataGridView1.DataSource = ITEMTABLE_LOAN_GROUPS
                ' The hidden ID column stays readable through Cells("ID"), which is how the
                ' selection and delete handlers get the record id.
                DataGridView1.Columns("ID").Visible = False

                ' Check if the column already exists
                If Not DataGridView1.Columns.Contains("DeleteButtonColumn") AndAlso DataGridView1.ColumnCount > 0 Then
                    ' Create a button column
                    Dim buttonColumn As New DataGridViewButtonColumn()
                    buttonColumn.Name = "DeleteButtonColumn"
                    buttonColumn.HeaderText = "Delete"
                    buttonColumn.Text = "Delete"
                    buttonColumn.UseColumnTextForButtonValue = True

                    ' Add the button column to the DataGridView
                    DataGridView1.Columns.Add(buttonColumn)

                    DataGridView1.Columns.Remove(buttonColumn)
                    DataGridView1.Columns.Add(buttonColumn)
                End If

            Else
                MessageBox.Show("Error: " & httpResponseMessage.StatusCode.ToString())
            End If
        End Using
    End Function

    Private Async Sub GroupLoanList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        edtBTN.Hide()
        reject_btn.Hide()
        approve_btn.Hide()
        emiBTN.Hide()
        uuid.Hide()
        distBTN.Hide()
        ' Buttons are hidden before the fetch so nothing can be clicked until a row is chosen from
        ' the loaded grid.
        Await getloans_groupTable()
    End Sub

    Private Async Sub reject_btn_Click(sender As Object, e As EventArgs) Handles reject_btn.Click
        ' The arguments are the new status, the key column name, the selected id and the operation
        ' flag. The call is awaited so the reload sees the change.
        Await ConstFunctions.UPDATE_APPROVAL("Reject", "id", uuid.Text, "GROUP_LOAN_APPROVAL")
        Await getloans_groupTable()
    End Sub

    Private Async Sub approve_btn_Click(sender As Object, e As EventArgs) Handles approve_btn.Click
        Await ConstFunctions.UPDATE_APPROVAL("Approved", "id", uuid.Text, "GROUP_LOAN_APPROVAL")
        Await getloans_groupTable()
    End Sub

    Private Async Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick


        ' The Delete column is matched by its header text, not its name. RowIndex is -1 for the
        ' header row, which is excluded here.
        If DataGridView1.Columns(e.ColumnIndex).HeaderText = "Delete" AndAlso e.RowIndex >= 0 Then
            ' Retrieve the ID from the corresponding row
            Dim idToDelete As String = DataGridView1.Rows(e.RowIndex).Cells("ID").Value.ToString()

            ' Display a confirmation message
            Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete this item?", "Confirm Deletion", MessageBoxButtons.YesNo)

            ' If the user clicks Yes, delete from the database
            If result = DialogResult.Yes Then

                Using client As New HttpClient()
                    Dim httpResponseMessage As HttpResponseMessage

                    Dim data As New Dictionary(Of String, String)
                    data.Add("cid", MyConfig.GLobalData.cid)
                    data.Add("id", idToDelete)
                    data.Add("DELETE_GROUP_LOAN", "true")
                    CircularProgressBar.Show()

                    Dim jsonData As String = JsonConvert.SerializeObject(data)
                    Dim content As New StringContent(jsonData, Encoding.UTF8, "application/text")

                    httpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
                    CircularProgressBar.Dispose()
                    CircularProgressBar.Hide()

                    ' Unlike the load path, the body is not checked for "Failed"; whatever the
                    ' server returns is shown, then the grid is reloaded.
                    If httpResponseMessage.IsSuccessStatusCode Then
                        ' Read and display the response content as a string
                        Dim responseData As String = Await httpResponseMessage.Content.ReadAsStringAsync()
                        MessageBox.Show(responseData)
                        Await getloans_groupTable()

                    Else
                        ' Display an error message if the request was not successful
                        MessageBox.Show("Error: " & httpResponseMessage.StatusCode.ToString())
                    End If
                End Using
            End If
        End If

    End Sub

    Private Async Sub distBTN_Click(sender As Object, e As EventArgs) Handles distBTN.Click
        ' Distribution uses its own operation flag with the status "Distributed", but otherwise
        ' follows the same update-then-reload sequence as approve and reject.
        Await ConstFunctions.UPDATE_APPROVAL("Distributed", "id", uuid.Text, "UPDATE_DIST_GROUP_LOAN")
        Await getloans_groupTable()

    End Sub
End Class
