' Loads the signed-in company's details from the app API when the form opens, lets the user edit
' and save them, and uploads a logo separately. Each request fills a string dictionary with ids
' from GLobalData and one flag key naming the operation, serializes it to JSON and sends it with
' PUT to GLobalData.APP_API. Clicking the logo stores the picked image as base64 in the hidden
' base64 box, and the logo upload button reads that box, so a logo must be picked before it can be
' uploaded. CircularProgressBar is shown while a request runs.
Imports Newtonsoft.Json
Imports System.Text
Imports System.Net.Http
Imports ValdeZo.MyConfig
Public Class CompanyRegister
    ''' <summary>
    ''' Only a Windows shutdown disposes the form; any other close reason passes through with no
    ''' cancel or cleanup here.
    ''' </summary>
    Private Sub CompanyRegister_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.WindowsShutDown Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' The data argument is not read. The base64 box is hidden because it only holds the encoded
    ''' logo text for the upload.
    ''' </summary>
    Public Sub New(data As String)
        InitializeComponent()

        base64.Hide()
    End Sub

    ''' <summary>
    ''' Hide keeps the instance and its field values, so reopening it shows the same state without
    ''' reloading.
    ''' </summary>
    Private Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        Hide()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        help()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        help()
    End Sub

    ''' <summary>
    ''' Whatever image clogo holds after selectImage is encoded and kept in base64, overwriting any
    ''' earlier pick.
    ''' </summary>
    Private Sub clogo_Click(sender As Object, e As EventArgs) Handles clogo.Click
        selectImage(clogo)
        CircularProgressBar.Show()
        Dim imageData As String = ImageToBase64(clogo.Image)
        CircularProgressBar.Dispose()
        CircularProgressBar.Hide()
        base64.Text = imageData

    End Sub

    ''' <summary>
    ''' One company record from the GET_COMPANY_DETAILS reply, which is parsed as a JSON array. Keys
    ''' missing from the reply leave the matching property Nothing.
    ''' </summary>
    Public Class CompanyResponse
        Public Property name As String
        Public Property cin As String
        Public Property pan As String
        Public Property tan As String
        Public Property gst As String
        Public Property reg_date As String
        Public Property phone As String
        Public Property email As String
        Public Property address As String
        Public Property state As String
        Public Property website As String
        Public Property logo As String
    End Class

    Private Async Sub CompanyRegister_Load(sender As Object, e As EventArgs) Handles Me.Load
        Using client As New HttpClient()
            Dim data As New Dictionary(Of String, String)()
            data.Add("uid", GLobalData.uid)
            data.Add("cid", GLobalData.cid)
            ' The server tells operations apart by which flag key is present, not by URL or HTTP
            ' verb.
            data.Add("GET_COMPANY_DETAILS", "true")
            CircularProgressBar.Show()
            Dim jsonData As String = JsonConvert.SerializeObject(data)
            ' The body is JSON text even though it is labelled application/text.
            Dim content As New StringContent(jsonData, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage
            ' Only connection failures and timeouts are caught here. A reply with an error status
            ' reaches the status check below instead.
            Try
                response = Await client.PutAsync(GLobalData.APP_API, content)
            Catch ex As HttpRequestException
                CircularProgressBar.Hide()
                MessageBox.Show("Error: " & ex.Message)
                Return
            Catch ex As System.Threading.Tasks.TaskCanceledException
                CircularProgressBar.Hide()
                MessageBox.Show("Error: " & ex.Message)
                Return
            End Try
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            If response.IsSuccessStatusCode Then
                Dim jsonResponse As String = Await response.Content.ReadAsStringAsync()
                Dim dataList As List(Of CompanyResponse) = JsonConvert.DeserializeObject(Of List(Of CompanyResponse))(jsonResponse)
                ' Only the first record is used. An empty array leaves every field as it was.
                If dataList.Count > 0 Then
                    Me.cname.Text = dataList(0).name
                    Me.ccin.Text = dataList(0).cin
                    Me.cpan.Text = dataList(0).pan
                    Me.ctan.Text = dataList(0).tan
                    Me.cgst.Text = dataList(0).gst
                    Me.cregdate.Text = dataList(0).reg_date
                    Me.cphone.Text = dataList(0).phone
                    Me.caddress.Text = dataList(0).address
                    Me.cstate.Text = dataList(0).state
                    Me.cemail.Text = dataList(0).email
                    Me.cwebsite.Text = dataList(0).website
                    ' logo holds a path under the site's img folder: "a.png" becomes APP_ROOT +
                    ' "/img/a.png".
                    If Not dataList(0).logo Is Nothing Then
                        SetImageFromUrl(GLobalData.APP_ROOT + "/img/" + dataList(0).logo, Me.clogo)
                    End If
                End If
            Else
                ' Handle the error
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Sends every editable text field, but not the logo, which is saved through its own button.
    ''' Unlike the load, a failed request here is not caught.
    ''' </summary>
    Private Async Sub updateCompany_Click(sender As Object, e As EventArgs) Handles updateCompany.Click
        Using client As New HttpClient()
            Dim data As New Dictionary(Of String, String)()
            data.Add("name", Me.cname.Text)
            data.Add("cid", GLobalData.cid)
            data.Add("uid", GLobalData.uid)
            data.Add("cin", Me.ccin.Text)
            data.Add("pan", Me.cpan.Text)
            data.Add("tan", Me.ctan.Text)
            data.Add("gst", Me.cgst.Text)
            data.Add("reg_date", Me.cregdate.Text)
            data.Add("phone", Me.cphone.Text)
            data.Add("address", Me.caddress.Text)
            data.Add("state", Me.cstate.Text)
            data.Add("email", Me.cemail.Text)
            data.Add("website", Me.cwebsite.Text)
            data.Add("UPDATE_COMPANY_DETAILS", "true")
            CircularProgressBar.Show()
            Dim jsonData As String = JsonConvert.SerializeObject(data)
            Dim content As New StringContent(jsonData, Encoding.UTF8, "application/text")
            Dim response As HttpResponseMessage = Await client.PutAsync(GLobalData.APP_API, content)
            CircularProgressBar.Dispose()
            CircularProgressBar.Hide()

            If response.IsSuccessStatusCode Then
                Dim responseData As String = Await response.Content.ReadAsStringAsync()
                ' The server's reply text is shown exactly as received.
                MessageBox.Show(responseData)
            Else
                ' Handle the error
                MessageBox.Show("Error: " & response.StatusCode.ToString())
            End If
        End Using
    End Sub

    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        ' The length test only rejects an empty or very short box. Any string longer than 10
        ' characters is sent as the logo.
        If Me.base64.Text.Length > 10 Then
            Using client As New HttpClient()
                Dim data As New Dictionary(Of String, String)()
                data.Add("logo", Me.base64.Text)
                data.Add("cid", GLobalData.cid)
                ' Only cid identifies the company for this call; uid is not sent.
                data.Add("UPDATE_C_LOGO", "true")
                CircularProgressBar.Show()
                Dim jsonData As String = JsonConvert.SerializeObject(data)
                Dim content As New StringContent(jsonData, Encoding.UTF8, "application/text")
                Dim response As HttpResponseMessage = Await client.PutAsync(GLobalData.APP_API, content)
                CircularProgressBar.Dispose()
                CircularProgressBar.Hide()

                If response.IsSuccessStatusCode Then
                    Dim responseData As String = Await response.Content.ReadAsStringAsync()
                    MessageBox.Show(responseData)
                Else
                    ' Handle the error
                    MessageBox.Show("Error: " & response.StatusCode.ToString())
                End If
            End Using
        Else
            MessageBox.Show("Please select a valid photo")
        End If
    End Sub
End Class
