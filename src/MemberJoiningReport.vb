' Lists members awaiting approval and lets the user approve or reject one. The constructor starts
' a PUT request whose JSON body carries the cid and a pending-members flag, and the returned JSON
' array is copied into a DataTable bound to the grid. Clicking a row copies that row's hidden ID
' into the uuid control and shows the action buttons. Approve and reject each send that ID with a
' status, show the server's reply, then await a fresh load of the grid. The uuid text is the state
' shared between row selection and the two update methods, so a row has to be clicked before an
' update carries a chosen member.
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class MemberJoiningReport
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' The load is started without waiting, so the constructor finishes before the request does,
        ' and the grid fills in later.
        showLoadError(getallmemberswithrank())
        ' The action controls stay hidden until a grid row is clicked.
        uuid.Hide()
        approval.Hide()
        rejectBTN.Hide()
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        ' Header clicks arrive with RowIndex -1 and are ignored; clicking the second data row
        ' gives 1, so that row's cells are read.
        If e.RowIndex >= 0 Then
            Dim columnName As String = "ID"
            ' The column is found by name, which still works after the ID column is hidden.
            Dim columnIndex As Integer = DataGridView1.Columns(columnName).Index
            Dim cellValue As String = DataGridView1.Rows(e.RowIndex).Cells(columnIndex).Value.ToString()
            ' This ID value, not the Member code column, is what both update methods send as
            ' member_code.
            uuid.text = cellValue
            approval.Show()
            ' The null-conditional call tolerates Guna2Button1 being Nothing; it and rejectBTN
            ' both run the reject handler.
            Guna2Button1?.Show()
            rejectBTN.Show()

        End If
    End Sub
    ''' <summary>
    ''' There is no Return statement, so a run that finishes yields a task whose result is Nothing.
    ''' </summary>
    Private Async Function getallmemberswithrank() As Task(Of String)
        Using client As New HttpClient()
            Dim keyValues As Dictionary(Of String, String) = New Dictionary(Of String, String)
            keyValues.Add("cid", MyConfig.GLobalData.cid)
            keyValues.Add("GET_MEMBER_USERS_PENDING", "true")
            CircularProgressBar.Show()

            ' The dictionary serializes to a flat JSON object whose keys are cid and
            ' GET_MEMBER_USERS_PENDING.
            Dim json As String = JsonConvert.SerializeObject(keyValues)
            Dim content As StringContent = New StringContent(json, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseString = Await response.Content.ReadAsStringAsync()


            ' Only a success status whose body is not the literal text "Failed" is parsed; an HTTP
            ' error or "Failed" shows the not-found message instead.
            If response.IsSuccessStatusCode AndAlso responseString.ToString() IsNot Nothing AndAlso responseString.ToString() <> "Failed" Then


                ' The body must be a JSON array of objects holding every key read below; a missing
                ' key makes the indexer return Nothing and its ToString call throw.
                Dim Data = JArray.Parse(responseString)
                Dim Table_data As DataTable = New DataTable()
                Table_data.Columns.Add("ID")
                Table_data.Columns.Add("Member code")
                Table_data.Columns.Add("Name")
                Table_data.Columns.Add("Rank")
                Table_data.Columns.Add("Office name")
                Table_data.Columns.Add("Join date")
                Table_data.Columns.Add("Gurdian")
                Table_data.Columns.Add("Reg amount")
                Table_data.Columns.Add("Intro name")
                Table_data.Columns.Add("Intro code")
                Table_data.Columns.Add("Designation")
                Table_data.Columns.Add("Approval")

                For Each jsonObj As JObject In Data
                    Dim SSID = jsonObj("id").ToString()
                    Dim memberCode = jsonObj("member_code").ToString()
                    Dim memberName = jsonObj("name").ToString()
                    Dim rank = jsonObj("rank").ToString()
                    Dim office_name = jsonObj("office_name").ToString()
                    Dim join_date = jsonObj("join_date").ToString()
                    Dim gurdian = jsonObj("gurdian").ToString()
                    Dim reg_amount = jsonObj("reg_amount").ToString()
                    Dim intro_name = jsonObj("intro_name").ToString()
                    Dim intro_code = jsonObj("intro_code").ToString()
                    ' The Designation column is filled from the same rank key as the Rank column.
                    Dim designation = jsonObj("rank").ToString()
                    Dim approval = jsonObj("approval").ToString()

                    Table_data.Rows.Add(SSID, memberCode, memberName, rank, office_name, join_date, gurdian, reg_amount, intro_name, intro_code, designation, approval)
                Next


                ' Unbinding first lets Rows.Clear run, because clearing the rows of a data-bound
                ' grid throws.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = Table_data

                ' The column is hidden but kept, so the cell click can still read its value.
                DataGridView1.Columns("ID").Visible = False
            Else

                MessageBox.Show("Member not found!")

            End If

        End Using
    End Function
    ''' <summary>
    ''' Sends the selected ID with status "Approved"; it matches the reject method except for that
    ''' value.
    ''' </summary>
    Public Async Function UPDATE_USER_APPROVAL() As Task


        Using client As New HttpClient()
            Dim keyValues As Dictionary(Of String, String) = New Dictionary(Of String, String)
            keyValues.Add("member_code", uuid.text)
            keyValues.Add("cid", MyConfig.GLobalData.cid)
            keyValues.Add("approval", "Approved")

            keyValues.Add("UPDATE_USER_STATUS", "true")

            CircularProgressBar.Show()
            Dim json As String = JsonConvert.SerializeObject(keyValues)
            Dim content As StringContent = New StringContent(json, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' On success the server's text is shown, and the awaited reload finishes before this
            ' task completes.
            If response.IsSuccessStatusCode Then
                Dim responseString = Await response.Content.ReadAsStringAsync()

                MessageBox.Show(responseString)
                approval.Hide()
                Await getallmemberswithrank()

            Else

                ' A failure shows only the status code's name, for example "Error: NotFound", and
                ' the grid is not reloaded.
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If

        End Using




    End Function
    ''' <summary>
    ''' Sends the selected ID with status "Rejected"; the rest of the flow matches the approve
    ''' method.
    ''' </summary>
    Public Async Function UPDATE_USER_APPROVAL_REJECT() As Task
        Using client As New HttpClient()
            Dim keyValues As Dictionary(Of String, String) = New Dictionary(Of String, String)
            keyValues.Add("member_code", uuid.Text)
            keyValues.Add("cid", MyConfig.GLobalData.cid)
            keyValues.Add("approval", "Rejected")
            keyValues.Add("UPDATE_USER_STATUS", "true")
            CircularProgressBar.Show()
            Dim json As String = JsonConvert.SerializeObject(keyValues)
            Dim content As StringContent = New StringContent(json, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            If response.IsSuccessStatusCode Then
                Dim responseString = Await response.Content.ReadAsStringAsync()

                MessageBox.Show(responseString)
                approval.Hide()
                Await getallmemberswithrank()

            Else

                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using



    End Function

    ''' <summary>
    ''' Despite its name, this handler is wired to the approval control.
    ''' </summary>
    Private Async Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles approval.Click
        Await UPDATE_USER_APPROVAL()
    End Sub

    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click, rejectBTN.Click
        Await UPDATE_USER_APPROVAL_REJECT()
    End Sub
End Class
