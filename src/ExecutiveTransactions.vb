' Loads executive transaction records from the application API and shows them in a grid. On load
' it asks for every transaction under the configured cid, and a button repeats the request
' filtered by the code typed into executive_code. Each request sends a flat JSON dictionary by
' HTTP PUT to MyConfig.GLobalData.APP_API and parses the reply as a JSON array. It copies each
' object's ten fields into a new DataTable and binds that table to DataGridView1, replacing the
' earlier rows. A non-success status, or a body equal to "Failed", ends in a message box showing
' the status code.
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class ExecutiveTransactions
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        ' Disposing releases the form and its controls; Hide then runs on the disposed instance.
        Dispose()
        Hide()

    End Sub

    Private Async Sub ExecutiveTransactions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        uuid.Hide()
        ' The load handler returns at this await, so the form appears first and the grid fills
        ' when the reply arrives.
        Await getexecutive_transactionsTable()

    End Sub
    Private Async Function getexecutive_transactionsTable() As Task(Of String)

        Using client As New HttpClient
            ' Serialized, this becomes {"cid":"…","GET_EXECUTIVE_TRANSACTIONS":"true"}; the flag
            ' key names the query, and its value is always the text "true".
            Dim values As New Dictionary(Of String, String) From {
                {"cid", MyConfig.GLobalData.cid},
                {"GET_EXECUTIVE_TRANSACTIONS", "true"}
                }
            CircularProgressBar.Show()
            Dim content = New StringContent(JsonConvert.SerializeObject(values), Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' The body is read before the status is checked, so it is available to both branches.
            Dim responseString = Await response.Content.ReadAsStringAsync
            If response.IsSuccessStatusCode Then

                ' A reply of exactly "Failed" counts as no data, and the grid keeps whatever it
                ' showed before.
                If Not (responseString.ToString Is Nothing) AndAlso Not (responseString.ToString = "Failed") Then
                    ' Parsing throws if the body is not a JSON array, for example a single object
                    ' or plain text.
                    Dim userArray As JArray = JArray.Parse(responseString)
                    ' Columns added without a type hold strings, so sorting the grid orders
                    ' amounts as text, putting "10" before "9".
                    Dim UserTable As New DataTable
                    UserTable.Columns.Add("ID")
                    UserTable.Columns.Add("Executive code")
                    UserTable.Columns.Add("Amount")
                    UserTable.Columns.Add("Earning")
                    UserTable.Columns.Add("Type")
                    UserTable.Columns.Add("Title")
                    UserTable.Columns.Add("Description")
                    UserTable.Columns.Add("Date")
                    UserTable.Columns.Add("Time")
                    UserTable.Columns.Add("Status")
                    ' Every element must be an object with all ten keys; a missing key yields
                    ' Nothing, and the ToString call then throws.
                    For Each row As JObject In userArray
                        Dim id = row("id").ToString
                        Dim ecode = row("executive_code").ToString
                        Dim amnt = row("amount").ToString
                        Dim erng = row("earning").ToString
                        Dim stype = row("type").ToString
                        Dim title = row("title").ToString
                        Dim des = row("description").ToString
                        Dim dat = row("date").ToString
                        Dim tim = row("time").ToString
                        Dim status = row("status").ToString
                        UserTable.Rows.Add(id, ecode, amnt, erng, stype, title, des, dat, tim, status)
                    Next
                    ' Unbinding first is required because clearing rows on a data-bound grid
                    ' throws.
                    DataGridView1.DataSource = Nothing
                    DataGridView1.Rows.Clear()
                    DataGridView1.DataSource = UserTable
                    ' The ID stays in the bound table for later use but is hidden from view.
                    DataGridView1.Columns("ID").Visible = False
                Else
                    MessageBox.Show("Error: " & response.StatusCode.ToString())
                End If
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function
    Private Async Function getexecutive_transactionsTableByExc() As Task(Of String)
        Using client As New HttpClient
            Dim values As New Dictionary(Of String, String) From {
                {"cid", MyConfig.GLobalData.cid},
                {"executive_code", executive_code.Text},
                {"GET_EXECUTIVE_TRANSACTIONS_BY_EXC", "true"}
                }
            CircularProgressBar.Show()
            Dim content = New StringContent(JsonConvert.SerializeObject(values), Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseString = Await response.Content.ReadAsStringAsync
            If response.IsSuccessStatusCode Then

                If Not (responseString.ToString Is Nothing) AndAlso Not (responseString.ToString = "Failed") Then
                    Dim userArray As JArray = JArray.Parse(responseString)
                    Dim UserTable As New DataTable
                    UserTable.Columns.Add("ID")
                    UserTable.Columns.Add("Executive code")
                    UserTable.Columns.Add("Amount")
                    UserTable.Columns.Add("Earning")
                    UserTable.Columns.Add("Type")
                    UserTable.Columns.Add("Title")
                    UserTable.Columns.Add("Description")
                    UserTable.Columns.Add("Date")
                    UserTable.Columns.Add("Time")
                    UserTable.Columns.Add("Status")
                    For Each row As JObject In userArray
                        Dim id = row("id").ToString
                        Dim ecode = row("executive_code").ToString
                        Dim amnt = row("amount").ToString
                        Dim erng = row("earning").ToString
                        Dim stype = row("type").ToString
                        Dim title = row("title").ToString
                        Dim des = row("description").ToString
                        Dim dat = row("date").ToString
                        Dim tim = row("time").ToString
                        Dim status = row("status").ToString
                        UserTable.Rows.Add(id, ecode, amnt, erng, stype, title, des, dat, tim, status)
                    Next
                    DataGridView1.DataSource = Nothing
                    DataGridView1.Rows.Clear()
                    DataGridView1.DataSource = UserTable
                    DataGridView1.Columns("ID").Visible = False
                Else
                    MessageBox.Show("Error: " & response.StatusCode.ToString())
                End If
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        ' Each click starts its own request, so if two replies overlap, the one finishing last
        ' fills the grid.
        Await getexecutive_transactionsTableByExc()
    End Sub

End Class
