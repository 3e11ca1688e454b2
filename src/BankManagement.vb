' A Windows form that lists, adds and deletes bank account records through one remote API. Every
' request is a PUT to MyConfig.GLobalData.APP_API whose JSON body is a set of string pairs: the
' company id plus one flag key (GET_BANK_STATE, ADD_BANK_STATE or DELETE_BANK_STATE) that tells
' the requests apart. The constructor starts the first load. A successful add or delete reloads
' the list, so the grid is always rebuilt from the server's latest answer. A circular progress
' indicator is shown while each request is in flight.
Imports System.Net.Http
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Text

Public Class BankManagement

    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    Public Sub New()
        InitializeComponent()
        ' The call is not awaited, so the constructor returns before the list arrives and the grid
        ' fills in later on the UI thread. Errors are caught inside getbanksTable, so none reach
        ' the constructor.
        getbanksTable()
    End Sub

    ''' <summary>
    ''' Empties the entry fields. start_date is left as it is.
    ''' </summary>
    Private Sub updateCompany_Click(sender As Object, e As EventArgs) Handles updateCompany.Click
        ac_no.Clear()
        baddress.Clear()
        branch.Clear()
        bank_name.Clear()
        opening_cr.Clear()
        opening_dr.Clear()
    End Sub
    ''' <summary>
    ''' Fetches the company's bank records, turns the JSON array into an eight-column DataTable and
    ''' binds it to the grid. Callers await it only for completion, since no Return statement sets
    ''' its string result.
    ''' </summary>
    Private Async Function getbanksTable() As Task(Of String)
        Try
        Using client = New HttpClient()
            Dim body = New Dictionary(Of String, String) From {
            {"cid", MyConfig.GLobalData.cid},
            {"GET_BANK_STATE", "true"}
        }
            CircularProgressBar.Show()
            Dim json As String = JsonConvert.SerializeObject(body)

            ' Create a StringContent object with the JSON data
            ' send a PUT request with the StringContent as the request payload
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, New StringContent(json, Encoding.UTF8, "application/text"))
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim responseText = Await response.Content.ReadAsStringAsync()
            Dim stringjson = responseText

            ' The reply must have a success status and a body other than the literal "Failed". For
            ' example, a 200 reply whose body is "Failed" falls to the Else branch and shows
            ' "Error: OK".
            If response.IsSuccessStatusCode AndAlso stringjson.ToString IsNot Nothing AndAlso stringjson.ToString <> "Failed" Then
                ' A body that is not a JSON array makes JArray.Parse throw. The outer Catch then
                ' reports it, and the grid keeps its old rows.
                Dim jsonArray As JArray = JArray.Parse(stringjson)
                Dim table As New DataTable()

                ' Add columns to the table
                table.Columns.Add("ID")
                table.Columns.Add("Ac no")
                table.Columns.Add("Bank name")
                table.Columns.Add("Address")
                table.Columns.Add("Start date")
                table.Columns.Add("Opening dr")
                table.Columns.Add("Opening cr")
                table.Columns.Add("Branch")
                ' Every element must hold all eight keys. A missing key yields Nothing, and its
                ' ToString throws, which abandons the whole reload. All values are stored as text,
                ' because the columns were added without a type.
                For Each jsonObject As JObject In jsonArray


                    Dim id As String = jsonObject("id").ToString
                    Dim ac_no As String = jsonObject("ac_no").ToString
                    Dim bank_name As String = jsonObject("bank_name").ToString
                    Dim address As String = jsonObject("address").ToString
                    Dim start_date As String = jsonObject("start_date").ToString
                    Dim opening_dr As String = jsonObject("opening_dr").ToString
                    Dim opening_cr As String = jsonObject("opening_cr").ToString
                    Dim branch As String = jsonObject("branch").ToString

                    table.Rows.Add(id, ac_no, bank_name, address, start_date, opening_dr, opening_cr, branch)
                Next
                ' Assign the table to the DataGridView's DataSource
                Me.DataGridView1.DataSource = Nothing
                ' Rows.Clear is only allowed on an unbound grid, so DataSource is set to Nothing
                ' first.
                Me.DataGridView1.Rows.Clear()

                Me.DataGridView1.DataSource = table
                ' The ID column is hidden but kept, because the delete handler reads the record id
                ' from it.
                Me.DataGridView1.Columns("ID").Visible = False
                ' Add a "Delete" button column if it doesn't exist
                If Not Me.DataGridView1.Columns.Contains("DeleteButtonColumn") AndAlso Me.DataGridView1.ColumnCount > 0 Then
                    Dim deleteButtonColumn As New DataGridViewButtonColumn()
                    deleteButtonColumn.Name = "DeleteButtonColumn"
                    deleteButtonColumn.HeaderText = "Delete"
                    deleteButtonColumn.Text = "Delete"
                    deleteButtonColumn.UseColumnTextForButtonValue = True

                    Me.DataGridView1.Columns.Add(deleteButtonColumn)
                    Me.DataGridView1.Columns.Remove(deleteButtonColumn)
                    ' Adding, removing and adding again leaves exactly one Delete column, placed
                    ' after the bound columns.
                    Me.DataGridView1.Columns.Add(deleteButtonColumn)
                End If
            Else
                ' Request failed, handle the error
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If


        End Using
        Catch ex As Exception
            ' The failure may happen before the Hide in the Try block, so the indicator is hidden
            ' here too.
            CircularProgressBar.Hide()
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Function

    Private Async Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Cells are matched by header text, not by column name. RowIndex is -1 for header clicks,
        ' and those are ignored.
        If Me.DataGridView1.Columns(e.ColumnIndex).HeaderText = "Delete" AndAlso e.RowIndex >= 0 Then

            ' The hidden ID is read before the dialog, and it is the only value sent to identify
            ' the record.
            Dim id As String = Me.DataGridView1.Rows(e.RowIndex).Cells("ID").Value.ToString()
            Dim confirmation As DialogResult = MessageBox.Show("Are you sure you want to delete this item?", "Confirm Deletion", MessageBoxButtons.YesNo)

            If confirmation = DialogResult.Yes Then
                Try

                Using client = New HttpClient()
                    Dim body = New Dictionary(Of String, String) From {
                    {"cid", MyConfig.GLobalData.cid},
                    {"id", id},
                    {"DELETE_BANK_STATE", "true"}
                }
                    CircularProgressBar.Show()
                    Dim json As String = JsonConvert.SerializeObject(body)

                    ' Create a StringContent object with the JSON data
                    ' send a PUT request with the StringContent as the request payload
                    Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, New StringContent(json, Encoding.UTF8, "application/text"))
                    CircularProgressBar.Dispose()
                    CircularProgressBar.Hide()

                    If response.IsSuccessStatusCode Then
                        Dim responseText = Await response.Content.ReadAsStringAsync()
                        ' Request was successful, you can handle the response here
                        MessageBox.Show(responseText)
                        ' The reload is awaited, so the grid reflects the deletion before this
                        ' handler finishes.
                        Await getbanksTable()
                    Else
                        ' Request failed, handle the error
                        MessageBox.Show("Error: " & response.StatusCode.ToString())
                    End If
                End Using
                Catch ex As Exception
                    CircularProgressBar.Hide()
                    MessageBox.Show("Error: " & ex.Message)
                End Try


            End If

        End If
    End Sub

    ''' <summary>
    ''' Sends the entry fields as a new bank record, together with the company id and the user id
    ''' (converted by CStr). The text values go out exactly as typed, with no checking on this side.
    ''' </summary>
    Private Async Sub close_Click(sender As Object, e As EventArgs) Handles close.Click
        Try
        Using client = New HttpClient()
            Dim body = New Dictionary(Of String, String) From {
                    {"cid", MyConfig.GLobalData.cid},
                    {"uid", CStr(MyConfig.GLobalData.uid)},
                    {"ac_no", ac_no.Text},
                    {"bank_name", bank_name.Text},
                    {"address", baddress.Text},
                    {"start_date", start_date.Text},
                    {"opening_dr", opening_dr.Text},
                    {"opening_cr", opening_cr.Text},
                    {"branch", branch.Text},
                    {"ADD_BANK_STATE", "true"}
            }
            CircularProgressBar.Show()
            Dim json As String = JsonConvert.SerializeObject(body)

            ' Create a StringContent object with the JSON data
            ' send a PUT request with the StringContent as the request payload
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, New StringContent(json, Encoding.UTF8, "application/text"))
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            If response.IsSuccessStatusCode Then
                Dim responseText = Await response.Content.ReadAsStringAsync()
                ' Request was successful, you can handle the response here
                MessageBox.Show(responseText)
                ' The server's reply text is shown first, and the list is then reloaded so the new
                ' record appears in the grid.
                Await getbanksTable()
            Else
                ' Request failed, handle the error
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
        Catch ex As Exception
            ' The user sees the exception message, and the entry fields keep their contents so the
            ' entry can be resent.
            CircularProgressBar.Hide()
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub
End Class
