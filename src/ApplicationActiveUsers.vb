' Shows the server's active members in a grid and lets the user deactivate one of them. The
' constructor starts the fetch, which sends a PUT to the application API and turns the returned
' JSON array into a DataTable bound to DataGridView1, with its ID column hidden. Clicking a row
' copies that row's ID into the hidden uuid box and reveals the deactivate button. The button
' sends the status change for that ID, then refetches the list. The refetch clears the selection
' and hides the button again, so uuid.Text carries the chosen member only between a click and the
' next update.
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports ValdeZo.MyConfig

Public Class ApplicationActiveUsers
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call getallmemberswithrank()


    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Header clicks have RowIndex -1 and are ignored, as is the grid's blank new-entry row.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 AndAlso Not DataGridView1.Rows(e.RowIndex).IsNewRow Then
            ' The column is found by name, so this depends on the "ID" column that the fetch adds
            ' to the DataTable.
            Dim columnName As String = "ID"
            ' Get the cell value based on the index and column name
            Dim columnIndex As Integer = DataGridView1.Columns.Item(columnName).Index
            Dim CELLVALUE As String = DataGridView1.Rows(e.RowIndex).Cells(columnIndex).Value.ToString()
            uuid.Text = CELLVALUE
            diactivateBTN.Show()
        End If
    End Sub
    Private Sub ApplicationActiveUsers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        diactivateBTN.Hide()
        uuid.Hide()
    End Sub

    ''' <summary>
    ''' Errors from the request or from parsing land in the Catch, which hides the progress bar and
    ''' shows the exception text.
    ''' </summary>
    Private Async Function getallmemberswithrank() As Task(Of String)
        Try
        Using client = New HttpClient()
            Dim kk As New Dictionary(Of String, String) From {
    {"cid", GLobalData.cid},
    {"GET_MEMBER_USERS_ACTIVE", "true"}
}
            CircularProgressBar.Show()
            ' For example this produces {"cid":"…","GET_MEMBER_USERS_ACTIVE":"true"}, a JSON body
            ' sent with an "application/text" media type.
            Dim json = JsonConvert.SerializeObject(kk) ' Directly serialize kk
            Dim content = New StringContent(json, Encoding.UTF8, "application/text")

            ' Send HTTP request
            Dim response = Await client.PutAsync(GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Read response content
            Dim jsonResponse = Await response.Content.ReadAsStringAsync()
            Dim responseMessage = jsonResponse
            ' Check response status code
            If response.IsSuccessStatusCode AndAlso responseMessage.ToString IsNot Nothing AndAlso Not responseMessage.ToString = "Failed" Then
                Dim jsonArray As JArray = JArray.Parse(responseMessage)
                Dim dataTable As New DataTable()
                ' Add columns to the DataTable based on the properties in your JSON objects
                dataTable.Columns.Add("ID")
                dataTable.Columns.Add("Member code")
                dataTable.Columns.Add("Name")
                dataTable.Columns.Add("Rank")
                dataTable.Columns.Add("Office name")
                dataTable.Columns.Add("Join date")
                dataTable.Columns.Add("Gurdian")
                dataTable.Columns.Add("Reg amount")
                dataTable.Columns.Add("Intro name")
                dataTable.Columns.Add("Intro code")
                dataTable.Columns.Add("Designation")
                dataTable.Columns.Add("Status")
                For Each item As JObject In jsonArray
                    ' Each indexed key must exist in the object, since a missing one yields
                    ' Nothing and ToString then throws.
                    Dim _id As String = item("id").ToString()
                    Dim _member_code As String = item("member_code").ToString()
                    Dim _name As String = item("name").ToString()
                    Dim _rank As String = item("rank").ToString()
                    Dim _office_name As String = item("office_name").ToString()
                    Dim _join_date As String = item("join_date").ToString()
                    Dim _gurdian As String = item("gurdian").ToString()
                    Dim _reg_amount As String = item("reg_amount").ToString()
                    Dim _intro_name As String = item("intro_name").ToString()
                    Dim _intro_code As String = item("intro_code").ToString()
                    Dim _designation As String = item("rank").ToString()
                    Dim _status As String = item("status").ToString()

                    uuid.Text = item("id").ToString()
                    dataTable.Rows.Add(_id, _member_code, _name, _rank, _office_name, _join_date, _gurdian, _reg_amount, _intro_name, _intro_code, _designation, _status)
                Next
                ' The old DataSource is detached first because Rows.Clear is not allowed on a
                ' data-bound grid.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = dataTable
                DataGridView1.Columns("ID").Visible = False
                ' The ID written per row above is discarded here, so no member is selected until
                ' the user clicks a row.
                uuid.Text = String.Empty
                diactivateBTN.Hide()
                ' Hide the "ID" column
            Else
                MessageBox.Show("Member not found!")
            End If
        End Using
        Catch ex As Exception
            CircularProgressBar.Hide()
            MessageBox.Show(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' The body sends uuid.Text as the target id, so a row must have been clicked first. With no
    ''' Try here, request exceptions surface through the button's Async Sub handler.
    ''' </summary>
    Public Async Function UPDATE_USER_RANKHttp(st As String) As Task

        Using client = New HttpClient()
            Dim kk As New Dictionary(Of String, String) From {
    {"id", uuid.Text},
    {"cid", GLobalData.cid},
    {"status", st},
    {"UPDATE_USER_STATUS", "true"}
}
            CircularProgressBar.Show()
            Dim json = JsonConvert.SerializeObject(kk) ' Directly serialize kk
            Dim content = New StringContent(json, Encoding.UTF8, "application/text")

            ' Send HTTP request
            Dim response As HttpResponseMessage = Await client.PutAsync(GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Check response status code
            If response.IsSuccessStatusCode Then
                ' Read response content
                Dim responseContent As String = Await response.Content.ReadAsStringAsync()
                ' Display the response to the user
                MessageBox.Show(responseContent)
                ' Reload the list
                Await getallmemberswithrank()
            Else
                ' Display an error message to the user
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function
    Private Async Sub diactivateBTN_Click(sender As Object, e As EventArgs) Handles diactivateBTN.Click
        ' The fixed status text "Deactivate" is passed on as the "status" value of the update
        ' request.
        Await UPDATE_USER_RANKHttp("Deactivate")
    End Sub

End Class
