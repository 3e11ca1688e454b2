Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Policy > Add New Policy: the member and agent looked up by code, the plan, its collection and
''' duration, the amounts and the maturity amount they give. Saved as a Pending policy.
''' PolicyEdit inherits this screen and saves through UPDATE_POLICY_ENTRY instead.
''' </summary>
Public Class PolicyEntry
    ''' <summary>
    ''' The three choice lists come from shared arrays in GLobalData, and maturity_duration is
    ''' filled from loan_for. generateMaturity needs each duration entry to be a number with an
    ''' optional trailing Y, such as "2Y".
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        policy.Items.AddRange(MyConfig.GLobalData.installment_type)
        collection_type.Items.AddRange(MyConfig.GLobalData.collection_type)
        maturity_duration.Items.AddRange(MyConfig.GLobalData.loan_for)
    End Sub

    ''' <summary>
    ''' Empties the member fields that the member lookup fills. Agent fields and plan fields are
    ''' left alone.
    ''' </summary>
    Function CLEAR_GET_USER_INFO_WITH_M_CODE() As Task
        mname.Clear()
        address.Clear()
        mobile.Clear()
        Phone.Clear()
        nominee_name.Clear()
        nominee_address.Clear()
        relation.Clear()
        nominee_id_proof.Clear()
        nominee_id_proof_no.Clear()
    End Function

    ''' <summary>
    ''' Installments as LoanEntry counts them (12 a year Monthly, 365 Daily, else 1); the maturity
    ''' amount is what they collect plus flat interest on it. For example 2Y Monthly at 500 and 10%
    ''' gives 24 installments, 12000 collected and 13200 at maturity.
    ''' </summary>
    Function generateMaturity()
        Try
            ' The Y is dropped and the rest converted to Double, so "3Y" gives 3. Text that is not
            ' a number after that throws here, before any output is written, and the Catch leaves
            ' every output as it was.
            Dim duration As Double = maturity_duration.Text.Replace("Y", "")
            Dim total_installments As Double = 0
            ' Any other collection type, an empty one included, counts as a single installment.
            ' The maturity is then one installment plus interest, so 5000 at 8% gives 5400.
            If collection_type.Text = "Monthly" Then
                total_installments = (duration * 12)
            ElseIf collection_type.Text = "Daily" Then
                total_installments = (duration * 365)
            Else
                total_installments = 1
            End If
            installment_total.Text = total_installments
            ' CDbl fails on an empty or non-numeric amount, which happens while typing.
            ' installment_total has then already been updated, but maturity_amt keeps its old
            ' value.
            Dim collected As Double = total_installments * CDbl(installment_amt.Text)
            ' Val reads the leading number and gives 0 when there is none. So "7.5%" gives 7.5,
            ' and an empty box means no interest.
            Dim interest_t As Double = Val(interest.Text.Replace("%", ""))
            ' A Daily example: 1Y at 50 and 5% gives 365 installments, 18250 collected and 19162.5
            ' at maturity, rounded to two places.
            maturity_amt.Text = Math.Round(collected + (collected * interest_t) / 100, 2)
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' One handler serves every input the maturity depends on, and each change recomputes from
    ''' scratch. The empty Catch in generateMaturity keeps half-typed values from raising errors.
    ''' </summary>
    Private Sub plan_Changed(sender As Object, e As EventArgs) Handles collection_type.SelectedIndexChanged, maturity_duration.SelectedIndexChanged, installment_amt.TextChanged, interest.TextChanged
        generateMaturity()
    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    Private Async Sub member_code_KeyPress(sender As Object, e As KeyPressEventArgs) Handles member_code.KeyPress
        ' Code 13 is carriage return, sent by the Enter key.
        If e.KeyChar = Char.ConvertFromUtf32(13) Then
            Await GET_USER_INFO_WITH_M_CODE_HTTP()
        End If
    End Sub

    Private Async Sub agent_code_KeyPress(sender As Object, e As KeyPressEventArgs) Handles agent_code.KeyPress
        If e.KeyChar = Char.ConvertFromUtf32(13) Then
            Await GET_AGENT_INFO_HTTP()
        End If
    End Sub

    Private Async Sub saveBTN_Click(sender As Object, e As EventArgs) Handles saveBTN.Click
        ' mname is read-only and filled only by the member lookup.
        If mname.Text.Length > 0 Then
            ' The check is on mname alone, so a policy can be saved without an agent lookup or
            ' plan choices. For a PolicyEdit this call reaches its override, which updates instead
            ' of inserting.
            Await SAVE_POLICYHttp()
        Else
            alert("Please enter details!", "Error!")
        End If
    End Sub

