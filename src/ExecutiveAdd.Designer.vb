<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExecutiveAdd
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CustomizableEdges1 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges2 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges3 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges4 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges5 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges6 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges7 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges8 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges9 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges10 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges11 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges12 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges13 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges14 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges15 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges16 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges17 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges18 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges19 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges20 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges21 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges22 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        memberid = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2Button2 = New Guna.UI2.WinForms.Guna2Button()
        GroupBox2 = New GroupBox()
        Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        uuid = New Guna.UI2.WinForms.Guna2TextBox()
        GroupBox1 = New GroupBox()
        ranks = New Guna.UI2.WinForms.Guna2ComboBox()
        Guna2Button3 = New Guna.UI2.WinForms.Guna2Button()
        Guna2CustomGradientPanel6 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        DataGridView1 = New DataGridView()
        Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2CustomGradientPanel5 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2HtmlLabel20 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        GroupBox2.SuspendLayout()
        Guna2CustomGradientPanel3.SuspendLayout()
        GroupBox1.SuspendLayout()
        Guna2CustomGradientPanel6.SuspendLayout()
        CType(DataGridView1, ComponentModel.ISupportInitialize).BeginInit()
        Guna2CustomGradientPanel1.SuspendLayout()
        Guna2CustomGradientPanel5.SuspendLayout()
        Guna2CustomGradientPanel2.SuspendLayout()
        SuspendLayout()
        ' 
        ' Guna2Button1
        ' 
        Guna2Button1.CustomizableEdges = CustomizableEdges1
        Guna2Button1.DisabledState.BorderColor = Color.DarkGray
        Guna2Button1.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button1.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button1.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button1.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button1.ForeColor = Color.White
        Guna2Button1.Location = New Point(220, 18)
        Guna2Button1.Name = "Guna2Button1"
        Guna2Button1.ShadowDecoration.CustomizableEdges = CustomizableEdges2
        Guna2Button1.Size = New Size(118, 37)
        Guna2Button1.TabIndex = 12
        Guna2Button1.Text = "Search"
        ' 
        ' memberid
        ' 
        memberid.CustomizableEdges = CustomizableEdges3
        memberid.DefaultText = ""
        memberid.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        memberid.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        memberid.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        memberid.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        memberid.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        memberid.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        memberid.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        memberid.Location = New Point(10, 18)
        memberid.Name = "memberid"
        memberid.PasswordChar = Chr(0)
        memberid.PlaceholderText = ""
        memberid.SelectedText = ""
        memberid.ShadowDecoration.CustomizableEdges = CustomizableEdges4
        memberid.Size = New Size(200, 37)
        memberid.TabIndex = 7
        ' 
        ' Guna2Button2
        ' 
        Guna2Button2.CustomizableEdges = CustomizableEdges5
        Guna2Button2.DisabledState.BorderColor = Color.DarkGray
        Guna2Button2.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button2.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button2.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button2.FillColor = Color.Green
        Guna2Button2.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button2.ForeColor = Color.White
        Guna2Button2.Location = New Point(341, 18)
        Guna2Button2.Name = "Guna2Button2"
        Guna2Button2.ShadowDecoration.CustomizableEdges = CustomizableEdges6
        Guna2Button2.Size = New Size(115, 37)
        Guna2Button2.TabIndex = 16
        Guna2Button2.Text = "Promote"
        ' 
        ' GroupBox2
        ' 
        GroupBox2.BackColor = Color.Transparent
        GroupBox2.Controls.Add(memberid)
        GroupBox2.Controls.Add(Guna2Button1)
        GroupBox2.Location = New Point(13, 9)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New Size(344, 67)
        GroupBox2.TabIndex = 15
        GroupBox2.TabStop = False
        GroupBox2.Text = "Enter Member ID"
        ' 
        ' Guna2CustomGradientPanel3
        ' 
        Guna2CustomGradientPanel3.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2CustomGradientPanel3.BorderThickness = 2
        Guna2CustomGradientPanel3.Controls.Add(uuid)
        Guna2CustomGradientPanel3.Controls.Add(GroupBox1)
        Guna2CustomGradientPanel3.Controls.Add(GroupBox2)
        Guna2CustomGradientPanel3.Controls.Add(Guna2Button3)
        Guna2CustomGradientPanel3.CustomizableEdges = CustomizableEdges7
        Guna2CustomGradientPanel3.Location = New Point(3, 38)
        Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Guna2CustomGradientPanel3.ShadowDecoration.CustomizableEdges = CustomizableEdges8
        Guna2CustomGradientPanel3.Size = New Size(1022, 91)
        Guna2CustomGradientPanel3.TabIndex = 4
        ' 
        ' uuid
        ' 
        uuid.CustomizableEdges = CustomizableEdges9
        uuid.DefaultText = ""
        uuid.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        uuid.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        uuid.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        uuid.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        uuid.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        uuid.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        uuid.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        uuid.Location = New Point(376, 3)
        uuid.Name = "uuid"
        uuid.PasswordChar = Chr(0)
        uuid.PlaceholderText = ""
        uuid.SelectedText = ""
        uuid.ShadowDecoration.CustomizableEdges = CustomizableEdges10
        uuid.Size = New Size(39, 36)
        uuid.TabIndex = 16
        ' 
        ' GroupBox1
        ' 
        GroupBox1.BackColor = Color.Transparent
        GroupBox1.Controls.Add(ranks)
        GroupBox1.Controls.Add(Guna2Button2)
        GroupBox1.Location = New Point(421, 9)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(462, 67)
        GroupBox1.TabIndex = 15
        GroupBox1.TabStop = False
        GroupBox1.Text = "Promote To"
        ' 
        ' ranks
        ' 
        ranks.BackColor = Color.Transparent
        ranks.CustomizableEdges = CustomizableEdges11
        ranks.DrawMode = DrawMode.OwnerDrawFixed
        ranks.DropDownStyle = ComboBoxStyle.DropDownList
        ranks.FocusedColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        ranks.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        ranks.Font = New Font("Segoe UI", 10F, FontStyle.Regular, GraphicsUnit.Point)
        ranks.ForeColor = Color.FromArgb(CByte(68), CByte(88), CByte(112))
        ranks.ItemHeight = 30
        ranks.Location = New Point(12, 18)
        ranks.Name = "ranks"
        ranks.ShadowDecoration.CustomizableEdges = CustomizableEdges12
        ranks.Size = New Size(323, 36)
        ranks.TabIndex = 17
        ' 
        ' Guna2Button3
        ' 
        Guna2Button3.CustomizableEdges = CustomizableEdges13
        Guna2Button3.DisabledState.BorderColor = Color.DarkGray
        Guna2Button3.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button3.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button3.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button3.FillColor = Color.Red
        Guna2Button3.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button3.ForeColor = Color.White
        Guna2Button3.Location = New Point(901, 27)
        Guna2Button3.Name = "Guna2Button3"
        Guna2Button3.ShadowDecoration.CustomizableEdges = CustomizableEdges14
        Guna2Button3.Size = New Size(104, 37)
        Guna2Button3.TabIndex = 9
        Guna2Button3.Text = "Close"
        ' 
        ' Guna2CustomGradientPanel6
        ' 
        Guna2CustomGradientPanel6.Controls.Add(DataGridView1)
        Guna2CustomGradientPanel6.CustomizableEdges = CustomizableEdges15
        Guna2CustomGradientPanel6.Location = New Point(4, 163)
        Guna2CustomGradientPanel6.Name = "Guna2CustomGradientPanel6"
        Guna2CustomGradientPanel6.ShadowDecoration.CustomizableEdges = CustomizableEdges16
        Guna2CustomGradientPanel6.Size = New Size(1021, 391)
        Guna2CustomGradientPanel6.TabIndex = 7
        ' 
        ' DataGridView1
        ' 
        DataGridView1.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView1.Dock = DockStyle.Fill
        DataGridView1.Location = New Point(0, 0)
        DataGridView1.Name = "DataGridView1"
        DataGridView1.RowTemplate.Height = 25
        DataGridView1.Size = New Size(1021, 391)
        DataGridView1.TabIndex = 0
        ' 
        ' Guna2CustomGradientPanel1
        ' 
        Guna2CustomGradientPanel1.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2CustomGradientPanel1.BorderThickness = 2
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel6)
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel5)
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel3)
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel2)
        Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges17
        Guna2CustomGradientPanel1.Location = New Point(12, 12)
        Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges18
        Guna2CustomGradientPanel1.Size = New Size(1030, 557)
        Guna2CustomGradientPanel1.TabIndex = 5
        ' 
        ' Guna2CustomGradientPanel5
        ' 
        Guna2CustomGradientPanel5.Controls.Add(Guna2HtmlLabel20)
        Guna2CustomGradientPanel5.CustomizableEdges = CustomizableEdges19
        Guna2CustomGradientPanel5.FillColor = Color.Green
        Guna2CustomGradientPanel5.FillColor4 = Color.Green
        Guna2CustomGradientPanel5.Location = New Point(4, 133)
        Guna2CustomGradientPanel5.Name = "Guna2CustomGradientPanel5"
        Guna2CustomGradientPanel5.ShadowDecoration.CustomizableEdges = CustomizableEdges20
        Guna2CustomGradientPanel5.Size = New Size(1021, 26)
        Guna2CustomGradientPanel5.TabIndex = 6
        ' 
        ' Guna2HtmlLabel20
        ' 
        Guna2HtmlLabel20.BackColor = Color.Transparent
        Guna2HtmlLabel20.Font = New Font("Segoe UI", 10F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel20.ForeColor = Color.White
        Guna2HtmlLabel20.Location = New Point(511, 5)
        Guna2HtmlLabel20.Name = "Guna2HtmlLabel20"
        Guna2HtmlLabel20.Size = New Size(33, 19)
        Guna2HtmlLabel20.TabIndex = 1
        Guna2HtmlLabel20.Text = "View"
        ' 
        ' Guna2CustomGradientPanel2
        ' 
        Guna2CustomGradientPanel2.Controls.Add(Guna2HtmlLabel1)
        Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges21
        Guna2CustomGradientPanel2.FillColor = Color.Green
        Guna2CustomGradientPanel2.FillColor4 = Color.Green
        Guna2CustomGradientPanel2.Location = New Point(3, 3)
        Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges22
        Guna2CustomGradientPanel2.Size = New Size(1024, 32)
        Guna2CustomGradientPanel2.TabIndex = 0
        ' 
        ' Guna2HtmlLabel1
        ' 
        Guna2HtmlLabel1.BackColor = Color.Transparent
        Guna2HtmlLabel1.Font = New Font("Segoe UI", 10F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel1.ForeColor = Color.White
        Guna2HtmlLabel1.Location = New Point(456, 6)
        Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Guna2HtmlLabel1.Size = New Size(153, 19)
        Guna2HtmlLabel1.TabIndex = 0
        Guna2HtmlLabel1.Text = "Manage User Promotion"
        ' 
        ' ExecutiveAdd
        ' 
        AutoScaleDimensions = New SizeF(5F, 12F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.DarkSalmon
        ClientSize = New Size(1054, 581)
        Controls.Add(Guna2CustomGradientPanel1)
        Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        FormBorderStyle = FormBorderStyle.None
        Margin = New Padding(2)
        MinimumSize = New Size(1054, 581)
        Name = "ExecutiveAdd"
        StartPosition = FormStartPosition.CenterScreen
        Text = "ExecutiveAdd"
        GroupBox2.ResumeLayout(False)
        Guna2CustomGradientPanel3.ResumeLayout(False)
        GroupBox1.ResumeLayout(False)
        Guna2CustomGradientPanel6.ResumeLayout(False)
        CType(DataGridView1, ComponentModel.ISupportInitialize).EndInit()
        Guna2CustomGradientPanel1.ResumeLayout(False)
        Guna2CustomGradientPanel5.ResumeLayout(False)
        Guna2CustomGradientPanel5.PerformLayout()
        Guna2CustomGradientPanel2.ResumeLayout(False)
        Guna2CustomGradientPanel2.PerformLayout()
        ResumeLayout(False)
    End Sub

    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents memberid As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2Button2 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2Button3 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CustomGradientPanel6 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel5 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel20 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ranks As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents uuid As Guna.UI2.WinForms.Guna2TextBox
End Class
