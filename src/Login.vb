Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports System.Windows.Forms
Imports System.IO


Public Class Login

    Public GData As New MyConfig.GLobalData
    ''' <summary>
    ''' Copied once when the form is constructed; both the update check and the login request are
    ''' sent to this same endpoint.
    ''' </summary>
    Public APP_API As String = MyConfig.GLobalData.APP_API
    ''' <summary>
    ''' Runs the version check first, then pre-fills the login fields when the debug flag is set.
    ''' </summary>
    Public Sub Login_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim _primaryDisplayW = Screen.PrimaryScreen.Bounds.Width
        Dim _primaryDisplayH = Screen.PrimaryScreen.Bounds.Height
        app_name.Text = MyConfig.GLobalData.APP_NAME
        ' Not awaited, so the form goes on loading while the request is in flight, and the update
        ' prompt can appear after the form is shown.
        checkUpdate(APP_API)
        If MyConfig.GLobalData.DSI_DEBUG = True Then
            usernameLogin.Text = "tester@example.com"
            passwordLogin.Text = "DEBUG_PASSWORD"
        End If
    End Sub
    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Application.Exit()
    End Sub
    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Dim url As String = MyConfig.GLobalData.APP_REGISTER
        Dim processStartInfo As New ProcessStartInfo(url)
        ' UseShellExecute lets the shell open the URL with its registered handler, such as the
        ' default browser, instead of treating it as an executable path.
        processStartInfo.UseShellExecute = True
        Process.Start(processStartInfo)
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Dim url As String = MyConfig.GLobalData.APP_SUPPORT
        Dim processStartInfo As New ProcessStartInfo(url)
        processStartInfo.UseShellExecute = True
        Process.Start(processStartInfo)
    End Sub

    ''' <summary>
    ''' Only hides this form, so the login form can be shown again later.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.Hide()
        ForgetPassword.Show()
    End Sub

    ''' <summary>
    ''' Maps each object in the login response array by property name; every field is read as a
    ''' string, including gst.
    ''' </summary>
    Public Class LoginResponse
        Property name As String
        Property id As String
        Property status As String
        Property login As String
        Property logintime As String
        Property branch As String
        Property bank As String
        Property rank As String
        Property cid As String
        Property gst As String
    End Class

    'check update tasks
    Public Async Function checkUpdate(ByVal endpointUrl As String) As Task(Of Boolean)
        Using httpClient As New HttpClient()
            Dim response As HttpResponseMessage = Await httpClient.GetAsync(endpointUrl & "?version=true")
            If response.IsSuccessStatusCode Then
                Dim jsonResponse As String = Await response.Content.ReadAsStringAsync()
                Dim v As String = jsonResponse
                ' The server's version is current_v and the local APP_VER is latest_v; a body that
                ' is not a dotted version string makes the Version constructor throw.
                Dim current_v = New Version(v)
                Dim latest_v = New Version(MyConfig.GLobalData.APP_VER)
                ' Example: a server value of 1.2.0 against an APP_VER of 1.1.5 is greater, so the
                ' prompt runs; equal or older server values do nothing.
                If current_v > latest_v Then
                    MessageBox.Show("New Software update available! v" & v.ToString(), "Software Update", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Me.Hide()

                    ' Prefers updater.exe next to the executable; the UpdateSoftware form is the
                    ' fallback if the file is missing or fails to start.
                    Dim exeFilePath As String = Path.Combine(Application.StartupPath, "updater.exe")
                    If File.Exists(exeFilePath) Then
                        Try
                            Process.Start(exeFilePath)
                        Catch ex As Exception
                            Console.WriteLine("Error starting the EXE file: " & ex.Message)
                            UpdateSoftware.Show()
                        End Try

                    Else
                        Console.WriteLine("EXE file does not exist.")
                        UpdateSoftware.Show()

                    End If
                End If
            Else
                Console.WriteLine($"HTTP Error: {response.StatusCode}")
                Dim jsonResponse As String = Await response.Content.ReadAsStringAsync()
                Console.WriteLine($"Error Content: {jsonResponse}")
                ' The success path has no Return, so it also yields the Boolean default of False.
                Return False
            End If
        End Using
    End Function

    ''' <summary>
    ''' Returns True only after the session data is stored and the dashboard is opened.
    ''' </summary>
    Public Async Function LoginAsync(ByVal endpointUrl As String, ByVal username As String, ByVal password As String) As Task(Of Boolean)

        Using httpClient As New HttpClient()
            Dim postData As New Dictionary(Of String, String)()
            ' A Nothing username or password is sent as an empty string rather than JSON null.
            postData.Add("email", If(username, ""))
            postData.Add("password", If(password, ""))
            postData.Add("login", "true")
            ' Produces a flat JSON object with email, password and login keys.
            Dim jsonPostData As String = JsonConvert.SerializeObject(postData)
            Dim content As HttpContent = New StringContent(jsonPostData, Encoding.UTF8, "application/json")

            ' The progress indicator covers only the network call; it is disposed once the
            ' response arrives.
            CircularProgressBar.Show()
            Dim response As HttpResponseMessage = Await httpClient.PostAsync(endpointUrl, content)
            CircularProgressBar.Hide()
            CircularProgressBar.Dispose()

            If response.IsSuccessStatusCode Then

                Dim jsonResponse As String = Await response.Content.ReadAsStringAsync()
                Dim dt = jsonResponse
                ConstFunctions.debugme(dt)

                ' The server signals rejection with the literal body Failed instead of a JSON
                ' array.
                If dt = "Failed" Then
                    Return False
                Else
                    Dim dataList As List(Of LoginResponse) = JsonConvert.DeserializeObject(Of List(Of LoginResponse))(dt)

                    If dataList.Count > 0 Then
                        ' Only the first element is examined; any other login value counts as a
                        ' failed login.
                        If dataList.Item(0).login = "Success" Then
                            Console.WriteLine("Login successful!")
                            usernameLogin.Text = ""
                            passwordLogin.Text = ""
                            Me.Hide()
                            ' These shared fields hold the session state for other forms to read;
                            ' bank is stored as company and gst as gst_percentage.
                            MyConfig.GLobalData.uid = dataList.Item(0).id
                            MyConfig.GLobalData.username = dataList.Item(0).name
                            MyConfig.GLobalData.status = dataList.Item(0).status
                            MyConfig.GLobalData.rank = dataList.Item(0).rank
                            MyConfig.GLobalData.logintime = dataList.Item(0).logintime
                            MyConfig.GLobalData.branch = dataList.Item(0).branch
                            MyConfig.GLobalData.company = dataList.Item(0).bank
                            MyConfig.GLobalData.cid = dataList.Item(0).cid
                            MyConfig.GLobalData.gst_percentage = dataList.Item(0).gst

                            ' The dashboard receives the user id directly as well as through the
                            ' shared data.
                            Dim frm As New Dashboard(dataList.Item(0).id)
                            frm.Show()

                            Return True
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If

                End If
            Else
                Console.WriteLine($"HTTP Error: {response.StatusCode}")
                Dim jsonResponse As String = Await response.Content.ReadAsStringAsync()
                Console.WriteLine($"Error Content: {jsonResponse}")
                Return False
            End If

        End Using
    End Function

    Private Async Sub loginBTN_Click(sender As Object, e As EventArgs) Handles loginBTN.Click
        Dim username As String = usernameLogin.Text
        Dim password As String = passwordLogin.Text
        Dim result As Boolean = False
        Try
            ' Network, HTTP or JSON deserialization exceptions end up here, leaving result at
            ' False.
            result = Await LoginAsync(APP_API, username, password)
        Catch ex As Exception
            Console.WriteLine("Login error: " & ex.Message)
            CircularProgressBar.Hide()
        End Try
        ' The same message appears for wrong credentials, server errors and exceptions alike.
        If result = False Then MessageBox.Show("Please check credentials", "Login failed!", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

End Class
