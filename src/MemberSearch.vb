Imports System.Net.Http
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports ValdeZo.MyConfig

''' <summary>
''' The member hub: all members on open, a search by member code or by an executive's code (the
''' members that executive introduced), and for the clicked row Edit, Receipt and ID Card.
''' </summary>
Public Class MemberSearch
    Sub New()
        InitializeComponent()
        ' search_by must hold at least one entry or setting SelectedIndex to 0 throws. Its first
        ' entry is the default search type.
        search_by.Items.AddRange(GLobalData.search_by)
        search_by.SelectedIndex = 0
        ' uuid holds the ID of the clicked row. It and the three row buttons stay hidden until a
        ' row is clicked.
        uuid.Hide()
        editBTN.Hide()
        receiptBTN.Hide()
        idCardBTN.Hide()
        ' Not awaited, like the other lists: the form can show before the grid fills.
        getallmembers()
    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    Public Async Function getallmembers() As Task
        ' Requests the full member list (GET_MEMBER_USERS) for cid through the shared table
        ' loader.
        Await getmembersTable(New Dictionary(Of String, String) From {
            {"cid", GLobalData.cid},
            {"GET_MEMBER_USERS", "true"}
        })
    End Function

    ''' <summary>
    ''' "Member Code" looks the member up; "Executive Code" lists the members that executive
    ''' introduced.
    ''' </summary>
    Public Async Function searchmembers() As Task
        ' Any search_by text other than exactly "Executive Code" searches by member code. Either
        ' way the typed value travels under mid.
        Dim action As String = "GET_MEMBER_USERS_WITH_MEM_ID"
        If search_by.Text = "Executive Code" Then action = "GET_MEMBER_DOWNLINE"
        Await getmembersTable(New Dictionary(Of String, String) From {
            {"cid", GLobalData.cid},
            {"mid", search_value.Text},
            {action, "true"}
        })
    End Function

    ''' <summary>
    ''' Sends data to APP_API and, on a 2xx reply that is not "Failed", rebuilds the grid from a
    ''' JSON array. Each object must carry all twelve keys read below, since a missing key gives
    ''' Nothing and its ToString throws.
    ''' </summary>
    Private Async Function getmembersTable(data As Dictionary(Of String, String)) As Task
        Using _client As New HttpClient()
            CircularProgressBar.Show()
            Dim json = JsonConvert.SerializeObject(data)
            Dim content = New StringContent(json, System.Text.Encoding.UTF8, "application/text")

            Dim response = Await _client.PutAsync(GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseBody = Await response.Content.ReadAsStringAsync()

            If response.IsSuccessStatusCode AndAlso responseBody.ToString IsNot Nothing AndAlso responseBody.ToString() <> "Failed" Then
                Dim items As JArray = JArray.Parse(responseBody)
                ' All columns are untyped strings, and the row values below are added in the same
                ' order as these columns.
                Dim datatable As New DataTable()
                datatable.Columns.Add("ID")
                datatable.Columns.Add("Member code")
                datatable.Columns.Add("Name")
                datatable.Columns.Add("Rank")
                datatable.Columns.Add("Office name")
                datatable.Columns.Add("Join date")
                datatable.Columns.Add("Gurdian")
                datatable.Columns.Add("Reg amount")
                datatable.Columns.Add("Intro name")
                datatable.Columns.Add("Intro code")
                datatable.Columns.Add("Approval")
                datatable.Columns.Add("Status")

                For Each item As JObject In items
                    datatable.Rows.Add(item("id").ToString(), item("member_code").ToString(), item("name").ToString(),
                                       item("rank").ToString(), item("office_name").ToString(), item("join_date").ToString(),
                                       item("gurdian").ToString(), item("reg_amount").ToString(), item("intro_name").ToString(),
                                       item("intro_code").ToString(), item("approval").ToString(), item("status").ToString())
                Next
                ' The grid is unbound first because clearing the rows of a bound DataGridView
                ' throws. The new table then replaces the old list entirely.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = datatable
                ' ID stays in the table so a row click can read it, but it is hidden from view.
                DataGridView1.Columns("ID").Visible = False
                ' A new list drops the earlier row choice.
                uuid.Clear()
                editBTN.Hide()
                receiptBTN.Hide()
                idCardBTN.Hide()
            Else
                ' An HTTP error and a "Failed" body both show this message. The grid, the chosen
                ' row and the buttons keep their earlier state.
                MessageBox.Show("Member not found!")
            End If
        End Using
    End Function

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' RowIndex is -1 for a header click, and the new-row placeholder has no ID, so both are
        ' ignored.
        If e.RowIndex >= 0 AndAlso Not DataGridView1.Rows(e.RowIndex).IsNewRow Then
            uuid.Text = DataGridView1.Rows(e.RowIndex).Cells("ID").Value.ToString()
            editBTN.Show()
            receiptBTN.Show()
            idCardBTN.Show()
        End If
    End Sub

    Private Async Sub searchBTN_Click(sender As Object, e As EventArgs) Handles searchBTN.Click
        Await searchmembers()
    End Sub

    Private Sub editBTN_Click(sender As Object, e As EventArgs) Handles editBTN.Click
        ' The ID is set on MemberEdit's default form instance before that form is shown.
        MemberEdit.member_id = uuid.Text
        MemberEdit.Show()
    End Sub

    Private Sub receiptBTN_Click(sender As Object, e As EventArgs) Handles receiptBTN.Click
        ' Both print buttons give PrintForm the same row reference: table members, the row's ID as
        ' value and type id. They differ only in print, JOINING_RECEIPT here and IDCARD below, and
        ' every field is set before Show.
        PrintForm.print = "JOINING_RECEIPT"
        PrintForm.table_name = "members"
        PrintForm.value = uuid.Text
        PrintForm.type = "id"
        PrintForm.Show()
    End Sub

    Private Sub idCardBTN_Click(sender As Object, e As EventArgs) Handles idCardBTN.Click
        PrintForm.print = "IDCARD"
        PrintForm.table_name = "members"
        PrintForm.value = uuid.Text
        PrintForm.type = "id"
        PrintForm.Show()
    End Sub
End Class