#Region "HTTPS REQUEST"
    ''' <summary>
    ''' Fills the member fields from the member that member_code finds.
    ''' </summary>
    Public Async Function GET_USER_INFO_WITH_M_CODE_HTTP() As Task
        Using client As New HttpClient()
            Dim formContent As New Dictionary(Of String, String) From {
                    {"cid", MyConfig.GLobalData.cid},
                    {"member_code", member_code.Text},
                    {"GET_USER_INFO_WITH_M_CODE", "true"}
                }
            CircularProgressBar.Show()
            Dim jsonContent As String = JsonConvert.SerializeObject(formContent)
            Dim stringContent As New StringContent(jsonContent, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim result As String = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso result.ToString IsNot Nothing AndAlso result.ToString <> "Failed" Then
                ' The old member fields are cleared only once a usable reply arrives. On an error
                ' status or a "Failed" body they keep the previous member, and a 200 reply reading
                ' "Failed" shows "Error: OK".
                CLEAR_GET_USER_INFO_WITH_M_CODE()
                Dim jsonArray As JArray = JArray.Parse(result)
                For Each item As JObject In jsonArray
                    mname.Text = item("name").ToString()
                    address.Text = item("address").ToString()
                    mobile.Text = item("mobile").ToString()
                    Phone.Text = item("phone").ToString()
                    nominee_name.Text = item("nominee_name").ToString()
                    nominee_address.Text = item("nominee_address").ToString()
                    relation.Text = item("nominee_relation").ToString()
                    nominee_id_proof.Text = item("nominee_id_proof").ToString()
                    nominee_id_proof_no.Text = item("nominee_id_proof_no").ToString()
                Next
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' Looks up the agent by agent_code and fills name and rank. Nothing is cleared first, so on
    ''' failure both keep their previous values.
    ''' </summary>
    Public Async Function GET_AGENT_INFO_HTTP() As Task
        Using client As New HttpClient()
            Dim formContent As New Dictionary(Of String, String) From {
                    {"cid", MyConfig.GLobalData.cid},
                    {"executive_code", agent_code.Text},
                    {"GET_AGENT_INFO", "true"}
                }
            CircularProgressBar.Show()
            Dim jsonContent As String = JsonConvert.SerializeObject(formContent)
            Dim stringContent As New StringContent(jsonContent, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, stringContent)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim result As String = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode AndAlso result.ToString IsNot Nothing AndAlso result.ToString <> "Failed" Then
                Dim jsonArray As JArray = JArray.Parse(result)
                ' When the array holds several objects, the last one's name and rank stay.
                For Each item As JObject In jsonArray
                    agent_name.Text = item("name").ToString()
                    agent_rank.Text = item("rank").ToString()
                Next
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' The policy's fields as the screen shows them, under the names PolicyList and PolicyRenew
    ''' read. The installment amount goes out as both collection_amount and installment_amt.
    ''' </summary>
    Function POLICY_FIELDS() As Dictionary(Of String, String)
        ' Shared by insert and update, so a field added here goes out in both. cid, uid and
        ' branch_name come from GLobalData, not from the screen.
        Return New Dictionary(Of String, String) From {
                {"cid", MyConfig.GLobalData.cid},
                {"uid", MyConfig.GLobalData.uid},
                {"branch_name", MyConfig.GLobalData.branch},
                {"member_code", member_code.Text},
                {"member_name", mname.Text},
                {"address", address.Text},
                {"mobile", mobile.Text},
                {"phone", Phone.Text},
                {"nominee_name", nominee_name.Text},
                {"nominee_relation", relation.Text},
                {"nominee_address", nominee_address.Text},
                {"nominee_id_proof", nominee_id_proof.Text},
                {"nominee_id_proof_no", nominee_id_proof_no.Text},
                {"executive_code", agent_code.Text},
                {"agent_name", agent_name.Text},
                {"agent_rank", agent_rank.Text},
                {"policy", policy.Text},
                {"collection_type", collection_type.Text},
                {"maturity_duration", maturity_duration.Text},
                {"collection_amount", installment_amt.Text},
                {"installment_amt", installment_amt.Text},
                {"opening_amt", opening_amt.Text},
                {"interest", interest.Text},
                {"ac_no", ac_no.Text},
                {"maturity_amt", maturity_amt.Text}
            }
    End Function

    ''' <summary>
    ''' Inserts the policy as Pending under INSERT_NEW_POLICY. It is Overridable so PolicyEdit can
    ''' send the same fields as an update instead. A 2xx reply's text is shown as it is; otherwise
    ''' the status name is shown.
    ''' </summary>
    Public Overridable Async Function SAVE_POLICYHttp() As Task
        Using client As New HttpClient()
            Dim formContent As Dictionary(Of String, String) = POLICY_FIELDS()
            formContent.Add("approval", "Pending")
            formContent.Add("INSERT_NEW_POLICY", "true")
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
#End Region
End Class
