' Looks up an executive by member code and a guarantor by account number when Enter is pressed in
' the matching text box, then prepares the form on load. Each lookup sends a PUT to the configured
' API with a flat JSON body holding the typed value, the global cid and a flag key naming the
' operation. It then fills name fields from the returned JSON array. A spinner is shown while each
' request runs.
Imports System.Text.Encoding
Imports System.Net.Http
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class BankAccountOpening
    Inherits Form

    Async Function GET_SINGLE_EXECUTIVE_WITH_CODEHttp() As Task
        Using client As New HttpClient()
            Dim dict As Dictionary(Of String, String) = New Dictionary(Of String, String)()
            dict.Add("member_code", executive_code.Text)
            dict.Add("cid", MyConfig.GLobalData.cid)
            dict.Add("GET_SINGLE_EXECUTIVE_WITH_CODE", "true")
            CircularProgressBar.Show()
            ' A code "E12" serializes to
            ' {"member_code":"E12","cid":…,"GET_SINGLE_EXECUTIVE_WITH_CODE":"true"}; the server
            ' selects the operation by the flag key.
            Dim json As String = JsonConvert.SerializeObject(dict)
            Dim data As StringContent = New StringContent(json, System.Text.Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, data)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim result As String = Await response.Content.ReadAsStringAsync()
            debugme(result)
            If response.IsSuccessStatusCode Then
                ' A body of "Failed" means no match; any other body must parse as a JSON array of
                ' objects with name and rank. An empty array leaves the fields unchanged, and with
                ' several elements the last one's values remain.
                If result.ToString() IsNot Nothing AndAlso result.ToString() <> "Failed" Then
                    Dim json_results As JArray = JArray.Parse(result)
                    For Each jsonResult As JObject In json_results
                        associate_name.Text = jsonResult("name").ToString()
                        associate_rank.Text = jsonResult("rank").ToString()
                    Next
                End If
            End If
        End Using
    End Function
    Private Async Sub associate_code_KeyPress(sender As Object, e As KeyPressEventArgs) Handles executive_code.KeyPress
        ' Only Enter triggers the lookup; other keys are typed normally.
        If e.KeyChar = ChrW(Keys.Enter) Then
            Await GET_SINGLE_EXECUTIVE_WITH_CODEHttp()
        End If
    End Sub

    ''' <summary>
    ''' Same request pattern as the executive lookup, keyed by ac_no, but reads only name and does
    ''' not log the body.
    ''' </summary>
    Async Function GET_SINGLE_ACX_WITH_CODEHttp() As Task
        Using client As New HttpClient()
            Dim dict As Dictionary(Of String, String) = New Dictionary(Of String, String)()
            dict.Add("ac_no", guarntor_ac_no.Text)
            dict.Add("cid", MyConfig.GLobalData.cid)
            dict.Add("GET_SINGLE_ACX_WITH_CODE", "true")
            CircularProgressBar.Show()
            Dim json As String = JsonConvert.SerializeObject(dict)
            Dim data As StringContent = New StringContent(json, System.Text.Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, data)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim result As String = Await response.Content.ReadAsStringAsync()
            If response.IsSuccessStatusCode Then
                If result.ToString() IsNot Nothing AndAlso result.ToString() <> "Failed" Then
                    Dim json_results As JArray = JArray.Parse(result)
                    For Each jsonResult As JObject In json_results
                        guarntor_name.Text = jsonResult("name").ToString()
                    Next
                End If
            End If
        End Using
    End Function
    Private Async Sub guarntor_ac_no_KeyPress(sender As Object, e As KeyPressEventArgs) Handles guarntor_ac_no.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Await GET_SINGLE_ACX_WITH_CODEHttp()
        End If
    End Sub
    ''' <summary>
    ''' Runs in order: branch name first, then, when uid is set, update mode and loading the
    ''' existing account, then the combo lists and the open date.
    ''' </summary>
    Private Async Sub BankAccountOpening_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await GET_BRANCH_NAMEHttp()
        If uid IsNot Nothing Then
            Guna2Button6.Text = "UPDATE A/C"
            Await GET_BANK_AC_BY_UID_HTTP()
        End If
        ' AddRange appends to any items already in the list.
        access_type.Items.AddRange(MyConfig.GLobalData.ac_access_type) 'Add Array Value To Combobox
        account_type.Items.AddRange(MyConfig.GLobalData.ac_type) 'Add Array Value To Combobox
        open_date.Value = DateTime.Now
    End Sub


End Class
