' Registers company directors through a remote service and keeps a grid of the existing ones.
' Every request is a PUT to MyConfig.GLobalData.APP_API whose body is a JSON dictionary holding
' the cid and one flag key that names the operation, for example {"cid":…,"GET_DIRECTORS":"true"}.
' A reply counts as data only when the status is a success and the body is not the text "Failed";
' the body is then parsed as a JSON array, and otherwise the status code is shown. Load fills the
' fixed pick lists from shared configuration, then awaits the director grid, branch names and bank
' accounts in that order. Submitting reloads the grid afterwards, and so does each delete button
' in the grid.
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class DirectorRegister
    ''' <summary>
    ''' Disposing releases the form and its controls, so this instance cannot be shown again after
    ''' this button.
    ''' </summary>
    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Me.Dispose()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Wired to edits of the aadhar box but takes no action, so typing there only changes the text
    ''' later read on submit.
    ''' </summary>
    Private Sub Guna2TextBox4_TextChanged(sender As Object, e As EventArgs) Handles aadhar.TextChanged

    End Sub
    ''' <summary>
    ''' Resets the inputs for a new entry: text boxes emptied, pickers set to the current time,
    ''' pay_mode left with no selection (index -1) and the four pictures removed. relation,
    ''' namePrefix, office_name and diposit_ac are not touched, so their loaded items and current
    ''' selection carry over to the next entry. Its work happens before it returns, and both callers
    ''' use it without awaiting.
    ''' </summary>
    Public Function reg_form_Clear() As Task
        dname.Clear()
        dob.Value = DateTime.Now
        gurdian.Clear()
        daddress.Clear()
        phone.Clear()
        email.Clear()
        pan.Clear()
        aadhar.Clear()
        din.Clear()
        designation.Clear()
        join_date.Value = DateTime.Now
        dsc.Checked = False
        share_date.Value = DateTime.Now
        share_amount.Clear()
        pay_mode.SelectedIndex = -1
        cheque_no.Clear()
        cheque_date.Value = DateTime.Now
        photoImg.Image = Nothing
        signImg.Image = Nothing
        panImg.Image = Nothing
        aadharImg.Image = Nothing
    End Function
    ''' <summary>
    ''' Buttons 2 to 5 each pass selectImage a different picture box. RegisterDirectorHttp later
    ''' reads the Image of these same four boxes, so a new picture button needs its box added to the
    ''' submitted dictionary too.
    ''' </summary>
    Private Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        selectImage(photoImg)
    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        selectImage(signImg)
    End Sub

    Private Sub Guna2Button4_Click(sender As Object, e As EventArgs) Handles Guna2Button4.Click
        selectImage(panImg)
    End Sub

    Private Sub Guna2Button5_Click(sender As Object, e As EventArgs) Handles Guna2Button5.Click
        selectImage(aadharImg)
    End Sub

    ''' <summary>
    ''' Despite its name, this button only clears the form; nothing is sent to the service.
    ''' </summary>
    Private Sub updateCompany_Click(sender As Object, e As EventArgs) Handles updateCompany.Click
        reg_form_Clear()
    End Sub

    ''' <summary>
    ''' Fills office_name with the "name" of each object in the reply. Items are appended without
    ''' clearing, so a second call would list every branch twice; Load calls it once.
    ''' </summary>
    Async Function GET_BRANCH_NAMEHttp() As Task
        Using client As New HttpClient()
            Dim dict = New Dictionary(Of String, String)() From {
                {"cid", MyConfig.GLobalData.cid},
                {"GET_BRANCH_NAME", "true"}
            }
            Dim jsonPayload As String = JsonConvert.SerializeObject(dict)

            ' Create a HttpContent object with the JSON data
            Dim content As New StringContent(jsonPayload, Encoding.UTF8, "application/text")

            ' Send the PUT request
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            Dim result As String = Await response.Content.ReadAsStringAsync()

            ' Parse the JSON array of branches
            If response.IsSuccessStatusCode = True AndAlso result.ToString IsNot Nothing AndAlso result.ToString <> "Failed" Then
                Dim data As JArray = JArray.Parse(result)
                For Each item As JObject In data
                    ' Each element must be an object with a "name" key. If the key is missing, the
                    ' lookup returns Nothing and ToString throws.
                    office_name.Items.Add(item("name").ToString())
                Next
            Else
                ' Show an error message if the request failed
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If

        End Using
    End Function
    ''' <summary>
    ''' Rebuilds the director grid from the service and returns Nothing. Callers only await it, for
    ''' ordering.
    ''' </summary>
    Private Async Function getdirectorsTable() As Task(Of String)
        Using client As New HttpClient()
            Dim dict = New Dictionary(Of String, String)()
            dict.Add("cid", MyConfig.GLobalData.cid)
            dict.Add("GET_DIRECTORS", "true")

            ' The progress bar covers only the network wait. It is removed before the body is read
            ' or parsed.
            CircularProgressBar.Show()
            ' Convert the dictionary to a JSON string for the request body
            Dim jsonPayload As String = JsonConvert.SerializeObject(dict)

            ' Create a HttpContent object with the JSON data
            Dim content As New StringContent(jsonPayload, Encoding.UTF8, "application/text")

            ' Send the PUT request
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            Dim result As String = Await response.Content.ReadAsStringAsync()

            ' Parse the JSON array of directors
            If response.IsSuccessStatusCode = True AndAlso result.ToString IsNot Nothing AndAlso result.ToString <> "Failed" Then
                Dim data As JArray = JArray.Parse(result)
                ' Columns are added by name only, so every one holds strings and the values appear
                ' exactly as the service sent them.
                Dim dataTable As New DataTable()
                ' Define the columns
                dataTable.Columns.Add("ID")
                dataTable.Columns.Add("Name")
                dataTable.Columns.Add("Dob")
                dataTable.Columns.Add("Gurdian")
                dataTable.Columns.Add("Relation")
                dataTable.Columns.Add("Address")
                dataTable.Columns.Add("Phone")
                dataTable.Columns.Add("Email")
                dataTable.Columns.Add("Pan")
                dataTable.Columns.Add("Aadhar")
                dataTable.Columns.Add("Din")
                dataTable.Columns.Add("Designation")
                dataTable.Columns.Add("Join date")
                dataTable.Columns.Add("Dsc")
                dataTable.Columns.Add("Office name")
                dataTable.Columns.Add("Share date")
                dataTable.Columns.Add("Share amount")
                dataTable.Columns.Add("Pay mode")
                dataTable.Columns.Add("Diposit ac")
                dataTable.Columns.Add("Cheque no")
                dataTable.Columns.Add("Cheque date")

                ' All 21 keys read below must be present in each object, because ToString on a
                ' missing key throws and stops the whole reload.
                For Each item As JObject In data

                    Dim id = item("id").ToString()
                    Dim name = item("name").ToString()
                    Dim dob = item("dob").ToString()
                    Dim gurdian = item("gurdian").ToString()
                    Dim relation = item("relation").ToString()
                    Dim address = item("address").ToString()
                    Dim phone = item("phone").ToString()
                    Dim email = item("email").ToString()
                    Dim pan = item("pan").ToString()
                    Dim aadhar = item("aadhar").ToString()
                    Dim din = item("din").ToString()
                    Dim designation = item("designation").ToString()
                    Dim join_date = item("join_date").ToString()
                    Dim dsc = item("dsc").ToString()
                    Dim office_name = item("office_name").ToString()
                    Dim share_date = item("share_date").ToString()
                    Dim share_amount = item("share_amount").ToString()
                    Dim pay_mode = item("pay_mode").ToString()
                    Dim diposit_ac = item("diposit_ac").ToString()
                    Dim cheque_no = item("cheque_no").ToString()
                    Dim cheque_date = item("cheque_date").ToString()
                    ' Values are matched to columns by position, not by name. A change to the
                    ' column list above must keep the same order here, or data lands under the
                    ' wrong headers without any error.
                    dataTable.Rows.Add(id, name, dob, gurdian, relation, address, phone, email, pan, aadhar, din, designation, join_date, dsc, office_name, share_date, share_amount, pay_mode, diposit_ac, cheque_no, cheque_date)
                Next
                ' The grid is unbound first because Rows.Clear is not allowed on a data-bound
                ' DataGridView.
                DataGridView1.DataSource = Nothing
                ' Clear existing rows
                DataGridView1.Rows.Clear()

                DataGridView1.DataSource = dataTable
                ' ID stays in the grid but hidden, because the delete handler reads the row's ID
                ' from this column.
                DataGridView1.Columns("ID").Visible = False
                ' Columns created from the table are rebuilt on every rebind, but this manually
                ' added button column stays, so the Contains check keeps it to one copy across
                ' reloads.
                If Not DataGridView1.Columns.Contains("DeleteButtonColumn") AndAlso DataGridView1.ColumnCount > 0 Then
                    ' Add the delete button column
                    Dim deleteButtonColumn As New DataGridViewButtonColumn()
                    deleteButtonColumn.Name = "DeleteButtonColumn"
                    deleteButtonColumn.HeaderText = "Delete"
                    deleteButtonColumn.Text = "Delete"
                    deleteButtonColumn.UseColumnTextForButtonValue = True
                    DataGridView1.Columns.Add(deleteButtonColumn)
                    DataGridView1.Columns.Remove(deleteButtonColumn)
                    DataGridView1.Columns.Add(deleteButtonColumn)
                End If
            Else
                ' Show an error message if the request failed
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If

        End Using
        Return Nothing
    End Function

    ''' <summary>
    ''' The combo lists come straight from configuration arrays. The three awaits run one after
    ''' another, so branch names are requested only after the grid has loaded, and accounts after
    ''' branches.
    ''' </summary>
    Private Async Sub DirectorRegister_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        namePrefix.Items.AddRange(MyConfig.GLobalData.namePrefix)
        relation.Items.AddRange(MyConfig.GLobalData.relations)
        pay_mode.Items.AddRange(MyConfig.GLobalData.payMode)
        Await getdirectorsTable()
        Await GET_BRANCH_NAMEHttp()
        Await GET_BANK_AC_NUMBERSHttp()

    End Sub
    ''' <summary>
    ''' Same pattern as the branch lookup, but it appends each object's "ac_no" to diposit_ac, where
    ''' the submitted deposit account is chosen.
    ''' </summary>
    Async Function GET_BANK_AC_NUMBERSHttp() As Task
        Using client As New HttpClient()
            Dim dict = New Dictionary(Of String, String)() From {
                {"cid", MyConfig.GLobalData.cid},
                {"GET_BANK_AC_NUMBERS", "true"}
            }
            Dim jsonPayload As String = JsonConvert.SerializeObject(dict)

            ' Create a HttpContent object with the JSON data
            Dim content As New StringContent(jsonPayload, Encoding.UTF8, "application/text")

            ' Send the PUT request
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            Dim result As String = Await response.Content.ReadAsStringAsync()

            ' Parse the JSON array of account numbers
            If response.IsSuccessStatusCode = True AndAlso result.ToString IsNot Nothing AndAlso result.ToString <> "Failed" Then
                Dim data As JArray = JArray.Parse(result)
                For Each item As JObject In data
                    diposit_ac.Items.Add(item("ac_no").ToString())
                Next
            Else
                ' Show an error message if the request failed
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If

        End Using
    End Function

    ''' <summary>
    ''' Sends one new director built from the current form state, then refreshes the grid through
    ''' getdirectorsTable.
    ''' </summary>
    Async Function RegisterDirectorHttp() As Task
        Using client As New HttpClient()
            Dim dict = New Dictionary(Of String, String)()
            dict.Add("name", dname.Text)
            ' The pickers send their displayed Text rather than Value, so the server receives
            ' dates in whatever display format the controls use.
            dict.Add("dob", dob.Text)
            dict.Add("gurdian", gurdian.Text)
            dict.Add("relation", relation.Text)
            dict.Add("address", daddress.Text)
            dict.Add("phone", phone.Text)
            dict.Add("email", email.Text)
            dict.Add("pan", pan.Text)
            dict.Add("aadhar", aadhar.Text)
            dict.Add("din", din.Text)
            dict.Add("designation", designation.Text)
            dict.Add("join_date", join_date.Text)
            dict.Add("dsc", dsc.Text)
            dict.Add("office_name", office_name.Text)
            dict.Add("share_date", share_date.Text)
            dict.Add("share_amount", share_amount.Text)
            dict.Add("pay_mode", pay_mode.Text)
            dict.Add("diposit_ac", diposit_ac.Text)
            dict.Add("cheque_no", cheque_no.Text)
            dict.Add("cheque_date", cheque_date.Text)
            ' The four images are encoded by ImageToBase64. After reg_form_Clear, or when nothing
            ' was picked, it receives Nothing for that box.
            dict.Add("photo", ImageToBase64(photoImg.Image))
            dict.Add("signature", ImageToBase64(signImg.Image))
            dict.Add("pan_photo", ImageToBase64(panImg.Image))
            dict.Add("aadhar_photo", ImageToBase64(aadharImg.Image))
            ' CStr turns the shared uid into text, because the dictionary holds strings only and
            ' is serialized to JSON strings.
            dict.Add("uid", CStr(MyConfig.GLobalData.uid))
            dict.Add("cid", MyConfig.GLobalData.cid)
            ' This flag key is what makes the service treat the request as a new director instead
            ' of one of the lookups.
            dict.Add("ADD_C_DIRECTOR", "true")

            CircularProgressBar.Show()
            ' Convert the dictionary to a JSON string for the request body
            Dim jsonPayload As String = JsonConvert.SerializeObject(dict)

            ' Create a HttpContent object with the JSON data
            Dim content As New StringContent(jsonPayload, Encoding.UTF8, "application/text")

            ' Send the PUT request
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()
            ' Check the response status code
            If response.IsSuccessStatusCode Then
                ' If the response is successful, read the content
                Dim responseContent As String = Await response.Content.ReadAsStringAsync()

                ' Convert the response content to a string
                Dim responseString As String = responseContent
                ' The server's reply text is shown as is. The form is reset only when the service
                ' did not refuse the director; the grid is reloaded on any success status.
                MessageBox.Show(responseString)
                If Not responseString.StartsWith("Failed") Then reg_form_Clear()
                Await getdirectorsTable()

            Else
                ' Show an error message if the request was not successful
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    ''' <summary>
    ''' Rows are deleted by the ID held in the hidden column, and only after the user confirms.
    ''' </summary>
    Private Async Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Check if the clicked cell is in the "Delete" column
        If DataGridView1.Columns(e.ColumnIndex).HeaderText = "Delete" AndAlso e.RowIndex >= 0 Then
            ' Get the ID of the row to be deleted
            Dim idToDelete As String = DataGridView1.Rows(e.RowIndex).Cells("ID").Value.ToString()

            ' Confirm with the user before deleting
            Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete this item?", "Confirm Deletion", MessageBoxButtons.YesNo)

            ' Choosing No ends the handler without a request or a grid reload.
            If result = DialogResult.Yes Then
                Using client As New HttpClient()
                    Dim dict = New Dictionary(Of String, String)()
                    dict.Add("cid", MyConfig.GLobalData.cid)
                    dict.Add("id", idToDelete)
                    dict.Add("DELETE_DIRECTOR_DATA", "true")

                    CircularProgressBar.Show()
                    ' Convert the dictionary to a JSON string for the request body
                    Dim jsonPayload As String = JsonConvert.SerializeObject(dict)

                    ' Create a HttpContent object with the JSON data
                    Dim content As New StringContent(jsonPayload, Encoding.UTF8, "application/text")

                    ' Send the PUT request
                    Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
                    CircularProgressBar.Dispose()
                    CircularProgressBar.Hide()
                    ' Check the response status code
                    If response.IsSuccessStatusCode Then
                        ' If the response is successful, read the content
                        Dim responseContent As String = Await response.Content.ReadAsStringAsync()

                        ' Convert the response content to a string
                        Dim responseString As String = responseContent
                        ' The server's reply is shown as it is and not parsed. The grid is
                        ' reloaded on any success status, so it reflects whatever the server
                        ' actually kept.
                        MessageBox.Show(responseString)
                        Await getdirectorsTable()

                    Else
                        ' Show an error message if the request was not successful
                        MessageBox.Show("Error: " & response.StatusCode.ToString())
                    End If
                End Using
            End If

        End If
    End Sub

    ''' <summary>
    ''' This button named close submits the registration instead of closing anything. The async
    ''' handler keeps the form responsive while the request runs.
    ''' </summary>
    Private Async Sub close_Click(sender As Object, e As EventArgs) Handles close.Click
        Await RegisterDirectorHttp()

    End Sub
End Class
