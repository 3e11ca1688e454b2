' Lets the user give a member a new rank. Rank titles are fetched from the app API as soon as the
' form is constructed, and they are added to the ranks list. Searching by a typed member ID fills
' the grid and stores the matching row's id in the hidden uuid box. The update then sends that id
' together with the chosen rank. Every request is a PUT of a JSON dictionary that carries cid and
' one flag key naming the action, so a search must run before an update has an id to send.
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class ExecutiveAdd
    ''' <summary>
    ''' Clears only the typed member ID. The uuid box and the grid keep their values, so pressing
    ''' update again resends the last searched id.
    ''' </summary>
    Public Function UPDATE_USER_RANK_clear() As Task
        memberid.Clear()

    End Function

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' The rank request is started here but the constructor does not wait for it, so the ranks
        ' list fills in only after the response arrives.
        showLoadError(GET_RANK_NAMEHttp())
        ' uuid holds the server id of the searched member and is kept out of view.
        uuid.Hide()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub ExecutiveAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    Public Async Function GET_RANK_NAMEHttp() As Task

        Using client As HttpClient = New HttpClient()
            Dim data = New Dictionary(Of String, String)

            data.Add("cid", MyConfig.GLobalData.cid)
            data.Add("GET_RANK_NAME", "true")

            Dim json As String = JsonConvert.SerializeObject(data)
            ' The body is JSON but is labelled "application/text", so the server must read the raw
            ' body rather than rely on the content type.
            Dim stringContent As StringContent = New StringContent(json, Encoding.UTF8, "application/text")
            Dim message As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, stringContent)
            Dim apiResponse As String = Await message.Content.ReadAsStringAsync()

            ' A body of the literal text "Failed" is treated as an error, even on a success
            ' status. For example, a 200 response with body "Failed" shows "Error: OK".
            If (message.IsSuccessStatusCode AndAlso apiResponse.ToString IsNot Nothing AndAlso apiResponse.ToString <> "Failed") Then
                Dim jsonArray As JArray = JArray.Parse(apiResponse)
                For Each item As JObject In jsonArray

                    ' Each element's "title" is appended to the list. Existing items are not
                    ' removed first.
                    ranks.Items.Add(item("title").ToString())
                Next item
            Else
                MessageBox.Show("Error: " & message.StatusCode.ToString)
            End If
        End Using
    End Function

    Private Async Function getmembersTable() As Task(Of String)

        Using client As HttpClient = New HttpClient()
            Dim data = New Dictionary(Of String, String)

            data.Add("cid", MyConfig.GLobalData.cid)
            ' The typed text is sent as it stands, including when it is empty.
            data.Add("mid", memberid.Text)
            data.Add("GET_MEMBER_USERS_WITH_MEM_ID", "true")
            ' A new search forgets the member of the last one, so a search that finds nobody leaves
            ' nothing to promote.
            uuid.Clear()
            CircularProgressBar.Show()

            Dim json As String = Newtonsoft.Json.JsonConvert.SerializeObject(data)
            Dim stringContent As StringContent = New StringContent(json, Encoding.UTF8, "application/text")
            Dim message As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim apiResponse As String = Await message.Content.ReadAsStringAsync() ' Accepted code from your server
            ' Any non-success status or a "Failed" body ends here, so a server error is also
            ' reported as "Member not found!".
            If (message.IsSuccessStatusCode AndAlso apiResponse.ToString IsNot Nothing AndAlso apiResponse.ToString <> "Failed") Then

                    Dim jsonArray As JArray = JArray.Parse(apiResponse)
                    Dim dtt As New DataTable
                    dtt.Columns.Add("ID")
                    dtt.Columns.Add("Member code")
                    dtt.Columns.Add("Name")
                    dtt.Columns.Add("Office name")
                    dtt.Columns.Add("Join date")
                    dtt.Columns.Add("Gurdian")
                    dtt.Columns.Add("Reg amount")
                    dtt.Columns.Add("Intro name")
                    dtt.Columns.Add("Intro code")
                    dtt.Columns.Add("Approval")

                    For Each item As JObject In jsonArray

                        Dim mID = item("id").ToString()
                        Dim member_code = item("member_code").ToString()
                        Dim name = item("name").ToString()
                        Dim office_name = item("office_name").ToString()
                        Dim join_date = item("join_date").ToString()
                        Dim gurdian = item("gurdian").ToString()
                        Dim reg_amount = item("reg_amount").ToString()
                        Dim intro_name = item("intro_name").ToString()
                        Dim intro_code = item("intro_code").ToString()
                        Dim approval = item("approval").ToString()
                        ' This is overwritten on every row, so when several members match, the id
                        ' of the last row wins. For example, rows with ids 5 and 9 leave uuid as
                        ' 9.
                        uuid.Text = item("id").ToString()
                        dtt.Rows.Add(mID, member_code, name, office_name, join_date, gurdian, reg_amount, intro_name, intro_code, approval)

                    Next item
                    ' The old source is detached before the rows are cleared, because a bound grid
                    ' does not allow Rows.Clear. An empty array leaves the grid with no rows and
                    ' uuid still empty.
                    DataGridView1.DataSource = Nothing 'clear datagrid
                    DataGridView1.Rows.Clear()
                    DataGridView1.DataSource = dtt
                    ' ID stays in the table for the row data but is not shown to the user.
                    DataGridView1.Columns("ID").Visible = False
            Else
                MessageBox.Show("Member not found!")


            End If
        End Using
    End Function

    Public Async Function UPDATE_USER_RANKHttp() As Task

        Using client As HttpClient = New HttpClient()
            Dim data = New Dictionary(Of String, String)

            ' This sends the hidden id from the last search, not the typed member ID; it is empty
            ' if no search has run yet or the last one found nobody.
            data.Add("member_code", uuid.Text)
            data.Add("cid", MyConfig.GLobalData.cid)
            ' This is whatever text the combo currently holds, which could be typed in or empty.
            data.Add("rank", ranks.Text)
            data.Add("UPDATE_USER_RANK", "true")

            CircularProgressBar.Show()

            Dim json As String = JsonConvert.SerializeObject(data)
            Dim stringContent As StringContent = New StringContent(json, Encoding.UTF8, "application/text")
            Dim message As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Only the status is checked, and the server's reply is shown word for word, whatever
            ' it says.
            If (message.IsSuccessStatusCode) Then
                Dim apiResponse As String = Await message.Content.ReadAsStringAsync() ' Accepted code from your server
                MessageBox.Show(apiResponse)

                'clear
                Call UPDATE_USER_RANK_clear()
            Else
                MessageBox.Show("Error: " & message.StatusCode.ToString)


            End If
        End Using
    End Function

    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Await getmembersTable()
    End Sub

    Private Async Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        ' This relies on an earlier search, through Guna2Button1, having filled uuid.
        Await UPDATE_USER_RANKHttp()
    End Sub
End Class
