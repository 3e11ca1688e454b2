Imports System.Net.NetworkInformation

Partial Public Class MainDashboard
    Inherits System.Windows.Forms.Form

    Private Sub Dashboard_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control AndAlso e.Alt AndAlso e.KeyCode = Keys.X Then
            exitConf()
        ElseIf e.Control AndAlso e.Alt AndAlso e.KeyCode = Keys.L Then
            logoutFunc()
        End If
    End Sub
    Sub logoutFunc()
        ' Hiding first takes the window off screen right away, before Restart closes the forms and
        ' relaunches the program at its start.
        Me.Hide()
        Application.Restart()
    End Sub

    Private Sub MainDashboard_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only closes started by the user are confirmed. Application.Exit and Application.Restart
        ' close the forms with a different reason, so this handler does not prompt a second time.
        If e.CloseReason = CloseReason.UserClosing Then
            Dim result As DialogResult = MessageBox.Show("Do you want to exit the application?", "Exit Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                Application.Exit()
            Else
                ' Answering No keeps the dashboard and the application running.
                e.Cancel = True ' Prevent the form from closing
            End If
        End If
    End Sub
    Public Shared Function IsNetworkAvailable() As Boolean
        Try
            ' Get all network interfaces
            Dim networkInterfaces As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces()

            ' Loop through network interfaces to find one that is up
            For Each adapter As NetworkInterface In networkInterfaces
                ' Any non-loopback adapter that reports Up counts, so this tells only that a link is up, not
                ' that a remote host can be reached.
                If adapter.OperationalStatus = OperationalStatus.Up AndAlso adapter.NetworkInterfaceType <> NetworkInterfaceType.Loopback Then
                    Return True ' Network is available (up)
                End If
            Next

            Return False ' No network interfaces are up
        Catch ex As Exception
            ' Handle any exceptions
            Return False
        End Try
    End Function
    Public Shared Function GetNetworkSpeed() As Long
        ' A 0 result means either no adapter is up or the query threw, and callers cannot tell
        ' these cases apart.
        Try
            ' Get all network interfaces
            Dim networkInterfaces As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces()

            ' Loop through network interfaces to find one that is up
            For Each adapter As NetworkInterface In networkInterfaces
                ' The first Up adapter other than loopback or tunnel in enumeration order decides. Speed is in bits per second,
                ' e.g. a 100 Mbit/s link gives 100000000.
                If adapter.OperationalStatus = OperationalStatus.Up AndAlso adapter.NetworkInterfaceType <> NetworkInterfaceType.Loopback AndAlso adapter.NetworkInterfaceType <> NetworkInterfaceType.Tunnel Then
                    ' Return the network speed (in bits per second) of the first active adapter
                    Return adapter.Speed
                End If
            Next

            ' If no active network adapter is found
            Return 0 ' Return 0 as a default value
        Catch ex As Exception
            ' Handle any exceptions
            Return 0 ' Return 0 as a default value
        End Try
    End Function

    Sub gotopage(ByVal myform As Form)
        ' The form is shown modeless, and the dashboard stays open behind it.
        myform.Show()
    End Sub
    Sub exitConf()
        ' This asks the same question as closing the window. No leaves everything open.
        Dim result As DialogResult = MessageBox.Show("Do you want to exit the application?", "Exit Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            Application.Exit()
        End If
    End Sub


End Class
