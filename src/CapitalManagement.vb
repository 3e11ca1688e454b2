' Manages a company's capital records through one API address: every request is a PUT whose JSON
' body carries the company id plus a flag key (GET_CAPITAL, DEL_CAPITAL or ADD_CAPITAL) that
' selects the action. getCapitals fetches the list and binds it to the capitalLists grid, which
' has a hidden ID column and an unbound Delete button column. The delete and save handlers send
' their own requests, show the server's reply and then await getCapitals, so the grid is rebuilt
' after each change. All three share the progress bar and the grid.
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class CapitalManagement
    Public Sub New()
        InitializeComponent()
        ' A constructor cannot Await, so getCapitals is started here and its running Task is
        ' handed to showLoadError.
        showLoadError(getCapitals())
    End Sub
    Private Sub close_Click(sender As Object, e As EventArgs) Handles close.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Both links lead to the same help routine.
    ''' </summary>
    Private Sub uid_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles uid.LinkClicked
        help()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        help()
    End Sub

    ''' <summary>
    ''' Only resets the entry fields and sends no request.
    ''' </summary>
    Private Sub updateCompany_Click(sender As Object, e As EventArgs) Handles updateCompany.Click
        authority.Clear()
        paidup.Clear()
        isMandatory.Checked = False
    End Sub

    Public Class LoginResponse
        Public Property id As String
        Public Property cid As String
        Public Property authority As String
        Public Property paidup As String
        Public Property pdate As String
        Public Property mandatory As String
    End Class

    ''' <summary>
    ''' Completes with Nothing on every path, since no value is ever returned.
    ''' </summary>
    Private Async Function getCapitals() As Task(Of String)
        Using client As New HttpClient()
            Dim data As New Dictionary(Of String, String) From {
                {"cid", MyConfig.GLobalData.cid},
                {"GET_CAPITAL", "true"}
            }
            CircularProgressBar.Show()
            ' The dictionary becomes a flat JSON object, for example
            ' {"cid":"…","GET_CAPITAL":"true"}.
            Dim jsonData As String = JsonConvert.SerializeObject(data)
            Dim content As StringContent = New StringContent(jsonData, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            ' On a failure status only its name is shown, such as NotFound, and the grid keeps its
            ' old rows.
            If response.IsSuccessStatusCode Then
                Dim responseContent As String = Await response.Content.ReadAsStringAsync()
                ' The body must be a JSON array, or JArray.Parse throws.
                Dim json As JArray = JArray.Parse(responseContent)
                Dim dataTable As New DataTable()
                dataTable.Columns.Add("ID")
                dataTable.Columns.Add("Authority")
                dataTable.Columns.Add("Capital")
                dataTable.Columns.Add("Date")
                dataTable.Columns.Add("Mandatory")

                ' Each element must be an object with id, authority, paidup, date and mandatory
                ' keys; a missing key makes the indexer return Nothing and ToString throw.
                For Each row As JObject In json
                    Dim id As String = row("id").ToString()
                    Dim authority As String = row("authority").ToString()
                    Dim paidup As String = row("paidup").ToString()
                    Dim pdate As String = row("date").ToString()
                    Dim mandatory As String = row("mandatory").ToString()
                    dataTable.Rows.Add(id, authority, paidup, pdate, mandatory)
                Next
                ' The DataSource is detached first because Rows.Clear is not allowed on a bound
                ' grid; the new table is then bound in its place.
                capitalLists.DataSource = Nothing
                capitalLists.Rows.Clear()
                capitalLists.DataSource = dataTable
                ' ID stays in the grid so the delete handler can read it from the row.
                capitalLists.Columns("ID").Visible = False
                ' The unbound button column survives rebinding, so on later reloads it already
                ' exists and the function ends here instead of adding a second one.
                If capitalLists.Columns.Contains("DeleteButtonColumn") Then
                    Return Nothing
                End If
                If capitalLists.ColumnCount > 0 Then
                    ' Create the button column
                    Dim buttonColumn As New DataGridViewButtonColumn()
                    buttonColumn.Name = "DeleteButtonColumn"
                    buttonColumn.HeaderText = "Delete"
                    buttonColumn.Text = "Delete"
                    buttonColumn.UseColumnTextForButtonValue = True
                    capitalLists.Columns.Add(buttonColumn)
                    ' Remove the button column
                    capitalLists.Columns.Remove(buttonColumn)

                    ' Add the button column
                    capitalLists.Columns.Add(buttonColumn)
                End If
            Else
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Function

    Private Async Sub capitalLists_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles capitalLists.CellContentClick
        ' The button column is found by its header text, which none of the data columns use;
        ' RowIndex is -1 for a header click, so header clicks are ignored.
        If capitalLists.Columns(e.ColumnIndex).HeaderText = "Delete" AndAlso e.RowIndex >= 0 Then
            ' Reads the hidden ID of the clicked row, which becomes the record id sent to the
            ' server.
            Dim id = capitalLists.Rows(e.RowIndex).Cells("ID").Value.ToString()
            Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete this item?", "Confirm Deletion", MessageBoxButtons.YesNo)
            If result = DialogResult.Yes Then
                Using client As New HttpClient()
                    Dim data As New Dictionary(Of String, String) From {
                    {"cid", MyConfig.GLobalData.cid},
                    {"id", id},
                    {"DEL_CAPITAL", "true"}
                    }
                    CircularProgressBar.Show()
                    Dim jsonData As String = JsonConvert.SerializeObject(data)
                    Dim content As StringContent = New StringContent(jsonData, Encoding.UTF8, "application/text")
                    Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)

                    CircularProgressBar.Dispose()
                    CircularProgressBar.Hide()

                    If response.IsSuccessStatusCode Then
                        Dim responseContent As String = Await response.Content.ReadAsStringAsync()
                        ' The server's reply is shown as is, and then the list is reloaded so the
                        ' deleted row goes away.
                        MessageBox.Show(responseContent)
                        Await getCapitals()

                    Else
                        MessageBox.Show("Error: " + response.StatusCode.ToString)
                    End If
                End Using
            End If
        End If
    End Sub

    Private Async Sub saveCapital_Click(sender As Object, e As EventArgs) Handles saveCapital.Click
        Using client As New HttpClient()
            ' The Boolean Checked value is implicitly converted to the string "True" or "False"
            ' for this string dictionary.
            Dim data As New Dictionary(Of String, String) From {
    {"cid", MyConfig.GLobalData.cid},
    {"authority", authority.Text},
    {"paidup", paidup.Text},
    {"date", pdate.Text},
    {"mandatory", isMandatory.Checked},
    {"ADD_CAPITAL", "true"}
}
            CircularProgressBar.Show()
            Dim jsonData As String = JsonConvert.SerializeObject(data)
            Dim content As StringContent = New StringContent(jsonData, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage
            ' Only the send is guarded: on a network error the message is shown, the entered
            ' values stay in place and the method returns.
            Try
                response = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)
            Catch ex As Exception
                CircularProgressBar.Hide()
                MessageBox.Show("Error: " & ex.Message)
                Return
            End Try

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            If response.IsSuccessStatusCode Then
                Dim responseContent As String = Await response.Content.ReadAsStringAsync()
                Dim model As String = responseContent
                MessageBox.Show(model)
                ' After a successful save, authority, paidup and the checkbox are reset and the
                ' grid is reloaded.
                authority.Clear()
                paidup.Clear()
                isMandatory.Checked = False
                Await getCapitals()

            Else
                MessageBox.Show("Error: " + response.StatusCode.ToString)
            End If
        End Using
    End Sub

End Class
