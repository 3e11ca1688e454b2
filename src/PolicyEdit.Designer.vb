<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PolicyEdit
    Inherits PolicyEntry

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
        Me.SuspendLayout()
        '
        'titleLBL
        '
        Me.titleLBL.Text = "Edit Policy"
        '
        'saveBTN
        '
        Me.saveBTN.Text = "Update"
        '
        'PolicyEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 520)
        Me.Name = "PolicyEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Policy"
        Me.ResumeLayout(False)

    End Sub
End Class
