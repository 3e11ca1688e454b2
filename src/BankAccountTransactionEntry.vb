' Looks up a bank account by account number or by member code, shows its details and transaction
' history, and posts a withdrawal or deposit for it. Each server call builds a string dictionary
' holding the cid and a flag key that names the operation, serializes it to JSON and sends it by
' PUT to the APP_API address. A non-success status or a body of "Failed" counts as no data. Both
' lookups clear the form, fill the text boxes from the returned array and then await
' getaccount_transactionsTable, which reads ac_no.Text, so the account number must be set before
' it runs.
Imports System.Net.Http
Imports System.Text
Imports Guna.UI2.WinForms
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class BankAccountTransactionEntry
    ''' <summary>
    ''' Close button handler: disposes the form and then hides it.
    ''' </summary>
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Blanks the detail boxes a lookup fills, including open_branch, which
    ''' INSERT_BANK_TRANSACTION_clear leaves alone. There is no Return, so the result is Nothing,
    ''' and every caller calls it without Await.
    ''' </summary>
    Public Function CLEAR_GET_ACC_DETAILS_SINGLE() As Task
        ac_no.Clear()
        mname.Clear()
        gurdian.Clear()
        phone.Clear()
        ac_type.Clear()
        access_type.Clear()
        open_branch.Clear()
        open_date.Clear()
        balance.Clear()
    End Function

    ''' <summary>
    ''' Clears the detail boxes except open_branch, plus the last-transaction fields, the entry
    ''' fields and the grid, so together with CLEAR_GET_ACC_DETAILS_SINGLE it empties every box.
    ''' </summary>
    Public Function INSERT_BANK_TRANSACTION_clear() As Task
        ac_no.Clear()
        mname.Clear()
        gurdian.Clear()
        phone.Clear()
        ac_type.Clear()
        access_type.Clear()
        open_date.Clear()
        last_txn_date.Clear()
        balance.Clear()
        last_txn_no.Clear()

        txn_amount.Clear()
        remarks.Clear()
        ' A bound DataGridView throws on Rows.Clear, so the binding is removed first.
        DataGridView1.DataSource = Nothing
        DataGridView1.Rows.Clear()
    End Function

    ''' <summary>
    ''' Reset button; it clears text and the grid but not the photo and sign images.
    ''' </summary>
    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        CLEAR_GET_ACC_DETAILS_SINGLE()
        INSERT_BANK_TRANSACTION_clear()
    End Sub

    ''' <summary>
    ''' Fills the bank_account list, whose chosen text is sent as "bank_account" when a transaction
    ''' is inserted. Items are appended, not replaced.
    ''' </summary>
    Public Async Function GET_BANK_AC_NUMBERSHttp() As Task
        Using client As New HttpClient()
            Dim JSON_Data As New Dictionary(Of String, String)
            JSON_Data.Add("cid", MyConfig.GLobalData.cid)
            JSON_Data.Add("GET_BANK_AC_NUMBERS", "true")
            CircularProgressBar.Show()
            Dim jsonString As String = JsonConvert.SerializeObject(JSON_Data)
            ' Convert JSON string to StringContent with proper encoding and media type
            Dim content As New StringContent(jsonString, Encoding.UTF8, "application/text")
            ' An HttpRequestException from PutAsync is not caught here and passes to the caller.
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim Data As String = Await response.Content.ReadAsStringAsync()
            ' The literal body "Failed" is the server's no-data signal; anything else is parsed as
            ' a JSON array of objects that each carry ac_no.
            If response.IsSuccessStatusCode AndAlso Data.ToString IsNot Nothing AndAlso Data.ToString <> "Failed" Then
                Dim jsonObject As JArray = JArray.Parse(Data)
                For Each item As JObject In jsonObject
                    bank_account.Items.Add(item("ac_no").ToString())
                Next
            Else
                ' A 200 response with body "Failed" also lands here and shows "Error: OK".
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If

        End Using

    End Function
    ''' <summary>
    ''' Lookup by the account number typed in ac_search; it is the only lookup that catches a failed
    ''' request.
    ''' </summary>
    Public Async Function GET_ACC_DETAILS_SINGLE_HTTP() As Task
        Using client As New HttpClient()
            Dim JSON_Data As New Dictionary(Of String, String)
            JSON_Data.Add("cid", MyConfig.GLobalData.cid)
            JSON_Data.Add("acc_no", ac_search.Text)
            JSON_Data.Add("GET_ACC_DETAILS_SINGLE", "true")

            CircularProgressBar.Show()
            Dim jsonString As String = JsonConvert.SerializeObject(JSON_Data)
            ' Convert JSON string to StringContent with proper encoding and media type
            Dim content As New StringContent(jsonString, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage
            Try
                response = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            Catch ex As HttpRequestException
                CircularProgressBar.Hide()
                MessageBox.Show("Error: " & ex.Message)
                ' Returning here skips the clears below, so the previously shown account stays on
                ' screen.
                Return
            End Try
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Clearing happens only once a response exists; photo and sign are emptied because
            ' this lookup loads no images.
            CLEAR_GET_ACC_DETAILS_SINGLE()
            INSERT_BANK_TRANSACTION_clear()
            photo.Image = Nothing
            sign.Image = Nothing
            Dim Data As String = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso Data.ToString IsNot Nothing AndAlso Data.ToString <> "Failed" Then
                Dim jsonObject As JArray = JArray.Parse(Data)
                ' If the array holds several objects the last one wins; with an empty array the
                ' boxes stay blank and the transaction fetch runs with an empty account number.
                For Each item As JObject In jsonObject
                    ac_no.Text = item("acc_no").ToString()
                    mname.Text = item("name").ToString()
                    gurdian.Text = item("gurdian").ToString()
                    phone.Text = item("phone").ToString()
                    ac_type.Text = item("account_type").ToString()
                    access_type.Text = item("access_type").ToString()
                    open_branch.Text = item("branch").ToString()
                    open_date.Text = item("open_date").ToString()
                    balance.Text = item("balance").ToString()
                    last_txn_date.Text = item("last_txn_date").ToString()
                    last_txn_no.Text = item("last_txn_no").ToString()
                Next

                Await getaccount_transactionsTable()


            Else
                ' Any non-success status or "Failed" body gives this message, whatever the cause.
                MessageBox.Show("Please check details! [Account should be approved]")
            End If

        End Using
    End Function
    ''' <summary>
    ''' Same lookup keyed on member_search, and it also loads the photo and signature images.
    ''' </summary>
    Public Async Function GET_ACC_DETAILS_SINGLE_MEMBER_CODE_HTTP() As Task
        Using client As New HttpClient()
            Dim JSON_Data As New Dictionary(Of String, String)
            JSON_Data.Add("cid", MyConfig.GLobalData.cid)
            JSON_Data.Add("member_code", member_search.Text)
            JSON_Data.Add("GET_ACC_DETAILS_SINGLE_MEMBER_CODE", "true")

            CircularProgressBar.Show()
            Dim jsonString As String = JsonConvert.SerializeObject(JSON_Data)
            ' Convert JSON string to StringContent with proper encoding and media type
            Dim content As New StringContent(jsonString, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Photo and sign are not reset here, so on a failed response the previous account's
            ' images stay visible.
            CLEAR_GET_ACC_DETAILS_SINGLE()
            INSERT_BANK_TRANSACTION_clear()
            Dim Data As String = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso Data.ToString IsNot Nothing AndAlso Data.ToString <> "Failed" Then
                Dim jsonObject As JArray = JArray.Parse(Data)
                For Each item As JObject In jsonObject
                    ac_no.Text = item("acc_no").ToString()
                    mname.Text = item("name").ToString()
                    gurdian.Text = item("gurdian").ToString()
                    phone.Text = item("phone").ToString()
                    ac_type.Text = item("account_type").ToString()
                    access_type.Text = item("access_type").ToString()
                    open_branch.Text = item("branch").ToString()
                    open_date.Text = item("open_date").ToString()
                    balance.Text = item("balance").ToString()
                    last_txn_date.Text = item("last_txn_date").ToString()
                    last_txn_no.Text = item("last_txn_no").ToString()
                    If (item("photo").ToString() IsNot Nothing) Then
                        ' Each image URL is APP_ROOT + "/img/" + the file name from the response,
                        ' passed with the target picture box.
                        ConstFunctions.SetImageFromUrl(MyConfig.GLobalData.APP_ROOT + "/img/" + item("photo").ToString(), photo)
                        ConstFunctions.SetImageFromUrl(MyConfig.GLobalData.APP_ROOT + "/img/" + item("signature").ToString(), sign)
                    End If
                Next
                Await getaccount_transactionsTable()

            Else
                MessageBox.Show("Please check details! [Account should be approved]")
            End If

        End Using
    End Function
    ''' <summary>
    ''' Set by the code that opens the form; when it is not Nothing at Load, a member-code lookup
    ''' runs at once.
    ''' </summary>
    Public Property member_code As String
    ''' <summary>
    ''' Fetches the transactions for the account in ac_no.Text and binds them to the grid. It has no
    ''' Return value and callers only await it; on a failed response the grid is left as it was.
    ''' </summary>
    Private Async Function getaccount_transactionsTable() As Task(Of String)
        Using client As New HttpClient()
            Dim JSON_Data As New Dictionary(Of String, String)
            JSON_Data.Add("cid", MyConfig.GLobalData.cid)
            JSON_Data.Add("acc_no", ac_no.Text)
            JSON_Data.Add("GET_BANK_TRANSACTIONS", "true")

            CircularProgressBar.Show()
            Dim jsonString As String = JsonConvert.SerializeObject(JSON_Data)
            ' Convert JSON string to StringContent with proper encoding and media type
            Dim content As New StringContent(jsonString, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim Data As String = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso Data.ToString IsNot Nothing AndAlso Data.ToString <> "Failed" Then
                Dim jsonObject As JArray = JArray.Parse(Data)
                ' Create a new DataTable
                Dim dt As New DataTable()

                ' Add columns to the DataTable
                dt.Columns.Add("ID")
                dt.Columns.Add("Ac no")
                dt.Columns.Add("Name")
                dt.Columns.Add("Gurdian")
                dt.Columns.Add("Phone")
                dt.Columns.Add("Current balance")
                dt.Columns.Add("Last txn no")
                dt.Columns.Add("Txn type")
                dt.Columns.Add("Txn amount")
                dt.Columns.Add("Txn branch")
                dt.Columns.Add("Txn mode")
                dt.Columns.Add("Remarks")
                dt.Columns.Add("Date")
                dt.Columns.Add("Time")

                ' Iterate over the JArray items and add rows to the DataTable
                For Each item As JObject In jsonObject
                    Dim id As String = item("id").ToString()
                    ' These locals share names with the form's controls and hide them inside the
                    ' loop, so here ac_no is a string, not the text box.
                    Dim ac_no As String = item("ac_no").ToString()
                    Dim name As String = item("name").ToString()
                    Dim gurdian As String = item("gurdian").ToString()
                    Dim phone As String = item("phone").ToString()
                    Dim current_balance As String = item("current_balance").ToString()
                    Dim last_txn_no As String = item("last_txn_no").ToString()
                    Dim txn_type As String = item("txn_type").ToString()
                    Dim txn_amount As String = item("txn_amount").ToString()
                    Dim txn_branch As String = item("txn_branch").ToString()
                    Dim txn_mode As String = item("txn_mode").ToString()
                    Dim remarks As String = item("remarks").ToString()
                    Dim date1 As String = item("date").ToString()
                    Dim time1 As String = item("time").ToString()

                    ' The argument order must match the column order added above.
                    dt.Rows.Add(id, ac_no, name, gurdian, phone, current_balance, last_txn_no, txn_type, txn_amount, txn_branch, txn_mode, remarks, date1, time1)
                Next

                ' Clear the DataGridView
                DataGridView1.DataSource = Nothing
                ' Unbinds before clearing for the same reason as in INSERT_BANK_TRANSACTION_clear.
                DataGridView1.Rows.Clear()
                ' Bind the DataTable to the DataGridView
                DataGridView1.DataSource = dt
                ' The ID column is kept in the table but hidden; the name must match the "ID"
                ' column added above.
                DataGridView1.Columns("ID").Visible = False


            End If

        End Using
    End Function

    Private Async Sub ac_search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ac_search.KeyPress
        ' Only Enter starts the lookup; other keys just type into the box.
        If e.KeyChar = ChrW(Keys.Enter) Then
            Await GET_ACC_DETAILS_SINGLE_HTTP()
        End If
    End Sub

    Private Async Sub member_search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles member_search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Await GET_ACC_DETAILS_SINGLE_MEMBER_CODE_HTTP()
        End If
    End Sub
    ''' <summary>
    ''' Posts one transaction built from the form's current boxes, so a lookup should have filled
    ''' them first. No amount or field checks are made before sending.
    ''' </summary>
    Public Async Function INSERT_BANK_TRANSACTIONHttp() As Task

        Using client = New HttpClient()
            Dim txn_type_text As String = ""
            ' Checked means withdrawal, unchecked deposit; the exact spellings "Withdrawl" and
            ' "Diposit" are what the server receives.
            If txn_type.Checked = True Then
                txn_type_text = "Withdrawl"
            Else
                txn_type_text = "Diposit"
            End If


            ' Both branch and txn_branch take txn_branch.Text, not the account's open_branch.
            ' Approval is always sent as Pending and status as Active.
            Dim dic As New Dictionary(Of String, String) From {
                {"ac_no", ac_no.Text},
                {"cid", MyConfig.GLobalData.cid},
                {"name", mname.Text},
                {"gurdian", gurdian.Text},
                {"phone", phone.Text},
                {"ac_type", ac_type.Text},
                {"access_type", access_type.Text},
                {"branch", txn_branch.Text},
                {"open_date", open_date.Text},
                {"last_txn_date", last_txn_date.Text},
                {"current_balance", balance.Text},
                {"last_txn_no", last_txn_no.Text},
                {"txn_type", txn_type_text},
                {"bank_account", bank_account.Text},
                {"txn_amount", txn_amount.Text},
                {"txn_branch", txn_branch.Text},
                {"txn_mode", txn_mode.Text},
                {"remarks", remarks.Text},
                {"approval", "Pending"},
                {"status", "Active"},
                {"INSERT_BANK_TRANSACTION", "true"}
            }
            CircularProgressBar.Show()
            ' Convert JSON content to an HTTP request content
            Dim jsonContent As String = JsonConvert.SerializeObject(dic)
            ' Convert JSON string to StringContent with proper encoding and media type
            Dim content As New StringContent(jsonContent, Encoding.UTF8, "application/text")

            ' Send a PUT request to the API with JSON content

            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            ' Ensure a successful response
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            If response.IsSuccessStatusCode Then
                ' Read and process the response content asynchronously
                Dim responseData As String = Await response.Content.ReadAsStringAsync()
                ' The server's reply is shown word for word, including "Failed", and the grid is
                ' refreshed whatever it says.
                MessageBox.Show(responseData)
                Await getaccount_transactionsTable()

            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If

        End Using

    End Function

    Private Async Sub BankAccountTransactionEntry_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Payment modes are appended from the shared config; Load runs once per form instance, so
        ' they are added once.
        txn_mode.Items.AddRange(MyConfig.GLobalData.payMode)
        txn_branch.Text = MyConfig.GLobalData.branch
        ' The member lookup is awaited before the account list loads, so the two requests run one
        ' after the other.
        If (member_code IsNot Nothing) Then
            member_search.Text = member_code
            Await GET_ACC_DETAILS_SINGLE_MEMBER_CODE_HTTP()
        End If

        Await GET_BANK_AC_NUMBERSHttp()
    End Sub

    Private Async Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        ' Save button: sends the transaction and, on a successful status, refreshes the history
        ' grid.
        Await INSERT_BANK_TRANSACTIONHttp()
    End Sub
End Class
