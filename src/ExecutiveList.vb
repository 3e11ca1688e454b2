' Shows members in a grid and lets the user search by member id, delete a member after confirming,
' and send a new rank for the selected member to a remote API. Each server call builds a
' dictionary of string pairs, serializes it to JSON, PUTs it to GLobalData.APP_API with a new
' HttpClient, and reads the reply as text. A non-success status or a body of exactly "Failed"
' counts as failure. Grid loads unbind DataGridView1, bind a freshly built DataTable and hide its
' ID column. The hidden uuid box carries the chosen member's id from a grid click or search to the
' rank update, so one of those must happen before UPDATE_USER_RANKHttp.
Imports System.Net.Http
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports ValdeZo.MyConfig

Public Class ExecutiveList
    ''' <summary>
    ''' Empties the member id search box without awaiting anything and returns no task object;
    ''' UPDATE_USER_RANKHttp calls it without Await after a successful rank change.
    ''' </summary>
    Public Function UPDATE_USER_RANK_clear() As Task
        memberid.Clear()
        Return Nothing
    End Function
    Sub New()
        InitializeComponent()
        ' Both calls start without Await, so the form can show before the rank list and the grid
        ' fill in. Their continuations run on the UI thread. An exception in either is shown in a
        ' message.
        showLoadError(GET_RANK_NAMEHttp())
        showLoadError(getallmemberswithrank())
        ' uuid only holds the selected row's id between events, so it stays hidden while its Text
        ' is still read and written.
        uuid.Hide()
    End Sub
    Private Sub ExecutiveList_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub
    ''' <summary>
    ''' Copies the clicked row's hidden ID into uuid. RowIndex is -1 for the header row, and the
    ''' new-row placeholder has no data, so both are skipped. Looking the column up by name keeps
    ''' this working even though the column is hidden and its position depends on binding.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 AndAlso Not DataGridView1.Rows(e.RowIndex).IsNewRow Then
            Dim columnName As String = "ID"
            Dim columnIndex As Integer = DataGridView1.Columns(columnName).Index

            Dim cellValue As String = DataGridView1.Rows(e.RowIndex).Cells(columnIndex).Value.ToString()
            uuid.Text = cellValue
        End If
    End Sub
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose() ' This releases any resources held by the form
        Me.Hide() ' This hides the form from the screen
    End Sub
    Private Sub transactions_Click(sender As Object, e As EventArgs)
        ConstFunctions.maintenance()
    End Sub
    ''' <summary>
    ''' Asks the server for rank titles and appends each object's "title" to the ranks list. For
    ''' example, a body of [{"title":"A"},{"title":"B"}] adds two items. It never clears the list
    ''' first, so each call appends again; only the constructor calls it.
    ''' </summary>
    Async Function GET_RANK_NAMEHttp() As Task
        Using _client As New HttpClient()
            Dim data = New Dictionary(Of String, String) From {{"cid", GLobalData.cid}, {"GET_RANK_NAME", "true"}}

            Dim json = JsonConvert.SerializeObject(data)
            ' The body is JSON text labelled application/text; every request in this class uses
            ' the same pairing, so change them together.
            Dim content = New StringContent(json, System.Text.Encoding.UTF8, "application/text")

            Dim response = Await _client.PutAsync(GLobalData.APP_API, content)
            Dim responseBody = Await response.Content.ReadAsStringAsync()

            ' responseBody is already a String. A 2xx reply with an empty body passes this test,
            ' and JArray.Parse then throws, which reaches showLoadError.
            If response.IsSuccessStatusCode AndAlso responseBody.ToString IsNot Nothing AndAlso responseBody.ToString() <> "Failed" Then
                Dim parsedArray As JArray = JArray.Parse(responseBody)

                For Each objs As JObject In parsedArray
                    ranks.Items.Add(objs("title").ToString())

                Next
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function
    ''' <summary>
    ''' Loads every member with a rank into the grid. It is called by the constructor, after a
    ''' delete and after a rank update; callers await it only to know when it finishes.
    ''' </summary>
    Private Async Function getallmemberswithrank() As Task(Of String)
        Using _client As New HttpClient()
            Dim data = New Dictionary(Of String, String)
            data.Add("cid", GLobalData.cid)
            data.Add("GET_MEMBER_USERS", "true")
            ' The progress bar is shown before the request and hidden once the response arrives,
            ' before the body is read.
            CircularProgressBar.Show()
            Dim json = JsonConvert.SerializeObject(data)
            Dim content = New StringContent(json, System.Text.Encoding.UTF8, "application/text")

            Dim response = Await _client.PutAsync(GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseBody = Await response.Content.ReadAsStringAsync()

            If response.IsSuccessStatusCode AndAlso responseBody.ToString IsNot Nothing AndAlso responseBody.ToString() <> "Failed" Then
                Dim jsonString As String = responseBody

                ' Parse the JSON string into a JArray
                Dim items As JArray = JArray.Parse(jsonString)

                ' Create a new DataTable to store the data
                Dim datatable As New DataTable()

                ' Add columns to the DataTable
                datatable.Columns.Add("ID")
                ' Rows are added by position, so this column order must match the argument order
                ' of datatable.Rows.Add below.
                datatable.Columns.Add("Member code")
                datatable.Columns.Add("Name")
                datatable.Columns.Add("Rank")
                datatable.Columns.Add("Office name")
                datatable.Columns.Add("Join date")
                datatable.Columns.Add("Gurdian")
                datatable.Columns.Add("Approval")

                ' Loop through the array of items
                For Each item As JObject In items
                    ' Get the values from the current item object
                    Dim id As String = item("id").ToString()
                    Dim member_code As String = item("member_code").ToString()
                    Dim name As String = item("name").ToString()
                    ' Inside this loop the local ranks hides the ranks combo box, so ranks here
                    ' means the string, not the control.
                    Dim ranks As String = item("rank").ToString()
                    Dim office_name As String = item("office_name").ToString()
                    Dim join_date As String = item("join_date").ToString()
                    Dim intro_name As String = item("gurdian").ToString()
                    ' Every key read above must exist in each object. A missing key makes the
                    ' indexer return Nothing, ToString then throws, and the whole load stops
                    ' before the grid changes.
                    Dim approval As String = item("approval").ToString()

                    datatable.Rows.Add(id, member_code, name, ranks, office_name, join_date, intro_name, approval)
                Next
                ' Unbinding must come first, because Rows.Clear throws on a grid that still has a
                ' DataSource.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = datatable
                ' The new table may not contain the earlier selection, so the stored id is dropped
                ' and the user must click a row again before a rank update.
                uuid.Clear()
                ' The ID column stays in the table so CellClick and CellContentClick can read it,
                ' even though users no longer see it.
                DataGridView1.Columns("ID").Visible = False
                ' Add delete button column if not exists
                If Not DataGridView1.Columns.Contains("DeleteButtonColumn") AndAlso DataGridView1.ColumnCount > 0 Then
                    Dim deleteButton As New DataGridViewButtonColumn()
                    deleteButton.Name = "DeleteButtonColumn"
                    deleteButton.HeaderText = "Delete"
                    deleteButton.Text = "Delete"
                    deleteButton.UseColumnTextForButtonValue = True
                    DataGridView1.Columns.Add(deleteButton)
                    DataGridView1.Columns.Remove(deleteButton)
                    DataGridView1.Columns.Add(deleteButton)
                End If
            Else
                ' Every failure, including a server error status, shows this same text.
                MessageBox.Show("Member not found!")
            End If
        End Using
    End Function
    ''' <summary>
    ''' Sends the member id with the delete flag. On success it shows the server's reply as is and
    ''' reloads the full list.
    ''' </summary>
    Async Function DELETE_MEMBER_BY_IDHttp(id) As Task
        Using _client As New HttpClient()
            Dim data = New Dictionary(Of String, String)
            data.Add("id", id)
            data.Add("cid", GLobalData.cid)
            data.Add("DELETE_MEMBER_BY_ID", "true")
            CircularProgressBar.Show()
            Dim json = JsonConvert.SerializeObject(data)
            Dim content = New StringContent(json, System.Text.Encoding.UTF8, "application/text")
            Dim response = Await _client.PutAsync(GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            If response.IsSuccessStatusCode Then
                Dim responseBody = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(responseBody)
                ' The reload replaces any search result on screen with the full member list and
                ' clears uuid.
                Await getallmemberswithrank()
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' The button column is recognised by its header text "Delete", not its name. Header and new
    ''' rows are excluded, and nothing is sent unless the user answers Yes.
    ''' </summary>
    Private Async Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Check if the button was clicked
        If DataGridView1.Columns(e.ColumnIndex).HeaderText = "Delete" AndAlso e.RowIndex >= 0 AndAlso Not DataGridView1.Rows(e.RowIndex).IsNewRow Then
            Dim id = DataGridView1.Rows(e.RowIndex).Cells("ID").Value.ToString()

            If MessageBox.Show("Are you sure you want to delete this?", "Confirm Deletion", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                Await DELETE_MEMBER_BY_IDHttp(id)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Searches by the text in memberid and shows a seven-column table with no Rank column. It
    ''' clears uuid before sending, then sets it from each returned row.
    ''' </summary>
    Private Async Function getmembersTable() As Task(Of String)
        Using _client As New HttpClient()
            Dim data = New Dictionary(Of String, String)
            data.Add("cid", GLobalData.cid)
            data.Add("mid", memberid.Text)
            data.Add("GET_MEMBER_USERS_WITH_MEM_ID_EXC", "true")
            ' A search that finds nobody leaves no earlier member to promote.
            uuid.Clear()
            CircularProgressBar.Show()
            Dim json = JsonConvert.SerializeObject(data)
            Dim content = New StringContent(json, System.Text.Encoding.UTF8, "application/text")

            Dim response = Await _client.PutAsync(GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseBody = Await response.Content.ReadAsStringAsync()

            If response.IsSuccessStatusCode AndAlso responseBody.ToString IsNot Nothing AndAlso responseBody.ToString() <> "Failed" Then

                Dim jsonString As String = responseBody

                ' Parse the JSON string into a JArray
                Dim items As JArray = JArray.Parse(jsonString)

                ' Create a new DataTable to store the data
                Dim datatable As New DataTable()

                ' Add columns to the DataTable
                datatable.Columns.Add("ID")
                datatable.Columns.Add("Member code")
                datatable.Columns.Add("Name")
                datatable.Columns.Add("Office name")
                datatable.Columns.Add("Join date")
                datatable.Columns.Add("Gurdian")
                datatable.Columns.Add("Approval")

                ' Loop through the array of items
                For Each item As JObject In items
                    ' Get the values from the current item object
                    Dim id As String = item("id").ToString()
                    Dim member_code As String = item("member_code").ToString()
                    Dim name As String = item("name").ToString()
                    Dim office_name As String = item("office_name").ToString()
                    Dim join_date As String = item("join_date").ToString()
                    Dim intro_name As String = item("gurdian").ToString()
                    Dim approval As String = item("approval").ToString()

                    ' uuid is overwritten for every row, so it ends with the last row's id. For
                    ' example, results with ids 7 and 9 leave "9", and a rank update then targets
                    ' 9.
                    uuid.Text = item("id").ToString()
                    ' Add a new row to the DataTable with the values
                    datatable.Rows.Add(id, member_code, name, office_name, join_date, intro_name, approval)
                Next
                ' Same order as the full load: unbind, clear, then bind the new table.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = datatable
                DataGridView1.Columns("ID").Visible = False
            Else
                MessageBox.Show("Member not found!")
            End If
        End Using
    End Function
    ''' <summary>
    ''' Searches by memberid and shows eleven columns. Unlike getmembersTable it does not clear uuid
    ''' first, so after a failed or empty reply uuid keeps its earlier value.
    ''' </summary>
    Private Async Function getmembersTableExecutives() As Task(Of String)
        Using _client As New HttpClient()
            Dim data = New Dictionary(Of String, String)
            data.Add("cid", GLobalData.cid)
            data.Add("mid", memberid.Text)
            data.Add("GET_MEMBER_USERS_Executives", "true")
            CircularProgressBar.Show()
            Dim json = JsonConvert.SerializeObject(data)
            Dim content = New StringContent(json, System.Text.Encoding.UTF8, "application/text")

            Dim response = Await _client.PutAsync(GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseBody = Await response.Content.ReadAsStringAsync()

            If response.IsSuccessStatusCode AndAlso responseBody.ToString IsNot Nothing AndAlso responseBody.ToString() <> "Failed" Then

                Dim jsonString As String = responseBody

                ' Parse the JSON string into a JArray
                Dim items As JArray = JArray.Parse(jsonString)

                ' Create a new DataTable to store the data
                Dim datatable As New DataTable()

                ' Add columns to the DataTable
                datatable.Columns.Add("ID")
                datatable.Columns.Add("Member code")
                datatable.Columns.Add("Name")
                datatable.Columns.Add("Office name")
                datatable.Columns.Add("Join date")
                datatable.Columns.Add("Gurdian")
                datatable.Columns.Add("Reg amount")
                datatable.Columns.Add("Intro name")
                datatable.Columns.Add("Intro code")
                ' The Designation column is filled from the "rank" key; Rows.Add below passes
                ' values in this column order.
                datatable.Columns.Add("Designation")
                datatable.Columns.Add("Approval")

                ' Loop through the array of items
                For Each item As JObject In items
                    ' Get the values from the current item object
                    Dim id As String = item("id").ToString()
                    Dim member_code As String = item("member_code").ToString()
                    Dim name As String = item("name").ToString()
                    Dim office_name As String = item("office_name").ToString()
                    Dim join_date As String = item("join_date").ToString()
                    Dim intro_name As String = item("gurdian").ToString()
                    Dim reg_amount As String = item("reg_amount").ToString()
                    Dim intro_name1 As String = item("intro_name").ToString()
                    Dim intro_code As String = item("intro_code").ToString()
                    Dim ranks As String = item("rank").ToString()
                    Dim approval As String = item("approval").ToString()

                    uuid.Text = item("id").ToString()
                    ' Add a new row to the DataTable with the values
                    datatable.Rows.Add(id, member_code, name, office_name, join_date, intro_name, reg_amount, intro_name1, intro_code, ranks, approval)
                Next
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = datatable
                DataGridView1.Columns("ID").Visible = False
            Else
                MessageBox.Show("Member not found!")
            End If
        End Using
    End Function
    ''' <summary>
    ''' Sends the id held in uuid under the key member_code, with the selected rank. On success it
    ''' clears the search box and reloads the full list, which also clears uuid, so each later
    ''' update needs a new selection.
    ''' </summary>
    Async Function UPDATE_USER_RANKHttp() As Task

        Using _client As New HttpClient()
            Dim data = New Dictionary(Of String, String)
            ' This value comes from the hidden uuid box: the ID cell of the last clicked row, or
            ' the last row's id after a search. ranks.Text is empty while no rank is picked, since
            ' the list is DropDownList.
            data.Add("member_code", uuid.Text)
            data.Add("cid", GLobalData.cid)
            data.Add("rank", ranks.Text)
            data.Add("UPDATE_USER_RANK", "true")
            CircularProgressBar.Show()
            Dim json = JsonConvert.SerializeObject(data)
            Dim content = New StringContent(json, System.Text.Encoding.UTF8, "application/text")

            Dim response = Await _client.PutAsync(GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Only the HTTP status is checked here; a 2xx body is shown whatever it says, even
            ' "Failed".
            If response.IsSuccessStatusCode Then
                Dim responseBody = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(responseBody)
                UPDATE_USER_RANK_clear()
                Await getallmemberswithrank()
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function


    ''' <summary>
    ''' Runs the member id search, which also sets uuid for a later rank update.
    ''' </summary>
    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Await getmembersTable()

    End Sub

    ''' <summary>
    ''' Sends the rank update for the member in uuid, using whatever rank is picked in the ranks
    ''' list.
    ''' </summary>
    Private Async Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        Await UPDATE_USER_RANKHttp()
    End Sub
End Class
