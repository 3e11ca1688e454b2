' A form for viewing and editing the yearly, monthly and daily interest rates of six deposit and
' loan types, eighteen values in all. On construction it asks the app API for the stored rates and
' fills the boxes. Typing a yearly rate recalculates that type's monthly and daily boxes. Saving
' sends every box back. Both network methods put a string dictionary, tagged with GLobalData.cid
' and an action flag, into JSON and PUT it to GLobalData.APP_API. A spinner shows while the
' request runs.
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports ValdeZo.MyConfig

Public Class InterestMaster
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Not awaited, so the constructor returns once the request has started, and the boxes fill
        ' in later when the response arrives. Errors are reported inside the function itself.
        GET_INTERESTS_HTTP()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Private Sub Guna2CustomGradientPanel3_Paint(sender As Object, e As PaintEventArgs) Handles Guna2CustomGradientPanel3.Paint

    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Monthly is yearly / 12 and daily is yearly / 365, each rounded to two places. For example, 9
    ''' gives 0.75 and 0.02. Empty or non-numeric text makes CDbl throw, and the empty Catch leaves
    ''' the old monthly and daily values in place. CDbl and the implicit Double-to-Text assignment
    ''' both use the current culture's number format.
    ''' </summary>
    Private Sub fdyearly_TextChanged(sender As Object, e As EventArgs) Handles fdyearly.TextChanged
        Try
            Dim fdyrly = CDbl(fdyearly.Text)
            Dim fdmonthly = (fdyrly / 12)
            fdmonthly = Math.Round(fdmonthly, 2)

            Dim fddaily = (fdyrly / 365)
            fddaily = Math.Round(fddaily, 2)

            Me.fdmonthly.Text = fdmonthly
            Me.fddaily.Text = fddaily
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The same derivation as the fd handler, applied to the rd boxes.
    ''' </summary>
    Private Sub rdyearly_TextChanged(sender As Object, e As EventArgs) Handles rdyearly.TextChanged
        Try
            Dim fdyrly = CDbl(rdyearly.Text)
            Dim fdmonthly = (fdyrly / 12)
            fdmonthly = Math.Round(fdmonthly, 2)

            Dim fddaily = (fdyrly / 365)
            fddaily = Math.Round(fddaily, 2)

            Me.rdmonthly.Text = fdmonthly
            Me.rddaily.Text = fddaily
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The same derivation, applied to the drd boxes.
    ''' </summary>
    Private Sub drdyearly_TextChanged(sender As Object, e As EventArgs) Handles drdyearly.TextChanged
        Try
            Dim fdyrly = CDbl(drdyearly.Text)
            Dim fdmonthly = (fdyrly / 12)
            fdmonthly = Math.Round(fdmonthly, 2)

            Dim fddaily = (fdyrly / 365)
            fddaily = Math.Round(fddaily, 2)

            Me.drdmonthly.Text = fdmonthly
            Me.drddaily.Text = fddaily
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The same derivation, applied to the mrd boxes.
    ''' </summary>
    Private Sub mrdyearly_TextChanged(sender As Object, e As EventArgs) Handles mrdyearly.TextChanged
        Try
            Dim fdyrly = CDbl(mrdyearly.Text)
            Dim fdmonthly = (fdyrly / 12)
            fdmonthly = Math.Round(fdmonthly, 2)

            Dim fddaily = (fdyrly / 365)
            fddaily = Math.Round(fddaily, 2)

            Me.mrdmonthly.Text = fdmonthly
            Me.mrddaily.Text = fddaily
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The same derivation, applied to the personal loan boxes.
    ''' </summary>
    Private Sub personal_loan_yearly_TextChanged(sender As Object, e As EventArgs) Handles personal_loan_yearly.TextChanged
        Try
            Dim fdyrly = CDbl(personal_loan_yearly.Text)
            Dim fdmonthly = (fdyrly / 12)
            fdmonthly = Math.Round(fdmonthly, 2)

            Dim fddaily = (fdyrly / 365)
            fddaily = Math.Round(fddaily, 2)

            Me.personal_loan_monthly.Text = fdmonthly
            Me.personal_loan_daily.Text = fddaily
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The same derivation, applied to the group loan boxes.
    ''' </summary>
    Private Sub group_loan_yearly_TextChanged(sender As Object, e As EventArgs) Handles group_loan_yearly.TextChanged
        Try
            Dim fdyrly = CDbl(group_loan_yearly.Text)
            Dim fdmonthly = (fdyrly / 12)
            fdmonthly = Math.Round(fdmonthly, 2)

            Dim fddaily = (fdyrly / 365)
            fddaily = Math.Round(fddaily, 2)

            Me.group_loan_monthly.Text = fdmonthly
            Me.group_loan_daily.Text = fddaily
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fire-and-forget: the click returns at once, and the function shows its own success or error
    ''' message.
    ''' </summary>
    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        UPDATE_INTERESTSHttp()
    End Sub
    ''' <summary>
    ''' Sends the boxes' current text without checking it, so a monthly or daily value edited by
    ''' hand is saved even if it no longer matches the yearly rate.
    ''' </summary>
    Async Function UPDATE_INTERESTSHttp() As Task
        Dim client As New HttpClient
        Try

            ' The keys are the same names the load path reads back from each row. Dictionary.Add
            ' would throw on a repeated key, but every key here is different.
            Dim data As New Dictionary(Of String, String)
            data.Add("cid", GLobalData.cid)
            data.Add("fdyearly", Me.fdyearly.Text)
            data.Add("fdmonthly", Me.fdmonthly.Text)
            data.Add("fddaily", Me.fddaily.Text)
            data.Add("rdyearly", Me.rdyearly.Text)
            data.Add("rdmonthly", Me.rdmonthly.Text)
            data.Add("rddaily", Me.rddaily.Text)
            data.Add("drdyearly", Me.drdyearly.Text)
            data.Add("drdmonthly", Me.drdmonthly.Text)
            data.Add("drddaily", Me.drddaily.Text)
            data.Add("mrdyearly", Me.mrdyearly.Text)
            data.Add("mrdmonthly", Me.mrdmonthly.Text)
            data.Add("mrddaily", Me.mrddaily.Text)
            data.Add("personal_loan_yearly", Me.personal_loan_yearly.Text)
            data.Add("personal_loan_monthly", Me.personal_loan_monthly.Text)
            data.Add("personal_loan_daily", Me.personal_loan_daily.Text)
            data.Add("group_loan_yearly", Me.group_loan_yearly.Text)
            data.Add("group_loan_monthly", Me.group_loan_monthly.Text)
            data.Add("group_loan_daily", Me.group_loan_daily.Text)
            ' The API tells this save apart from the load request by which flag key is present.
            data.Add("UPDATE_INTERESTS", "true")

            CircularProgressBar.Show()

            Dim JsonData = JsonConvert.SerializeObject(data)
            ' The JSON body goes out as "application/text" with the PUT verb, which is also what
            ' the load request uses.
            Dim call_api = New StringContent(JsonData, Encoding.UTF8, "application/text")
            ' If the request throws, the lines below are skipped, and Catch hides the spinner and
            ' shows the error.
            Dim postResponse As HttpResponseMessage = Await client.PutAsync(GLobalData.APP_API, call_api)


            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' On a success status, the raw response body is shown to the user exactly as received.
            If postResponse.IsSuccessStatusCode Then
                Dim result As String = Await postResponse.Content.ReadAsStringAsync()
                MessageBox.Show(result)
            Else
                MessageBox.Show("Error: " & postResponse.StatusCode.ToString)
            End If

        Catch ex As Exception
            CircularProgressBar.Hide()
            MessageBox.Show("Error: " & ex.Message)
        Finally
            ' Runs on success and failure alike, so each call releases its own HttpClient.
            client.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Fills every rate box from the server's stored values for the current cid.
    ''' </summary>
    Async Function GET_INTERESTS_HTTP() As Task
        Dim client As New HttpClient
        Try

            Dim data As New Dictionary(Of String, String)
            data.Add("cid", GLobalData.cid)
            data.Add("GET_INTERESTS", "true")
            CircularProgressBar.Show()
            Dim JsonData = JsonConvert.SerializeObject(data)
            Dim call_api = New StringContent(JsonData, Encoding.UTF8, "application/text")
            Dim postResponse As HttpResponseMessage = Await client.PutAsync(GLobalData.APP_API, call_api)

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' The body is read before the status is checked, so it is read for error responses
            ' too.
            Dim result As String = Await postResponse.Content.ReadAsStringAsync()
            Dim Msg As String = result
            ' Parsing happens only for a success status with a body other than the literal
            ' "Failed". When the body is "Failed" with a success status, the Else branch still
            ' reports only the status code.
            If postResponse.IsSuccessStatusCode AndAlso Not Msg.ToString Is Nothing AndAlso Msg.ToString <> "Failed" Then

                Dim jsonDataString As String = Msg

                ' The body must be a JSON array of objects, or JArray.Parse throws and the Catch
                ' reports it. An empty array leaves every box unchanged. With several rows, each
                ' one overwrites the boxes, so the last row wins.
                Dim interestRows As JArray = JArray.Parse(jsonDataString)

                For Each loanReq As JObject In interestRows
                    ' Setting a yearly box fires its TextChanged handler, but the next two lines
                    ' replace the computed monthly and daily values with the stored ones.
                    Me.fdyearly.Text = loanReq("fdyearly").ToString
                    Me.fdmonthly.Text = loanReq("fdmonthly").ToString
                    Me.fddaily.Text = loanReq("fddaily").ToString

                    Me.rdyearly.Text = loanReq("rdyearly").ToString
                    Me.rdmonthly.Text = loanReq("rdmonthly").ToString
                    Me.rddaily.Text = loanReq("rddaily").ToString

                    Me.drdyearly.Text = loanReq("drdyearly").ToString
                    Me.drdmonthly.Text = loanReq("drdmonthly").ToString
                    Me.drddaily.Text = loanReq("drddaily").ToString

                    Me.mrdyearly.Text = loanReq("mrdyearly").ToString
                    Me.mrdmonthly.Text = loanReq("mrdmonthly").ToString
                    Me.mrddaily.Text = loanReq("mrddaily").ToString

                    Me.personal_loan_yearly.Text = loanReq("personal_loan_yearly").ToString
                    Me.personal_loan_monthly.Text = loanReq("personal_loan_monthly").ToString
                    Me.personal_loan_daily.Text = loanReq("personal_loan_daily").ToString
                    Me.group_loan_yearly.Text = loanReq("group_loan_yearly").ToString
                    Me.group_loan_monthly.Text = loanReq("group_loan_monthly").ToString
                    Me.group_loan_daily.Text = loanReq("group_loan_daily").ToString

                Next

            Else
                MessageBox.Show("Error: " & postResponse.StatusCode.ToString)
            End If

        Catch ex As Exception
            ' Covers failures both in the request, where the spinner is still visible, and in
            ' parsing, after the spinner was already disposed.
            CircularProgressBar.Hide()
            MessageBox.Show("Error: " & ex.Message)
        Finally
            client.Dispose()
        End Try
    End Function
End Class
