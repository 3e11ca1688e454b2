' Manages loan types through a single API endpoint. On construction it loads the existing types
' into a grid, and Guna2Button1 adds a new type from the title, description and interest boxes.
' Both requests PUT a JSON dictionary with MyConfig.GLobalData.cid and a flag key naming the
' action to APP_API. After a successful add, the inputs are cleared and the grid is reloaded so it
' shows the new entry.
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class LoanMaster
    Sub New()
        InitializeComponent()
        ' The grid load starts here without being awaited, and its task is handed to
        ' showLoadError.
        showLoadError(getloan_typeTable())
    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Empties the three input boxes after a successful add and does no asynchronous work.
    ''' </summary>
    Function ADD_LOAN_TYPE_clear() As System.Threading.Tasks.Task
        title.Clear()
        description.Clear()
        interest.Clear()
        Return Nothing
    End Function
    Async Function ADD_LOAN_TYPEHttp() As System.Threading.Tasks.Task
        Using client = New HttpClient()
            ' The ADD_LOAN_TYPE flag selects the action, and the field values are sent as raw
            ' text, so interest is not parsed as a number here.
            Dim Parameters = New Dictionary(Of String, String)() From {
                {"cid", MyConfig.GLobalData.cid},
                {"title", title.Text},
                {"description", description.Text},
                {"interest", interest.Text},
                {"type", "Single"},
                {"ADD_LOAN_TYPE", "true"}
            }
            CircularProgressBar.Show()
            Dim json As String = JsonConvert.SerializeObject(Parameters)
            Dim httpContent = New StringContent(json, Encoding.UTF8, "application/text")
            Dim Response = Await client.PutAsync(MyConfig.GLobalData.APP_API, httpContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            If Response.IsSuccessStatusCode Then
                Dim R_Body = Await Response.Content.ReadAsStringAsync()
                MessageBox.Show(R_Body)
                ADD_LOAN_TYPE_clear()
                ' Reloading after the add refreshes the grid with the server's current list.
                Await getloan_typeTable()

            Else
                MessageBox.Show("Error: " & Response.StatusCode.ToString())
            End If
        End Using
    End Function
    Private Async Function getloan_typeTable() As Task(Of String)
        Using client1 = New HttpClient()
            Dim Parameters = New Dictionary(Of String, String)() From {
                {"cid", MyConfig.GLobalData.cid},
                {"type", "Single"},
                {"GET_LOAN_TYPES", "true"}
            }
            CircularProgressBar.Show()
            Dim json As String = JsonConvert.SerializeObject(Parameters)
            Dim httpContent = New StringContent(json, Encoding.UTF8, "application/text")
            Dim Response As HttpResponseMessage = Await client1.PutAsync(MyConfig.GLobalData.APP_API, httpContent)

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim R_Body As String = Await Response.Content.ReadAsStringAsync()

            Dim data As String = R_Body

            ' Both a success status and a body other than the literal "Failed" are needed. For
            ' example, a 200 response with body "Failed" shows "Error: OK".
            If Response.IsSuccessStatusCode AndAlso data.ToString() IsNot Nothing AndAlso Not data.ToString() = "Failed" Then

                ' The body must be a JSON array of objects, each having id, title, description and
                ' interest, and every value is stored as a string.
                Dim jar As JArray = JArray.Parse(data)
                Dim dtTransactions As New DataTable
                dtTransactions.Columns.Add("ID")
                dtTransactions.Columns.Add("Title")
                dtTransactions.Columns.Add("Description")
                dtTransactions.Columns.Add("Interest")

                For Each row As JObject In jar
                    Dim ID As String = row("id").ToString()
                    Dim title As String = row("title").ToString()
                    Dim description As String = row("description").ToString()
                    Dim interest As String = row("interest").ToString()
                    dtTransactions.Rows.Add(ID, title, description, interest)
                Next
                ' Unbinding before clearing rows lets the new table replace the old one.
                Me.DataGridView1.DataSource = Nothing
                Me.DataGridView1.Rows.Clear()
                Me.DataGridView1.DataSource = dtTransactions
                ' The ID stays in the table for each row but is hidden from the user.
                DataGridView1.Columns("ID").Visible = False

            Else
                MessageBox.Show("Error: " & Response.StatusCode.ToString())

            End If
        End Using
    End Function

    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Await ADD_LOAN_TYPEHttp()
    End Sub
End Class
