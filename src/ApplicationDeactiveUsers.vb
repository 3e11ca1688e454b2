' Shows a Windows Forms screen of deactivated members that it loads from an HTTP API. The user can
' filter that list by an executive code, select a row and reactivate that member. Every request is
' a JSON dictionary sent by PUT to one endpoint, and a flag key in the body names the operation. A
' row click copies the hidden ID into the hidden uuid text box and reveals activateBTN. Activation
' reads that box, so a row click must come before it. After a successful activation the form
' reloads the full list, which clears uuid and hides the button again.
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class ApplicationDeactiveUsers
    Public Sub New()
        InitializeComponent()
        ' The load is started but not awaited here, so the request and the progress bar begin
        ' while the form is still being constructed.
        showLoadError(getallmemberswithrank())
    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks arrive with RowIndex -1 and are ignored.
        If e.RowIndex >= 0 Then
            Dim colName As String = "ID"
            ' The column is looked up by name because ID is hidden but still present in the grid.
            Dim colIndex As Integer = DataGridView1.Columns(colName).Index

            Dim cellValue As String = DataGridView1.Rows(e.RowIndex).Cells(colIndex).Value.ToString()

            ' uuid is the only link between the selected row and UPDATE_USER_RANKHttp, which reads
            ' uuid.Text.
            uuid.Text = cellValue

            ' The activate button only becomes visible once a data row has been clicked.
            activateBTN.Show()
        End If
    End Sub
    Private Sub ApplicationDeactiveUsers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both controls stay hidden until a row click, so activation cannot run without a
        ' selection.
        uuid.Hide()
        activateBTN.Hide()
    End Sub
    ''' <summary>
    ''' Fetches every deactivated member for the current cid and rebuilds the grid from the reply,
    ''' replacing any filtered view.
    ''' </summary>
    Private Async Function getallmemberswithrank() As Task(Of String)
        Using client As New HttpClient
            Dim dataObject = New Dictionary(Of String, String)
            dataObject.Add("cid", MyConfig.GLobalData.cid)
            ' The body serialises to an object such as {"cid": <cid>, "GET_MEMBER_USERS_DEACTIVE":
            ' "true"}; the server selects the query from this key.
            dataObject.Add("GET_MEMBER_USERS_DEACTIVE", "true")
            CircularProgressBar.Show()
            ' convert to string
            Dim jsonString As String = JsonConvert.SerializeObject(dataObject)

            ' send data
            Dim content As New StringContent(jsonString, System.Text.Encoding.UTF8, "application/text")
            ' The JSON is sent with an "application/text" content type, not application/json.
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            ' take response

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim result As String = Await response.Content.ReadAsStringAsync()
            ' A non-success status or a literal "Failed" body shows the message instead. Any other
            ' body must be a JSON array, or JArray.Parse throws. An empty array "[]" yields an
            ' empty grid, not the message.
            If response.IsSuccessStatusCode AndAlso result.ToString IsNot Nothing AndAlso result.ToString <> "Failed" Then
                Dim jsonArray As JArray = JArray.Parse(result)

                Dim dataTable As New System.Data.DataTable()
                ' define columns in your DataTable
                dataTable.Columns.Add("ID")
                ' Columns are filled by position in Rows.Add below, so their order here must match
                ' the argument order there.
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

                ' Fill the DataTable with data from the JArray
                For Each item In jsonArray
                    ' Each array element must be a JSON object. A missing key makes the JObject
                    ' indexer return Nothing, and its ToString call then fails.
                    Dim jsonObject As JObject = CType(item, JObject)

                    ' Access properties of each JObject
                    Dim id As String = jsonObject("id").ToString()
                    Dim member_code As String = jsonObject("member_code").ToString()
                    Dim name As String = jsonObject("name").ToString()
                    Dim rank As String = jsonObject("rank").ToString()
                    Dim office_name As String = jsonObject("office_name").ToString()
                    Dim join_date As String = jsonObject("join_date").ToString()
                    Dim gurdian As String = jsonObject("gurdian").ToString()
                    Dim reg_amount As String = jsonObject("reg_amount").ToString()
                    Dim intro_name As String = jsonObject("intro_name").ToString()
                    Dim intro_code As String = jsonObject("intro_code").ToString()
                    ' Designation is read from the same "rank" key as the Rank column, so both
                    ' columns show the same value.
                    Dim designation As String = jsonObject("rank").ToString()
                    Dim status As String = jsonObject("status").ToString()
                    ' Overwritten for each row, then cleared after the loop, so activation needs a
                    ' row click after every load.
                    uuid.Text = jsonObject("id").ToString()


                    ' Add row to the DataTable
                    dataTable.Rows.Add(id, member_code, name, rank, office_name, join_date, gurdian, reg_amount, intro_name, intro_code, designation, status)
                Next
                ' Clearing here keeps a previous selection from being sent after the grid has been
                ' replaced.
                uuid.Text = String.Empty
                activateBTN.Hide()
                ' Clear existing rows from DataGridView
                DataGridView1.DataSource = Nothing
                ' DataSource is set to Nothing first because a DataGridView throws on Rows.Clear
                ' while it is data-bound.
                DataGridView1.Rows.Clear()
                ' Set DataGridView data source to the populated DataTable
                DataGridView1.DataSource = dataTable
                ' ID is hidden from view but kept for the CellClick lookup.
                DataGridView1.Columns("ID").Visible = False
            Else
                ' The same text appears for HTTP errors and for a "Failed" reply.
                MessageBox.Show("Member not found!")
            End If

        End Using
    End Function

    ''' <summary>
    ''' Does the same as the full load, but filtered by the typed executive code. This table has
    ''' eleven columns and no Rank column.
    ''' </summary>
    Private Async Function getmembersTable() As Task(Of String)
        Using client As New HttpClient
            Dim dataObject = New Dictionary(Of String, String)
            dataObject.Add("cid", MyConfig.GLobalData.cid)
            ' The text box value is sent as typed, and an empty code is not rejected here.
            dataObject.Add("mid", executive_code.Text)
            dataObject.Add("GET_MEMBER_USERS_WITH_MEM_ID_EXC", "true")
            CircularProgressBar.Show()
            ' convert to string
            Dim jsonString As String = JsonConvert.SerializeObject(dataObject)

            ' send data
            Dim content As New StringContent(jsonString, System.Text.Encoding.UTF8, "application/text")
            ' The same single endpoint is used as for the full list; only the flag key in the body
            ' differs.
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            ' take response

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim result As String = Await response.Content.ReadAsStringAsync()
            ' Both failure cases show the same message as in the full list.
            If response.IsSuccessStatusCode AndAlso result.ToString IsNot Nothing AndAlso result.ToString <> "Failed" Then
                Dim jsonArray As JArray = JArray.Parse(result)

                Dim dataTable As New System.Data.DataTable()
                ' define columns in your DataTable
                dataTable.Columns.Add("ID")
                dataTable.Columns.Add("Member code")
                dataTable.Columns.Add("Name")
                dataTable.Columns.Add("Office name")
                dataTable.Columns.Add("Join date")
                dataTable.Columns.Add("Gurdian")
                dataTable.Columns.Add("Reg amount")
                dataTable.Columns.Add("Intro name")
                dataTable.Columns.Add("Intro code")
                dataTable.Columns.Add("Designation")
                dataTable.Columns.Add("Status")

                ' Fill the DataTable with data from the JArray
                For Each item In jsonArray
                    Dim jsonObject As JObject = CType(item, JObject)

                    ' Access properties of each JObject
                    Dim id As String = jsonObject("id").ToString()
                    Dim member_code As String = jsonObject("member_code").ToString()
                    Dim name As String = jsonObject("name").ToString()
                    Dim office_name As String = jsonObject("office_name").ToString()
                    Dim join_date As String = jsonObject("join_date").ToString()
                    Dim gurdian As String = jsonObject("gurdian").ToString()
                    Dim reg_amount As String = jsonObject("reg_amount").ToString()
                    Dim intro_name As String = jsonObject("intro_name").ToString()
                    Dim intro_code As String = jsonObject("intro_code").ToString()
                    Dim designation As String = jsonObject("rank").ToString()
                    Dim status As String = jsonObject("status").ToString()
                    ' As in the full list, uuid is cleared after the loop, and activation still
                    ' needs a row click first.
                    uuid.Text = jsonObject("id").ToString()


                    ' Add row to the DataTable
                    dataTable.Rows.Add(id, member_code, name, office_name, join_date, gurdian, reg_amount, intro_name, intro_code, designation, status)
                Next
                uuid.Text = String.Empty
                activateBTN.Hide()
                ' Clear existing rows from DataGridView
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                ' Set DataGridView data source to the populated DataTable
                DataGridView1.DataSource = dataTable
                ' ID stays in the grid so that CellClick can still find it by name.
                DataGridView1.Columns("ID").Visible = False
            Else
                MessageBox.Show("Member not found!")
            End If

        End Using
    End Function

    ''' <summary>
    ''' Sets the status of the member whose id is in uuid. On success it shows the server's reply
    ''' text and reloads the unfiltered list. Any executive-code filter is therefore dropped and a
    ''' new row click is needed.
    ''' </summary>
    Public Async Function UPDATE_USER_RANKHttp(ByVal status As String) As Task
        Using client As New HttpClient
            Dim dataObject = New Dictionary(Of String, String)
            ' Sends the id the last row click left in uuid.
            dataObject.Add("id", uuid.Text)
            dataObject.Add("cid", MyConfig.GLobalData.cid)
            dataObject.Add("status", status)
            ' The UPDATE_USER_STATUS flag selects the update operation on the shared endpoint.
            dataObject.Add("UPDATE_USER_STATUS", "true")
            CircularProgressBar.Show()
            ' convert to string
            Dim jsonString As String = JsonConvert.SerializeObject(dataObject)

            ' send data
            Dim content As New StringContent(jsonString, System.Text.Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            ' take response

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            If response.IsSuccessStatusCode Then
                Dim result As String = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(result)
                ' The reload empties uuid and hides activateBTN again.
                Await getallmemberswithrank()
            Else
                ' StatusCode.ToString gives the enum name, for example "Error: NotFound" for a
                ' 404.
                MessageBox.Show("Error: " & response.StatusCode.ToString)
            End If
        End Using
    End Function

    ''' <summary>
    ''' Runs the executive-code search typed in executive_code.
    ''' </summary>
    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Await getmembersTable()
    End Sub

    Private Async Sub activateBTN_Click(sender As Object, e As EventArgs) Handles activateBTN.Click
        ' The activate button only ever sends the status "Active".
        Await UPDATE_USER_RANKHttp("Active")
    End Sub
End Class
