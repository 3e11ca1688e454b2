' Loads the member users from a remote API into a grid, and gives the form a close button, three
' buttons that share one maintenance routine, and a search-by list filled on Load. The constructor
' starts the fetch right after InitializeComponent without awaiting it, so the form can appear
' before the grid fills. The fetch PUTs a JSON body with the company id, parses the reply as a
' JSON array and copies each object into a DataTable. That table is bound to the grid with its ID
' column hidden. Failures are shown in a message box.
Imports System.Data
Imports System.Net.Http
Imports System.Text
Imports Guna.UI2.WinForms
Imports Guna.UI2.WinForms.Suite
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports ValdeZo.ConstFunctions
Imports ValdeZo.MyConfig
Public Class ManageUsers
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Dispose()
        Hide()
    End Sub

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' The returned task is not awaited, so the constructor goes on once the fetch reaches its
        ' first Await. Errors are caught inside the function and so never escape the task.
        getmembersTable()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub ManageUsers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        searchBy.Items.Add("Member ID/Code")
        searchBy.Items.Add("Member Phone No.")
        searchBy.Items.Add("Branch Name")
        searchBy.Items.Add("Intro Code")
    End Sub

    ''' <summary>
    ''' All three maintenance buttons run the same routine.
    ''' </summary>
    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        maintenance()
    End Sub

    Private Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        maintenance()
    End Sub

    Private Sub Guna2Button4_Click(sender As Object, e As EventArgs) Handles Guna2Button4.Click
        maintenance()
    End Sub

    Private Async Function getmembersTable() As Task(Of String)
        Dim client = New HttpClient()
        Try
            ' Serialized, this becomes {"cid":<id>,"GET_MEMBER_USERS":"true"}, sent as text to the
            ' single APP_API address.
            Dim values = New Dictionary(Of String, String) From {
                {"cid", GLobalData.cid},
                {"GET_MEMBER_USERS", "true"}
            }

            CircularProgressBar.Show()
            Dim json As String = JsonConvert.SerializeObject(values)
            Dim content = New StringContent(json, Encoding.UTF8, "application/text")
            Dim response = Await client.PutAsync(GLobalData.APP_API, content)

            ' The spinner is disposed, not just hidden, once the reply arrives, so it cannot be
            ' shown again on this form instance.
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim responseContent = Await response.Content.ReadAsStringAsync()

            ' A body of exactly "Failed" counts as an error even with a success status. Any other
            ' body must be a JSON array, or JArray.Parse throws and the Catch block reports it.
            If response.IsSuccessStatusCode AndAlso responseContent.ToString() IsNot Nothing AndAlso responseContent.ToString() <> "Failed" Then
                ' Create a JArray object and parse responseContent as an array
                Dim members As JArray = JArray.Parse(responseContent)

                ' Create an empty DataTable
                Dim dt As New DataTable()
                dt.Columns.Add("ID")
                dt.Columns.Add("Member code")
                dt.Columns.Add("Name")
                dt.Columns.Add("Office name")
                dt.Columns.Add("Join date")
                dt.Columns.Add("Gurdian")
                dt.Columns.Add("Reg amount")
                dt.Columns.Add("Intro name")
                dt.Columns.Add("Intro code")
                dt.Columns.Add("Approval")

                ' Populate the DataTable with data from the JArray
                For Each member As JObject In members
                    ' Every key must be present. A missing key yields Nothing, ToString then
                    ' throws, and the whole load stops with no rows bound.
                    Dim id = member("id").ToString()
                    Dim membercode = member("member_code").ToString()
                    Dim names = member("name").ToString()
                    Dim officename = member("office_name").ToString()
                    Dim jdate = member("join_date").ToString()
                    Dim gurdian = member("gurdian").ToString()
                    Dim accno = member("reg_amount").ToString()
                    Dim introname = member("intro_name").ToString()
                    Dim introcode = member("intro_code").ToString()
                    Dim appstatus = member("approval").ToString()
                    dt.Rows.Add(id, membercode, names, officename, jdate, gurdian, accno, introname, introcode, appstatus)
                Next

                ' Bind the DataTable to the DataGridView control
                DataGridView1.DataSource = Nothing
                ' DataSource is cleared first because Rows.Clear throws while the grid is bound.
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = dt

                ' The ID stays in each bound row but is not displayed.
                DataGridView1.Columns("ID").Visible = False
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        Catch ex As Exception
            ' Only Hide is called here, since the failure may come before the spinner was
            ' disposed.
            CircularProgressBar.Hide()
            MessageBox.Show("Error: " & ex.Message)
        Finally
            ' Each call builds its own HttpClient and releases it here on every path.
            client.Dispose()
        End Try
    End Function
End Class
