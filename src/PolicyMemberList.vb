' Loads the policy member list for the current cid from the app's API and shows it in a grid with
' an added delete button column. The constructor fills the search box from global settings and
' starts the load without awaiting it. The load function sends the request, turns the JSON array
' reply into a DataTable and rebinds the grid. On failure it shows a message box instead.
Imports Guna.UI2.WinForms
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Net.Http
Imports System.Runtime.CompilerServices
Public Class PolicyMemberList

    Public Sub New()

        InitializeComponent()
        ' The search options come from shared global data, so they must be set before this form is
        ' built.
        searchBy.Items.AddRange(MyConfig.GLobalData.search_by)
        ' The call is not awaited, so the constructor returns while the request is pending. The
        ' grid fills in later, when the reply arrives.
        getpolicy_entryTable()
    End Sub
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        ' Disposing closes the form and frees its controls, including the grid and progress bar.
        Dispose()
        Hide()
    End Sub
    ''' <summary>
    ''' Asks the service for the policy list and rebinds the grid. On failure it shows the HTTP
    ''' status code, the failure body or the error message.
    ''' </summary>
    Private Async Function getpolicy_entryTable() As Task(Of String)
        Try
        Using client As New HttpClient
            ' The request body is a JSON object with the caller's cid and a GET_POLICY_MEMBER_LIST
            ' flag. The service is expected to read this flag to pick the action.
            Dim data As New Dictionary(Of String, String) From {
        {"cid", MyConfig.GLobalData.cid},
        {"GET_POLICY_MEMBER_LIST", "true"}
    }
            CircularProgressBar.Show()
            Dim dataAsJsonString As String = JsonConvert.SerializeObject(data)
            Dim dataContent = New StringContent(dataAsJsonString, System.Text.Encoding.UTF8, "application/text")

            ' The list is fetched with PUT, not GET, and the JSON is sent under an
            ' "application/text" content type.
            Dim response = Await client.PutAsync(MyConfig.GLobalData.APP_API, dataContent)

            ' The spinner is removed as soon as the response arrives, before the body is read or
            ' parsed. Errors raised after this point remove it a second time in the Catch block.
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim ResponseContent = Await response.Content.ReadAsStringAsync()

            Dim result As String = ResponseContent

            ' A success status is not enough on its own: a body that is exactly "Failed" is also
            ' treated as an error.
            If response.IsSuccessStatusCode AndAlso result.ToString() IsNot Nothing AndAlso result.ToString() <> "Failed" Then

                ' The body must be a JSON array of objects. Any other shape throws here and ends
                ' in the Catch message box.
                Dim jsonResponse As JArray = JArray.Parse(result)
                Dim policyTable As New DataTable()
                policyTable.Columns.Add("ID")
                policyTable.Columns.Add("Policy")
                policyTable.Columns.Add("Collection type")
                policyTable.Columns.Add("Collection amount")
                policyTable.Columns.Add("Opening amt")
                policyTable.Columns.Add("Interest")
                policyTable.Columns.Add("Collection days")
                policyTable.Columns.Add("Maturity amt")
                policyTable.Columns.Add("Maturity duration")
                policyTable.Columns.Add("Member code")
                policyTable.Columns.Add("Member name")
                policyTable.Columns.Add("Ac no")
                policyTable.Columns.Add("Address")
                policyTable.Columns.Add("Mobile")
                policyTable.Columns.Add("Phone")
                policyTable.Columns.Add("Nominee name")
                policyTable.Columns.Add("Nominee relation")
                policyTable.Columns.Add("Nominee ac no")
                policyTable.Columns.Add("Nominee address")
                policyTable.Columns.Add("Nominee id proof")
                policyTable.Columns.Add("Nominee id proof id")
                policyTable.Columns.Add("Agent code")
                policyTable.Columns.Add("Agent name")
                policyTable.Columns.Add("Agent rank")
                policyTable.Columns.Add("Date")
                policyTable.Columns.Add("Time")
                policyTable.Columns.Add("Approval")
                ' Each element must be an object holding every key read below. A missing key gives
                ' Nothing, and the following ToString throws, which aborts the whole load.
                For Each policyObj As JObject In jsonResponse

                    Dim id = policyObj("id").ToString()
                    Dim Policy = policyObj("policy").ToString()
                    Dim collection_type = policyObj("collection_type").ToString()
                    Dim collection_amount = policyObj("collection_amount").ToString()
                    Dim opening_amt = policyObj("opening_amt").ToString()
                    Dim interest = policyObj("interest").ToString()
                    Dim collection_days = policyObj("collection_days").ToString()
                    Dim maturity_amt = policyObj("maturity_amt").ToString()
                    Dim maturity_duration = policyObj("maturity_duration").ToString()
                    Dim member_code = policyObj("member_code").ToString()
                    Dim member_name = policyObj("member_name").ToString()
                    Dim ac_no = policyObj("ac_no").ToString()
                    Dim address = policyObj("address").ToString()
                    Dim mobile = policyObj("mobile").ToString()
                    Dim phone = policyObj("phone").ToString()
                    Dim nominee_name = policyObj("nominee_name").ToString()
                    Dim nominee_relation = policyObj("nominee_relation").ToString()
                    Dim nominee_ac_no = policyObj("nominee_ac_no").ToString()
                    Dim nominee_address = policyObj("nominee_address").ToString()
                    Dim nominee_id_proof = policyObj("nominee_id_proof").ToString()
                    Dim nominee_id_proof_id = policyObj("nominee_id_proof_id").ToString()
                    Dim agent_code = policyObj("agent_code").ToString()
                    Dim agent_name = policyObj("agent_name").ToString()
                    Dim agent_rank = policyObj("agent_rank").ToString()
                    Dim Date1 = policyObj("date").ToString()
                    Dim Time = policyObj("time").ToString()
                    Dim approval = policyObj("approval").ToString()
                    ' Values are passed by position, so this order must match the order of the
                    ' columns added above.
                    policyTable.Rows.Add(id, Policy, collection_type, collection_amount, opening_amt, interest, collection_days, maturity_amt, maturity_duration, member_code, member_name, ac_no, address, mobile, phone, nominee_name, nominee_relation, nominee_ac_no, nominee_address, nominee_id_proof, nominee_id_proof_id, agent_code, agent_name, agent_rank, Date1, Time, approval)
                Next

                ' The grid is unbound before Rows.Clear, because clearing rows while a DataSource
                ' is set throws.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = policyTable
                ' The ID stays in each bound row but is hidden from the user.
                DataGridView1.Columns("ID").Visible = False
                ' The Contains check keeps rebinding from adding a second delete column.
                If Not DataGridView1.Columns.Contains("DeleteButtonColumn") AndAlso DataGridView1.ColumnCount > 0 Then
                    Dim deleteButtonColumn As New DataGridViewButtonColumn()
                    deleteButtonColumn.Name = "DeleteButtonColumn"
                    deleteButtonColumn.HeaderText = "Delete"
                    deleteButtonColumn.Text = "Delete"
                    ' Every button cell shows "Delete" rather than a per-row value.
                    deleteButtonColumn.UseColumnTextForButtonValue = True
                    DataGridView1.Columns.Add(deleteButtonColumn)
                    DataGridView1.Columns.Remove(deleteButtonColumn)
                    DataGridView1.Columns.Add(deleteButtonColumn)
                End If
            Else
                ' The message shows the body when the status was a success, for example "Error:
                ' Failed". Otherwise it shows the status name, for example "Error: NotFound".
                MessageBox.Show("Error: " & If(response.IsSuccessStatusCode, result, response.StatusCode.ToString()))
            End If
        End Using
        Catch ex As Exception
            ' Network, parse and missing-key errors all land here, so the spinner is removed on
            ' these paths too.
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Function
End Class
