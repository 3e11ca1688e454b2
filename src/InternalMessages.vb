' Manages internal messages through one API endpoint: each operation serializes a flat string
' dictionary, holding cid and an operation flag key, to JSON and sends it with PUT to
' MyConfig.GLobalData.APP_API. On load the form fills the message grid and then the recipient
' list. The close button sends the composed message and reloads the grid, and a grid Delete button
' confirms, deletes the row by its hidden ID and reloads. List replies are read as JSON arrays of
' objects unless the body is exactly "Failed", and the progress bar is shown before each request
' and hidden after the reply arrives.
Imports System.Net.Http
Imports System.Runtime.CompilerServices
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class InternalMessages
    ''' <summary>
    ''' Leaves the form without sending anything; sending happens only through close_Click.
    ''' </summary>
    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The request carries cid, the recipient text, title, description, a fixed status of "Sent"
    ''' and the ADD_NEW_MESSAGE flag. On success the raw reply body is shown as is, otherwise only
    ''' the status code. Exceptions from PutAsync are not caught here and reach the caller.
    ''' </summary>
    Public Async Function ADD_NEW_MESSAGEHttp() As Task
        Using httpClient As New HttpClient()

            Dim request As New Dictionary(Of String, String)
            request.Add("cid", MyConfig.GLobalData.cid)
            ' Entries loaded by GET_ALL_MEMBER_CODESHttp have the form member_code & " - " & name,
            ' so that whole combined text is sent unless the user types something else.
            request.Add("send_to", send_to.Text)
            request.Add("title", mtitle.Text)
            request.Add("description", mdescription.Text)
            request.Add("status", "Sent")
            request.Add("ADD_NEW_MESSAGE", "true")
            CircularProgressBar.Show()
            Dim json As String = JsonConvert.SerializeObject(request)
            Dim content As New StringContent(json, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            If response.IsSuccessStatusCode Then
                Dim jsonString = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(jsonString)
            Else
                ' Handle request failure
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
        Exit Function
    End Function

    ''' <summary>
    ''' Both calls sit in one Try, so an exception while sending skips the reload. A non-success
    ''' status does not throw, so the grid is still reloaded in that case.
    ''' </summary>
    Private Async Sub close_Click(sender As Object, e As EventArgs) Handles close.Click


        Try
            Await ADD_NEW_MESSAGEHttp()
            Await getinternal_messagesTable()
        Catch ex As HttpRequestException
            CircularProgressBar.Hide()
            MessageBox.Show("Error: " & ex.Message)
        Catch ex As TaskCanceledException
            CircularProgressBar.Hide()
            MessageBox.Show("Error: " & ex.Message)
        End Try

    End Sub
    Private Async Function getinternal_messagesTable() As Task(Of String)

        Using httpClient As New HttpClient()

            Dim request As New Dictionary(Of String, String)
            request.Add("cid", MyConfig.GLobalData.cid)

            request.Add("GET_INSTERNAL_MESSAGES", "true")
            CircularProgressBar.Show()
            Dim json As String = JsonConvert.SerializeObject(request)
            Dim content As New StringContent(json, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' The body is read before the status check, so it is read for failed responses too.
            Dim jsonstr = Await response.Content.ReadAsStringAsync()

            Dim orders As String = jsonstr


            ' Success needs a 2xx status and a body that is not exactly "Failed". Any other body
            ' must parse as a JSON array of objects, or JArray.Parse throws a JsonReaderException,
            ' which is neither of the two exception types the calling handlers catch.
            If response.IsSuccessStatusCode AndAlso orders.ToString IsNot Nothing AndAlso orders.ToString <> "Failed" Then
                ' Parse the JSON string into a JArray
                Dim jsonArray As JArray = JArray.Parse(orders)

                ' Create a DataTable
                Dim dataTable As New DataTable()
                ' ID is hidden after binding but stays in the table, so the delete handler can
                ' read the server id of the clicked row.
                dataTable.Columns.Add("ID")
                ' Add DataTable columns based on your JSON properties
                dataTable.Columns.Add("Send to")
                dataTable.Columns.Add("Date")
                dataTable.Columns.Add("Time")
                dataTable.Columns.Add("Title")
                dataTable.Columns.Add("Description")
                dataTable.Columns.Add("Status")

                ' Iterate through the JSON array and populate the DataTable
                For Each orderObj As JObject In jsonArray
                    ' Add data rows to the DataTable based on your JSON properties
                    Dim id = orderObj("id").ToString
                    ' Each object must have the keys id, send_to, date, time, title, description
                    ' and status. A missing key yields Nothing, and the .ToString call on it
                    ' throws. All values are stored as text, so date and time are shown exactly as
                    ' the server formats them.
                    Dim sendTo As String = orderObj("send_to").ToString
                    Dim myDate As String = orderObj("date").ToString
                    Dim myTime As String = orderObj("time").ToString

                    Dim title As String = orderObj("title").ToString
                    Dim description As String = orderObj("description").ToString
                    Dim status = orderObj("status").ToString
                    ' Values are added by position, so their order must match the column order
                    ' declared above.
                    dataTable.Rows.Add(id, sendTo, myDate, myTime, title, description, status)
                Next

                ' Assign the DataTable to the DataGridView's DataSource
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear() ' Clear existing rows
                ' Binding regenerates the bound columns from the DataTable columns, which makes
                ' "ID" available by name on the next line.
                DataGridView1.DataSource = dataTable
                DataGridView1.Columns("ID").Visible = False

                ' The button column is unbound and remains after a rebind. This check keeps each
                ' reload from adding a second Delete column.
                If Not DataGridView1.Columns.Contains("DeleteButtonColumn") Then
                    ' The button column is added only when binding produced columns.
                    If DataGridView1.ColumnCount > 0 Then
                        Dim deleteButtonColumn As New DataGridViewButtonColumn()
                        deleteButtonColumn.Name = "DeleteButtonColumn"
                        deleteButtonColumn.HeaderText = "Delete"
                        deleteButtonColumn.Text = "Delete"
                        deleteButtonColumn.UseColumnTextForButtonValue = True

                        ' Add the button column to the DataGridView
                        DataGridView1.Columns.Add(deleteButtonColumn)
                        DataGridView1.Columns.Remove(deleteButtonColumn)
                        DataGridView1.Columns.Add(deleteButtonColumn)
                    End If
                End If
            Else
                ' Handle request failure
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If

        End Using
        Exit Function
    End Function

    Private Async Sub InternalMessages_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Await getinternal_messagesTable()
            ' Runs after the grid load. An exception in the first call skips the recipient list.
            Await GET_ALL_MEMBER_CODESHttp()
        Catch ex As HttpRequestException
            CircularProgressBar.Hide()
            MessageBox.Show("Error: " & ex.Message)
        Catch ex As TaskCanceledException
            CircularProgressBar.Hide()
            MessageBox.Show("Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Requests member codes with the GET_ALL_MEMBER_CODES flag and appends one "code - name" entry
    ''' per object to send_to. Items are never cleared here, so a second call would duplicate
    ''' entries.
    ''' </summary>
    Public Async Function GET_ALL_MEMBER_CODESHttp() As Task
        Using httpClient As New HttpClient()

            Dim request As New Dictionary(Of String, String)
            request.Add("cid", MyConfig.GLobalData.cid)

            request.Add("GET_ALL_MEMBER_CODES", "true")
            CircularProgressBar.Show()
            Dim json As String = JsonConvert.SerializeObject(request)
            Dim content As New StringContent(json, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim jsonstr = Await response.Content.ReadAsStringAsync()

            Dim orders As String = jsonstr
            If response.IsSuccessStatusCode AndAlso orders.ToString IsNot Nothing AndAlso orders.ToString <> "Failed" Then
                ' Parse the JSON string into a JArray
                Dim jsonArray As JArray = JArray.Parse(orders)


                ' Each object needs the keys member_code and name. For example, member_code M01
                ' with name X becomes "M01 - X".
                For Each orderObj As JObject In jsonArray
                    Dim membertoSave = orderObj("member_code").ToString & " - " & orderObj("name").ToString

                    send_to.Items.Add(membertoSave)
                Next


            Else
                ' Handle request failure
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If

        End Using
        Exit Function
    End Function

    Private Async Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' The button column is recognised by its header text "Delete". RowIndex >= 0 ignores
        ' clicks on the column header.
        If DataGridView1.Columns(e.ColumnIndex).HeaderText = "Delete" AndAlso e.RowIndex >= 0 Then
            ' Delete button was clicked for the specified row
            Dim cif As String = DataGridView1.Rows(e.RowIndex).Cells("ID").Value.ToString()

            ' Show a confirmation dialog (yes/no)
            Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete this item?", "Confirm Deletion", MessageBoxButtons.YesNo)

            If result = DialogResult.Yes Then
                ' Perform the deletion operation if the user clicked "Yes"
                Try
                Using httpClient As New HttpClient()

                    Dim request As New Dictionary(Of String, String)
                    request.Add("cid", MyConfig.GLobalData.cid)
                    ' The id comes from the hidden ID cell of the clicked row, as filled by
                    ' getinternal_messagesTable.
                    request.Add("id", cif)
                    request.Add("DELETE_INT_MESSAGE", "true")
                    CircularProgressBar.Show()
                    Dim json As String = JsonConvert.SerializeObject(request)
                    Dim content As New StringContent(json, Encoding.UTF8, "application/text")
                    Dim response As HttpResponseMessage = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)
                    CircularProgressBar.Dispose()
                    CircularProgressBar.Hide()
                    If response.IsSuccessStatusCode Then
                        Dim jsonString = Await response.Content.ReadAsStringAsync()
                        MessageBox.Show(jsonString)
                        ' The grid is reloaded only after a successful delete. The reload runs
                        ' inside this Try, so its HttpRequestException or TaskCanceledException is
                        ' caught below.
                        Await getinternal_messagesTable()
                    Else
                        ' Handle request failure
                        MessageBox.Show("Error: " & response.StatusCode.ToString())
                    End If
                End Using
                Catch ex As HttpRequestException
                    CircularProgressBar.Hide()
                    MessageBox.Show("Error: " & ex.Message)
                Catch ex As TaskCanceledException
                    CircularProgressBar.Hide()
                    MessageBox.Show("Error: " & ex.Message)
                End Try
            End If
        End If
    End Sub
End Class
