' Loads dashboard data from one server API and shows it on the form. Each method opens its own
' HttpClient and sends a small JSON dictionary built from MyConfig.GLobalData plus a flag naming
' the request. On a success status it parses the text reply as a JSON array, with the reply
' "Failed" meaning there is nothing to show. The loan and business report methods turn the array
' into DataTables bound to grids, and SYNC_DATA_HTTP writes summary counts into labels. setENV
' fetches user info by GET, fills the name and share labels or calls blocked(), then awaits the
' analytics, banks and policy entry loads in that order.
#Region "Imports"
Imports Guna.UI2.WinForms
Imports System.Text
Imports Newtonsoft.Json
Imports System.Net.Http
Imports Newtonsoft.Json.Linq
Imports System.Text.RegularExpressions
#End Region
Partial Public Class MainDashboard
    Inherits System.Windows.Forms.Form

    ' async method to get loan_reports data
    Private Async Function getloan_reportsTable() As Task(Of String)
        Using httpClient = New HttpClient()
            Dim jsonObject As New Dictionary(Of String, String)

            ' The company id selects whose records are returned, and the flag key tells the shared
            ' APP_API endpoint which report to send back, so one URL serves every PUT in this
            ' file.
            jsonObject.Add("cid", MyConfig.GLobalData.cid)
            jsonObject.Add("GET_500_LOAN_REPORTS", "true")
            ' The progress indicator is shown before the request and taken down as soon as
            ' PutAsync completes, before the body is read or parsed.
            CircularProgressBar.Show()


            Dim json As String = JsonConvert.SerializeObject(jsonObject)
            ' The body is the serialized dictionary, for example
            ' {"cid":cid,"GET_500_LOAN_REPORTS":"true"}, sent with the "application/text" content
            ' type.
            Dim data As New StringContent(json, Encoding.UTF8, "application/text")

            ' returns a string
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, data)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' The body is read before the status check, but it is only used when the status is a
            ' success.
            Dim rtn As String = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode Then
                ' Any reply other than "Failed" must be a JSON array of objects, because
                ' JArray.Parse throws on other text.
                If rtn.ToString() IsNot Nothing AndAlso rtn.ToString() <> "Failed" Then
                    Dim result As JArray = JArray.Parse(rtn)

                    Dim dt As New DataTable()

                    ' Rows.Add fills cells by position, so these columns must stay in the same
                    ' order as the arguments passed to it below.
                    dt.Columns.Add("ID")
                    dt.Columns.Add("Date")
                    dt.Columns.Add("Pending")
                    dt.Columns.Add("Approved")
                    dt.Columns.Add("Rejected")
                    dt.Columns.Add("Total loan amount")
                    dt.Columns.Add("Emi received")


                    ' Each object must carry all seven keys, because a missing key makes Item
                    ' return Nothing and the ToString call then throws.
                    For Each item As JObject In result
                        Dim id As String = item.Item("id").ToString()
                        Dim _date As String = item.Item("date").ToString()
                        Dim pending As String = item.Item("pending").ToString()
                        Dim approved As String = item.Item("approved").ToString()
                        Dim rejected As String = item.Item("rejected").ToString()
                        Dim total_loan_amount As String = item.Item("total_loan_amount").ToString()
                        Dim emi_received As String = item.Item("emi_received").ToString()

                        dt.Rows.Add(id, _date, pending, approved, rejected, total_loan_amount, emi_received)
                    Next

                    ' The DataSource is unbound first because Rows.Clear throws on a data-bound
                    ' grid, and clearing drops the previous report before the new table is bound.
                    loanReport.DataSource = Nothing
                    loanReport.Rows.Clear()
                    loanReport.DataSource = dt
                    ' ID stays in the bound table but is hidden from the user.
                    loanReport.Columns("ID").Visible = False
                End If
            End If
        End Using
    End Function 'getloan_reports

    ' get uinfo when dashboard loads
    Public Async Sub setENV(API As String)
        Using httpClient = New HttpClient()
            Dim jsonObject As New Dictionary(Of String, String)

            Dim json As String = JsonConvert.SerializeObject(jsonObject)
            Dim data As New StringContent(json, Encoding.UTF8, "application/json")

            ' The uid goes in the query string, so a uid of 7 produces API?uid=7&getuinfo=true.
            Dim response As HttpResponseMessage = Await httpClient.GetAsync(API & "?uid=" & MyConfig.GLobalData.uid.ToString() & "&getuinfo=true")

            If response.IsSuccessStatusCode Then
                Dim rtn As String = Await response.Content.ReadAsStringAsync()
                If rtn = "Failed" Then
                    blocked()
                Else
                    Dim result = JsonConvert.DeserializeObject(Of List(Of UserRequiredData))(rtn)
                    ' The reply is read positionally: element 0 supplies the status and name, and
                    ' element 1 supplies the share price and available share, which are stored
                    ' globally and shown in labels.
                    If result.Count > 0 Then
                        If result(0).status = "Active" Then
                            useridLBL.Text = result(0).name
                            MyConfig.GLobalData.share_price = result(1).share_price
                            MyConfig.GLobalData.available_share = result(1).available_share
                            available_share.Text = result(1).available_share
                            share_price.Text = result(1).share_price
                        Else
                            blocked()
                        End If
                    Else
                        blocked()
                    End If
                End If
            Else
                blocked()
            End If
            ' These loads run after the status check on every path and one after another, so each
            ' request finishes before the next one starts.
            Await SYNC_DATA_HTTP()
            Await getbanksTable()
            Await getpolicy_entryTable()
        End Using
    End Sub

    ' async method for getting analytics data
    Public Async Function SYNC_DATA_HTTP() As Task

        Using httpClient = New HttpClient()
            Dim _json As New Dictionary(Of String, String) From {
                {"cid", MyConfig.GLobalData.cid},
                {"GET_ANALYTICS_SOFTWARE", "true"}
            }
            Dim json As String = JsonConvert.SerializeObject(_json)
            ' As in the report methods, the request is a PUT to APP_API carrying cid and a single
            ' flag.
            Dim data As New StringContent(json, Encoding.UTF8, "application/text")

            Dim response = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, data)

            Dim rtn As String = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode Then
                If rtn.ToString() IsNot Nothing AndAlso rtn.ToString() <> "Failed" Then
                    Dim dt As JArray = JArray.Parse(rtn)
                    ' Every element overwrites the same five labels, so the last element's values
                    ' are what show; an empty array leaves the labels unchanged.
                    For Each item As JObject In dt
                        members.Text = item.Item("members").ToString()
                        single_loan.Text = item.Item("single").ToString()
                        group_loan.Text = item.Item("group").ToString()
                        staff.Text = item.Item("staff").ToString()
                        branch.Text = item.Item("branch").ToString()
                    Next
                End If
            End If
        End Using

    End Function 'SYNC_DATA_HTTP

    ' async method to get business data
    Private Async Function getbusiness_reportTable() As Task(Of String)
        Using httpClient = New HttpClient()
            Dim jsonObject As New Dictionary(Of String, String)

            jsonObject.Add("cid", MyConfig.GLobalData.cid)
            ' Unlike the loan report, this request also sends the branch from global data.
            jsonObject.Add("branch", MyConfig.GLobalData.branch)
            jsonObject.Add("GET_BUSINESS_REPORT", "true")
            CircularProgressBar.Show()


            Dim json As String = JsonConvert.SerializeObject(jsonObject)
            Dim data As New StringContent(json, Encoding.UTF8, "application/text")

            ' returns a string
            Dim response As HttpResponseMessage = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, data)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim rtn As String = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode Then
                If rtn.ToString() IsNot Nothing AndAlso rtn.ToString() <> "Failed" Then
                    Dim result As JArray = JArray.Parse(rtn)

                    Dim dt As New DataTable()

                    ' These eleven columns match, by position, the eleven values passed to
                    ' Rows.Add below.
                    dt.Columns.Add("ID")
                    dt.Columns.Add("Date")
                    dt.Columns.Add("Month")
                    dt.Columns.Add("Year")
                    dt.Columns.Add("Active members")
                    dt.Columns.Add("Personal loans")
                    dt.Columns.Add("Group loans")
                    dt.Columns.Add("Executives")
                    dt.Columns.Add("Branch")
                    dt.Columns.Add("Share price")
                    dt.Columns.Add("Available share")


                    ' Each object needs all eleven keys, because a missing one makes ToString
                    ' throw on Nothing.
                    For Each item As JObject In result
                        Dim id As String = item.Item("id").ToString()
                        Dim _date As String = item.Item("date").ToString()
                        Dim month As String = item.Item("month").ToString()
                        Dim year As String = item.Item("year").ToString()
                        Dim active_members As String = item.Item("active_members").ToString()
                        Dim personal_loans As String = item.Item("personal_loans").ToString()
                        Dim group_loans As String = item.Item("group_loans").ToString()
                        Dim executives As String = item.Item("executives").ToString()
                        Dim branch As String = item.Item("branch").ToString()
                        Dim share_price As String = item.Item("share_price").ToString()
                        Dim available_share As String = item.Item("available_share").ToString()

                        dt.Rows.Add(id, _date, month, year, active_members, personal_loans, group_loans, executives,
                                branch, share_price, available_share)
                    Next

                    ' Unbinding, clearing and then rebinding replaces the previous report, in the
                    ' same way as the loan grid.
                    businessReport.DataSource = Nothing
                    businessReport.Rows.Clear()
                    businessReport.DataSource = dt
                    businessReport.Columns("ID").Visible = False
                End If
            End If
        End Using
    End Function 'getbusiness_report

End Class
