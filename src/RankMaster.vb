Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' The ranks an executive can hold (the promote combos read them): a grid with a Delete column,
''' a title box and Save.
''' </summary>
Public Class RankMaster

    ''' <summary>
    ''' Sub New cannot await, so the call runs only until its first Await and the grid fills later,
    ''' when the answer arrives; the returned Task is not kept.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        getranksTable()
    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Asks the API for the company's ranks with a PUT whose JSON body holds cid and GET_RANK_NAME,
    ''' then rebuilds the grid from the JSON array it answers. DELETE_RANKHttp and ADD_RANKHttp call
    ''' it again after each change.
    ''' </summary>
    Public Async Function getranksTable() As Task
        Using client As New HttpClient()
            Dim values As New Dictionary(Of String, String)
            values.Add("cid", MyConfig.GLobalData.cid)
            values.Add("GET_RANK_NAME", "true")

            CircularProgressBar.Show()
            Dim JSONdata As String = JsonConvert.SerializeObject(values)
            Dim data As New StringContent(JSONdata, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, data)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim responseContent As String = Await response.Content.ReadAsStringAsync()
            ' A body of "Failed" counts as an error even with a success status, which shows
            ' "Error: OK". Any other body must be a JSON array, or JArray.Parse throws.
            If response.IsSuccessStatusCode AndAlso responseContent.ToString IsNot Nothing AndAlso responseContent.ToString() <> "Failed" Then
                Dim jsonArr As JArray = JArray.Parse(responseContent)
                Dim ranksTable As New DataTable()
                ranksTable.Columns.Add("ID")
                ranksTable.Columns.Add("Title")
                ranksTable.Columns.Add("Incentive %")

                For Each rank As JObject In jsonArr
                    ' Each element needs id, title and incentive keys: a missing one gives Nothing
                    ' from the JObject indexer, and ToString then throws.
                    ranksTable.Rows.Add(rank("id").ToString(), rank("title").ToString(), rank("incentive").ToString())
                Next

                ' Unbinding comes first because Rows.Clear throws on a grid that still has a
                ' DataSource.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = ranksTable
                ' The ID column stays in the data but is hidden; the delete handler reads it from
                ' the row.
                DataGridView1.Columns("ID").Visible = False

                ' The button column is added only on the first load, and later reloads keep it.
                ' ColumnCount > 0 makes sure the bound columns are already there.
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

    ''' <summary>
    ''' Sends DELETE_RANK with the row's id. On success it shows the server's text and reloads the
    ''' grid; otherwise it shows only the status name.
    ''' </summary>
    Public Async Function DELETE_RANKHttp(id As String) As Task
        Using client As New HttpClient()
            Dim values As New Dictionary(Of String, String)
            values.Add("cid", MyConfig.GLobalData.cid)
            values.Add("id", id)
            values.Add("DELETE_RANK", "true")

            CircularProgressBar.Show()
            Dim JSONdata As String = JsonConvert.SerializeObject(values)
            Dim data As New StringContent(JSONdata, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, data)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            If response.IsSuccessStatusCode Then
                MessageBox.Show(Await response.Content.ReadAsStringAsync())
                Await getranksTable()
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    Private Async Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' The column is found by its header text. RowIndex -1 is the header row, so clicks on the
        ' header are ignored.
        If DataGridView1.Columns(e.ColumnIndex).HeaderText = "Delete" AndAlso e.RowIndex >= 0 Then
            Dim Id As String = DataGridView1.Rows(e.RowIndex).Cells("ID").Value.ToString()
            If MessageBox.Show("Are you sure you want to delete this item?", "Confirm Deletion", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                Await DELETE_RANKHttp(Id)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sends the rtitle text as typed under ADD_RANK, with the same cid and PUT as the other calls.
    ''' </summary>
    Public Async Function ADD_RANKHttp() As Task
        Using client As New HttpClient()
            Dim values As New Dictionary(Of String, String)
            values.Add("cid", MyConfig.GLobalData.cid)
            values.Add("title", rtitle.Text)
            values.Add("ADD_RANK", "true")

            CircularProgressBar.Show()
            Dim JSONdata As String = JsonConvert.SerializeObject(values)
            Dim data As New StringContent(JSONdata, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, data)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            If response.IsSuccessStatusCode Then
                MessageBox.Show(Await response.Content.ReadAsStringAsync())
                ' The title box is cleared only after a successful add, so a failed one keeps the
                ' text to send again.
                rtitle.Clear()
                Await getranksTable()
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    Private Async Sub save_Click(sender As Object, e As EventArgs) Handles save.Click
        Await ADD_RANKHttp()
    End Sub
End Class
