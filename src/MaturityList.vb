Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Master > Maturity Master: the approved policies whose maturity date (the policy date plus its
''' duration in years) falls on or before the picked date, today by default.
''' </summary>
Public Class MaturityList
    Public Sub New()
        InitializeComponent()
        ' The picker is set before the first load, so the initial filter compares against today.
        maturity_date.Value = Date.Now
        ' Not awaited, so the grid fills once the list arrives.
        getmaturityTable()
    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Dispose()
        Hide()
    End Sub

    ''' <summary>
    ''' Each click fetches the full policy list again and filters it with the date now in the
    ''' picker.
    ''' </summary>
    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Await getmaturityTable()
    End Sub

    ''' <summary>
    ''' All of the society's policies arrive in one reply; approval and maturity are filtered here,
    ''' so the picker needs no extra request.
    ''' </summary>
    Public Async Function getmaturityTable() As Task
        Using httpClient As New HttpClient()
            Dim myDict As New Dictionary(Of String, String) From {
                {"cid", MyConfig.GLobalData.cid},
                {"GET_ALL_POLICIES_BY_CID", "true"}
            }
            CircularProgressBar.Show()
            Dim jsonString As String = JsonConvert.SerializeObject(myDict)
            Dim content As New StringContent(jsonString, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim responseJson As String = Await response.Content.ReadAsStringAsync()
            ' A success status with the body "Failed" also reaches the message box below, showing
            ' "Error: OK".
            If response.IsSuccessStatusCode AndAlso responseJson.ToString IsNot Nothing AndAlso responseJson.ToString <> "Failed" Then
                Dim data As JArray = JArray.Parse(responseJson)
                Dim table As New DataTable()
                table.Columns.Add("ID")
                table.Columns.Add("Policy id")
                table.Columns.Add("Member code")
                table.Columns.Add("Member name")
                table.Columns.Add("Maturity amt")
                table.Columns.Add("Maturity date")

                For Each row As JObject In data
                    ' The match is exact and case-sensitive, so "approved" or "Pending" rows are
                    ' skipped.
                    If row("approval").ToString <> "Approved" Then Continue For
                    ' Durations read like "2Y"; a date or duration that does not convert skips the row.
                    Try
                        ' Removing every "Y" turns "5Y" into 5, so the policy matures five years
                        ' after its "date".
                        Dim years As Integer = CInt(row("maturity_duration").ToString.Replace("Y", ""))
                        Dim matures As Date = CDate(row("date").ToString).AddYears(years)
                        ' Both sides drop the time of day, so a policy maturing on the picked day
                        ' is listed even though the picker holds the current time.
                        If matures.Date <= maturity_date.Value.Date Then
                            ' The yyyy-MM-dd text makes the grid's text sort put the dates in
                            ' calendar order.
                            table.Rows.Add(row("id").ToString, row("policy_id").ToString, row("member_code").ToString, row("member_name").ToString, row("maturity_amt").ToString, matures.ToString("yyyy-MM-dd"))
                        End If
                    Catch ex As Exception
                    End Try
                Next

                ' Unbinding first lets Rows.Clear run without an exception on a bound grid.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = table
                DataGridView1.Columns("ID").Visible = False
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function
End Class
