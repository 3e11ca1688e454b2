' Lists the policy entries for the current cid in a grid and lets the user act on one selected
' row. The constructor hides every row-dependent button and starts the full load. A cell click
' stores the row's hidden ID in uuid and reveals the buttons, with approve, reject and delete
' shown only when the global rank is "Admin". Each server call serializes a string dictionary to
' JSON and PUTs it to the single APP_API endpoint, where a key set to "true" names the operation,
' with a progress bar shown while it waits. Edit, renew, print, approve, reject and delete all
' read uuid.Text, so they act on whichever row was clicked last.
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class PolicyList
    ''' <summary>
    ''' The close button disposes the form and then hides it.
    ''' </summary>
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Dispose()
        Hide()
    End Sub

    ''' <summary>
    ''' The action buttons start hidden so nothing can act before a row is picked; uuid is a hidden
    ''' control that only carries the selected row's ID between handlers.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        edtBTN.Hide()
        approve_btn.Hide()
        uuid.Hide()
        reject_btn.Hide()
        renewBTN.Hide()
        deleteBTN.Hide()
        printBTN.Hide()

        ' Constructors cannot be Async, so the load is started without Await and its Task is
        ' handed to showLoadError; the grid fills in after construction has returned.
        showLoadError(getpolicy_entryTable())

    End Sub

    Private Sub dataGridView1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' RowIndex is -1 for a header click, so clicking a column header selects nothing.
        If e.RowIndex >= 0 Then
            ' The ID column is read by name; it exists in both loaded tables even though it is
            ' hidden in the grid.
            Dim svid As String = DataGridView1.Rows(e.RowIndex).Cells("ID").Value.ToString
            uuid.Text = svid
            renewBTN.Show()
            edtBTN.Show()
            printBTN.Show()
            ' The comparison is exact and case-sensitive, so any rank other than "Admin" sees only
            ' edit, renew and print. Buttons stay visible once shown, including for later clicks.
            If MyConfig.GLobalData.rank = "Admin" Then
                approve_btn.Show()
                reject_btn.Show()
                deleteBTN.Show()
            End If
        End If
    End Sub

    Private Sub edtBTN_Click(sender As Object, e As EventArgs) Handles edtBTN.Click
        ' value is set on the form's default instance before Show, so it is already in place when
        ' PolicyEdit opens.
        PolicyEdit.value = uuid.Text
        PolicyEdit.Show()
    End Sub

    Private Sub renewBTN_Click(sender As Object, e As EventArgs) Handles renewBTN.Click
        PolicyRenew.value = uuid.Text
        PolicyRenew.Show()
    End Sub

    Private Sub printBTN_Click(sender As Object, e As EventArgs) Handles printBTN.Click
        ' The print form gets four settings: a print kind, the table name, the key value and the
        ' key column. Together they name the policy_entry row whose id equals the selected ID.
        PrintForm.print = "POLICY_INFO"
        PrintForm.table_name = "policy_entry"
        PrintForm.value = uuid.Text
        PrintForm.type = "id"
        PrintForm.Show()
    End Sub

    ''' <summary>
    ''' Fills the grid with every policy for the current cid. The body sent is
    ''' {"cid":&lt;cid&gt;,"GET_ALL_POLICIES_BY_CID":"true"}, which is JSON text labelled as
    ''' application/text.
    ''' </summary>
    Private Async Function getpolicy_entryTable() As Threading.Tasks.Task(Of String)
        Dim response As HttpResponseMessage

        ' A new HttpClient is created for each call and disposed at End Using.
        Using httpClient As New HttpClient()

            Dim myDict As New Dictionary(Of String, String) From {
            {"cid", MyConfig.GLobalData.cid},
            {"GET_ALL_POLICIES_BY_CID", "true"}
        }

            CircularProgressBar.Show()


            Dim jsonString__1 As String = JsonConvert.SerializeObject(myDict)


            Dim content As New StringContent(jsonString__1, Encoding.UTF8, "application/text")


            ' After Await, execution resumes on the UI thread through the WinForms synchronization
            ' context, so the code that follows can touch controls directly.
            response = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()


            Dim responseJson As String = Await response.Content.ReadAsStringAsync()


            ' Success needs a 2xx status and a body that is not exactly "Failed". Any other body
            ' is parsed as a JSON array, so a JSON object or plain text throws at JArray.Parse.
            If response.IsSuccessStatusCode AndAlso responseJson.ToString IsNot Nothing AndAlso responseJson.ToString <> "Failed" Then
                Dim data As JArray = JArray.Parse(responseJson)

                ' Rows.Add at the end of the loop places values by position, so this column order
                ' must match its argument order. There are 25 untyped columns, all holding
                ' strings.
                Dim table As New DataTable()
                table.Columns.Add("ID")
                table.Columns.Add("Policy id")
                table.Columns.Add("Policy")
                table.Columns.Add("Branch name")
                table.Columns.Add("Collection type")
                table.Columns.Add("Collection amount")
                table.Columns.Add("Installment amt")
                table.Columns.Add("Interest")
                table.Columns.Add("Maturity amt")
                table.Columns.Add("Maturity duration")
                table.Columns.Add("Member code")
                table.Columns.Add("Member name")
                table.Columns.Add("Ac no")
                table.Columns.Add("Address")
                table.Columns.Add("Mobile")
                table.Columns.Add("Phone")
                table.Columns.Add("Nominee name")
                table.Columns.Add("Nominee relation")
                table.Columns.Add("Nominee address")
                table.Columns.Add("Nominee id proof")
                table.Columns.Add("Nominee id proof id")
                table.Columns.Add("Executive code")
                table.Columns.Add("Agent name")
                table.Columns.Add("Policy Date")
                table.Columns.Add("Approval")

                ' Each array element is cast to JObject. A key missing from it returns Nothing and
                ' ToString then throws, while a JSON null becomes an empty string.
                For Each row As JObject In data
                    Dim id As String = row("id").ToString
                    Dim policy_id As String = row("policy_id").ToString
                    Dim policy As String = row("policy").ToString
                    Dim branch_name As String = row("branch_name").ToString
                    Dim collection_type As String = row("collection_type").ToString
                    Dim collection_amount As String = row("collection_amount").ToString
                    Dim installment_amt As String = row("installment_amt").ToString
                    Dim interest As String = row("interest").ToString
                    Dim maturity_amt As String = row("maturity_amt").ToString
                    Dim maturity_duration As String = row("maturity_duration").ToString
                    Dim member_code As String = row("member_code").ToString
                    Dim member_name As String = row("member_name").ToString
                    Dim ac_no As String = row("ac_no").ToString
                    Dim address As String = row("address").ToString
                    Dim mobile As String = row("mobile").ToString
                    Dim phone As String = row("phone").ToString
                    Dim nominee_name As String = row("nominee_name").ToString
                    Dim nominee_relation As String = row("nominee_relation").ToString
                    Dim nominee_address As String = row("nominee_address").ToString
                    Dim nominee_id_proof As String = row("nominee_id_proof").ToString
                    ' The JSON key nominee_id_proof_no fills the column titled "Nominee id proof
                    ' id".
                    Dim nominee_id_proof_no As String = row("nominee_id_proof_no").ToString
                    Dim executive_code As String = row("executive_code").ToString
                    Dim agent_name As String = row("agent_name").ToString
                    Dim date__1 As String = row("date").ToString
                    Dim approval As String = row("approval").ToString

                    table.Rows.Add(id, policy_id, policy, branch_name, collection_type, collection_amount, installment_amt, interest, maturity_amt, maturity_duration, member_code, member_name, ac_no, address, mobile, phone, nominee_name, nominee_relation, nominee_address, nominee_id_proof, nominee_id_proof_no, executive_code, agent_name, date__1, approval)
                Next

                ' Rows.Clear throws while a DataSource is bound. The grid is therefore unbound
                ' first, then cleared, then bound to the new table.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = table
                ' The ID column is hidden but kept, because the cell-click handler reads the
                ' selected record's key from it.
                DataGridView1.Columns("ID").Visible = False
            Else
                ' This branch is also taken for a 2xx reply whose body is "Failed", and the
                ' message then shows the success status, as in "Error: OK".
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' Works like the full load but filters by the member code typed into member_code, using the
    ''' GET_ALL_POLICIES_BY_CID_MID flag. This table adds a Latefee column after Installment amt, so
    ''' it has 26 columns and the grid layout differs from the full list.
    ''' </summary>
    Private Async Function getpolicy_entryTableByMID() As Threading.Tasks.Task(Of String)
        Dim response As HttpResponseMessage

        Using httpClient As New HttpClient()

            Dim myDict As New Dictionary(Of String, String) From {
            {"cid", MyConfig.GLobalData.cid},
                {"member_code", member_code.Text},
            {"GET_ALL_POLICIES_BY_CID_MID", "true"}
        }

            CircularProgressBar.Show()


            Dim jsonString__1 As String = JsonConvert.SerializeObject(myDict)


            Dim content As New StringContent(jsonString__1, Encoding.UTF8, "application/text")


            response = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()


            Dim responseJson As String = Await response.Content.ReadAsStringAsync()


            If response.IsSuccessStatusCode AndAlso responseJson.ToString IsNot Nothing AndAlso responseJson.ToString <> "Failed" Then
                Dim data As JArray = JArray.Parse(responseJson)

                Dim table As New DataTable()
                table.Columns.Add("ID")
                table.Columns.Add("Policy id")
                table.Columns.Add("Policy")
                table.Columns.Add("Branch name")
                table.Columns.Add("Collection type")
                table.Columns.Add("Collection amount")
                table.Columns.Add("Installment amt")
                table.Columns.Add("Latefee")
                table.Columns.Add("Interest")
                table.Columns.Add("Maturity amt")
                table.Columns.Add("Maturity duration")
                table.Columns.Add("Member code")
                table.Columns.Add("Member name")
                table.Columns.Add("Ac no")
                table.Columns.Add("Address")
                table.Columns.Add("Mobile")
                table.Columns.Add("Phone")
                table.Columns.Add("Nominee name")
                table.Columns.Add("Nominee relation")
                table.Columns.Add("Nominee address")
                table.Columns.Add("Nominee id proof")
                table.Columns.Add("Nominee id proof id")
                table.Columns.Add("Executive code")
                table.Columns.Add("Agent name")
                table.Columns.Add("Policy Date")
                table.Columns.Add("Approval")

                For Each row As JObject In data
                    Dim id As String = row("id").ToString
                    Dim policy_id As String = row("policy_id").ToString
                    Dim policy As String = row("policy").ToString
                    Dim branch_name As String = row("branch_name").ToString
                    Dim collection_type As String = row("collection_type").ToString
                    Dim collection_amount As String = row("collection_amount").ToString
                    Dim installment_amt As String = row("installment_amt").ToString
                    Dim latefee As String = row("latefee").ToString
                    Dim interest As String = row("interest").ToString
                    Dim maturity_amt As String = row("maturity_amt").ToString
                    Dim maturity_duration As String = row("maturity_duration").ToString
                    ' Inside the loop this local member_code hides the form's member_code text
                    ' box. The request was already built, so the search value is not affected.
                    Dim member_code As String = row("member_code").ToString
                    Dim member_name As String = row("member_name").ToString
                    Dim ac_no As String = row("ac_no").ToString
                    Dim address As String = row("address").ToString
                    Dim mobile As String = row("mobile").ToString
                    Dim phone As String = row("phone").ToString
                    Dim nominee_name As String = row("nominee_name").ToString
                    Dim nominee_relation As String = row("nominee_relation").ToString
                    Dim nominee_address As String = row("nominee_address").ToString
                    Dim nominee_id_proof As String = row("nominee_id_proof").ToString
                    Dim nominee_id_proof_no As String = row("nominee_id_proof_no").ToString
                    Dim executive_code As String = row("executive_code").ToString
                    Dim agent_name As String = row("agent_name").ToString
                    Dim date__1 As String = row("date").ToString
                    Dim approval As String = row("approval").ToString


                    ' latefee sits eighth here, matching the extra column added after Installment
                    ' amt.
                    table.Rows.Add(id, policy_id, policy, branch_name, collection_type, collection_amount, installment_amt, latefee, interest, maturity_amt, maturity_duration, member_code, member_name, ac_no, address, mobile, phone, nominee_name, nominee_relation, nominee_address, nominee_id_proof, nominee_id_proof_no, executive_code, agent_name, date__1, approval)
                Next

                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                DataGridView1.DataSource = table
                DataGridView1.Columns("ID").Visible = False
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' Marks the selected policy as "Rejected", sending only its id and the cid. The grid is not
    ''' reloaded, so the Approval column keeps its old value until the next load.
    ''' </summary>
    Public Async Function UPDATE_POLICY_APPROVALHttp() As Threading.Tasks.Task

        Using httpClient As New HttpClient()

            Dim myDict As New Dictionary(Of String, String) From {
            {"approval", "Rejected"},
            {"id", uuid.Text},
            {"cid", MyConfig.GLobalData.cid},
            {"UPDATE_POLICY_APPROVAL", "true"}
        }

            CircularProgressBar.Show()


            Dim jsonString As String = JsonConvert.SerializeObject(myDict)


            Dim content As New StringContent(jsonString, Encoding.UTF8, "application/text")


            Dim response_data = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()


            ' On a 2xx status, the server's raw reply body is shown to the user as is.
            If response_data.IsSuccessStatusCode Then

                Dim responseJson As String = Await response_data.Content.ReadAsStringAsync
                MessageBox.Show(responseJson)
            Else
                MessageBox.Show("Error: " & response_data.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' Marks the selected policy as "Approved". It differs from the reject call only in the
    ''' approval value it sends.
    ''' </summary>
    Public Async Function UPDATE_POLICY_APPROVALHttpApprove() As Threading.Tasks.Task

        Using httpClient As New HttpClient()

            Dim myDict As New Dictionary(Of String, String) From {
            {"approval", "Approved"},
            {"id", uuid.Text},
            {"cid", MyConfig.GLobalData.cid},
            {"UPDATE_POLICY_APPROVAL", "true"}
        }

            CircularProgressBar.Show()


            Dim jsonString As String = JsonConvert.SerializeObject(myDict)


            Dim content As New StringContent(jsonString, Encoding.UTF8, "application/text")


            Dim response_data = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()


            If response_data.IsSuccessStatusCode Then

                Dim responseJson As String = Await response_data.Content.ReadAsStringAsync
                MessageBox.Show(responseJson)
            Else
                MessageBox.Show("Error: " & response_data.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' The search button replaces the grid contents with the policies for the member code typed in.
    ''' </summary>
    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Await getpolicy_entryTableByMID()
    End Sub

    ''' <summary>
    ''' Only Admin users can see this button, because it is revealed only for that rank.
    ''' </summary>
    Private Async Sub reject_btn_Click(sender As Object, e As EventArgs) Handles reject_btn.Click
        Await UPDATE_POLICY_APPROVALHttp()
    End Sub

    Private Async Sub approve_btn_Click(sender As Object, e As EventArgs) Handles approve_btn.Click
        Await UPDATE_POLICY_APPROVALHttpApprove()
    End Sub

    ''' <summary>
    ''' Asks the server to delete the policy entry whose id is in uuid for the current cid, then
    ''' shows the reply body or the status code.
    ''' </summary>
    Public Async Function DELETE_POLICY_ENTRY() As Threading.Tasks.Task

        Using httpClient As New HttpClient()

            Dim myDict As New Dictionary(Of String, String) From {
            {"id", uuid.Text},
            {"cid", MyConfig.GLobalData.cid},
            {"DELETE_POLICY_ENTRY", "true"}
        }

            CircularProgressBar.Show()


            Dim jsonString As String = JsonConvert.SerializeObject(myDict)


            Dim content As New StringContent(jsonString, Encoding.UTF8, "application/text")


            Dim response_data = Await httpClient.PutAsync(MyConfig.GLobalData.APP_API, content)

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()


            If response_data.IsSuccessStatusCode Then

                Dim responseJson As String = Await response_data.Content.ReadAsStringAsync
                MessageBox.Show(responseJson)
            Else
                MessageBox.Show("Error: " & response_data.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' Clicking No leaves the record untouched and skips both server calls.
    ''' </summary>
    Private Async Sub deleteBTN_Click(sender As Object, e As EventArgs) Handles deleteBTN.Click
        Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete this record?", "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' Check if the user clicked Yes
        If result = DialogResult.Yes Then
            ' Call the delete function
            Await DELETE_POLICY_ENTRY()
            ' The full list is reloaded after the delete whatever its outcome, so a member-code
            ' search view goes back to all policies. uuid still holds the deleted ID and the
            ' buttons stay visible.
            Await getpolicy_entryTable()
        End If
    End Sub
End Class
