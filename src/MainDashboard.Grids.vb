' Fetches bank account, policy and investment transaction lists from the APP_API endpoint and
' shows each list in its own grid. Each fetch serializes a dictionary of cid plus one request flag
' to JSON and sends it by PUT. When the status is a success and the body is not the text "Failed",
' the body is parsed as a JSON array of objects. Each object's fields are copied as strings into a
' new DataTable, which then replaces the grid's data source with the ID column hidden. The load
' handler awaits two report loads in turn before starting Timer1.
Imports System.Net.Http
Imports System.Text
Imports Microsoft.VisualBasic.Logging
Imports ValdeZo.MyConfig
Imports ValdeZo.MyConfig.GLobalData
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Partial Public Class MainDashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both loads are awaited in sequence, so Timer1 is not running while either initial load is
    ''' still pending.
    ''' </summary>
    Private Async Sub MainDashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await getbusiness_reportTable()

        Await GET_LOAN_REPORTS_ALL()


        Timer1.Start()
    End Sub
    ''' <summary>
    ''' Fills bank_details with the company's bank accounts; every object in the response needs all
    ''' seven keys read below.
    ''' </summary>
    Private Async Function getbanksTable() As Task(Of String)

        Using client As New HttpClient()
            Dim dictionary = New Dictionary(Of String, String)()
            ' The body becomes a flat object such as {"cid": ..., "GET_BANK_DETAILS_COMPANY":
            ' "true"}; the flag key is the only part that differs between the fetches in this
            ' file.
            dictionary.Add("cid", cid)
            dictionary.Add("GET_BANK_DETAILS_COMPANY", "true")
            ' Note: Since we are serializing everyting as String type, do not expect the numbers in the response to be type Integer etc


            ' Use the Newtwonsoft Json dll to do the serialization of your data
            Dim json = JsonConvert.SerializeObject(dictionary)

            Dim stringContent = New StringContent(json, UnicodeEncoding.UTF8, "application/text")

            ' PutAsync throws on transport errors but not on an error status, so the status is
            ' tested below before the body is used.
            Dim response = Await client.PutAsync(APP_API, stringContent)

            ' Read the response if any, and do whatever you want based on what is returned
            Dim responseString = Await response.Content.ReadAsStringAsync()
            Dim FinalRes = responseString

            ' On an error status or a body of exactly "Failed" nothing is bound, and the grid
            ' keeps whatever it showed before.
            If response.IsSuccessStatusCode AndAlso FinalRes.ToString() IsNot Nothing AndAlso FinalRes.ToString() <> "Failed" Then

                ' JArray.Parse throws if the body is valid text but not a JSON array, for example
                ' a single object or an error message.
                Dim jsonArray As JArray = JArray.Parse(FinalRes)

                Dim dt As New DataTable()
                dt.Columns.Add("ID")
                dt.Columns.Add("Ac no")
                dt.Columns.Add("Bank name")
                dt.Columns.Add("Balance")
                dt.Columns.Add("Branch")
                dt.Columns.Add("Address")

                dt.Columns.Add("Status")

                ' An element that is not a JSON object fails the cast, and a missing key makes
                ' x(...) Nothing, so its ToString throws.
                For Each x As JObject In jsonArray
                    Dim _id As String = x("id").ToString()
                    Dim _ac_no As String = x("ac_no").ToString()
                    Dim _bank_name As String = x("bank_name").ToString()
                    Dim _balance As String = x("balance").ToString()
                    Dim _branch As String = x("branch").ToString()
                    Dim _address As String = x("address").ToString()
                    Dim _status As String = x("status").ToString()

                    ' Values are matched to columns by position, so this argument order must
                    ' follow the order of the Columns.Add calls above.
                    dt.Rows.Add(_id, _ac_no, _bank_name, _balance, _branch, _address, _status)
                Next

                ' Rows.Clear is not allowed while a grid is data-bound, so the old source is
                ' detached before clearing and rebinding.
                bank_details.DataSource = Nothing
                bank_details.Rows.Clear()
                bank_details.DataSource = dt
                ' The grid generates its columns from the DataTable, so the lookup by "ID" depends
                ' on that exact column name.
                bank_details.Columns("ID").Visible = False

            End If


        End Using
    End Function
    ''' <summary>
    ''' Same request, parse and bind sequence as getbanksTable, for policy records shown in
    ''' DataGridView1; each object must carry all twelve keys read below.
    ''' </summary>
    Private Async Function getpolicy_entryTable() As Task(Of String)

        Using client As New HttpClient()
            Dim dictionary = New Dictionary(Of String, String)()
            dictionary.Add("cid", cid)
            dictionary.Add("GET_POLICY_DETAILS_COMPANY", "true")
            ' Note: Since we are serializing everyting as String type, do not expect the numbers in the response to be type Integer etc


            ' Use the Newtonsoft Json dll to do the serialization of your data
            Dim json = JsonConvert.SerializeObject(dictionary)

            Dim stringContent = New StringContent(json, UnicodeEncoding.UTF8, "application/text")

            Dim response = Await client.PutAsync(APP_API, stringContent)

            ' Read the response if any, and do whatever you want based on what is returned
            Dim responseString = Await response.Content.ReadAsStringAsync()
            Dim FinalRes = responseString

            If response.IsSuccessStatusCode AndAlso FinalRes.ToString() IsNot Nothing AndAlso FinalRes.ToString() <> "Failed" Then

                Dim jsonArray As JArray = JArray.Parse(FinalRes)

                Dim dt As New DataTable()
                dt.Columns.Add("ID")
                dt.Columns.Add("Policy")
                dt.Columns.Add("Collection type")
                dt.Columns.Add("Collection amount")
                dt.Columns.Add("Opening amt")
                dt.Columns.Add("Interest")

                dt.Columns.Add("Member code")
                dt.Columns.Add("Member name")
                dt.Columns.Add("Ac no")
                dt.Columns.Add("Phone")


                dt.Columns.Add("Maturity amt")
                dt.Columns.Add("Maturity duration")
                For Each x As JObject In jsonArray
                    Dim _id As String = x("id").ToString()
                    Dim _policy As String = x("policy").ToString()
                    Dim _collection_type As String = x("collection_type").ToString()
                    Dim _collection_amount As String = x("collection_amount").ToString()
                    Dim _opening_amt As String = x("opening_amt").ToString()
                    Dim _interest As String = x("interest").ToString()

                    Dim _member_code As String = x("member_code").ToString()
                    Dim _member_name As String = x("member_name").ToString()
                    Dim _ac_no As String = x("ac_no").ToString()
                    Dim _phone As String = x("phone").ToString()

                    Dim _maturity_amt As String = x("maturity_amt").ToString()
                    Dim _maturity_duration As String = x("maturity_duration").ToString()
                    ' Twelve values are passed in the order the twelve columns were added; adding
                    ' a column means adding its value at the same position.
                    dt.Rows.Add(_id, _policy, _collection_type, _collection_amount, _opening_amt, _interest, _member_code, _member_name, _ac_no, _phone, _maturity_amt, _maturity_duration)
                Next

                ' The data source is detached first so Rows.Clear works, then the new table is
                ' bound and its columns are generated from it.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = dt
                DataGridView1.Columns("ID").Visible = False

            End If


        End Using
    End Function
    ''' <summary>
    ''' Same sequence again, for investment transactions shown in gv1, with a progress indicator
    ''' covering the network call.
    ''' </summary>
    Private Async Function getinvestment_txnTable() As Task(Of String)

        Using client As New HttpClient()
            Dim dictionary = New Dictionary(Of String, String)()
            dictionary.Add("cid", cid)
            dictionary.Add("GET_500_INVESTMENT_REPORTS", "true")
            ' Note: Since we are serializing everyting as String type, do not expect the numbers in the response to be type Integer etc

            CircularProgressBar.Show()

            ' Use the Newtwonsoft Json dll to do the serialization of your data
            Dim json = JsonConvert.SerializeObject(dictionary)

            Dim stringContent = New StringContent(json, UnicodeEncoding.UTF8, "application/text")
            ' The indicator is shown before this request and taken down right after it, before the
            ' body is read and parsed.
            Dim response = Await client.PutAsync(APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            ' Read the response if any, and do whatever you want based on what is returned
            Dim responseString = Await response.Content.ReadAsStringAsync()
            Dim FinalRes = responseString

            ' A "Failed" body or an error status leaves gv1 unchanged.
            If response.IsSuccessStatusCode AndAlso FinalRes.ToString() IsNot Nothing AndAlso FinalRes.ToString() <> "Failed" Then

                Dim jsonArray As JArray = JArray.Parse(FinalRes)

                Dim dt As New DataTable()
                dt.Columns.Add("ID")
                dt.Columns.Add("Amount")
                dt.Columns.Add("Inv date")
                dt.Columns.Add("Pay option")
                dt.Columns.Add("Type")
                dt.Columns.Add("Date")
                dt.Columns.Add("Time")


                dt.Columns.Add("Status")
                For Each x As JObject In jsonArray
                    Dim _id As String = x("id").ToString()
                    Dim _amount As String = x("amount").ToString()
                    Dim _inv_date As String = x("inv_date").ToString()
                    Dim _pay_option As String = x("pay_option").ToString()
                    Dim _type As String = x("type").ToString()
                    Dim _date As String = x("date").ToString()
                    Dim _time As String = x("time").ToString()
                    Dim _status As String = x("status").ToString()
                    ' Eight values in column order: ID, Amount, Inv date, Pay option, Type, Date,
                    ' Time, Status.
                    dt.Rows.Add(_id, _amount, _inv_date, _pay_option, _type, _date, _time, _status)
                Next

                gv1.DataSource = Nothing
                gv1.Rows.Clear()
                gv1.DataSource = dt
                ' ID stays in the bound table but is hidden from view.
                gv1.Columns("ID").Visible = False

            End If


        End Using
    End Function
End Class
