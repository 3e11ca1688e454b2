' Fetches loan report rows for the configured company id and branch from a web API and shows them
' in the loanReport grid. The request is a JSON body sent with PUT, and a progress bar stays
' visible while it is awaited. A successful reply is parsed as a JSON array, copied into a
' DataTable and bound to the grid. A failed status or a "Failed" reply leaves the grid as it was.
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Diagnostics.Eventing.Reader
Imports System.Net.Http
Imports System.Text
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Imports Guna.UI2.WinForms
Imports Microsoft.VisualBasic.ApplicationServices
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class MainDashboard
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Always returns Nothing, so callers see the result only through the grid.
    ''' </summary>
    Private Async Function GET_LOAN_REPORTS_ALL() As Task(Of String)

        Using client As HttpClient = New HttpClient()

            Dim data As New Dictionary(Of String, String)()

            ' Both values come from shared global configuration, so the report follows whichever
            ' company and branch are set there when this runs.
            data.Add("cid", MyConfig.GLobalData.cid)
            data.Add("branch", MyConfig.GLobalData.branch)
            data.Add("GET_LOAN_REPORT", "true")

            ' The progress bar is shown before the awaited call and removed once a response
            ' arrives, before the body is read.
            CircularProgressBar.Show()

            ' Serialize the dictionary to JSON
            Dim json As String = JsonConvert.SerializeObject(data)

            ' Create StringContent from JSON
            Dim content = New StringContent(json, Encoding.UTF8, "application/text")

            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)


            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim responseContent As String = Await response.Content.ReadAsStringAsync()

            Dim parsedJson = responseContent


            ' The nested checks stop all grid updates unless the status is a success and the body
            ' is not the literal text "Failed".
            If (response.IsSuccessStatusCode) Then
                If (Not parsedJson.ToString() Is Nothing) Then
                    If (parsedJson.ToString() <> "Failed") Then
                        ' The body must be a JSON array of objects; if an object lacks one of the
                        ' keys below, the indexer gives Nothing and its ToString call throws.
                        Dim jsonArray As JArray = JArray.Parse(parsedJson)

                        ' Each column is added without a type, so every value is stored as a
                        ' string and sorts as text, for example "100" before "20".
                        Dim dt As New DataTable
                        dt.Columns.Add("ID")
                        dt.Columns.Add("Date")
                        dt.Columns.Add("Month")
                        dt.Columns.Add("Year")
                        dt.Columns.Add("Pending Loans")
                        dt.Columns.Add("Approved Loans")
                        dt.Columns.Add("Rejected Loans")
                        dt.Columns.Add("Total Loan Amount")
                        dt.Columns.Add("Collection Amount")
                        dt.Columns.Add("EMI Received")
                        dt.Columns.Add("Branch")

                        For Each item As JObject In jsonArray
                            Dim id As String = item("id").ToString()
                            Dim deposit_date As String = item("date").ToString()
                            Dim month As String = item("month").ToString()
                            Dim year As String = item("year").ToString()
                            Dim pendg As String = item("pending").ToString()
                            Dim approved As String = item("approved").ToString()
                            Dim rejected As String = item("rejected").ToString()
                            Dim total_loan_amount As String = item("total_loan_amount").ToString()
                            Dim collection_amount As String = item("collection_amount").ToString()
                            Dim emi_received As String = item("emi_received").ToString()
                            Dim branch As String = item("branch").ToString()

                            dt.Rows.Add(id, deposit_date, month, year, pendg, approved, rejected, total_loan_amount, collection_amount, emi_received, branch)

                        Next

                        ' The old source is unbound before the rows are cleared, and then the new
                        ' table is bound in its place.
                        loanReport.DataSource = Nothing
                        loanReport.Rows.Clear()
                        loanReport.DataSource = dt

                        ' ID stays in the table but is hidden from users.
                        loanReport.Columns("ID").Visible = False

                    End If
                End If
            End If

        End Using

        Return Nothing
    End Function


End Class
