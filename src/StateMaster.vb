' A form that keeps a list of states through a remote API: it shows them in a grid, adds new ones
' and deletes them. Each request PUTs a JSON dictionary to MyConfig.GLobalData.APP_API. The
' dictionary carries cid and one flag key set to "true", and the flag picks the operation. The
' constructor starts the grid load, and a successful insert or delete calls getstatesTable again
' so the grid shows the server's current list. CircularProgressBar is shown before each request
' and hidden after it.
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class StateMaster

    Public Sub New()
        InitializeComponent()
        ' The load starts here without being awaited, so the form opens while the request runs;
        ' the returned task is handed to showLoadError.
        showLoadError(getstatesTable())
    End Sub

    ''' <summary>
    ''' Empties the title box after a successful insert so the next state can be typed.
    ''' </summary>
    Public Function INSERT_NEW_STATE_clear() As Task
        stitle.Clear()

    End Function
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    Private Async Function getstatesTable() As Task(Of String)
        Using client As New HttpClient()
            Dim response As HttpResponseMessage

            ' Perform the HTTP request
            Dim values As New System.Collections.Generic.Dictionary(Of String, String)
            values.Add("cid", MyConfig.GLobalData.cid)
            ' GET_STATES_GRID is the flag key that asks the API for the state list of this cid.
            values.Add("GET_STATES_GRID", "true")

            CircularProgressBar.Show()
            Dim JSONdata As String = JsonConvert.SerializeObject(values)
            Dim data As New StringContent(JSONdata, Encoding.UTF8, "application/text")
            response = Await client.PutAsync(MyConfig.GLobalData.APP_API, data)

            ' Dispose of the CircularProgressBar
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            ' Process the response
            Dim responseContent As String = Await response.Content.ReadAsStringAsync()
            ' A successful status alone is not enough: a body of exactly "Failed" also takes the
            ' error branch, so a 200 reply reading "Failed" shows "Error: OK".
            If response.IsSuccessStatusCode AndAlso responseContent.ToString IsNot Nothing AndAlso responseContent.ToString() <> "Failed" Then
                ' The body must be a JSON array of objects, and each object needs "id" and "title"
                ' keys.
                Dim jsonArr As JArray = JArray.Parse(responseContent)
                Dim customersTable As New DataTable()
                customersTable.Columns.Add("ID")
                customersTable.Columns.Add("Title")

                For Each sCustomers As JObject In jsonArr
                    Dim sId = sCustomers("id").ToString()
                    Dim sName = sCustomers("title").ToString()

                    customersTable.Rows.Add(sId, sName)
                Next

                ' Rows.Clear is only allowed on a grid with no DataSource, so the binding is
                ' dropped first.
                DataGridView1.DataSource = Nothing     ' make sure old info is removed
                DataGridView1.Rows.Clear()                'Clear the DataGrid so that duplicate row is not added

                DataGridView1.DataSource = customersTable
                ' The ID column stays in the table but is hidden, so the delete handler can still
                ' read each row's id by the column name "ID".
                DataGridView1.Columns("ID").Visible = False


                ' Reloads after an insert or delete rebind the grid, and this check keeps the
                ' Delete button column from being added twice.
                If Not DataGridView1.Columns.Contains("DeleteButtonColumn") AndAlso DataGridView1.ColumnCount > 0 Then
                    Dim deleteButtonColumn As New DataGridViewButtonColumn()
                    deleteButtonColumn.Name = "DeleteButtonColumn"
                    deleteButtonColumn.HeaderText = "Delete"
                    deleteButtonColumn.Text = "Delete"
                    deleteButtonColumn.UseColumnTextForButtonValue = True
                    DataGridView1.Columns.Add(deleteButtonColumn)
                    DataGridView1.Columns.Remove(deleteButtonColumn)
                    DataGridView1.Columns.Add(deleteButtonColumn)
                End If


            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    Private Async Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Check if the clicked column is the Delete button column
        If DataGridView1.Columns(e.ColumnIndex).HeaderText = "Delete" AndAlso e.RowIndex >= 0 Then
            ' A click on the header row gives RowIndex -1, which the check above skips, so this
            ' always reads a data row's hidden id.
            Dim Id As String = DataGridView1.Rows(e.RowIndex).Cells("ID").Value.ToString()
            ' Show a confirmation dialog
            Dim result = MessageBox.Show("Are you sure you want to delete this item?", "Confirm Deletion", MessageBoxButtons.YesNo)
            If result = DialogResult.Yes Then
                ' Delete the item from the database
                Using client As New HttpClient()
                    Dim values As New System.Collections.Generic.Dictionary(Of String, String)
                    values.Add("id", Id)
                    values.Add("cid", MyConfig.GLobalData.cid)
                    ' The id of the clicked row and the DELETE_STATE_NAME flag tell the API which
                    ' state to remove.
                    values.Add("DELETE_STATE_NAME", "true")

                    CircularProgressBar.Show()
                    Dim JSONdata As String = JsonConvert.SerializeObject(values)
                    Dim data As New StringContent(JSONdata, Encoding.UTF8, "application/text")
                    Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, data)
                    ' Dispose of the CircularProgressBar
                    CircularProgressBar.Dispose()
                    CircularProgressBar.Hide()


                    ' On success the server's reply text is shown as it is, then the grid reloads
                    ' so the deleted row disappears.
                    If response.IsSuccessStatusCode Then
                        Dim responseContent As String = Await response.Content.ReadAsStringAsync()
                        MessageBox.Show(responseContent)
                        Await getstatesTable()
                    Else
                        MessageBox.Show("Error: " & response.StatusCode.ToString())
                    End If
                End Using
            End If
        End If
    End Sub

    Public Async Function INSERT_NEW_STATEHttp() As Task
        Using client As New HttpClient()
            Dim response As HttpResponseMessage

            ' Perform the HTTP request
            Dim values As New System.Collections.Generic.Dictionary(Of String, String)
            ' The title is sent exactly as typed, and every new state is created with status
            ' "Active".
            values.Add("title", stitle.Text)
            values.Add("status", "Active")
            values.Add("cid", MyConfig.GLobalData.cid)
            values.Add("INSERT_NEW_STATE", "true")

            CircularProgressBar.Show()
            Dim JSONdata As String = JsonConvert.SerializeObject(values)
            Dim data As New StringContent(JSONdata, Encoding.UTF8, "application/text")
            response = Await client.PutAsync(MyConfig.GLobalData.APP_API, data)

            ' Dispose of the CircularProgressBar
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()


            ' Process the response
            If response.IsSuccessStatusCode Then
                Dim responseContent As String = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(responseContent)
                ' The box is cleared before the reload, so it is already empty while the list
                ' refreshes.
                INSERT_NEW_STATE_clear()
                Await getstatesTable()

            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    Private Async Sub save_Click(sender As Object, e As EventArgs) Handles save.Click
        ' Awaiting here keeps the async Sub handler tied to the insert, so the success or error
        ' message follows the same click.
        Await INSERT_NEW_STATEHttp()
    End Sub


End Class
