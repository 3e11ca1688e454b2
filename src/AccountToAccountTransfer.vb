' Transfers money between two accounts through a remote API, using a single form that has a sender
' panel and a receiver panel. Pressing Enter in either account-number box looks up that account
' with a PUT request and fills the matching panel. Each request is a JSON dictionary that carries
' the global cid and a flag naming the operation. Every change to the amount is checked against
' the balance shown in the sender panel, so the sender should be looked up before the amount is
' typed. The accept button sends the transfer, shows the service's reply, and clears both panels
' unless that reply starts with "Failed".
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Net.Http
Imports System.Text

Public Class AccountToAccountTransfer

    ''' <summary>
    ''' Shape of an account record, with every field held as a string.
    ''' </summary>
    Class LoginResponse

        Public Property acc_no As String

        Public Property name As String

        Public Property address As String

        Public Property guridan As String

        Public Property phone As String

        Public Property curr_balance As String
    End Class

    ''' <summary>
    ''' Closes the form by disposing it rather than only hiding it.
    ''' </summary>
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Clearing the amount box raises its TextChanged event. Because the sender balance box is
    ''' cleared first, the check that follows fails to convert empty text and stays silent.
    ''' </summary>
    Function FormClear()
        acc_no.Clear()
        sname.Clear()
        saddress.Clear()
        sgurdian.Clear()
        sphone.Clear()
        sbalance.Clear()
        amount.Clear()

        racc_no.Clear()
        rname.Clear()
        raddress.Clear()
        rgurdian.Clear()
        rphone.Clear()
        rbalance.Clear()
    End Function

    ''' <summary>
    ''' Checks the amount against the sender's balance. Empty text in either box makes the
    ''' conversion throw and both checks below are skipped; an amount that is not a number, or that
    ''' is typed before the sender's balance is loaded, is refused and cleared.
    ''' </summary>
    Function checkAmount()
        Try
            ' Both boxes are converted implicitly from text to Double, so "250.5" becomes 250.5
            ' and "abc" throws into the Catch.
            Dim balance As Double = sbalance.Text
            Dim pay As Double = amount.Text


            ' Runs on every amount keystroke, so an identical receiver number is cleared as soon
            ' as an amount is typed.
            If (acc_no.Text = racc_no.Text) Then
                alert("Please enter valid account no!", "Same account detected")
                racc_no.Clear()
            End If


            ' With a balance of 500 and an amount of 600, the amount is reset to 0. That reset
            ' raises TextChanged again and passes the check, since 0 is not greater than 500.
            If (pay > balance) Then
                alert("Please enter a valid amount!", "Balance does not exists!")
                amount.Text = 0
            End If
        Catch ex As Exception
            ' An empty amount, for example after the form is cleared, raises no alert.
            If amount.Text <> "" Then
                alert("Please enter a valid amount!", "Balance does not exists!")
                amount.Clear()
            End If
        End Try
    End Function


    Private Sub amount_TextChanged(sender As Object, e As EventArgs) Handles amount.TextChanged
        checkAmount()
    End Sub

    Async Function GET_SENDER_AC_INFO_HTTP() As Task
        Using client = New HttpClient()
            Dim d As New Dictionary(Of String, String)
            d.Add("cid", MyConfig.GLobalData.cid)
            d.Add("acc_no", acc_no.Text)
            ' Names the lookup operation the service should perform.
            d.Add("GET_SENDER_AC_INFO", "true")

            CircularProgressBar.Show()

            Dim json = JsonConvert.SerializeObject(d)
            ' The body is JSON even though it is labelled application/text.
            Dim Request As New StringContent(json, Encoding.UTF8, "application/text")
            Dim apiResponse = Await (client.PutAsync(MyConfig.GLobalData.APP_API, Request))
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim apiResponseStr As String = Await apiResponse.Content.ReadAsStringAsync()

            ' The body "Failed" means no account matched. Any other successful body must be a JSON
            ' array, and otherwise JArray.Parse throws to the caller's Catch.
            If (apiResponse.IsSuccessStatusCode AndAlso apiResponseStr.ToString IsNot Nothing AndAlso Not apiResponseStr.ToString = "Failed") Then
                Dim jsonResponse As JArray = JArray.Parse(apiResponseStr)
                ' Each element overwrites the same boxes, so the last record in the array is the
                ' one shown.
                For Each item As JObject In jsonResponse
                    acc_no.Text = item("acc_no").ToString()
                    sname.Text = item("name").ToString()
                    saddress.Text = item("address").ToString()
                    sgurdian.Text = item("gurdian").ToString()
                    sphone.Text = item("phone").ToString()
                    sbalance.Text = item("balance").ToString()
                Next
            Else
                MessageBox.Show("Account not found!")
            End If
        End Using
    End Function

    Async Function GET_RECEIVER_AC_INFO() As Task
        Using client = New HttpClient()
            Dim d As New Dictionary(Of String, String)
            d.Add("cid", MyConfig.GLobalData.cid)
            d.Add("acc_no", racc_no.Text)
            ' Uses the same lookup flag as the sender request; only the account number differs.
            d.Add("GET_SENDER_AC_INFO", "true")

            CircularProgressBar.Show()

            Dim json = JsonConvert.SerializeObject(d)
            Dim Request As New StringContent(json, Encoding.UTF8, "application/text")
            Dim apiResponse = Await (client.PutAsync(MyConfig.GLobalData.APP_API, Request))
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim apiResponseStr As String = Await apiResponse.Content.ReadAsStringAsync()
            If (apiResponse.IsSuccessStatusCode AndAlso apiResponseStr.ToString IsNot Nothing AndAlso Not apiResponseStr.ToString = "Failed") Then
                Dim jsonResponse As JArray = JArray.Parse(apiResponseStr)
                ' As with the sender, the last array element fills the receiver panel.
                For Each item As JObject In jsonResponse
                    racc_no.Text = item("acc_no").ToString()
                    rname.Text = item("name").ToString()
                    raddress.Text = item("address").ToString()
                    rgurdian.Text = item("gurdian").ToString()
                    rphone.Text = item("phone").ToString()
                    rbalance.Text = item("balance").ToString()
                Next
            Else
                MessageBox.Show("Account not found!")
            End If
        End Using
    End Function

    Private Async Sub acc_no_KeyPress(sender As Object, e As KeyPressEventArgs) Handles acc_no.KeyPress
        ' Only a carriage return (the Enter key) starts a lookup. Network or parse errors from the
        ' lookup are caught here, and the progress bar is hidden before the message is shown.
        If e.KeyChar = ChrW(13) Then
            Try
                Await GET_SENDER_AC_INFO_HTTP()
            Catch ex As Exception
                CircularProgressBar.Hide()
                MessageBox.Show("Error: " + ex.Message)
            End Try
        End If
    End Sub

    Private Async Sub racc_no_KeyPress(sender As Object, e As KeyPressEventArgs) Handles racc_no.KeyPress
        ' Same Enter-triggered pattern as the sender box, filling the receiver panel instead.
        If e.KeyChar = ChrW(13) Then
            Try
                Await GET_RECEIVER_AC_INFO()
            Catch ex As Exception
                CircularProgressBar.Hide()
                MessageBox.Show("Error: " + ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Sends both account numbers and the amount exactly as typed, with the charge fixed at "0" and
    ''' the user and branch taken from the global data. The only amount check is the one that ran on
    ''' text change.
    ''' </summary>
    Async Function TransferAmount() As Task
        Using client = New HttpClient()
            Dim d As New Dictionary(Of String, String)
            d.Add("cid", MyConfig.GLobalData.cid)
            d.Add("uid", MyConfig.GLobalData.uid)
            d.Add("sender_ac_no", acc_no.Text)
            d.Add("receiver_ac_no", racc_no.Text)
            d.Add("charge", "0")
            d.Add("amount", amount.Text)
            d.Add("title", "Amount transfer")
            d.Add("description", "Account to ")
            d.Add("tbranch", MyConfig.GLobalData.branch)
            d.Add("AC_TO_AC_TXN_ENTRY", "true")

            CircularProgressBar.Show()

            Dim json = JsonConvert.SerializeObject(d)
            Dim Request As New StringContent(json, Encoding.UTF8, "application/text")
            Dim apiResponse = Await (client.PutAsync(MyConfig.GLobalData.APP_API, Request))
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            ' Any success status shows the raw body; both sides are cleared unless the service
            ' refused the transfer.
            If (apiResponse.IsSuccessStatusCode) Then
                Dim apiResponseStr As String = Await apiResponse.Content.ReadAsStringAsync()
                MessageBox.Show(apiResponseStr)
                If Not apiResponseStr.StartsWith("Failed") Then FormClear()
            Else
                ' A non-success status shows only the status code, and the form keeps its
                ' contents.
                MessageBox.Show("Error: " + apiResponse.StatusCode.ToString())
            End If
        End Using
    End Function

    Private Async Sub acceptBTN_Click(sender As Object, e As EventArgs) Handles acceptBTN.Click
        ' Starts the transfer directly, with no confirmation step and no check that both panels
        ' were loaded.
        Await TransferAmount()
    End Sub
End Class
