<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MemberJoiningReport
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim CustomizableEdges1 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges19 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges16 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges2 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges17 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges20 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges13 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges14 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges10 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges3 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges21 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges4 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges7 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges15 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        approval = New Guna.UI2.WinForms.Guna2Button()
        uuid = New Guna.UI2.WinForms.Guna2TextBox()
        rejectBTN = New Guna.UI2.WinForms.Guna2Button()
        Guna2Button3 = New Guna.UI2.WinForms.Guna2Button()
        Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2CustomGradientPanel6 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        DataGridView1 = New DataGridView()
        Guna2HtmlLabel20 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2CustomGradientPanel2.SuspendLayout()
        Guna2CustomGradientPanel1.SuspendLayout()
        Guna2CustomGradientPanel6.SuspendLayout()
        CType(DataGridView1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' Guna2HtmlLabel1
        ' 
        Guna2HtmlLabel1.BackColor = Color.Transparent
        Guna2HtmlLabel1.Font = New Font("Segoe UI", 10F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel1.ForeColor = Color.White
        Guna2HtmlLabel1.Location = New Point(437, 6)
        Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Guna2HtmlLabel1.Size = New Size(114, 19)
        Guna2HtmlLabel1.TabIndex = 0
        Guna2HtmlLabel1.Text = "Member Approval"
        ' 
        ' Guna2CustomGradientPanel2
        ' 
        Guna2CustomGradientPanel2.Controls.Add(approval)
        Guna2CustomGradientPanel2.Controls.Add(uuid)
        Guna2CustomGradientPanel2.Controls.Add(rejectBTN)
        Guna2CustomGradientPanel2.Controls.Add(Guna2HtmlLabel1)
        Guna2CustomGradientPanel2.Controls.Add(Guna2Button3)
        Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges1
        Guna2CustomGradientPanel2.FillColor = Color.Green
        Guna2CustomGradientPanel2.FillColor4 = Color.Green
        Guna2CustomGradientPanel2.Location = New Point(3, 3)
        Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges19
        Guna2CustomGradientPanel2.Size = New Size(1024, 32)
        Guna2CustomGradientPanel2.TabIndex = 0
        ' 
        ' approval
        ' 
        approval.CustomizableEdges = CustomizableEdges16
        approval.DisabledState.BorderColor = Color.DarkGray
        approval.DisabledState.CustomBorderColor = Color.DarkGray
        approval.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        approval.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        approval.FillColor = Color.Green
        approval.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        approval.ForeColor = Color.White
        approval.Location = New Point(639, 0)
        approval.Name = "approval"
        approval.ShadowDecoration.CustomizableEdges = CustomizableEdges2
        approval.Size = New Size(115, 29)
        approval.TabIndex = 16
        approval.Text = "Approve"
        ' 
        ' uuid
        ' 
        uuid.CustomizableEdges = CustomizableEdges17
        uuid.DefaultText = ""
        uuid.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        uuid.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        uuid.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        uuid.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        uuid.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        uuid.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        uuid.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        uuid.Location = New Point(339, 0)
        uuid.Name = "uuid"
        uuid.PasswordChar = ChrW(0)
        uuid.PlaceholderText = ""
        uuid.SelectedText = ""
        uuid.ShadowDecoration.CustomizableEdges = CustomizableEdges20
        uuid.Size = New Size(45, 20)
        uuid.TabIndex = 18
        ' 
        ' rejectBTN
        ' 
        rejectBTN.CustomizableEdges = CustomizableEdges13
        rejectBTN.DisabledState.BorderColor = Color.DarkGray
        rejectBTN.DisabledState.CustomBorderColor = Color.DarkGray
        rejectBTN.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        rejectBTN.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        rejectBTN.FillColor = Color.Maroon
        rejectBTN.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        rejectBTN.ForeColor = Color.White
        rejectBTN.Location = New Point(771, 0)
        rejectBTN.Name = "rejectBTN"
        rejectBTN.ShadowDecoration.CustomizableEdges = CustomizableEdges14
        rejectBTN.Size = New Size(115, 29)
        rejectBTN.TabIndex = 12
        rejectBTN.Text = "Reject"
        ' 
        ' Guna2Button3
        ' 
        Guna2Button3.CustomizableEdges = CustomizableEdges10
        Guna2Button3.DisabledState.BorderColor = Color.DarkGray
        Guna2Button3.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button3.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button3.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button3.FillColor = Color.Red
        Guna2Button3.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button3.ForeColor = Color.White
        Guna2Button3.Location = New Point(903, 0)
        Guna2Button3.Name = "Guna2Button3"
        Guna2Button3.ShadowDecoration.CustomizableEdges = CustomizableEdges3
        Guna2Button3.Size = New Size(115, 29)
        Guna2Button3.TabIndex = 9
        Guna2Button3.Text = "Close"
        ' 
        ' Guna2CustomGradientPanel1
        ' 
        Guna2CustomGradientPanel1.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2CustomGradientPanel1.BorderThickness = 2
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel6)
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel2)
        Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges21
        Guna2CustomGradientPanel1.Location = New Point(12, 15)
        Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges4
        Guna2CustomGradientPanel1.Size = New Size(1030, 557)
        Guna2CustomGradientPanel1.TabIndex = 5
        ' 
        ' Guna2CustomGradientPanel6
        ' 
        Guna2CustomGradientPanel6.Controls.Add(DataGridView1)
        Guna2CustomGradientPanel6.CustomizableEdges = CustomizableEdges7
        Guna2CustomGradientPanel6.Location = New Point(4, 35)
        Guna2CustomGradientPanel6.Name = "Guna2CustomGradientPanel6"
        Guna2CustomGradientPanel6.ShadowDecoration.CustomizableEdges = CustomizableEdges15
        Guna2CustomGradientPanel6.Size = New Size(1021, 519)
        Guna2CustomGradientPanel6.TabIndex = 7
        ' 
        ' DataGridView1
        ' 
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.AllowUserToDeleteRows = False
        DataGridView1.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView1.Dock = DockStyle.Fill
        DataGridView1.Location = New Point(0, 0)
        DataGridView1.Name = "DataGridView1"
        DataGridView1.RowTemplate.Height = 25
        DataGridView1.Size = New Size(1021, 519)
        DataGridView1.TabIndex = 0
        ' 
        ' Guna2HtmlLabel20
        ' 
        Guna2HtmlLabel20.BackColor = Color.Transparent
        Guna2HtmlLabel20.Font = New Font("Segoe UI", 10F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel20.ForeColor = Color.White
        Guna2HtmlLabel20.Location = New Point(511, 8)
        Guna2HtmlLabel20.Name = "Guna2HtmlLabel20"
        Guna2HtmlLabel20.Size = New Size(33, 19)
        Guna2HtmlLabel20.TabIndex = 4
        Guna2HtmlLabel20.Text = "View"
        ' 
        ' MemberJoiningReport
        ' 
        AutoScaleDimensions = New SizeF(5F, 12F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.DarkSalmon
        ClientSize = New Size(1054, 581)
        Controls.Add(Guna2CustomGradientPanel1)
        Controls.Add(Guna2HtmlLabel20)
        Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        FormBorderStyle = FormBorderStyle.None
        Margin = New Padding(2)
        MinimumSize = New Size(1054, 581)
        Name = "MemberJoiningReport"
        StartPosition = FormStartPosition.CenterScreen
        Text = "MemberJoiningReport"
        Guna2CustomGradientPanel2.ResumeLayout(False)
        Guna2CustomGradientPanel2.PerformLayout()
        Guna2CustomGradientPanel1.ResumeLayout(False)
        Guna2CustomGradientPanel6.ResumeLayout(False)
        CType(DataGridView1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel20 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel5 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel6 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Sl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gender As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dob As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents phone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nominee As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents aadhar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2Button4 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button2 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Guna2TextBox3 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Guna2ComboBox1 As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2Button3 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents approval As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents uuid As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents rejectBTN As Guna.UI2.WinForms.Guna2Button
End Class
