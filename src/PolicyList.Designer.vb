<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PolicyList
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
        Dim CustomizableEdges10 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges11 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges12 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges13 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges26 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges29 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges15 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges16 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges17 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges18 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges19 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges20 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges21 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges22 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges23 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges24 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges25 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges14 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges1 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges2 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges3 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges4 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges5 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges6 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges7 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges8 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2CustomGradientPanel6 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        DataGridView1 = New DataGridView()
        Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        printBTN = New Guna.UI2.WinForms.Guna2Button()
        renewBTN = New Guna.UI2.WinForms.Guna2Button()
        uuid = New Guna.UI2.WinForms.Guna2TextBox()
        deleteBTN = New Guna.UI2.WinForms.Guna2Button()
        edtBTN = New Guna.UI2.WinForms.Guna2Button()
        Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        member_code = New Guna.UI2.WinForms.Guna2TextBox()
        reject_btn = New Guna.UI2.WinForms.Guna2Button()
        approve_btn = New Guna.UI2.WinForms.Guna2Button()
        Guna2Button3 = New Guna.UI2.WinForms.Guna2Button()
        Guna2CustomGradientPanel1.SuspendLayout()
        Guna2CustomGradientPanel6.SuspendLayout()
        CType(DataGridView1, ComponentModel.ISupportInitialize).BeginInit()
        Guna2CustomGradientPanel2.SuspendLayout()
        SuspendLayout()
        ' 
        ' Guna2HtmlLabel1
        ' 
        Guna2HtmlLabel1.BackColor = Color.Transparent
        Guna2HtmlLabel1.Font = New Font("Segoe UI", 10F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel1.ForeColor = Color.White
        Guna2HtmlLabel1.Location = New Point(480, 8)
        Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Guna2HtmlLabel1.Size = New Size(66, 19)
        Guna2HtmlLabel1.TabIndex = 0
        Guna2HtmlLabel1.Text = "Policy List"
        ' 
        ' Guna2CustomGradientPanel1
        ' 
        Guna2CustomGradientPanel1.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2CustomGradientPanel1.BorderThickness = 2
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel6)
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel2)
        Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges10
        Guna2CustomGradientPanel1.Location = New Point(12, 12)
        Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges11
        Guna2CustomGradientPanel1.Size = New Size(1030, 557)
        Guna2CustomGradientPanel1.TabIndex = 5
        ' 
        ' Guna2CustomGradientPanel6
        ' 
        Guna2CustomGradientPanel6.Controls.Add(DataGridView1)
        Guna2CustomGradientPanel6.CustomizableEdges = CustomizableEdges12
        Guna2CustomGradientPanel6.Location = New Point(4, 36)
        Guna2CustomGradientPanel6.Name = "Guna2CustomGradientPanel6"
        Guna2CustomGradientPanel6.ShadowDecoration.CustomizableEdges = CustomizableEdges13
        Guna2CustomGradientPanel6.Size = New Size(1021, 518)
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
        DataGridView1.ReadOnly = True
        DataGridView1.RowTemplate.Height = 25
        DataGridView1.Size = New Size(1021, 518)
        DataGridView1.TabIndex = 0
        ' 
        ' Guna2CustomGradientPanel2
        ' 
        Guna2CustomGradientPanel2.Controls.Add(printBTN)
        Guna2CustomGradientPanel2.Controls.Add(renewBTN)
        Guna2CustomGradientPanel2.Controls.Add(uuid)
        Guna2CustomGradientPanel2.Controls.Add(deleteBTN)
        Guna2CustomGradientPanel2.Controls.Add(edtBTN)
        Guna2CustomGradientPanel2.Controls.Add(Guna2Button1)
        Guna2CustomGradientPanel2.Controls.Add(member_code)
        Guna2CustomGradientPanel2.Controls.Add(reject_btn)
        Guna2CustomGradientPanel2.Controls.Add(approve_btn)
        Guna2CustomGradientPanel2.Controls.Add(Guna2Button3)
        Guna2CustomGradientPanel2.Controls.Add(Guna2HtmlLabel1)
        Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges26
        Guna2CustomGradientPanel2.FillColor = Color.Green
        Guna2CustomGradientPanel2.FillColor4 = Color.Green
        Guna2CustomGradientPanel2.Location = New Point(3, 3)
        Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges29
        Guna2CustomGradientPanel2.Size = New Size(1024, 32)
        Guna2CustomGradientPanel2.TabIndex = 0
        ' 
        ' printBTN
        ' 
        printBTN.CustomizableEdges = CustomizableEdges15
        printBTN.DisabledState.BorderColor = Color.DarkGray
        printBTN.DisabledState.CustomBorderColor = Color.DarkGray
        printBTN.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        printBTN.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        printBTN.FillColor = Color.FromArgb(CByte(192), CByte(0), CByte(192))
        printBTN.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        printBTN.ForeColor = Color.White
        printBTN.Location = New Point(290, 0)
        printBTN.Name = "printBTN"
        printBTN.ShadowDecoration.CustomizableEdges = CustomizableEdges16
        printBTN.Size = New Size(80, 27)
        printBTN.TabIndex = 16
        printBTN.Text = "Print"
        ' 
        ' renewBTN
        ' 
        renewBTN.CustomizableEdges = CustomizableEdges17
        renewBTN.DisabledState.BorderColor = Color.DarkGray
        renewBTN.DisabledState.CustomBorderColor = Color.DarkGray
        renewBTN.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        renewBTN.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        renewBTN.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        renewBTN.ForeColor = Color.White
        renewBTN.Location = New Point(377, 0)
        renewBTN.Name = "renewBTN"
        renewBTN.ShadowDecoration.CustomizableEdges = CustomizableEdges18
        renewBTN.Size = New Size(98, 27)
        renewBTN.TabIndex = 16
        renewBTN.Text = "Renew"
        ' 
        ' uuid
        ' 
        uuid.CustomizableEdges = CustomizableEdges19
        uuid.DefaultText = ""
        uuid.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        uuid.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        uuid.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        uuid.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        uuid.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        uuid.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        uuid.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        uuid.Location = New Point(336, -3)
        uuid.Name = "uuid"
        uuid.PasswordChar = ChrW(0)
        uuid.PlaceholderText = ""
        uuid.SelectedText = ""
        uuid.ShadowDecoration.CustomizableEdges = CustomizableEdges20
        uuid.Size = New Size(56, 28)
        uuid.TabIndex = 15
        ' 
        ' deleteBTN
        ' 
        deleteBTN.CustomizableEdges = CustomizableEdges21
        deleteBTN.DisabledState.BorderColor = Color.DarkGray
        deleteBTN.DisabledState.CustomBorderColor = Color.DarkGray
        deleteBTN.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        deleteBTN.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        deleteBTN.FillColor = Color.Maroon
        deleteBTN.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        deleteBTN.ForeColor = Color.White
        deleteBTN.Location = New Point(564, 2)
        deleteBTN.Name = "deleteBTN"
        deleteBTN.ShadowDecoration.CustomizableEdges = CustomizableEdges22
        deleteBTN.Size = New Size(88, 27)
        deleteBTN.TabIndex = 14
        deleteBTN.Text = "Delete"
        ' 
        ' edtBTN
        ' 
        edtBTN.CustomizableEdges = CustomizableEdges23
        edtBTN.DisabledState.BorderColor = Color.DarkGray
        edtBTN.DisabledState.CustomBorderColor = Color.DarkGray
        edtBTN.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        edtBTN.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        edtBTN.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        edtBTN.ForeColor = Color.White
        edtBTN.Location = New Point(658, 2)
        edtBTN.Name = "edtBTN"
        edtBTN.ShadowDecoration.CustomizableEdges = CustomizableEdges24
        edtBTN.Size = New Size(88, 27)
        edtBTN.TabIndex = 14
        edtBTN.Text = "Edit"
        ' 
        ' Guna2Button1
        ' 
        Guna2Button1.CustomizableEdges = CustomizableEdges25
        Guna2Button1.DisabledState.BorderColor = Color.DarkGray
        Guna2Button1.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button1.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button1.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button1.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button1.ForeColor = Color.White
        Guna2Button1.Location = New Point(175, 2)
        Guna2Button1.Name = "Guna2Button1"
        Guna2Button1.ShadowDecoration.CustomizableEdges = CustomizableEdges14
        Guna2Button1.Size = New Size(109, 25)
        Guna2Button1.TabIndex = 13
        Guna2Button1.Text = "Search"
        ' 
        ' member_code
        ' 
        member_code.CustomizableEdges = CustomizableEdges1
        member_code.DefaultText = ""
        member_code.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        member_code.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        member_code.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        member_code.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        member_code.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        member_code.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        member_code.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        member_code.Location = New Point(5, 3)
        member_code.Name = "member_code"
        member_code.PasswordChar = ChrW(0)
        member_code.PlaceholderText = "Enter Member Code"
        member_code.SelectedText = ""
        member_code.ShadowDecoration.CustomizableEdges = CustomizableEdges2
        member_code.Size = New Size(164, 23)
        member_code.TabIndex = 12
        ' 
        ' reject_btn
        ' 
        reject_btn.CustomizableEdges = CustomizableEdges3
        reject_btn.DisabledState.BorderColor = Color.DarkGray
        reject_btn.DisabledState.CustomBorderColor = Color.DarkGray
        reject_btn.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        reject_btn.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        reject_btn.FillColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        reject_btn.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        reject_btn.ForeColor = Color.White
        reject_btn.Location = New Point(752, 2)
        reject_btn.Name = "reject_btn"
        reject_btn.ShadowDecoration.CustomizableEdges = CustomizableEdges4
        reject_btn.Size = New Size(88, 27)
        reject_btn.TabIndex = 11
        reject_btn.Text = "Reject"
        ' 
        ' approve_btn
        ' 
        approve_btn.CustomizableEdges = CustomizableEdges5
        approve_btn.DisabledState.BorderColor = Color.DarkGray
        approve_btn.DisabledState.CustomBorderColor = Color.DarkGray
        approve_btn.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        approve_btn.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        approve_btn.FillColor = Color.Green
        approve_btn.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        approve_btn.ForeColor = Color.White
        approve_btn.Location = New Point(846, 2)
        approve_btn.Name = "approve_btn"
        approve_btn.ShadowDecoration.CustomizableEdges = CustomizableEdges6
        approve_btn.Size = New Size(88, 27)
        approve_btn.TabIndex = 10
        approve_btn.Text = "Approve"
        ' 
        ' Guna2Button3
        ' 
        Guna2Button3.CustomizableEdges = CustomizableEdges7
        Guna2Button3.DisabledState.BorderColor = Color.DarkGray
        Guna2Button3.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button3.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button3.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button3.FillColor = Color.Red
        Guna2Button3.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button3.ForeColor = Color.White
        Guna2Button3.Location = New Point(940, 2)
        Guna2Button3.Name = "Guna2Button3"
        Guna2Button3.ShadowDecoration.CustomizableEdges = CustomizableEdges8
        Guna2Button3.Size = New Size(88, 27)
        Guna2Button3.TabIndex = 9
        Guna2Button3.Text = "Close"
        ' 
        ' PolicyList
        ' 
        AutoScaleDimensions = New SizeF(5F, 12F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.DarkSalmon
        ClientSize = New Size(1054, 581)
        Controls.Add(Guna2CustomGradientPanel1)
        Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        FormBorderStyle = FormBorderStyle.None
        Margin = New Padding(2)
        Name = "PolicyList"
        StartPosition = FormStartPosition.CenterScreen
        Text = "PolicyList"
        Guna2CustomGradientPanel1.ResumeLayout(False)
        Guna2CustomGradientPanel6.ResumeLayout(False)
        CType(DataGridView1, ComponentModel.ISupportInitialize).EndInit()
        Guna2CustomGradientPanel2.ResumeLayout(False)
        Guna2CustomGradientPanel2.PerformLayout()
        ResumeLayout(False)
    End Sub

    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel6 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Guna2Button3 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents approve_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents reject_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents member_code As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents edtBTN As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents uuid As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents renewBTN As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button2 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents deleteBTN As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents printBTN As Guna.UI2.WinForms.Guna2Button
End Class
