' A Windows Forms screen that lists executives from a remote API and lets the user delete one,
' search members by code, change a member's rank and open ID-card printing for a selected row.
' Every request is a PUT to GLobalData.APP_API whose JSON body holds the cid plus one flag key
' naming the operation, and each reply is read either as a JSON array or as the literal text
' "Failed". The hidden uuid box is the shared selection: a grid click or a search writes an ID
' into it, and the rank update and ID-card print read it back. The constructor starts the rank
' list and executive list loads, and a successful delete or rank change reloads the executive
' list, which clears that selection again.
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports ValdeZo.MyConfig

Public Class ExecutiveActiveList
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Both loads are started without Await, so each runs until its first Await and then
        ' continues when its reply arrives; the form can appear before the ranks list and the grid
        ' are filled.
        showLoadError(GET_RANK_NAMEHttp())
        showLoadError(getallmemberswithrank())
        ' The selection box and print button start hidden; a grid row click shows the button
        ' again.
        uuid.Hide()
        idCardPrint.Hide()
    End Sub
    ''' <summary>
    ''' Clears the member-code search box synchronously; the returned task is Nothing, so its caller
    ''' invokes it without Await.
    ''' </summary>
    Public Function UPDATE_USER_RANK_clear() As Task
        memberid.Clear()
        Return Nothing
    End Function
    Private Sub ExecutiveList_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Clicking any real row, including on the hidden ID column's row data, stores that row's ID as
    ''' the current selection; header clicks (RowIndex -1) and the new-row placeholder are ignored.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 AndAlso Not DataGridView1.Rows(e.RowIndex).IsNewRow Then
            Dim columnName As String = "ID"
            ' Looked up by name because the ID column is hidden but still present in every table
            ' this form binds.
            Dim columnIndex As Integer = DataGridView1.Columns(columnName).Index

            ' Retrieve the value from the specified column of the selected row
            Dim cellValue As String = DataGridView1.Rows(e.RowIndex).Cells(columnIndex).Value.ToString()

            ' The ID goes into the hidden uuid box, which the print handler and the rank update
            ' both read.
            uuid.Text = cellValue
            idCardPrint.Show()
        End If

    End Sub

    ''' <summary>
    ''' Closes the screen by disposing the form before hiding it.
    ''' </summary>
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    Private Sub transactions_Click(sender As Object, e As EventArgs)
        ' Has no Handles clause, so nothing in this class wires it to an event.
        ConstFunctions.maintenance()
    End Sub

    Private Sub Guna2Button4_Click(sender As Object, e As EventArgs) Handles idCardPrint.Click

        ' All four settings on the PrintForm default instance are assigned before Show, so they
        ' are already in place when the form is shown.
        PrintForm.print = "IDCARD"
        PrintForm.table_name = "members"
        ' Holds the ID of the row last clicked, or the last row of a search.
        PrintForm.value = uuid.Text
        PrintForm.type = "id"


        PrintForm.Show()

    End Sub
    ''' <summary>
    ''' Fills the ranks drop-down with the rank titles the server returns for this cid.
    ''' </summary>
    Async Function GET_RANK_NAMEHttp() As Task
        Using httpClient As New HttpClient
            ' Convert the dictionary to JSON
            Dim values As New Dictionary(Of String, String) From {
                {"cid", GLobalData.cid},
                {"GET_RANK_NAME", "true"}
            }

            Dim jsonMembers = JsonConvert.SerializeObject(values)
            ' The body is JSON text although it is labelled application/text; every request in
            ' this form uses the same pairing.
            Dim content As HttpContent = New StringContent(jsonMembers, System.Text.Encoding.UTF8, "application/text")

            ' Send the PUT request and await the response
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(GLobalData.APP_API, content)

            ' Read the response content
            Dim responseContent As String = Await response.Content.ReadAsStringAsync()

            ' Success needs a 2xx status and a body other than the literal "Failed"; any other
            ' body is handed to JArray.Parse, so it must be a JSON array.
            If response.IsSuccessStatusCode AndAlso Not responseContent.ToString Is Nothing AndAlso Not responseContent.ToString = "Failed" Then
                ' Parse the response
                Dim members = JArray.Parse(responseContent)
                For Each member As JObject In members
                    ' Each element must carry a "title" key; titles are appended without clearing
                    ' ranks, so this load is meant to run once, from the constructor.
                    ranks.Items.Add(member("title").ToString())
                Next
            Else
                ' Only the status is shown, so a 200 reply whose body is "Failed" also lands here
                ' and shows "Error: OK".
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function
    ''' <summary>
    ''' Reloads the grid with the executive list for this cid and adds a Delete button column; it
    ''' ends without a Return, so its String result is Nothing.
    ''' </summary>
    Private Async Function getallmemberswithrank() As Task(Of String)
        Using httpClient As New HttpClient
            ' Convert the dictionary to JSON
            Dim values As New Dictionary(Of String, String)

            values.Add("cid", GLobalData.cid)
            values.Add("GET_EXECUTIVE_USERS", "true")

            ' The progress bar covers only the network wait and is put away before the body is
            ' read.
            CircularProgressBar.Show()
            Dim jsonMembers = JsonConvert.SerializeObject(values)
            Dim content As HttpContent = New StringContent(jsonMembers, System.Text.Encoding.UTF8, "application/text")

            ' Send the PUT request and await the response
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(GLobalData.APP_API, content)
            ' Read the response content
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseContent As String = Await response.Content.ReadAsStringAsync()

            If response.IsSuccessStatusCode AndAlso Not responseContent.ToString Is Nothing AndAlso Not responseContent.ToString = "Failed" Then
                ' Parse the response
                Dim members = JArray.Parse(responseContent)
                ' The column order here must match the argument order of DT.Rows.Add below, since
                ' rows are added by position.
                Dim DT As New DataTable()
                DT.Columns.Add("ID")
                DT.Columns.Add("Executive code")
                DT.Columns.Add("Name")
                DT.Columns.Add("Rank")
                DT.Columns.Add("Office name")
                DT.Columns.Add("Join date")
                DT.Columns.Add("Gurdian")
                DT.Columns.Add("Reg amount")
                DT.Columns.Add("Intro name")
                DT.Columns.Add("Intro code")
                DT.Columns.Add("Designation")
                DT.Columns.Add("Approval")
                ' A reload replaces every row, so the old selection and its print button are
                ' dropped.
                uuid.Clear()
                idCardPrint.Hide()
                For Each member As JObject In members
                    Dim id As String = member("id").ToString()
                    Dim executive_code As String = member("executive_code").ToString()
                    Dim name As String = member("name").ToString()
                    Dim rank As String = member("rank").ToString()
                    Dim office_name As String = member("office_name").ToString()
                    Dim join_date As String = member("join_date").ToString()
                    Dim gurdian As String = member("gurdian").ToString()
                    Dim reg_amount As String = member("reg_amount").ToString()
                    Dim intro_name As String = member("intro_name").ToString()
                    Dim intro_code As String = member("intro_code").ToString()
                    ' Designation is read from the same "rank" field as Rank, so both columns show
                    ' the same value.
                    Dim designation As String = member("rank").ToString()
                    Dim approval As String = member("approval").ToString()
                    DT.Rows.Add(id, executive_code, name, rank, office_name, join_date, gurdian, reg_amount, intro_name, intro_code, designation, approval)
                Next

                ' Set DataGridView1 DataSource to the constructed DataTable
                DataGridView1.DataSource = Nothing
                ' Rows can only be cleared while the grid is unbound, which is why DataSource is
                ' set to Nothing first.
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = DT


                ' Hidden but kept, because the click and delete handlers read each row's ID from
                ' this column.
                DataGridView1.Columns("ID").Visible = False  ' Hide ID column


                ' Add the delete button column if it doesn't exist
                If Not DataGridView1.Columns.Contains("DeleteButtonColumn") AndAlso DataGridView1.ColumnCount > 0 Then
                    ' Guarded by the Contains check so repeated reloads add no second Delete
                    ' column; the add, remove and add sequence below leaves exactly one.
                    Dim deleteButtonColumn As New DataGridViewButtonColumn()
                    deleteButtonColumn.Name = "DeleteButtonColumn"
                    deleteButtonColumn.HeaderText = "Delete"
                    deleteButtonColumn.Text = "Delete"
                    deleteButtonColumn.UseColumnTextForButtonValue = True ' Set this to true to show text on the button

                    ' Add the new column to the DataGridView
                    DataGridView1.Columns.Add(deleteButtonColumn)

                    ' Remove the existing delete button column if it exists
                    DataGridView1.Columns.Remove(deleteButtonColumn)

                    ' Add the new delete button column
                    DataGridView1.Columns.Add(deleteButtonColumn)
                End If
            Else
                ' Shown for an HTTP error and for a "Failed" body alike.
                MessageBox.Show("Member not found!")
            End If
        End Using
    End Function
    ''' <summary>
    ''' Deletes one executive by its row ID, then reloads the list.
    ''' </summary>
    Async Function DELETE_MEMBER_BY_IDHttp(id) As Task

        Using httpClient As New HttpClient
            ' Create the JSON content
            Dim values As New Dictionary(Of String, String) From {
                  {"id", id},
                  {"cid", GLobalData.cid},
                  {"DELETE_EXECUTIVE_BY_ID", "true"}
              }
            ' Same show-then-hide progress pattern as the loads, around the request only.
            CircularProgressBar.Show()
            Dim jsonLoginData = JsonConvert.SerializeObject(values)
            Dim loginContent As HttpContent = New StringContent(jsonLoginData, System.Text.Encoding.UTF8, "application/text")

            ' Send the delete request
            Dim responseLogin As HttpResponseMessage = Await httpClient.PutAsync(GLobalData.APP_API, loginContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Any 2xx counts as success: the server's text is shown as is, even if it reports a
            ' failure, and the list is reloaded.
            If responseLogin.IsSuccessStatusCode Then

                Dim responseLoginContent As String = Await responseLogin.Content.ReadAsStringAsync
                MessageBox.Show(responseLoginContent)
                ' Awaiting the reload keeps this method's task open until the grid is rebuilt.
                Await getallmemberswithrank()
            Else
                MessageBox.Show("Error: " & responseLogin.StatusCode.ToString)
            End If
        End Using
    End Function
    Private Async Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' The button column is recognised by its header text "Delete", not by its name, and the
        ' check skips header and new rows.
        If DataGridView1.Columns(e.ColumnIndex).HeaderText = "Delete" AndAlso e.RowIndex >= 0 AndAlso Not DataGridView1.Rows(e.RowIndex).IsNewRow Then
            ' Get the ID of the row to be deleted
            Dim idToDelete As String = DataGridView1.Rows(e.RowIndex).Cells("ID").Value.ToString()

            ' Choosing No leaves the row untouched and sends nothing.
            Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete this?", "Confirm Deletion", MessageBoxButtons.YesNo)
            If result = DialogResult.Yes Then
                Await DELETE_MEMBER_BY_IDHttp(idToDelete)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Searches members by the code typed in memberid and shows the matches without a Rank column
    ''' of their own; the rank goes into Designation.
    ''' </summary>
    Private Async Function getmembersTable() As Task(Of String)
        Using httpClient As New HttpClient
            ' Convert the dictionary to JSON
            Dim values As New Dictionary(Of String, String)

            values.Add("cid", GLobalData.cid)
            ' The search box text is sent as is, even when empty.
            values.Add("mid", memberid.Text)
            values.Add("GET_MEMBER_USERS_WITH_MEM_ID_EXC", "true")

            ' A search that finds nobody leaves no earlier member to promote.
            uuid.Clear()
            ' The selection is cleared before the request, so a failed or empty search leaves
            ' nothing for the rank update to target.
            CircularProgressBar.Show()
            Dim jsonMembers = JsonConvert.SerializeObject(values)
            Dim content As HttpContent = New StringContent(jsonMembers, System.Text.Encoding.UTF8, "application/text")

            ' Send the PUT request and await the response
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(GLobalData.APP_API, content)
            ' Read the response content
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseContent As String = Await response.Content.ReadAsStringAsync()

            If response.IsSuccessStatusCode AndAlso Not responseContent.ToString Is Nothing AndAlso Not responseContent.ToString = "Failed" Then
                ' Parse the response
                Dim members = JArray.Parse(responseContent)
                Dim DT As New DataTable()
                DT.Columns.Add("ID")
                DT.Columns.Add("Member code")
                DT.Columns.Add("Name")
                DT.Columns.Add("Office name")
                DT.Columns.Add("Join date")
                DT.Columns.Add("Gurdian")
                DT.Columns.Add("Reg amount")
                DT.Columns.Add("Intro name")
                DT.Columns.Add("Intro code")
                DT.Columns.Add("Designation")
                DT.Columns.Add("Approval")
                For Each member As JObject In members
                    Dim id As String = member("id").ToString()
                    ' The variable is named executive_code but holds the member's "member_code"
                    ' field.
                    Dim executive_code As String = member("member_code").ToString()
                    Dim name As String = member("name").ToString()
                    Dim office_name As String = member("office_name").ToString()
                    Dim join_date As String = member("join_date").ToString()
                    Dim gurdian As String = member("gurdian").ToString()
                    Dim reg_amount As String = member("reg_amount").ToString()
                    Dim intro_name As String = member("intro_name").ToString()
                    Dim intro_code As String = member("intro_code").ToString()
                    Dim rank As String = member("rank").ToString()
                    Dim approval As String = member("approval").ToString()
                    ' Each row overwrites uuid, so the last row wins: replies with IDs 5 then 9
                    ' leave "9" as the member the rank update will target.
                    uuid.Text = member("id").ToString()
                    DT.Rows.Add(id, executive_code, name, office_name, join_date, gurdian, reg_amount, intro_name, intro_code, rank, approval)
                Next

                ' Set DataGridView1 DataSource to the constructed DataTable
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                ' Same unbind, clear and rebind order as in getallmemberswithrank; this table adds
                ' no Delete column of its own.
                DataGridView1.DataSource = DT


                DataGridView1.Columns("ID").Visible = False  ' Hide ID column
            Else
                ' Covers an HTTP error and a "Failed" body alike.
                MessageBox.Show("Member not found!")
            End If
        End Using
        ' The String result is Nothing; callers only await completion.
        Return Nothing
    End Function
    ''' <summary>
    ''' Same as getmembersTable except for the request flag, and it does not clear uuid first, so a
    ''' failed search here keeps the previous selection.
    ''' </summary>
    Private Async Function getmembersTableExecutives() As Task(Of String)
        Using httpClient As New HttpClient
            ' Convert the dictionary to JSON
            Dim values As New Dictionary(Of String, String)

            values.Add("cid", GLobalData.cid)
            values.Add("mid", memberid.Text)
            values.Add("GET_MEMBER_USERS_Executives", "true")

            CircularProgressBar.Show()
            Dim jsonMembers = JsonConvert.SerializeObject(values)
            Dim content As HttpContent = New StringContent(jsonMembers, System.Text.Encoding.UTF8, "application/text")

            ' Send the PUT request and await the response
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(GLobalData.APP_API, content)
            ' Read the response content
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseContent As String = Await response.Content.ReadAsStringAsync()

            ' The same 2xx and not-"Failed" test decides between parsing and the error message.
            If response.IsSuccessStatusCode AndAlso Not responseContent.ToString Is Nothing AndAlso Not responseContent.ToString = "Failed" Then
                ' Parse the response
                Dim members = JArray.Parse(responseContent)
                Dim DT As New DataTable()

                DT.Columns.Add("ID")
                DT.Columns.Add("Member code")
                DT.Columns.Add("Name")
                DT.Columns.Add("Office name")
                DT.Columns.Add("Join date")
                DT.Columns.Add("Gurdian")
                DT.Columns.Add("Reg amount")
                DT.Columns.Add("Intro name")
                DT.Columns.Add("Intro code")
                DT.Columns.Add("Designation")
                DT.Columns.Add("Approval")
                For Each member As JObject In members
                    Dim id As String = member("id").ToString()
                    Dim executive_code As String = member("member_code").ToString()
                    Dim name As String = member("name").ToString()
                    Dim office_name As String = member("office_name").ToString()
                    Dim join_date As String = member("join_date").ToString()
                    Dim gurdian As String = member("gurdian").ToString()
                    Dim reg_amount As String = member("reg_amount").ToString()
                    Dim intro_name As String = member("intro_name").ToString()
                    Dim intro_code As String = member("intro_code").ToString()
                    Dim rank As String = member("rank").ToString()
                    Dim approval As String = member("approval").ToString()
                    ' As in getmembersTable, the last returned row becomes the selection.
                    uuid.Text = member("id").ToString()
                    DT.Rows.Add(id, executive_code, name, office_name, join_date, gurdian, reg_amount, intro_name, intro_code, rank, approval)
                Next

                ' Set DataGridView1 DataSource to the constructed DataTable
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = DT


                DataGridView1.Columns("ID").Visible = False  ' Hide ID column
            Else
                MessageBox.Show("Member not found!")
            End If
        End Using
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends the rank chosen in ranks for the ID held in uuid, which a grid click or a search must
    ''' have set; both values go to the server as is, even when empty.
    ''' </summary>
    Async Function UPDATE_USER_RANKHttp() As Task

        Using httpClient As New HttpClient
            ' Create the JSON content
            Dim values As New Dictionary(Of String, String) From {
                  {"member_code", uuid.Text},
                  {"cid", GLobalData.cid},
                  {"rank", ranks.Text},
                  {"UPDATE_USER_RANK", "true"}
              }
            ' The uuid value is sent under the key "member_code" though it holds the row's ID
            ' column.
            CircularProgressBar.Show()
            Dim jsonLoginData = JsonConvert.SerializeObject(values)
            Dim loginContent As HttpContent = New StringContent(jsonLoginData, System.Text.Encoding.UTF8, "application/text")

            ' Send the rank update request
            Dim responseLogin As HttpResponseMessage = Await httpClient.PutAsync(GLobalData.APP_API, loginContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' As with delete, any 2xx shows the server's text and counts as success.
            If responseLogin.IsSuccessStatusCode Then

                Dim responseLoginContent As String = Await responseLogin.Content.ReadAsStringAsync
                MessageBox.Show(responseLoginContent)
                ' Called without Await because it clears the search box synchronously and returns
                ' no task.
                UPDATE_USER_RANK_clear()
                ' The reload also clears uuid and hides the print button, so the next update needs
                ' a fresh selection.
                Await getallmemberswithrank()
            Else
                MessageBox.Show("Error: " & responseLogin.StatusCode.ToString)
            End If
        End Using
    End Function

    ''' <summary>
    ''' Search button: awaits the member search so its result is on screen before the handler ends.
    ''' </summary>
    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Await getmembersTable()


    End Sub

    ''' <summary>
    ''' Update button: applies the chosen rank to the current selection.
    ''' </summary>
    Private Async Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        Await UPDATE_USER_RANKHttp()
    End Sub
End Class
