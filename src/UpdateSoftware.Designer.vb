<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UpdateSoftware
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
        Me.versionLBL = New System.Windows.Forms.Label()
        Me.updateBTN = New Guna.UI2.WinForms.Guna2Button()
        Me.closeBTN = New Guna.UI2.WinForms.Guna2Button()
        Me.SuspendLayout()
        '
        'versionLBL
        '
        Me.versionLBL.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.versionLBL.Location = New System.Drawing.Point(20, 20)
        Me.versionLBL.Name = "versionLBL"
        Me.versionLBL.Size = New System.Drawing.Size(360, 60)
        Me.versionLBL.TabIndex = 0
        '
        'updateBTN
        '
        Me.updateBTN.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.updateBTN.ForeColor = System.Drawing.Color.White
        Me.updateBTN.Location = New System.Drawing.Point(150, 95)
        Me.updateBTN.Name = "updateBTN"
        Me.updateBTN.Size = New System.Drawing.Size(110, 36)
        Me.updateBTN.TabIndex = 1
        Me.updateBTN.Text = "Update"
        '
        'closeBTN
        '
        Me.closeBTN.FillColor = System.Drawing.Color.Gray
        Me.closeBTN.ForeColor = System.Drawing.Color.White
        Me.closeBTN.Location = New System.Drawing.Point(270, 95)
        Me.closeBTN.Name = "closeBTN"
        Me.closeBTN.Size = New System.Drawing.Size(110, 36)
        Me.closeBTN.TabIndex = 2
        Me.closeBTN.Text = "Close"
        '
        'UpdateSoftware
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 150)
        Me.Controls.Add(Me.closeBTN)
        Me.Controls.Add(Me.updateBTN)
        Me.Controls.Add(Me.versionLBL)
        Me.Name = "UpdateSoftware"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Software Update"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents versionLBL As Label
    Friend WithEvents updateBTN As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents closeBTN As Guna.UI2.WinForms.Guna2Button
End Class
