<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GroupLoanMaster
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
        Guna2HtmlLabel20 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2CustomGradientPanel6 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        DataGridView1 = New DataGridView()
        Guna2CustomGradientPanel5 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        GroupBox1 = New GroupBox()
        description = New RichTextBox()
        interest = New Guna.UI2.WinForms.Guna2TextBox()
        title = New Guna.UI2.WinForms.Guna2TextBox()
        Label2 = New Label()
        Label3 = New Label()
        Label1 = New Label()
        Guna2Button3 = New Guna.UI2.WinForms.Guna2Button()
        Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2CustomGradientPanel1.SuspendLayout()
        Guna2CustomGradientPanel6.SuspendLayout()
        CType(DataGridView1, ComponentModel.ISupportInitialize).BeginInit()
        Guna2CustomGradientPanel5.SuspendLayout()
        Guna2CustomGradientPanel3.SuspendLayout()
        GroupBox1.SuspendLayout()
        Guna2CustomGradientPanel2.SuspendLayout()
        SuspendLayout()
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
        ' Guna2CustomGradientPanel1
        ' 
        Guna2CustomGradientPanel1.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2CustomGradientPanel1.BorderThickness = 2
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel6)
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel5)
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel3)
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel2)
        Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges1
        Guna2CustomGradientPanel1.Location = New Point(12, 12)
        Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges2
        Guna2CustomGradientPanel1.Size = New Size(1030, 557)
        Guna2CustomGradientPanel1.TabIndex = 5
        ' 
        ' Guna2CustomGradientPanel6
        ' 
        Guna2CustomGradientPanel6.Controls.Add(DataGridView1)
        Guna2CustomGradientPanel6.CustomizableEdges = CustomizableEdges3
        Guna2CustomGradientPanel6.Location = New Point(4, 308)
        Guna2CustomGradientPanel6.Name = "Guna2CustomGradientPanel6"
        Guna2CustomGradientPanel6.ShadowDecoration.CustomizableEdges = CustomizableEdges4
        Guna2CustomGradientPanel6.Size = New Size(1021, 246)
        Guna2CustomGradientPanel6.TabIndex = 7
        ' 
        ' DataGridView1
        ' 
        DataGridView1.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView1.Location = New Point(0, 3)
        DataGridView1.Name = "DataGridView1"
        DataGridView1.RowTemplate.Height = 25
        DataGridView1.Size = New Size(1021, 241)
        DataGridView1.TabIndex = 0
        ' 
        ' Guna2CustomGradientPanel5
        ' 
        Guna2CustomGradientPanel5.Controls.Add(Guna2HtmlLabel20)
        Guna2CustomGradientPanel5.CustomizableEdges = CustomizableEdges5
        Guna2CustomGradientPanel5.FillColor = Color.Green
        Guna2CustomGradientPanel5.FillColor4 = Color.Green
        Guna2CustomGradientPanel5.Location = New Point(3, 280)
        Guna2CustomGradientPanel5.Name = "Guna2CustomGradientPanel5"
        Guna2CustomGradientPanel5.ShadowDecoration.CustomizableEdges = CustomizableEdges6
        Guna2CustomGradientPanel5.Size = New Size(1021, 26)
        Guna2CustomGradientPanel5.TabIndex = 6
        ' 
        ' Guna2CustomGradientPanel3
        ' 
        Guna2CustomGradientPanel3.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2CustomGradientPanel3.BorderThickness = 2
        Guna2CustomGradientPanel3.Controls.Add(GroupBox1)
        Guna2CustomGradientPanel3.Controls.Add(Guna2Button3)
        Guna2CustomGradientPanel3.Controls.Add(Guna2Button1)
        Guna2CustomGradientPanel3.CustomizableEdges = CustomizableEdges7
        Guna2CustomGradientPanel3.Location = New Point(3, 38)
        Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Guna2CustomGradientPanel3.ShadowDecoration.CustomizableEdges = CustomizableEdges8
        Guna2CustomGradientPanel3.Size = New Size(1022, 241)
        Guna2CustomGradientPanel3.TabIndex = 4
        ' 
        ' GroupBox1
        ' 
        GroupBox1.BackColor = Color.Transparent
        GroupBox1.Controls.Add(description)
        GroupBox1.Controls.Add(interest)
        GroupBox1.Controls.Add(title)
        GroupBox1.Controls.Add(Label2)
        GroupBox1.Controls.Add(Label3)
        GroupBox1.Controls.Add(Label1)
        GroupBox1.Location = New Point(12, 14)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(883, 222)
        GroupBox1.TabIndex = 14
        GroupBox1.TabStop = False
        GroupBox1.Text = "Enter Loan Information"
        ' 
        ' description
        ' 
        description.Location = New Point(139, 64)
        description.Name = "description"
        description.Size = New Size(685, 137)
        description.TabIndex = 3
        description.Text = ""
        ' 
        ' interest
        ' 
        interest.CustomizableEdges = CustomizableEdges9
        interest.DefaultText = ""
        interest.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        interest.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        interest.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        interest.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        interest.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        interest.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        interest.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        interest.Location = New Point(624, 24)
        interest.Name = "interest"
        interest.PasswordChar = ChrW(0)
        interest.PlaceholderText = ""
        interest.SelectedText = ""
        interest.ShadowDecoration.CustomizableEdges = CustomizableEdges10
        interest.Size = New Size(200, 23)
        interest.TabIndex = 2
        ' 
        ' title
        ' 
        title.CustomizableEdges = CustomizableEdges11
        title.DefaultText = ""
        title.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        title.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        title.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        title.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        title.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        title.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        title.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        title.Location = New Point(139, 24)
        title.Name = "title"
        title.PasswordChar = ChrW(0)
        title.PlaceholderText = ""
        title.SelectedText = ""
        title.ShadowDecoration.CustomizableEdges = CustomizableEdges12
        title.Size = New Size(334, 23)
        title.TabIndex = 1
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Location = New Point(518, 30)
        Label2.Name = "Label2"
        Label2.Size = New Size(65, 12)
        Label2.TabIndex = 0
        Label2.Text = "Yearly Interest"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Location = New Point(22, 71)
        Label3.Name = "Label3"
        Label3.Size = New Size(54, 12)
        Label3.TabIndex = 0
        Label3.Text = "Description"
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Location = New Point(22, 30)
        Label1.Name = "Label1"
        Label1.Size = New Size(83, 12)
        Label1.TabIndex = 0
        Label1.Text = "Loan Title / Name"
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
        Guna2Button3.Location = New Point(901, 137)
        Guna2Button3.Name = "Guna2Button3"
        Guna2Button3.ShadowDecoration.CustomizableEdges = CustomizableEdges14
        Guna2Button3.Size = New Size(118, 37)
        Guna2Button3.TabIndex = 9
        Guna2Button3.Text = "Close"
        ' 
        ' Guna2Button1
        ' 
        Guna2Button1.CustomizableEdges = CustomizableEdges15
        Guna2Button1.DisabledState.BorderColor = Color.DarkGray
        Guna2Button1.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button1.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button1.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button1.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button1.ForeColor = Color.White
        Guna2Button1.Location = New Point(901, 85)
        Guna2Button1.Name = "Guna2Button1"
        Guna2Button1.ShadowDecoration.CustomizableEdges = CustomizableEdges16
        Guna2Button1.Size = New Size(118, 37)
        Guna2Button1.TabIndex = 12
        Guna2Button1.Text = "Save"
        ' 
        ' Guna2CustomGradientPanel2
        ' 
        Guna2CustomGradientPanel2.Controls.Add(Guna2HtmlLabel1)
        Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges17
        Guna2CustomGradientPanel2.FillColor = Color.Green
        Guna2CustomGradientPanel2.FillColor4 = Color.Green
        Guna2CustomGradientPanel2.Location = New Point(3, 3)
        Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges18
        Guna2CustomGradientPanel2.Size = New Size(1024, 32)
        Guna2CustomGradientPanel2.TabIndex = 0
        ' 
        ' Guna2HtmlLabel1
        ' 
        Guna2HtmlLabel1.BackColor = Color.Transparent
        Guna2HtmlLabel1.Font = New Font("Segoe UI", 10F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel1.ForeColor = Color.White
        Guna2HtmlLabel1.Location = New Point(438, 7)
        Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Guna2HtmlLabel1.Size = New Size(121, 19)
        Guna2HtmlLabel1.TabIndex = 0
        Guna2HtmlLabel1.Text = "Group Loan Master"
        ' 
        ' GroupLoanMaster
        ' 
        AutoScaleDimensions = New SizeF(5F, 12F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.DarkSalmon
        ClientSize = New Size(1054, 581)
        Controls.Add(Guna2CustomGradientPanel1)
        Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        FormBorderStyle = FormBorderStyle.None
        Margin = New Padding(2)
        Name = "GroupLoanMaster"
        StartPosition = FormStartPosition.CenterScreen
        Text = "GroupLoanMaster"
        Guna2CustomGradientPanel1.ResumeLayout(False)
        Guna2CustomGradientPanel6.ResumeLayout(False)
        CType(DataGridView1, ComponentModel.ISupportInitialize).EndInit()
        Guna2CustomGradientPanel5.ResumeLayout(False)
        Guna2CustomGradientPanel5.PerformLayout()
        Guna2CustomGradientPanel3.ResumeLayout(False)
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        Guna2CustomGradientPanel2.ResumeLayout(False)
        Guna2CustomGradientPanel2.PerformLayout()
        ResumeLayout(False)
    End Sub

    Friend WithEvents Guna2HtmlLabel20 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel6 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Guna2CustomGradientPanel5 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents description As RichTextBox
    Friend WithEvents interest As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents title As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Guna2Button3 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
End Class
