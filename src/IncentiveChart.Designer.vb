<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class IncentiveChart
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
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.GroupBox_rank_title = New System.Windows.Forms.GroupBox()
        Me.rank_title = New Guna.UI2.WinForms.Guna2TextBox()
        Me.GroupBox_incentive = New System.Windows.Forms.GroupBox()
        Me.incentive = New Guna.UI2.WinForms.Guna2TextBox()
        Me.uuid = New Guna.UI2.WinForms.Guna2TextBox()
        Me.updateBTN = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Button3 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2CustomGradientPanel6 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.Guna2CustomGradientPanel2.SuspendLayout()
        Me.Guna2CustomGradientPanel3.SuspendLayout()
        Me.GroupBox_rank_title.SuspendLayout()
        Me.GroupBox_incentive.SuspendLayout()
        Me.Guna2CustomGradientPanel6.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel1.BorderThickness = 2
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel2)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel3)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel6)
        Me.Guna2CustomGradientPanel1.Location = New System.Drawing.Point(12, 12)
        Me.Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Me.Guna2CustomGradientPanel1.Size = New System.Drawing.Size(1030, 557)
        Me.Guna2CustomGradientPanel1.TabIndex = 0
        '
        'Guna2CustomGradientPanel2
        '
        Me.Guna2CustomGradientPanel2.FillColor = System.Drawing.Color.Green
        Me.Guna2CustomGradientPanel2.FillColor4 = System.Drawing.Color.Green
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Guna2CustomGradientPanel2.Location = New System.Drawing.Point(3, 3)
        Me.Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Me.Guna2CustomGradientPanel2.Size = New System.Drawing.Size(1024, 32)
        Me.Guna2CustomGradientPanel2.TabIndex = 1
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel1.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(440, 5)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(140, 19)
        Me.Guna2HtmlLabel1.TabIndex = 2
        Me.Guna2HtmlLabel1.Text = "Incentive Chart"
        '
        'Guna2CustomGradientPanel3
        '
        Me.Guna2CustomGradientPanel3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel3.BorderThickness = 2
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.GroupBox_rank_title)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.GroupBox_incentive)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.uuid)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.updateBTN)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2Button3)
        Me.Guna2CustomGradientPanel3.Location = New System.Drawing.Point(3, 38)
        Me.Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Me.Guna2CustomGradientPanel3.Size = New System.Drawing.Size(1022, 91)
        Me.Guna2CustomGradientPanel3.TabIndex = 3
        '
        'GroupBox_rank_title
        '
        Me.GroupBox_rank_title.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_rank_title.Controls.Add(Me.rank_title)
        Me.GroupBox_rank_title.Location = New System.Drawing.Point(22, 10)
        Me.GroupBox_rank_title.Name = "GroupBox_rank_title"
        Me.GroupBox_rank_title.Size = New System.Drawing.Size(270, 66)
        Me.GroupBox_rank_title.TabIndex = 4
        Me.GroupBox_rank_title.TabStop = False
        Me.GroupBox_rank_title.Text = "Rank"
        '
        'rank_title
        '
        Me.rank_title.DefaultText = ""
        Me.rank_title.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.rank_title.ReadOnly = True
        Me.rank_title.Location = New System.Drawing.Point(10, 22)
        Me.rank_title.Name = "rank_title"
        Me.rank_title.Size = New System.Drawing.Size(250, 30)
        Me.rank_title.TabIndex = 5
        '
        'GroupBox_incentive
        '
        Me.GroupBox_incentive.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_incentive.Controls.Add(Me.incentive)
        Me.GroupBox_incentive.Location = New System.Drawing.Point(300, 10)
        Me.GroupBox_incentive.Name = "GroupBox_incentive"
        Me.GroupBox_incentive.Size = New System.Drawing.Size(170, 66)
        Me.GroupBox_incentive.TabIndex = 6
        Me.GroupBox_incentive.TabStop = False
        Me.GroupBox_incentive.Text = "Incentive %"
        '
        'incentive
        '
        Me.incentive.DefaultText = ""
        Me.incentive.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.incentive.Location = New System.Drawing.Point(10, 22)
        Me.incentive.Name = "incentive"
        Me.incentive.Size = New System.Drawing.Size(150, 30)
        Me.incentive.TabIndex = 7
        '
        'uuid
        '
        Me.uuid.DefaultText = ""
        Me.uuid.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.uuid.Location = New System.Drawing.Point(480, 6)
        Me.uuid.Name = "uuid"
        Me.uuid.Size = New System.Drawing.Size(80, 19)
        Me.uuid.TabIndex = 8
        '
        'updateBTN
        '
        Me.updateBTN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.updateBTN.ForeColor = System.Drawing.Color.White
        Me.updateBTN.Location = New System.Drawing.Point(519, 33)
        Me.updateBTN.Name = "updateBTN"
        Me.updateBTN.Size = New System.Drawing.Size(118, 37)
        Me.updateBTN.TabIndex = 9
        Me.updateBTN.Text = "Update"
        '
        'Guna2Button3
        '
        Me.Guna2Button3.FillColor = System.Drawing.Color.Red
        Me.Guna2Button3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button3.ForeColor = System.Drawing.Color.White
        Me.Guna2Button3.Location = New System.Drawing.Point(655, 33)
        Me.Guna2Button3.Name = "Guna2Button3"
        Me.Guna2Button3.Size = New System.Drawing.Size(104, 37)
        Me.Guna2Button3.TabIndex = 10
        Me.Guna2Button3.Text = "Close"
        '
        'Guna2CustomGradientPanel6
        '
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.DataGridView1)
        Me.Guna2CustomGradientPanel6.Location = New System.Drawing.Point(4, 133)
        Me.Guna2CustomGradientPanel6.Name = "Guna2CustomGradientPanel6"
        Me.Guna2CustomGradientPanel6.Size = New System.Drawing.Size(1021, 420)
        Me.Guna2CustomGradientPanel6.TabIndex = 11
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 25
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1021, 420)
        Me.DataGridView1.TabIndex = 12
        '
        'IncentiveChart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSalmon
        Me.ClientSize = New System.Drawing.Size(1054, 581)
        Me.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimumSize = New System.Drawing.Size(1054, 581)
        Me.Name = "IncentiveChart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Incentive Chart"
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel2.ResumeLayout(False)
        Me.Guna2CustomGradientPanel3.ResumeLayout(False)
        Me.GroupBox_rank_title.ResumeLayout(False)
        Me.GroupBox_incentive.ResumeLayout(False)
        Me.Guna2CustomGradientPanel6.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents GroupBox_rank_title As GroupBox
    Friend WithEvents rank_title As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents GroupBox_incentive As GroupBox
    Friend WithEvents incentive As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents uuid As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents updateBTN As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button3 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CustomGradientPanel6 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents DataGridView1 As DataGridView
End Class
