<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class APIStatus
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.titleLBL = New System.Windows.Forms.Label()
        Me.apiLBL = New System.Windows.Forms.Label()
        Me.statusLBL = New System.Windows.Forms.Label()
        Me.serverVersionLBL = New System.Windows.Forms.Label()
        Me.appVersionLBL = New System.Windows.Forms.Label()
        Me.networkLBL = New System.Windows.Forms.Label()
        Me.refreshBTN = New Guna.UI2.WinForms.Guna2Button()
        Me.closeBTN = New Guna.UI2.WinForms.Guna2Button()
        Me.SuspendLayout()
        '
        'titleLBL
        '
        Me.titleLBL.AutoSize = True
        Me.titleLBL.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.titleLBL.Location = New System.Drawing.Point(20, 16)
        Me.titleLBL.Name = "titleLBL"
        Me.titleLBL.Text = "API Status"
        '
        'apiLBL
        '
        Me.apiLBL.AutoSize = True
        Me.apiLBL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.apiLBL.Location = New System.Drawing.Point(20, 60)
        Me.apiLBL.Name = "apiLBL"
        '
        'statusLBL
        '
        Me.statusLBL.AutoSize = True
        Me.statusLBL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.statusLBL.Location = New System.Drawing.Point(20, 90)
        Me.statusLBL.Name = "statusLBL"
        '
        'serverVersionLBL
        '
        Me.serverVersionLBL.AutoSize = True
        Me.serverVersionLBL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.serverVersionLBL.Location = New System.Drawing.Point(20, 120)
        Me.serverVersionLBL.Name = "serverVersionLBL"
        '
        'appVersionLBL
        '
        Me.appVersionLBL.AutoSize = True
        Me.appVersionLBL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.appVersionLBL.Location = New System.Drawing.Point(20, 150)
        Me.appVersionLBL.Name = "appVersionLBL"
        '
        'networkLBL
        '
        Me.networkLBL.AutoSize = True
        Me.networkLBL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.networkLBL.Location = New System.Drawing.Point(20, 180)
        Me.networkLBL.Name = "networkLBL"
        '
        'refreshBTN
        '
        Me.refreshBTN.FillColor = System.Drawing.Color.DodgerBlue
        Me.refreshBTN.ForeColor = System.Drawing.Color.White
        Me.refreshBTN.Location = New System.Drawing.Point(260, 230)
        Me.refreshBTN.Name = "refreshBTN"
        Me.refreshBTN.Size = New System.Drawing.Size(100, 36)
        Me.refreshBTN.TabIndex = 0
        Me.refreshBTN.Text = "Refresh"
        '
        'closeBTN
        '
        Me.closeBTN.FillColor = System.Drawing.Color.Gray
        Me.closeBTN.ForeColor = System.Drawing.Color.White
        Me.closeBTN.Location = New System.Drawing.Point(370, 230)
        Me.closeBTN.Name = "closeBTN"
        Me.closeBTN.Size = New System.Drawing.Size(100, 36)
        Me.closeBTN.TabIndex = 1
        Me.closeBTN.Text = "Close"
        '
        'APIStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(490, 285)
        Me.Controls.Add(Me.closeBTN)
        Me.Controls.Add(Me.refreshBTN)
        Me.Controls.Add(Me.networkLBL)
        Me.Controls.Add(Me.appVersionLBL)
        Me.Controls.Add(Me.serverVersionLBL)
        Me.Controls.Add(Me.statusLBL)
        Me.Controls.Add(Me.apiLBL)
        Me.Controls.Add(Me.titleLBL)
        Me.Name = "APIStatus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "API Status"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents titleLBL As Label
    Friend WithEvents apiLBL As Label
    Friend WithEvents statusLBL As Label
    Friend WithEvents serverVersionLBL As Label
    Friend WithEvents appVersionLBL As Label
    Friend WithEvents networkLBL As Label
    Friend WithEvents refreshBTN As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents closeBTN As Guna.UI2.WinForms.Guna2Button
End Class
