' Lists bank accounts fetched from one API endpoint, lets the user pick a row, and then approve,
' reject, print or edit the chosen account. Every request is an HTTP PUT of a JSON object of
' string pairs to MyConfig.GLobalData.APP_API, where cid plus a flag key picks the server action.
' The two loaders turn a JSON array reply into a DataTable with fixed columns. A cell click copies
' the hidden ID column into the uuid text box, and the print, edit, approve and reject paths all
' read that box. The action buttons stay hidden until a row is chosen, are hidden again after an
' approval update, and the full list is then reloaded.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Net.Http
Imports System.Text

Public Class BankAccountSearch

    ''' <summary>
    ''' The row-dependent buttons start hidden, so none of them can act before uuid holds an ID from
    ''' a clicked row.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' uuid only carries the selected row's ID between handlers and is never shown.
        uuid.Hide()
        acceptBTN.Hide()
        rejectBTN.Hide()
        printBTN.Hide()
        printCheque.Hide()
        editACBTN.Hide()

        ' getaccountsTable is not awaited here, so the constructor returns while the request is
        ' still running.
        showLoadError(getaccountsTable())
    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    Private Sub dataGridView1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' RowIndex is -1 for a header click, which is ignored, so uuid and the buttons keep their
        ' previous state.
        If e.RowIndex >= 0 Then
            Dim id As String
            ' The ID column exists in the bound table even though it is hidden, so the cell can
            ' still be read by name.
            id = DataGridView1.Rows(e.RowIndex).Cells("ID").Value.ToString
            Me.uuid.Text = id
            acceptBTN.Show()
            rejectBTN.Show()
            printBTN.Show()
            printCheque.Show()
            editACBTN.Show()
        End If
    End Sub

    ''' <summary>
    ''' Handles both Guna2Button4 and printBTN, and differs from the cheque handler only in the
    ''' print value; all four PrintForm values are set before Show.
    ''' </summary>
    Private Sub Guna2Button4_Click(sender As Object, e As EventArgs) Handles Guna2Button4.Click, printBTN.Click
        PrintForm.print = "PASSBOOK"
        PrintForm.table_name = "accounts"
        PrintForm.value = uuid.Text
        PrintForm.type = "id"
        PrintForm.Show()
    End Sub

    Private Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click, printCheque.Click
        PrintForm.print = "CHEQUE"
        PrintForm.table_name = "accounts"
        PrintForm.value = uuid.Text
        PrintForm.type = "id"
        PrintForm.Show()
    End Sub

    ''' <summary>
    ''' The selected ID is handed over through BankAccountOpening.uid before the form is shown.
    ''' </summary>
    Private Sub Guna2Button7_Click(sender As Object, e As EventArgs) Handles editACBTN.Click
        BankAccountOpening.uid = uuid.Text
        BankAccountOpening.Show()
    End Sub


    Private Async Sub acceptBTN_Click(sender As Object, e As EventArgs) Handles acceptBTN.Click
        Await UPDATE_USER_APPROVAL()
    End Sub

    Private Async Sub rejectBTN_Click(sender As Object, e As EventArgs) Handles rejectBTN.Click
        Await UPDATE_USER_APPROVAL_REJECT()
    End Sub

    ''' <summary>
    ''' Sends a body such as {"cid":"&lt;cid&gt;","GET_ALL_BANK_ACCOUNTS":"true"}, where the
    ''' serialized dictionary keeps its keys in insertion order.
    ''' </summary>
    Private Async Function getaccountsTable() As Task(Of String)

        Using client = New HttpClient()
            Dim edata As New Dictionary(Of String, String)
            edata.Add("cid", MyConfig.GLobalData.cid)
            edata.Add("GET_ALL_BANK_ACCOUNTS", "true")
            CircularProgressBar.Show()
            Dim jsonData As String = JsonConvert.SerializeObject(edata)
            Dim content As New StringContent(jsonData, Encoding.UTF8, "application/text")
            ' A network failure raises an exception here instead of producing a status code.
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim result As String = Await response.Content.ReadAsStringAsync()
            ' Success needs a 2xx status and a body other than the literal "Failed". A 200 reply
            ' whose body is "Failed" therefore shows "Error: OK", because StatusCode.ToString
            ' gives the enum name.
            If response.IsSuccessStatusCode AndAlso result.ToString IsNot Nothing _
                AndAlso result.ToString <> "Failed" Then
                ' The body must be a JSON array whose elements are objects, since each element is
                ' cast to JObject in the loop.
                Dim jsonArray As JArray = JArray.Parse(result)
                Dim Table As New DataTable

                Table.Columns.Add("ID")
                Table.Columns.Add("Acc no")
                Table.Columns.Add("Member code")
                Table.Columns.Add("Branch")
                Table.Columns.Add("Account type")
                Table.Columns.Add("Access type")
                Table.Columns.Add("Name")
                Table.Columns.Add("Phone")
                Table.Columns.Add("Gurdian")
                Table.Columns.Add("Address")
                Table.Columns.Add("Approval")
                For Each data As JObject In jsonArray
                    ' Every object needs all eleven keys, because a missing key yields Nothing and
                    ' the ToString call then throws.
                    Dim id As String = data("id").ToString
                    Dim acc_no As String = data("acc_no").ToString
                    Dim member_code As String = data("member_code").ToString
                    Dim branch As String = data("branch").ToString
                    Dim accountType As String = data("account_type").ToString
                    Dim accessType As String = data("access_type").ToString
                    Dim name As String = data("name").ToString
                    Dim phone As String = data("phone").ToString
                    Dim gurdian As String = data("gurdian").ToString
                    Dim address As String = data("address").ToString
                    Dim approval As String = data("approval").ToString
                    ' The values are passed in the same order the columns were added, since
                    ' Rows.Add fills the columns by position.
                    Table.Rows.Add(id, acc_no, member_code, branch, accountType, accessType,
                                   name, phone, gurdian, address, approval)
                Next
                ' DataSource is cleared first because Rows.Clear is not allowed on a data-bound
                ' grid; the new table is then bound in its place.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = Table
                ' ID is hidden from view but kept, because the cell-click handler reads it.
                DataGridView1.Columns("ID").Visible = False


            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using

    End Function

    ''' <summary>
    ''' Works like getaccountsTable but sends the typed account number and a different flag. The
    ''' grid is replaced by whatever comes back, so an empty array leaves it with no rows.
    ''' </summary>
    Private Async Function getaccountsTableSingle() As Task(Of String)

        Using client = New HttpClient()
            Dim edata As New Dictionary(Of String, String)
            edata.Add("cid", MyConfig.GLobalData.cid)
            ' This acc_no is the search text box; inside the loop below, a local variable of the
            ' same name shadows it.
            edata.Add("acc_no", acc_no.Text)
            edata.Add("GET_ALL_SINGLE_ACCOUNT", "true")
            CircularProgressBar.Show()
            Dim jsonData As String = JsonConvert.SerializeObject(edata)
            Dim content As New StringContent(jsonData, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim result As String = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso result.ToString IsNot Nothing _
                AndAlso result.ToString <> "Failed" Then
                Dim jsonArray As JArray = JArray.Parse(result)
                Dim Table As New DataTable

                Table.Columns.Add("ID")
                Table.Columns.Add("Acc no")
                Table.Columns.Add("Member code")
                Table.Columns.Add("Branch")
                Table.Columns.Add("Account type")
                Table.Columns.Add("Access type")
                Table.Columns.Add("Name")
                Table.Columns.Add("Phone")
                Table.Columns.Add("Gurdian")
                Table.Columns.Add("Address")
                Table.Columns.Add("Approval")
                For Each data As JObject In jsonArray
                    Dim id As String = data("id").ToString
                    Dim acc_no As String = data("acc_no").ToString
                    Dim member_code As String = data("member_code").ToString
                    Dim branch As String = data("branch").ToString
                    Dim accountType As String = data("account_type").ToString
                    Dim accessType As String = data("access_type").ToString
                    Dim name As String = data("name").ToString
                    Dim phone As String = data("phone").ToString
                    Dim gurdian As String = data("gurdian").ToString
                    Dim address As String = data("address").ToString
                    Dim approval As String = data("approval").ToString
                    Table.Rows.Add(id, acc_no, member_code, branch, accountType, accessType,
                                   name, phone, gurdian, address, approval)
                Next
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = Table
                DataGridView1.Columns("ID").Visible = False


            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using

    End Function
    ''' <summary>
    ''' Marks the account in uuid.Text as "Approved", using the same PUT body shape with the
    ''' UPDATE_BAC_STATUS flag.
    ''' </summary>
    Public Async Function UPDATE_USER_APPROVAL() As Task

        Using client = New HttpClient()
            Dim data As New Dictionary(Of String, String)
            data.Add("id", uuid.Text)
            data.Add("cid", MyConfig.GLobalData.cid)
            data.Add("approval", "Approved")
            data.Add("UPDATE_BAC_STATUS", "true")

            CircularProgressBar.Show()

            Dim jsonData As String = JsonConvert.SerializeObject(data)

            Dim content As New StringContent(jsonData, Encoding.UTF8, "application/text")

            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Only the status code is checked, and the server's reply text is shown as it is.
            If response.IsSuccessStatusCode Then
                Dim result As String = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(result)
                ' The buttons are hidden because the reload drops the selection, so a row must be
                ' clicked again before the next action.
                acceptBTN.Hide()
                rejectBTN.Hide()
                printBTN.Hide()
                printCheque.Hide()
                editACBTN.Hide()
                ' Reloads the full list, which also replaces any single-account search result.
                Await getaccountsTable()
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using

    End Function
    ''' <summary>
    ''' Same as UPDATE_USER_APPROVAL except that the approval value sent is "Rejected".
    ''' </summary>
    Public Async Function UPDATE_USER_APPROVAL_REJECT() As Task

        Using client = New HttpClient()
            Dim data As New Dictionary(Of String, String)
            data.Add("id", uuid.Text)
            data.Add("cid", MyConfig.GLobalData.cid)
            data.Add("approval", "Rejected")
            data.Add("UPDATE_BAC_STATUS", "true")

            CircularProgressBar.Show()

            Dim jsonData As String = JsonConvert.SerializeObject(data)

            Dim content As New StringContent(jsonData, Encoding.UTF8, "application/text")

            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            If response.IsSuccessStatusCode Then
                Dim result As String = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(result)
                acceptBTN.Hide()
                rejectBTN.Hide()
                printBTN.Hide()
                printCheque.Hide()
                editACBTN.Hide()
                Await getaccountsTable()
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using

    End Function

    ''' <summary>
    ''' Runs the account-number search and replaces the grid with its result.
    ''' </summary>
    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Await getaccountsTableSingle()
    End Sub


End Class
