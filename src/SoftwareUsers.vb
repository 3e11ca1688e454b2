Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports ValdeZo.MyConfig

''' <summary>
''' A form for managing software users: it loads them into a grid, fills the edit fields when a row
''' is clicked, and adds, updates or deletes users with JSON PUT requests to APP_API. Every request
''' carries cid and a flag key with the value "true", and the flag key is the only part that differs
''' between operations.
''' </summary>
Public Class SoftwareUsers

    Private Sub Guna2CustomGradientPanel6_Paint(sender As Object, e As PaintEventArgs) Handles Guna2CustomGradientPanel6.Paint

    End Sub

    ''' <summary>
    ''' Closes the form by disposing it and then hiding it. No request is made and no field is
    ''' saved.
    ''' </summary>
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Any click on a row's content first copies that row into the edit fields and shows uupdate. A
    ''' click in the "Delete" column does that as well, and then also asks for confirmation and
    ''' sends the delete request.
    ''' </summary>
    Private Async Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If e.RowIndex >= 0 Then
            Dim selectedRow As DataGridViewRow = DataGridView1.Rows(e.RowIndex)

            ' These cell names match the DataTable columns built in getusersTable. ID and Password
            ' are hidden in the grid but still hold their values, so they can be read here. A cell
            ' with no value would throw on ToString.
            uuid.Text = selectedRow.Cells("ID").Value.ToString()
            uname.Text = selectedRow.Cells("Name").Value.ToString()
            uemail.Text = selectedRow.Cells("Email").Value.ToString()
            uphone.Text = selectedRow.Cells("Phone").Value.ToString()
            upassword.Text = selectedRow.Cells("Password").Value.ToString()
            ' uupdate is hidden on load and only appears once a row has filled uuid.Text, which
            ' UPDATE_SOFT_USERHttp sends as the id.
            uupdate.Show()
        End If

        ' "Delete" is the header text of the button column that getusersTable adds, so this branch
        ' only runs for that button.
        If DataGridView1.Columns(e.ColumnIndex).HeaderText = "Delete" AndAlso e.RowIndex >= 0 Then
            Dim uuid = DataGridView1.Rows(e.RowIndex).Cells("ID").Value.ToString()

            Dim response As DialogResult = MessageBox.Show("Are you sure you want to delete this item?", "Confirm Deletion", MessageBoxButtons.YesNo)

            If response = DialogResult.Yes Then
                Using httpClient As New HttpClient()

                    ' The dictionary serializes to a flat JSON object, for example
                    ' {"cid":…,"id":"7","DELETE_SOFT_USER":"true"} when the row's ID is 7.
                    Dim data As New Dictionary(Of String, String)()
                    data.Add("cid", cid)
                    data.Add("id", uuid)
                    data.Add("DELETE_SOFT_USER", "true")

                    CircularProgressBar.Show()

                    Dim jsonPayload As String = JsonConvert.SerializeObject(data)
                    ' The body is JSON text, but it is labelled "application/text", the same as
                    ' every other request in this form.
                    Dim content As New StringContent(jsonPayload, Encoding.UTF8, "application/text")

                    ' Send the PUT request
                    Dim response1 As HttpResponseMessage
                    Try
                        response1 = Await httpClient.PutAsync(APP_API, content)
                    Catch ex As Exception When TypeOf ex Is HttpRequestException OrElse TypeOf ex Is TaskCanceledException
                        CircularProgressBar.Hide()
                        MessageBox.Show("Error: " & ex.Message)
                        Return
                    End Try

                    ' The progress bar is only taken down after a response has arrived. The catch
                    ' block above takes it down on failure.
                    CircularProgressBar.Dispose()
                    CircularProgressBar.Hide()

                    ' Check the response
                    If response1.IsSuccessStatusCode Then
                        ' The server's reply text is shown to the user exactly as received.
                        Dim responseData As String = Await response1.Content.ReadAsStringAsync()
                        MessageBox.Show(responseData)
                    Else
                        ' Handle error response
                        MessageBox.Show("Error: " & response1.StatusCode.ToString())
                    End If
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the branch list with the "name" of each object the server returns. Items are appended
    ''' without clearing, so each call adds the names again. It is called once, from the Load
    ''' handler.
    ''' </summary>
    Public Async Function GET_SOFT_BRANCH_NAMEHttp() As Task
        Using httpClient As New HttpClient()
            Dim data As New Dictionary(Of String, String)()
            data.Add("cid", cid)
            data.Add("GET_SOFT_BRANCH_NAME", "true")

            CircularProgressBar.Show()

            Dim jsonPayload As String = JsonConvert.SerializeObject(data)
            Dim content As New StringContent(jsonPayload, Encoding.UTF8, "application/text")

            ' Send the PUT request
            Dim response As HttpResponseMessage
            Try
                response = Await httpClient.PutAsync(APP_API, content)
            Catch ex As Exception When TypeOf ex Is HttpRequestException OrElse TypeOf ex Is TaskCanceledException
                CircularProgressBar.Hide()
                MessageBox.Show("Error: " & ex.Message)
                Return
            End Try

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' The body is read before the status is checked, so it is read for error replies too.
            Dim responseData As String = Await response.Content.ReadAsStringAsync()

            ' Check the response
            If response.IsSuccessStatusCode AndAlso responseData.ToString() IsNot Nothing AndAlso responseData.ToString() <> "Failed" Then
                Dim jsonArray As JArray = JArray.Parse(responseData)

                For Each item As JObject In jsonArray
                    branch.Items.Add(item("name").ToString())
                Next
            Else
                ' Handle error response
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' Rebuilds the grid from the server's user list. Callers only await it, and the result is
    ''' Nothing on every path.
    ''' </summary>
    Private Async Function getusersTable() As Task(Of String)
        Using httpClient As New HttpClient()
            Dim data As New Dictionary(Of String, String)()
            data.Add("cid", cid)
            data.Add("GET_SOFT_USERS", "true")

            CircularProgressBar.Show()

            Dim jsonPayload As String = JsonConvert.SerializeObject(data)
            Dim content As New StringContent(jsonPayload, Encoding.UTF8, "application/text")

            ' Send the PUT request
            Dim response As HttpResponseMessage
            Try
                response = Await httpClient.PutAsync(APP_API, content)
            Catch ex As Exception When TypeOf ex Is HttpRequestException OrElse TypeOf ex Is TaskCanceledException
                CircularProgressBar.Hide()
                MessageBox.Show("Error: " & ex.Message)
                Return Nothing
            End Try

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseData As String = Await response.Content.ReadAsStringAsync()

            ' Check the response
            If response.IsSuccessStatusCode AndAlso responseData.ToString() IsNot Nothing AndAlso responseData.ToString() <> "Failed" Then
                Dim jsonArray As JArray = JArray.Parse(responseData)
                ' These column names are the ones the cell click handler looks up and the ones
                ' hidden below. Renaming any of them means changing those places too.
                Dim dataTable As New DataTable()
                dataTable.Columns.Add("ID")
                dataTable.Columns.Add("Name")
                dataTable.Columns.Add("Email")
                dataTable.Columns.Add("Phone")
                dataTable.Columns.Add("Password")
                dataTable.Columns.Add("Rank")
                dataTable.Columns.Add("Last login")
                For Each item As JObject In jsonArray
                    Dim id As String = item("id").ToString()
                    Dim name As String = item("name").ToString()
                    Dim email As String = item("email").ToString()
                    Dim phone As String = item("phone").ToString()
                    Dim password As String = item("password").ToString()
                    Dim rank As String = item("rank").ToString()
                    ' Every object must have all seven keys. A missing key gives Nothing, and
                    ' ToString on it throws.
                    Dim lastLogin As String = item("last_login").ToString()
                    dataTable.Rows.Add(id, name, email, phone, password, rank, lastLogin)
                Next
                ' Unbinding before Rows.Clear is needed because WinForms refuses to clear the rows
                ' of a grid that is still data-bound.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = dataTable

                ' These columns are hidden rather than removed, so the row click handler can still
                ' read the ID and password.
                DataGridView1.Columns("ID").Visible = False
                DataGridView1.Columns("Password").Visible = False
                ' The Contains check keeps reloads from adding a second delete column. ColumnCount
                ' > 0 makes sure the bound columns exist, so the button column goes after them.
                If Not DataGridView1.Columns.Contains("DeleteButtonColumn") AndAlso DataGridView1.ColumnCount > 0 Then
                    Dim deleteButtonColumn As New DataGridViewButtonColumn()
                    deleteButtonColumn.Name = "DeleteButtonColumn"
                    deleteButtonColumn.HeaderText = "Delete"
                    deleteButtonColumn.Text = "Delete"
                    deleteButtonColumn.UseColumnTextForButtonValue = True

                    ' Add the button column to the DataGridView
                    DataGridView1.Columns.Add(deleteButtonColumn)
                    ' Remove and add the button column to put it at the last index
                    DataGridView1.Columns.Remove(deleteButtonColumn)
                    DataGridView1.Columns.Add(deleteButtonColumn)
                End If
            Else
                ' Handle error response
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function
    ''' <summary>
    ''' uuid and uupdate stay hidden until a row is chosen. The users are loaded first and the
    ''' branches second, one after the other, so the two requests never share the progress bar at
    ''' the same time.
    ''' </summary>
    Private Async Sub SoftwareUsers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        uuid.Hide()
        uupdate.Hide()
        ' These two entries are the normal values of upermission.Text, which is sent as "rank" by
        ' the add and update requests.
        upermission.Items.Add("Admin")
        upermission.Items.Add("Employee")
        Await getusersTable()
        Await GET_SOFT_BRANCH_NAMEHttp()
    End Sub
    ''' <summary>
    ''' Sends the edit fields, the rank, the branch and cid to create a user. No id is sent, unlike
    ''' the update request.
    ''' </summary>
    Public Async Function ADD_SOFT_USERHttp() As Task
        Using httpClient As New HttpClient()
            Dim data As New Dictionary(Of String, String)()
            data.Add("name", uname.Text)
            data.Add("email", uemail.Text)
            data.Add("phone", uphone.Text)
            data.Add("password", upassword.Text)

            data.Add("rank", upermission.Text)
            data.Add("cid", cid)
            data.Add("branch", branch.Text)
            data.Add("ADD_SOFT_USER", "true")
            CircularProgressBar.Show()
            Dim jsonPayload As String = JsonConvert.SerializeObject(data)
            Dim content As New StringContent(jsonPayload, Encoding.UTF8, "application/text")

            ' Send the PUT request
            Dim response As HttpResponseMessage
            Try
                response = Await httpClient.PutAsync(APP_API, content)
            Catch ex As Exception When TypeOf ex Is HttpRequestException OrElse TypeOf ex Is TaskCanceledException
                CircularProgressBar.Hide()
                MessageBox.Show("Error: " & ex.Message)
                Return
            End Try

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Check the response
            If response.IsSuccessStatusCode Then
                Dim responseData As String = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(responseData)
            Else
                ' Handle error response
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function
    ''' <summary>
    ''' The table is reloaded even when the add fails, because ADD_SOFT_USERHttp reports its own
    ''' errors and does not throw for network failures.
    ''' </summary>
    Private Async Sub uadd_Click(sender As Object, e As EventArgs) Handles uadd.Click
        Await ADD_SOFT_USERHttp()
        Await getusersTable()
    End Sub
    ''' <summary>
    ''' Uses the same payload as the add request plus "id" from uuid.Text. uuid.Text was set by the
    ''' last row click, so an update always targets the most recently clicked user.
    ''' </summary>
    Public Async Function UPDATE_SOFT_USERHttp() As Task
        Using httpClient As New HttpClient()
            Dim data As New Dictionary(Of String, String)()
            data.Add("name", uname.Text)
            data.Add("email", uemail.Text)
            data.Add("phone", uphone.Text)
            data.Add("password", upassword.Text)

            data.Add("rank", upermission.Text)
            data.Add("cid", cid)
            data.Add("id", uuid.Text)
            data.Add("branch", branch.Text)
            data.Add("UPDATE_SOFT_USER", "true")
            CircularProgressBar.Show()
            Dim jsonPayload As String = JsonConvert.SerializeObject(data)
            Dim content As New StringContent(jsonPayload, Encoding.UTF8, "application/text")

            ' Send the PUT request
            Dim response As HttpResponseMessage
            Try
                response = Await httpClient.PutAsync(APP_API, content)
            Catch ex As Exception When TypeOf ex Is HttpRequestException OrElse TypeOf ex Is TaskCanceledException
                CircularProgressBar.Hide()
                MessageBox.Show("Error: " & ex.Message)
                Return
            End Try

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Check the response
            If response.IsSuccessStatusCode Then
                Dim responseData As String = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(responseData)
            Else
                ' Handle error response
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' The update request is sent first and the grid is reloaded after it, so the grid shows the
    ''' server's state after the change.
    ''' </summary>
    Private Async Sub uupdate_Click(sender As Object, e As EventArgs) Handles uupdate.Click
        Await UPDATE_SOFT_USERHttp()
        Await getusersTable()
    End Sub
End Class
