<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PrintForm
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
        Me.document = New System.Windows.Forms.TextBox()
        Me.closeBTN = New Guna.UI2.WinForms.Guna2Button()
        Me.SuspendLayout()
        '
        'document
        '
        Me.document.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.document.BackColor = System.Drawing.Color.White
        Me.document.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.document.Location = New System.Drawing.Point(12, 12)
        Me.document.Multiline = True
        Me.document.Name = "document"
        Me.document.ReadOnly = True
        Me.document.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.document.Size = New System.Drawing.Size(576, 480)
        Me.document.TabIndex = 0
        '
        'closeBTN
        '
        Me.closeBTN.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.closeBTN.FillColor = System.Drawing.Color.Gray
        Me.closeBTN.ForeColor = System.Drawing.Color.White
        Me.closeBTN.Location = New System.Drawing.Point(488, 502)
        Me.closeBTN.Name = "closeBTN"
        Me.closeBTN.Size = New System.Drawing.Size(100, 36)
        Me.closeBTN.TabIndex = 1
        Me.closeBTN.Text = "Close"
        '
        'PrintForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 550)
        Me.Controls.Add(Me.closeBTN)
        Me.Controls.Add(Me.document)
        Me.Name = "PrintForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents document As TextBox
    Friend WithEvents closeBTN As Guna.UI2.WinForms.Guna2Button
End Class
