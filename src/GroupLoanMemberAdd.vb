' Backs a form for adding members to a group loan. Pressing Enter in the group, member or agent
' code box sends a PUT request to MyConfig.GLobalData.APP_API and copies the returned JSON fields
' into the form's text boxes. Every request is a JSON object of string pairs that carries
' MyConfig.GLobalData.cid, the relevant code and one flag key naming the operation. Loading a
' group also loads its member grid, and adding or deleting a member reloads that grid from the
' server. The member list, the add request and the grid refresh all read group_code.Text at the
' moment they run, so the group should be loaded before members are added.
Imports System.Text
Imports System.Net.Http
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.VisualBasic.Logging
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class GroupLoanMemberAdd
    ''' <summary>
    ''' Empties only the member and agent boxes. The group fields stay, so a loaded group survives a
    ''' clear and the next member can be typed against it. All of its work is synchronous, and
    ''' callers invoke it without Await.
    ''' </summary>
    Public Function CLEAR_GET_GROUP_LOAN_INFO() As Task
        member_code.Clear()
        mname.Clear()
        gurdian.Clear()
        address.Clear()
        mobile.Clear()
        Phone.Clear()
        nominee_address.Clear()
        nominee_id_proof.Clear()
        nominee_id_proof_no.Clear()
        nominee_name.Clear()
        relation.Clear()
        agent_code.Clear()
        agent_name.Clear()
        agent_rank.Clear()
    End Function
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Dispose()
        Hide()
    End Sub

    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        CLEAR_GET_GROUP_LOAN_INFO()
    End Sub

    ''' <summary>
    ''' Fetches the group whose code is in group_code, fills the group fields, then loads the member
    ''' grid. The member and agent boxes are cleared first so that details typed for a previous
    ''' group do not linger.
    ''' </summary>
    Public Async Function GET_GROUP_LOAN_INFO_HTTP() As Task
        Using httpClient As New HttpClient()
            Dim requestData As New Dictionary(Of String, String) From {
                {"cid", MyConfig.GLobalData.cid},
                {"group_code", group_code.Text},
                {"GET_GROUP_LOAN_INFO", "true"}
            }
            CircularProgressBar.Show()
            Dim requestJson As String = JsonConvert.SerializeObject(requestData)
            ' The body is JSON even though the declared media type is application/text. Every
            ' request in this class is sent the same way.
            Dim content As New StringContent(requestJson, Encoding.UTF8, "application/text")
            ' PutAsync is used for reads as well as writes; the flag key in the body, not the HTTP
            ' verb, selects the operation.
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseString As String = Await response.Content.ReadAsStringAsync()
            Dim data As String = responseString
            ' A reply counts as data only when the status is a success and the body is not the
            ' literal text Failed. For example, a 200 reply whose body is Failed falls to the Else
            ' branch and shows "Error: OK". A body that is not a JSON array makes JArray.Parse
            ' throw.
            If response.IsSuccessStatusCode AndAlso Not (responseString.ToString Is Nothing) AndAlso Not (responseString.ToString = "Failed") Then
                CLEAR_GET_GROUP_LOAN_INFO()
                Dim jsonArray As JArray = JArray.Parse(data)
                ' If the array holds several objects, each one overwrites the boxes, so the last
                ' one wins. An empty array leaves the group fields as they were, and the member
                ' table is still reloaded.
                For Each item As JObject In jsonArray
                    group_name.Text = item("group_name").ToString()
                    ' group_code is rewritten with the server's value, which the member list and
                    ' the add request read later.
                    group_code.Text = item("group_code").ToString()
                    group_capacity.Text = item("group_capacity").ToString()
                    loan_type.Text = item("loan_type").ToString()
                    interest.Text = item("interest").ToString()
                    installment_type.Text = item("installment_type").ToString()
                    amount.Text = item("loan_amount").ToString()
                    loan_for.Text = item("loan_for").ToString()
                    withAmount.Text = item("total_discloser").ToString()
                    emi.Text = item("group_emi").ToString()
                    per_user_emi.Text = item("per_user_emi").ToString()
                    per_user_loan.Text = item("per_user_loan").ToString()
                Next
                ' Awaited so the grid shows this group's members before the method returns.
                Await Me.getloan_group_membersTable()
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function
    ''' <summary>
    ''' Fills the member's personal and nominee details for the code typed in member_code. The loop
    ''' rules above apply: the last array item wins, and a Failed or error reply only shows the
    ''' status code.
    ''' </summary>
    Public Async Function GET_USER_INFO_WITH_M_CODE_HTTP() As Task
        Using httpClient As New HttpClient()
            Dim requestData As New Dictionary(Of String, String) From {
                {"cid", MyConfig.GLobalData.cid},
                {"member_code", member_code.Text},
                {"GET_USER_INFO_WITH_M_CODE", "true"}
            }
            CircularProgressBar.Show()
            Dim requestJson As String = JsonConvert.SerializeObject(requestData)
            Dim content As New StringContent(requestJson, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseString As String = Await response.Content.ReadAsStringAsync()
            Dim data As String = responseString
            If response.IsSuccessStatusCode AndAlso Not (responseString.ToString Is Nothing) AndAlso Not (responseString.ToString = "Failed") Then
                Dim jsonArray As JArray = JArray.Parse(data)
                For Each item As JObject In jsonArray
                    mname.Text = item("name").ToString()
                    gurdian.Text = item("gurdian").ToString()
                    address.Text = item("address").ToString()
                    mobile.Text = item("mobile").ToString()
                    Phone.Text = item("phone").ToString()
                    nominee_name.Text = item("nominee_name").ToString()
                    nominee_address.Text = item("nominee_address").ToString()
                    relation.Text = item("nominee_relation").ToString()
                    nominee_id_proof.Text = item("nominee_id_proof").ToString()
                    nominee_id_proof_no.Text = item("nominee_id_proof_no").ToString()
                    ' Only the agent code is set here. The agent name and rank are fetched when
                    ' Enter is pressed in agent_code, because setting Text in code raises no
                    ' KeyPress.
                    agent_code.Text = item("intro_code").ToString()
                Next
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function
    ''' <summary>
    ''' Looks up the agent whose code is in agent_code, sends it under the executive_code key, and
    ''' shows the agent's name and rank.
    ''' </summary>
    Public Async Function GET_AGENT_INFO_HTTP() As Task
        Using httpClient As New HttpClient()
            Dim requestData As New Dictionary(Of String, String) From {
                {"cid", MyConfig.GLobalData.cid},
                {"executive_code", agent_code.Text},
                {"GET_AGENT_INFO", "true"}
            }
            CircularProgressBar.Show()
            Dim requestJson As String = JsonConvert.SerializeObject(requestData)
            Dim content As New StringContent(requestJson, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseString As String = Await response.Content.ReadAsStringAsync()
            Dim data As String = responseString
            If response.IsSuccessStatusCode AndAlso Not (responseString.ToString Is Nothing) AndAlso Not (responseString.ToString = "Failed") Then
                Dim jsonArray As JArray = JArray.Parse(data)
                For Each item As JObject In jsonArray
                    agent_name.Text = item("name").ToString()
                    agent_rank.Text = item("rank").ToString()
                Next
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function
    Private Async Sub group_code_KeyPress(sender As Object, e As KeyPressEventArgs) Handles group_code.KeyPress
        ' ChrW(13) is the carriage return the Enter key produces. Other keys type normally and
        ' send nothing.
        If e.KeyChar = ChrW(13) Then
            Await Me.GET_GROUP_LOAN_INFO_HTTP()
        End If
    End Sub

    Private Async Sub member_code_KeyPress(sender As Object, e As KeyPressEventArgs) Handles member_code.KeyPress
        If e.KeyChar = ChrW(13) Then
            Await Me.GET_USER_INFO_WITH_M_CODE_HTTP()
        End If
    End Sub

    Private Async Sub agent_code_KeyPress(sender As Object, e As KeyPressEventArgs) Handles agent_code.KeyPress
        If e.KeyChar = ChrW(13) Then
            Await Me.GET_AGENT_INFO_HTTP()
        End If
    End Sub
    ''' <summary>
    ''' Registers the typed member in the current group, with approval fixed to Pending and status
    ''' to Active. The phone value sent comes from the mobile box, not from Phone.
    ''' </summary>
    Public Async Function AddMember() As Task
        Using httpClient As New HttpClient()
            Dim requestData As New Dictionary(Of String, String) From {
                    {"cid", MyConfig.GLobalData.cid},
                    {"group_code", group_code.Text},
                    {"member_code", member_code.Text},
                    {"name", mname.Text},
                    {"phone", mobile.Text},
                    {"gurdian", gurdian.Text},
                    {"approval", "Pending"},
                    {"status", "Active"},
                    {"ADD_LOAN_GROUP_MEMBER", "true"}
                }
            CircularProgressBar.Show()
            Dim requestJson As String = JsonConvert.SerializeObject(requestData)
            Dim content As New StringContent(requestJson, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' A failed status shows nothing and leaves the form as it was. On success the server's
            ' reply is shown as is, the member and agent boxes are cleared, and the grid is
            ' reloaded.
            If response.IsSuccessStatusCode Then
                Dim responseData As String = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(responseData)
                CLEAR_GET_GROUP_LOAN_INFO()
                Await Me.getloan_group_membersTable()
            End If
        End Using
    End Function
    Private Async Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        Await AddMember()
    End Sub
    ''' <summary>
    ''' Rebuilds the member grid for group_code.Text. It is declared to return Task(Of String), but
    ''' callers only await it for completion.
    ''' </summary>
    Private Async Function getloan_group_membersTable() As Task(Of String)
        Using httpClient As New HttpClient()
            Dim requestData As New Dictionary(Of String, String) From {
                {"cid", MyConfig.GLobalData.cid},
                {"group_code", group_code.Text},
                {"GET_GROUP_MEMBERS", "true"}
            }
            CircularProgressBar.Show()
            Dim requestJson As String = JsonConvert.SerializeObject(requestData)
            Dim content As New StringContent(requestJson, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseString As String = Await response.Content.ReadAsStringAsync()
            Dim data = responseString
            If response.IsSuccessStatusCode AndAlso Not (responseString.ToString Is Nothing) AndAlso Not (responseString.ToString = "Failed") Then
                Dim jsonArray As JArray = JArray.Parse(data)
                ' All ten columns are untyped, so every value, including date and time, is kept as
                ' the text the server sent.
                Dim table As New DataTable()
                table.Columns.Add("ID")
                table.Columns.Add("Group code")
                table.Columns.Add("Member code")
                table.Columns.Add("Name")
                table.Columns.Add("Phone")
                table.Columns.Add("Gurdian")
                table.Columns.Add("Date")
                table.Columns.Add("Time")
                table.Columns.Add("Approval")
                table.Columns.Add("Status")
                For Each item As JObject In jsonArray
                    Dim id As String = item("id").ToString()
                    ' Inside this loop these locals shadow the form's controls of the same names,
                    ' so group_code, member_code and gurdian are strings here, not text boxes.
                    Dim group_code As String = item("group_code").ToString()
                    Dim member_code As String = item("member_code").ToString()
                    Dim memberName As String = item("name").ToString()
                    Dim phoneNo As String = item("phone").ToString()
                    Dim gurdian As String = item("gurdian").ToString()
                    Dim date1 As String = item("date").ToString()
                    Dim time As String = item("time").ToString()
                    Dim approval As String = item("approval").ToString()
                    Dim status As String = item("status").ToString()
                    table.Rows.Add(id, group_code, member_code, memberName, phoneNo, gurdian, date1, time, approval, status)
                Next
                ' Unbinding first matters: a DataGridView throws if Rows.Clear is called while it
                ' is bound to a data source.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = table
                ' ID stays in the table but is hidden; the delete handler reads the row id from
                ' this column.
                DataGridView1.Columns("ID").Visible = False
                ' The button column is not data-bound, so it survives rebinding, and the name
                ' check stops it from being added again on later reloads. The add, remove, add
                ' sequence leaves exactly one such column.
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
            End If
        End Using
    End Function
    Private Async Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' The column is matched by its header text, so any column headed Delete acts as the
        ' button. A RowIndex of -1 is the header row and is ignored.
        If DataGridView1.Columns(e.ColumnIndex).HeaderText = "Delete" AndAlso e.RowIndex >= 0 Then
            ' The hidden ID cell supplies the server's row id, and the delete request sends only
            ' that id and cid.
            Dim id As String = DataGridView1.Rows(e.RowIndex).Cells("ID").Value.ToString()
            Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete this item?", "Confirm Deletion", MessageBoxButtons.YesNo)
            If result = DialogResult.Yes Then
                Using httpClient As New HttpClient()
                    Dim requestData As New Dictionary(Of String, String) From {
                        {"cid", MyConfig.GLobalData.cid},
                        {"id", id},
                        {"DELETE_GROUP_MEMBER", "true"}
                    }

                    CircularProgressBar.Show()
                    Dim requestJson As String = JsonConvert.SerializeObject(requestData)
                    Dim content As New StringContent(requestJson, Encoding.UTF8, "application/text")
                    Dim response As HttpResponseMessage = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)
                    CircularProgressBar.Dispose()
                    CircularProgressBar.Hide()
                    ' On success the server's reply is shown and the grid is reloaded so the
                    ' removed row disappears. Otherwise only the status code is shown.
                    If response.IsSuccessStatusCode Then
                        Dim responseData As String = Await response.Content.ReadAsStringAsync()
                        MessageBox.Show(responseData)
                        Await Me.getloan_group_membersTable()
                    Else
                        MessageBox.Show("Error: " & response.StatusCode.ToString())
                    End If
                End Using
            End If
        End If
    End Sub
End Class
