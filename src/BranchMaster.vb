' Shows and maintains a company's branch list on a form, talking to one API endpoint. Every
' request is a JSON dictionary sent by PUT, carrying the company id and one flag key, and the
' reply is either the literal text "Failed" or a JSON array. The constructor starts loading the
' branch grid and the state list. Saving posts the form fields, then reloads the grid so it shows
' the new row.
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class BranchMaster
    ''' <summary>
    ''' Hides rather than closes, so the form instance and its loaded grid and state list stay in
    ''' memory.
    ''' </summary>
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Hide()
    End Sub

    Public Sub New()
        Me.InitializeComponent()
        ' Both requests start here without being awaited, so they run side by side after the
        ' controls exist; their tasks go to showLoadError.
        showLoadError(getbranchTable())
        showLoadError(GET_STATE_NAMEHttp())
        office_type.Items.AddRange(New Object() {"Permanent", "Temporary", "Others"})
    End Sub

    ''' <summary>
    ''' Resets only the text boxes; state, office type, the active checkbox and the open date keep
    ''' their values.
    ''' </summary>
    Function INSERT_NEW_BRANCH_clear() As Task
        office_name.Clear()
        maddress.Clear()
        office_prefix.Clear()
        office_code.Clear()
        manager_name.Clear()
        phone.Clear()


    End Function

    Private Sub BranchMaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Private Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        INSERT_NEW_BRANCH_clear()
    End Sub
    'fill acc state name

    Async Function GET_STATE_NAMEHttp() As Task
        Using client As New HttpClient()


            Dim datatopost As New Dictionary(Of String, String)
            datatopost.Add("cid", MyConfig.GLobalData.cid)
            datatopost.Add("GET_STATE_NAME", "true")
            Dim json As String = JsonConvert.SerializeObject(datatopost)
            Dim stringContent As StringContent = New StringContent(json, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, stringContent)
            Dim contents As String = Await response.Content.ReadAsStringAsync()
            Dim rs = contents
            ' A success status whose body is "Failed" also falls to the Else branch, which then
            ' shows the success status, for example "Error: OK".
            If response.IsSuccessStatusCode AndAlso rs.ToString IsNot Nothing AndAlso Not rs.ToString = "Failed" Then
                ' Parse the JSON response
                Dim jsonArray As JArray = JArray.Parse(rs)

                ' Access properties from the JSON objects
                For Each item As JObject In jsonArray
                    ' States are appended without clearing first, so a second call would list each
                    ' state twice.
                    mstate.Items.Add(item("title").ToString)

                Next
            Else
                MessageBox.Show("Error: " + response.StatusCode.ToString())
            End If
        End Using
    End Function
    Private Async Function getbranchTable() As Task(Of String)
        Using client As New HttpClient()
            Dim datatopost As New Dictionary(Of String, String)
            datatopost.Add("cid", MyConfig.GLobalData.cid)
            datatopost.Add("GET_BRANCH_DETAILS_COMPANY", "true")
            CircularProgressBar.Show()
            Dim json As String = JsonConvert.SerializeObject(datatopost)
            Dim stringContent As StringContent = New StringContent(json, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim contents As String = Await response.Content.ReadAsStringAsync()
            Dim rs = contents
            ' Same acceptance rule as the state list: success status and a body other than exactly
            ' "Failed".
            If response.IsSuccessStatusCode AndAlso rs.ToString IsNot Nothing AndAlso Not rs.ToString = "Failed" Then
                ' Parse the JSON response
                Dim jsonArray As JArray = JArray.Parse(rs)
                ' Every column is untyped text, so IDs and dates stay as the server sent them.
                Dim dt As New DataTable
                dt.Columns.Add("ID")
                dt.Columns.Add("Office name")
                dt.Columns.Add("Address")
                dt.Columns.Add("State")
                dt.Columns.Add("Prefix")
                dt.Columns.Add("Office code")
                dt.Columns.Add("Office type")
                dt.Columns.Add("Manager name")
                dt.Columns.Add("Phone")
                dt.Columns.Add("Office active")
                dt.Columns.Add("Open date")
                ' Access properties from the JSON objects
                For Each item As JObject In jsonArray
                    ' A missing key makes the indexer return Nothing, and ToString then throws, so
                    ' each object must carry all eleven keys.
                    Dim fid = item("id").ToString
                    Dim fname = item("name").ToString
                    Dim adds = item("address").ToString
                    Dim state = item("state").ToString
                    Dim pre = item("prefix").ToString
                    Dim ocode = item("office_code").ToString
                    Dim opt = item("office_type").ToString
                    Dim mname = item("manager_name").ToString
                    Dim phne = item("phone").ToString
                    Dim active = item("office_active").ToString
                    Dim datec = item("open_date").ToString
                    ' Values are added in the same order as the columns above, so a new field
                    ' needs a column and an entry at the same position.
                    dt.Rows.Add(New Object() {fid, fname, adds, state, pre, ocode, opt, mname, phne, active, datec})
                Next
                'table data
                DataGridView1.DataSource = Nothing
                ' Unbinding first is needed because the grid refuses Rows.Clear while it is
                ' data-bound.
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = dt
                ' Hide the column with the hidden ID
                DataGridView1.Columns("ID").Visible = False
            Else
                MessageBox.Show("Error: " + response.StatusCode.ToString())
            End If
        End Using
    End Function
    Public Async Function INSERT_NEW_BRANCHHttp() As Task
        Using client As New HttpClient()


            Dim datatopost As New Dictionary(Of String, String)
            datatopost.Add("cid", MyConfig.GLobalData.cid)
            datatopost.Add("uid", CStr(MyConfig.GLobalData.uid))
            datatopost.Add("office_name", office_name.Text)
            datatopost.Add("address", maddress.Text)
            datatopost.Add("state", mstate.Text)
            datatopost.Add("prefix", office_prefix.Text)
            datatopost.Add("office_code", office_code.Text)
            datatopost.Add("office_type", office_type.Text)
            datatopost.Add("manager_name", manager_name.Text)
            datatopost.Add("phone", phone.Text)
            ' CStr of a Boolean gives "True" or "False".
            datatopost.Add("office_active", CStr(office_active.Checked))
            datatopost.Add("open_date", open_date.Text)
            ' Every new branch is sent with status "Active", whatever the checkbox says.
            datatopost.Add("status", "Active")
            datatopost.Add("INSERT_NEW_BRANCH", "true")
            CircularProgressBar.Show()
            Dim json As String = JsonConvert.SerializeObject(datatopost)
            Dim stringContent As StringContent = New StringContent(json, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, stringContent)

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            If response.IsSuccessStatusCode Then
                Dim contents As String = Await response.Content.ReadAsStringAsync()
                Dim rs = contents
                ' The server's reply is shown as is, whether it reports success or "Failed…".
                MessageBox.Show(rs)
                'clear by function, unless the service refused the branch
                If Not rs.StartsWith("Failed") Then INSERT_NEW_BRANCH_clear()


                ' The grid is reloaded even after a refused insert, so it always reflects the
                ' server's current list.
                Await getbranchTable() ' Wait for the getbranchTable asynchronous method to complete


            Else
                MessageBox.Show("Error: " + response.StatusCode.ToString())
            End If
        End Using
    End Function


    ''' <summary>
    ''' An Async Sub event handler, so exceptions from the await must be caught here. Examples are a
    ''' network failure in PutAsync or a parse error during the reload.
    ''' </summary>
    Private Async Sub save_Click(sender As Object, e As EventArgs) Handles save.Click
        ' Call your async method here
        Try
            Await INSERT_NEW_BRANCHHttp()
        Catch ex As Exception
            MessageBox.Show("Error: " + ex.Message)
        End Try
    End Sub

End Class
