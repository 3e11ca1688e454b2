Imports System.Net.Http

''' <summary>
''' Software > API Status and Help > Software Status: the API address, whether it answers the
''' version check, the server's version and this program's, and whether the network is up.
''' </summary>
Public Class APIStatus
    ''' <summary>
    ''' The check runs once as soon as the form loads, so the labels show live values on first
    ''' display.
    ''' </summary>
    Private Async Sub APIStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await checkStatus()
    End Sub

    ''' <summary>
    ''' Fills the labels from configuration first and resets status and server version, so a rerun
    ''' never leaves an earlier result on screen while the request is out.
    ''' </summary>
    Public Async Function checkStatus() As Task
        apiLBL.Text = "API : " & MyConfig.GLobalData.APP_API
        appVersionLBL.Text = "Software version : " & MyConfig.GLobalData.APP_VER
        networkLBL.Text = "Network : " & If(MainDashboard.IsNetworkAvailable(), "Available", "Offline")
        statusLBL.Text = "Status : Checking..."
        serverVersionLBL.Text = "Server version : -"
        Using client As New HttpClient
            CircularProgressBar.Show()
            Try
                ' The version probe is a GET with "?version=true" on APP_API; any thrown
                ' exception, such as a refused connection, lands in the Catch below.
                Dim response As HttpResponseMessage = Await client.GetAsync(MyConfig.GLobalData.APP_API & "?version=true")
                If response.IsSuccessStatusCode Then
                    statusLBL.Text = "Status : Online"
                    serverVersionLBL.Text = "Server version : " & Await response.Content.ReadAsStringAsync()
                Else
                    ' Here & turns the status enum into its number, so a missing page reads
                    ' "Status : Error 404".
                    statusLBL.Text = "Status : Error " & response.StatusCode
                End If
            Catch ex As Exception
                statusLBL.Text = "Status : Not answering (" & ex.Message & ")"
            End Try
            CircularProgressBar.Hide()
            CircularProgressBar.Dispose()
        End Using
    End Function

    Private Async Sub refreshBTN_Click(sender As Object, e As EventArgs) Handles refreshBTN.Click
        Await checkStatus()
    End Sub

    Private Sub close_Click(sender As Object, e As EventArgs) Handles closeBTN.Click
        Me.Dispose()
    End Sub
End Class
