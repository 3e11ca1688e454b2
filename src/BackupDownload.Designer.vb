<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BackupDownload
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
        Me.infoLBL = New System.Windows.Forms.Label()
        Me.downloadBTN = New Guna.UI2.WinForms.Guna2Button()
        Me.closeBTN = New Guna.UI2.WinForms.Guna2Button()
        Me.SuspendLayout()
        '
        'titleLBL
        '
        Me.titleLBL.AutoSize = True
        Me.titleLBL.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.titleLBL.Location = New System.Drawing.Point(20, 16)
        Me.titleLBL.Name = "titleLBL"
        Me.titleLBL.Text = "Download Backup"
        '
        'infoLBL
        '
        Me.infoLBL.AutoSize = True
        Me.infoLBL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.infoLBL.Location = New System.Drawing.Point(20, 60)
        Me.infoLBL.Name = "infoLBL"
        Me.infoLBL.Text = "Saves all of the company's data to a JSON file."
        '
        'downloadBTN
        '
        Me.downloadBTN.FillColor = System.Drawing.Color.DodgerBlue
        Me.downloadBTN.ForeColor = System.Drawing.Color.White
        Me.downloadBTN.Location = New System.Drawing.Point(260, 110)
        Me.downloadBTN.Name = "downloadBTN"
        Me.downloadBTN.Size = New System.Drawing.Size(100, 36)
        Me.downloadBTN.TabIndex = 0
        Me.downloadBTN.Text = "Download"
        '
        'closeBTN
        '
        Me.closeBTN.FillColor = System.Drawing.Color.Gray
        Me.closeBTN.ForeColor = System.Drawing.Color.White
        Me.closeBTN.Location = New System.Drawing.Point(370, 110)
        Me.closeBTN.Name = "closeBTN"
        Me.closeBTN.Size = New System.Drawing.Size(100, 36)
        Me.closeBTN.TabIndex = 1
        Me.closeBTN.Text = "Close"
        '
        'BackupDownload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(490, 165)
        Me.Controls.Add(Me.closeBTN)
        Me.Controls.Add(Me.downloadBTN)
        Me.Controls.Add(Me.infoLBL)
        Me.Controls.Add(Me.titleLBL)
        Me.Name = "BackupDownload"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Download Backup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents titleLBL As Label
    Friend WithEvents infoLBL As Label
    Friend WithEvents downloadBTN As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents closeBTN As Guna.UI2.WinForms.Guna2Button
End Class
