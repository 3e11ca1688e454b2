Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' PolicyList's Edit: the PolicyEntry screen opened for the policy whose id PolicyList puts in
''' value; Update saves the changes with that id.
''' </summary>
Public Class PolicyEdit
    ''' <summary>
    ''' The id of the policy to edit. It must be set before the form loads, because Load sends it
    ''' and Update sends it again.
    ''' </summary>
    Public value As String

    ''' <summary>
    ''' Load fires after PolicyEntry's constructor has filled the three choice lists, so the saved
    ''' values can be selected.
    ''' </summary>
    Private Async Sub PolicyEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await GET_SINGLE_POLICY_INFO_BY_ID_HTTP()
    End Sub

    Public Async Function GET_SINGLE_POLICY_INFO_BY_ID_HTTP() As Task
        Using client = New HttpClient()
            Dim parameters As New Dictionary(Of String, String)
            parameters.Add("cid", MyConfig.GLobalData.cid)
            parameters.Add("id", Me.value)
            parameters.Add("GET_SINGLE_POLICY_INFO_BY_ID", "true")
            CircularProgressBar.Show()
            Dim jsonParams = JsonConvert.SerializeObject(parameters)
            Dim httpContent = New StringContent(jsonParams, Encoding.UTF8, "application/text")
            Dim response = Await client.PutAsync(MyConfig.GLobalData.APP_API, httpContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim responseString = Await response.Content.ReadAsStringAsync()

            ' If the returned array holds more than one object, only the last one stays on screen.
            If response.IsSuccessStatusCode AndAlso responseString.ToString IsNot Nothing AndAlso responseString.ToString() <> "Failed" Then
                Dim obj = JArray.Parse(responseString)
                For Each item In obj
                    Dim row As JObject = item
                    member_code.Text = row("member_code").ToString
                    mname.Text = row("member_name").ToString
                    address.Text = row("address").ToString
                    mobile.Text = row("mobile").ToString
                    Phone.Text = row("phone").ToString
                    nominee_name.Text = row("nominee_name").ToString
                    relation.Text = row("nominee_relation").ToString
                    nominee_address.Text = row("nominee_address").ToString
                    nominee_id_proof.Text = row("nominee_id_proof").ToString
                    nominee_id_proof_no.Text = row("nominee_id_proof_no").ToString
                    agent_code.Text = row("executive_code").ToString
                    agent_name.Text = row("agent_name").ToString
                    agent_rank.Text = row("agent_rank").ToString
                    ' SelectedItem takes only a value already among the list items. A saved text
                    ' that is not in the list leaves that choice as it was.
                    policy.SelectedItem = row("policy").ToString
                    collection_type.SelectedItem = row("collection_type").ToString
                    maturity_duration.SelectedItem = row("maturity_duration").ToString
                    installment_amt.Text = row("installment_amt").ToString
                    opening_amt.Text = row("opening_amt").ToString
                    interest.Text = row("interest").ToString
                    ac_no.Text = row("ac_no").ToString
                    ' Assigned last because the choice and amount settings above fire
                    ' plan_Changed, which recomputes installment_total and maturity_amt. This line
                    ' puts back the stored maturity amount; if it ran earlier, the recomputed
                    ' value would show instead.
                    maturity_amt.Text = row("maturity_amt").ToString
                Next
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' Reached from PolicyEntry's saveBTN_Click through the override, after the same mname check.
    ''' It sends the shared POLICY_FIELDS plus this id under UPDATE_POLICY_ENTRY. Unlike the insert,
    ''' no approval value is added.
    ''' </summary>
    Public Overrides Async Function SAVE_POLICYHttp() As Task
        Using client As New HttpClient()
            Dim formContent As Dictionary(Of String, String) = POLICY_FIELDS()
            formContent.Add("id", Me.value)
            formContent.Add("UPDATE_POLICY_ENTRY", "true")
            CircularProgressBar.Show()
            Dim jsonContent As String = JsonConvert.SerializeObject(formContent)
            Dim stringContent As New StringContent(jsonContent, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            If response.IsSuccessStatusCode Then
                Dim result As String = Await response.Content.ReadAsStringAsync()
                MessageBox.Show(result)
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function
End Class
