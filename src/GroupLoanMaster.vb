' A form for adding group loan types and listing the existing ones in a grid. Both requests build
' a dictionary of fields, serialize it to JSON and PUT it to MyConfig.GLobalData.APP_API, with
' "type" fixed to "Group". A flag key set to "true" picks the action. On load the form fetches the
' list. The add button sends the new type and, on success, clears the inputs and reloads the list.
Imports System.Net.Http
Imports System.Text
Imports Guna.UI2.WinForms
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class GroupLoanMaster
    Public Function ADD_LOAN_TYPE_clear() As Task
        title.Clear()
        description.Clear()
        interest.Clear()
    End Function
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    Public Async Function ADD_LOAN_TYPEHttp() As Task
        Using client As New HttpClient
            ' The ADD_LOAN_TYPE flag marks this as an add; the list request sends GET_LOAN_TYPES
            ' in its place.
            Dim frmData = New Dictionary(Of String, String) From {
{"cid",
MyConfig.GLobalData.cid
},
{"title", Me.title.Text},
{"description", Me.description.Text},
{"interest", Me.interest.Text},
{"type",
"Group"
},
{"ADD_LOAN_TYPE",
"true"
}
}

            CircularProgressBar.Show()

            Dim json As String = JsonConvert.SerializeObject(frmData)

            Dim content As New StringContent(json, Encoding.UTF8, "application/text")

            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            ' Only a successful reply clears the inputs and refreshes the grid, so after an error
            ' the typed values stay for another try.
            If response.IsSuccessStatusCode Then



                Dim responseBody As String = Await response.Content.ReadAsStringAsync()

                MessageBox.Show(responseBody)
                ADD_LOAN_TYPE_clear()

                Await getloan_typeTable()

            Else

                MessageBox.Show("Error: " & response.StatusCode.ToString())

            End If

        End Using

    End Function
    ''' <summary>
    ''' The return value is never assigned; callers only await it for its side effect on the grid.
    ''' </summary>
    Private Async Function getloan_typeTable() As Task(Of String)
        Dim NewResponsestring As String
        Using client As New HttpClient
            Dim frmData = New Dictionary(Of String, String) From {
{"cid",
MyConfig.GLobalData.cid
}, {"type",
"Group"
},
{"GET_LOAN_TYPES",
"true"
}
}

            CircularProgressBar.Show()

            Dim json As String = JsonConvert.SerializeObject(frmData)

            Dim content As New StringContent(json, Encoding.UTF8, "application/text")

            Dim response As HttpResponseMessage = Await client.PutAsync(MyConfig.GLobalData.APP_API, content)

            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            Dim responseBody = Await response.Content.ReadAsStringAsync()
            NewResponsestring = responseBody
            ' The body is parsed only when the status succeeded and the body is not the literal
            ' "Failed". It must be a JSON array of objects with id, title, description and
            ' interest. For example, [{"id":"3","title":"Gold","description":"x","interest":"2"}]
            ' gives one row with ID "3".
            If response.IsSuccessStatusCode AndAlso NewResponsestring.ToString() IsNot Nothing AndAlso Not NewResponsestring.ToString = "Failed" Then
                Dim data As JArray = JArray.Parse(NewResponsestring)
                Dim dataTable As New DataTable()
                dataTable.Columns.Add("ID")
                dataTable.Columns.Add("Title")
                dataTable.Columns.Add("Description")
                dataTable.Columns.Add("Interest")

                For Each row As JObject In data
                    Dim loan_id As String = row("id").ToString()
                    Dim title As String = row("title").ToString()
                    Dim description As String = row("description").ToString()
                    Dim interest As String = row("interest").ToString()

                    dataTable.Rows.Add(loan_id, title, description, interest)
                Next


                ' The old binding is dropped before the new table is bound, so no leftover rows
                ' remain.
                Me.DataGridView1.DataSource = Nothing
                Me.DataGridView1.Rows.Clear()
                Me.DataGridView1.DataSource = dataTable

                ' ID stays in the table for later lookups but is hidden from the user.
                Me.DataGridView1.Columns("ID").Visible = False

            Else

                MessageBox.Show("Error: " & response.StatusCode.ToString())

            End If

        End Using
    End Function

    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Await ADD_LOAN_TYPEHttp()
    End Sub

    ''' <summary>
    ''' Loading the form fills the grid at once.
    ''' </summary>
    Private Async Sub GroupLoanMaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await getloan_typeTable()
    End Sub

End Class
