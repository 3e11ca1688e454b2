' Loads policy transaction records from the app's web API and shows them in DataGridView1. The
' constructor starts the fetch and does not wait for it, so the form finishes loading while the
' request is still running. The fetch sends a JSON body with the cid and a GET_POLICY_TRANSACTIONS
' flag by PUT, and shows a progress bar during the call. It then parses the reply as a JSON array
' into a twelve-column DataTable and binds that table to the grid.
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json.Linq

Public Class PolicyRenewalTransactions

    Public Sub New()
        InitializeComponent()
        ' The returned task is not awaited, so the grid fills later when the response arrives. Any
        ' exceptions are caught and shown inside the function.
        getpolicy_transactionsTable()
        uuid.Hide()
        printBTN.Hide()
    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Dispose()
        Me.Hide()
    End Sub

    Private Async Function getpolicy_transactionsTable() As Task(Of String)
        Using client As New HttpClient()
            Try
            Dim requestData = New Dictionary(Of String, String) From {
        {"cid", MyConfig.GLobalData.cid},
        {"GET_POLICY_TRANSACTIONS", "true"}
    }

            CircularProgressBar.Show()
            Dim json As String = JsonConvert.SerializeObject(requestData)
            ' The body is JSON text, but it is sent with the content type "application/text".
            Dim content As New StringContent(json, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)

            ' The progress bar is disposed once a response arrives. The catch path below only
            ' hides it.
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseContent = Await response.Content.ReadAsStringAsync()
            Dim responseData = responseContent
            ConstFunctions.debugme(responseData.ToString)
            ' A successful status whose body is exactly "Failed" takes the error branch, which
            ' shows the status code, for example "Error: OK".
            If response.IsSuccessStatusCode AndAlso responseData.ToString IsNot Nothing AndAlso responseData.ToString <> "Failed" Then

                ' If the body is not a JSON array, Parse throws and the catch block reports the
                ' message.
                Dim responseArray As JArray = JArray.Parse(responseData)
                Dim dataTable As New DataTable()
                dataTable.Columns.Add("ID")
                dataTable.Columns.Add("Policy")
                dataTable.Columns.Add("Policy id")
                dataTable.Columns.Add("Member code")
                dataTable.Columns.Add("Member name")
                dataTable.Columns.Add("Executive code")
                dataTable.Columns.Add("Member phone")
                dataTable.Columns.Add("Collection type")
                dataTable.Columns.Add("Collection amt")
                dataTable.Columns.Add("Latefee")
                dataTable.Columns.Add("Date")
                dataTable.Columns.Add("Time")

                ' Iterate over each JObject in the array
                For Each item As JObject In responseArray
                    ' Extract relevant data and add it to the table
                    Dim id As String = item("id").ToString()
                    ' Every object must carry all twelve keys. A missing key yields Nothing, and
                    ' ToString then throws, which ends the whole load in the catch block.
                    Dim policy As String = item("policy").ToString()
                    Dim policy_id As String = item("policy_id").ToString()
                    Dim member_code As String = item("member_code").ToString()
                    Dim member_name As String = item("member_name").ToString()
                    Dim executive_code As String = item("executive_code").ToString()
                    Dim member_phone As String = item("member_phone").ToString()
                    Dim collection_type As String = item("collection_type").ToString()
                    Dim collection_amt As String = item("collection_amt").ToString()
                    Dim latefee As String = item("latefee").ToString()
                    Dim Rdate As String = item("date").ToString()
                    Dim Rtime As String = item("time").ToString()
                    ' The values are passed in the same order as the columns added above.
                    dataTable.Rows.Add(id, policy, policy_id, member_code, member_name, executive_code, member_phone, collection_type, collection_amt, latefee, Rdate, Rtime)
                Next

                ' Bind the DataTable to the DataGridView
                DataGridView1.DataSource = Nothing
                ' DataSource is cleared first because Rows.Clear is not allowed on a data-bound
                ' grid.
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = dataTable
                ' The ID column stays in the table for lookups but is hidden from view.
                DataGridView1.Columns("ID").Visible = False

            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
            Catch ex As Exception
                CircularProgressBar.Hide()
                MessageBox.Show("Error: " & ex.Message)
            End Try
        End Using
    End Function

End Class
