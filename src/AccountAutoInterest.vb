Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Banking > Auto Interest Payment: lists the savings accounts and pays one month's interest at
''' the yearly rate typed to every approved, active account.
''' </summary>
Public Class AccountAutoInterest
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Fills the account grid as soon as the form opens.
    ''' </summary>
    Private Async Sub AccountAutoInterest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await getaccountsTable()
    End Sub

    ''' <summary>
    ''' Sends GET_ALL_BANK_ACCOUNTS with the company id as a PUT to APP_API and turns the JSON array
    ''' reply into a seven-column table; a reply of exactly "Failed" or a non-success status shows
    ''' the status name instead, e.g. "Error: InternalServerError".
    ''' </summary>
    Private Async Function getaccountsTable() As Task(Of String)
        Using client = New HttpClient()
            Dim edata As New Dictionary(Of String, String)
            edata.Add("cid", MyConfig.GLobalData.cid)
            edata.Add("GET_ALL_BANK_ACCOUNTS", "true")
            CircularProgressBar.Show()
            Dim jsonData As String = JsonConvert.SerializeObject(edata)
            Dim content As New StringContent(jsonData, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim result As String = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso result.ToString IsNot Nothing _
                AndAlso result.ToString <> "Failed" Then
                Dim jsonArray As JArray = JArray.Parse(result)
                Dim Table As New DataTable
                Table.Columns.Add("ID")
                Table.Columns.Add("Acc no")
                Table.Columns.Add("Member code")
                Table.Columns.Add("Name")
                Table.Columns.Add("Account type")
                Table.Columns.Add("Balance")
                Table.Columns.Add("Approval")
                ' Every object must carry all seven keys: a missing key gives Nothing, and
                ' ToString on it throws.
                For Each data As JObject In jsonArray
                    Table.Rows.Add(data("id").ToString, data("acc_no").ToString, data("member_code").ToString,
                                   data("name").ToString, data("account_type").ToString, data("balance").ToString,
                                   data("approval").ToString)
                Next
                ' The grid is unbound before Rows.Clear, because clearing rows on a data-bound
                ' grid throws; the ID column stays in the table but is hidden.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = Table
                DataGridView1.Columns("ID").Visible = False
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' Sends the trimmed rate text with company and user ids under PAY_AUTO_INTEREST, shows the
    ''' reply as it comes back, then reloads the grid so balances after payment appear.
    ''' </summary>
    Public Async Function PAY_AUTO_INTERESTHttp() As Task
        Using client = New HttpClient()
            Dim data As New Dictionary(Of String, String)
            data.Add("cid", MyConfig.GLobalData.cid)
            data.Add("uid", MyConfig.GLobalData.uid)
            ' The typed text is sent, not the number parsed in payBTN_Click, so " 12 " goes as
            ' "12" and "1,200" stays "1,200".
            data.Add("rate", rate.Text.Trim())
            data.Add("PAY_AUTO_INTEREST", "true")
            CircularProgressBar.Show()
            Dim jsonData As String = JsonConvert.SerializeObject(data)
            Dim content As New StringContent(jsonData, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            If response.IsSuccessStatusCode Then
                Dim result As String = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(result)
                Await getaccountsTable()
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    Private Async Sub payBTN_Click(sender As Object, e As EventArgs) Handles payBTN.Click
        Dim r As Double
        ' The rate must parse under the invariant culture and be above zero: "abc", "0" and "-5"
        ' are refused, "12.5" passes, and "1,200" reads as 1200 because NumberStyles.Number allows
        ' thousands separators.
        If Not Double.TryParse(rate.Text.Trim(), Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, r) OrElse r <= 0 Then
            alert("Please enter a valid interest rate!", "Interest rate")
        ElseIf confirmation("Pay " & rate.Text.Trim() & "% yearly interest (one month) to every approved account?") Then
            Await PAY_AUTO_INTERESTHttp()
        End If
    End Sub
End Class
