Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Each rank's incentive percentage: a row click puts the rank into the edit box, Update saves
''' the new percentage. Executives' earnings are their business times this percentage.
''' </summary>
Public Class IncentiveChart

    ''' <summary>
    ''' The hidden uuid box holds the row id picked from the grid. getranksTable is not awaited, so
    ''' the constructor returns once the request is started and the grid fills when the reply
    ''' arrives.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        uuid.Hide()
        getranksTable()
    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Requests GET_RANK_NAME for the company as a PUT to APP_API and maps each object's id, title
    ''' and incentive into a three-column table; missing keys throw on ToString, and a reply of
    ''' exactly "Failed" shows an error with the status name.
    ''' </summary>
    Public Async Function getranksTable() As Task
        Using client As New HttpClient()
            Dim values As New Dictionary(Of String, String)
            values.Add("cid", MyConfig.GLobalData.cid)
            values.Add("GET_RANK_NAME", "true")

            CircularProgressBar.Show()
            Dim JSONdata As String = JsonConvert.SerializeObject(values)
            Dim data As New StringContent(JSONdata, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, data)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim responseContent As String = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso responseContent.ToString IsNot Nothing AndAlso responseContent.ToString() <> "Failed" Then
                Dim jsonArr As JArray = JArray.Parse(responseContent)
                Dim ranksTable As New DataTable()
                ranksTable.Columns.Add("ID")
                ranksTable.Columns.Add("Rank")
                ranksTable.Columns.Add("Incentive %")

                For Each rank As JObject In jsonArr
                    ranksTable.Rows.Add(rank("id").ToString(), rank("title").ToString(), rank("incentive").ToString())
                Next

                ' Unbinding before Rows.Clear is required because clearing rows of a bound grid
                ' throws; ID stays in the table, hidden, so CellClick can still read it.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = ranksTable
                DataGridView1.Columns("ID").Visible = False
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks give RowIndex -1 and the blank new row's cells hold no values, so both are
        ' skipped.
        If e.RowIndex >= 0 AndAlso Not DataGridView1.Rows(e.RowIndex).IsNewRow Then
            uuid.Text = DataGridView1.Rows(e.RowIndex).Cells("ID").Value.ToString()
            rank_title.Text = DataGridView1.Rows(e.RowIndex).Cells("Rank").Value.ToString()
            incentive.Text = DataGridView1.Rows(e.RowIndex).Cells("Incentive %").Value.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Only the hidden id and the incentive text go out, typed as is; the rank title box is shown
    ''' but never sent.
    ''' </summary>
    Public Async Function UPDATE_RANK_INCENTIVEHttp() As Task
        Using client As New HttpClient()
            Dim values As New Dictionary(Of String, String)
            values.Add("cid", MyConfig.GLobalData.cid)
            values.Add("id", uuid.Text)
            values.Add("incentive", incentive.Text)
            values.Add("UPDATE_RANK_INCENTIVE", "true")

            CircularProgressBar.Show()
            Dim JSONdata As String = JsonConvert.SerializeObject(values)
            Dim data As New StringContent(JSONdata, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, data)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            ' On success the reply is shown and the table is reloaded, so the grid shows the
            ' percentage as stored after the update.
            If response.IsSuccessStatusCode Then
                MessageBox.Show(Await response.Content.ReadAsStringAsync())
                Await getranksTable()
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' Update works on whichever row was last clicked, since uuid keeps its value until another row
    ''' is picked.
    ''' </summary>
    Private Async Sub updateBTN_Click(sender As Object, e As EventArgs) Handles updateBTN.Click
        Await UPDATE_RANK_INCENTIVEHttp()
    End Sub
End Class
