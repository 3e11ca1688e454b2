' Shows a company's share settings in a grid and lets the user send a new per-share amount to the
' server. When the form loads, getcompanyTable sends a PUT to the configured API with the company
' id and a GET_SHARE_MAN_DETAILS flag. It parses the JSON array it gets back into a DataTable and
' binds that to the grid. updateCompany_Click sends the typed amount with an UPDATE_SHARE_CONF
' flag, shows the server's reply, then reloads the grid through the same function.
Imports System.Net.Http
Imports System.Runtime.ConstrainedExecution
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class ShareConfiguration
    Private Sub close_Click(sender As Object, e As EventArgs) Handles close.Click
        Dispose()
        Hide()
    End Sub

    ''' <summary>
    ''' Both link labels open the same help through ConstFunctions.help.
    ''' </summary>
    Private Sub uid_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles uid.LinkClicked
        ConstFunctions.help()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ConstFunctions.help()
    End Sub

    ''' <summary>
    ''' The server picks the action from the flag key in the body, not from the URL, and the
    ''' dictionary becomes a flat JSON object of string values.
    ''' </summary>
    Private Async Function getcompanyTable() As Task(Of String)
        Using Client As New HttpClient
            Dim values As New Dictionary(Of String, String)
            values.Add("cid", MyConfig.GLobalData.cid)
            values.Add("GET_SHARE_MAN_DETAILS", "true")
            CircularProgressBar.Show()

            Dim myContentJSON = JsonConvert.SerializeObject(values)
            Dim theContent As New StringContent(myContentJSON, Encoding.UTF8, "application/text")
            Dim theResponse As HttpResponseMessage = Await Client.PutAsync(MyConfig.GLobalData.APP_API, theContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseData = Await theResponse.Content.ReadAsStringAsync()
            ' A body of exactly "Failed" counts as an error even with a success status. Any other
            ' successful body must parse as a JSON array of objects that each have the five keys
            ' read below.
            If theResponse.IsSuccessStatusCode AndAlso responseData.ToString IsNot Nothing AndAlso responseData.ToString <> "Failed" Then
                Dim apijson As JArray = JArray.Parse(responseData)
                Dim apidt As New DataTable
                apidt.Columns.Add("ID")
                apidt.Columns.Add("Total share amount")
                apidt.Columns.Add("Available share amount")
                apidt.Columns.Add("Share price")
                apidt.Columns.Add("Available share")
                For Each obj As JObject In apijson

                    Dim id As String = obj("id").ToString()
                    Dim total_share_amount As String = obj("total_share_amount").ToString()
                    Dim available_share_amount As String = obj("available_share_amount").ToString()
                    Dim share_price As String = obj("share_price").ToString()
                    Dim available_share As String = obj("available_share").ToString()

                    apidt.Rows.Add(id, total_share_amount, available_share_amount, share_price, available_share)

                Next
                ' The data source is cleared before Rows.Clear, since a data-bound grid refuses
                ' direct row clearing. The ID column stays in each row but is hidden.
                Me.DataGridView1.DataSource = Nothing
                Me.DataGridView1.Rows.Clear()
                Me.DataGridView1.DataSource = apidt
                Me.DataGridView1.Columns("ID").Visible = False
            Else
                MessageBox.Show("Error: " & theResponse.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' Async Sub lets the load handler await the fetch while the UI thread stays free.
    ''' </summary>
    Private Async Sub ShareConfiguration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await getcompanyTable()
    End Sub

    Private Async Sub updateCompany_Click(sender As Object, e As EventArgs) Handles updateCompany.Click
        Using Client As New HttpClient
            Dim values As New Dictionary(Of String, String)
            ' The amount goes as the text box's raw text. Reloading the grid afterwards shows the
            ' values the server now holds.
            values.Add("share_amount", per_share_amount.Text)
            values.Add("cid", MyConfig.GLobalData.cid)
            values.Add("UPDATE_SHARE_CONF", "true")
            CircularProgressBar.Show()
            Dim myContentJSON = JsonConvert.SerializeObject(values)
            Dim theContent As New StringContent(myContentJSON, Encoding.UTF8, "application/text")
            Dim theResponse As HttpResponseMessage = Await Client.PutAsync(MyConfig.GLobalData.APP_API, theContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            If theResponse.IsSuccessStatusCode Then
                Dim responseData = Await theResponse.Content.ReadAsStringAsync()

                MessageBox.Show(responseData)
                Await getcompanyTable()
            Else
                MessageBox.Show("Error: " & theResponse.StatusCode.ToString())
            End If
        End Using
    End Sub
End Class
