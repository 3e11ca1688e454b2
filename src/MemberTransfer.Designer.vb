<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MemberTransfer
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
        Me.GroupBox_member_code = New System.Windows.Forms.GroupBox()
        Me.member_code = New Guna.UI2.WinForms.Guna2TextBox()
        Me.GroupBox_mname = New System.Windows.Forms.GroupBox()
        Me.mname = New Guna.UI2.WinForms.Guna2TextBox()
        Me.GroupBox_current_branch = New System.Windows.Forms.GroupBox()
        Me.current_branch = New Guna.UI2.WinForms.Guna2TextBox()
        Me.GroupBox_current_intro = New System.Windows.Forms.GroupBox()
        Me.current_intro = New Guna.UI2.WinForms.Guna2TextBox()
        Me.GroupBox_office_name = New System.Windows.Forms.GroupBox()
        Me.office_name = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.GroupBox_intro_code = New System.Windows.Forms.GroupBox()
        Me.intro_code = New Guna.UI2.WinForms.Guna2TextBox()
        Me.GroupBox_intro_name = New System.Windows.Forms.GroupBox()
        Me.intro_name = New Guna.UI2.WinForms.Guna2TextBox()
        Me.transferBTN = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Button3 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.Guna2CustomGradientPanel2.SuspendLayout()
        Me.Guna2CustomGradientPanel3.SuspendLayout()
        Me.GroupBox_member_code.SuspendLayout()
        Me.GroupBox_mname.SuspendLayout()
        Me.GroupBox_current_branch.SuspendLayout()
        Me.GroupBox_current_intro.SuspendLayout()
        Me.GroupBox_office_name.SuspendLayout()
        Me.GroupBox_intro_code.SuspendLayout()
        Me.GroupBox_intro_name.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel1.BorderThickness = 2
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel2)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel3)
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
        Me.Guna2HtmlLabel1.Text = "Member / Associate Transfer"
        '
        'Guna2CustomGradientPanel3
        '
        Me.Guna2CustomGradientPanel3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel3.BorderThickness = 2
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.GroupBox_member_code)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.GroupBox_mname)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.GroupBox_current_branch)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.GroupBox_current_intro)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.GroupBox_office_name)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.GroupBox_intro_code)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.GroupBox_intro_name)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.transferBTN)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2Button3)
        Me.Guna2CustomGradientPanel3.Location = New System.Drawing.Point(3, 38)
        Me.Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Me.Guna2CustomGradientPanel3.Size = New System.Drawing.Size(1022, 170)
        Me.Guna2CustomGradientPanel3.TabIndex = 3
        '
        'GroupBox_member_code
        '
        Me.GroupBox_member_code.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_member_code.Controls.Add(Me.member_code)
        Me.GroupBox_member_code.Location = New System.Drawing.Point(22, 10)
        Me.GroupBox_member_code.Name = "GroupBox_member_code"
        Me.GroupBox_member_code.Size = New System.Drawing.Size(220, 66)
        Me.GroupBox_member_code.TabIndex = 4
        Me.GroupBox_member_code.TabStop = False
        Me.GroupBox_member_code.Text = "Member Code [Enter]"
        '
        'member_code
        '
        Me.member_code.DefaultText = ""
        Me.member_code.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.member_code.Location = New System.Drawing.Point(10, 22)
        Me.member_code.Name = "member_code"
        Me.member_code.Size = New System.Drawing.Size(200, 30)
        Me.member_code.TabIndex = 5
        '
        'GroupBox_mname
        '
        Me.GroupBox_mname.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_mname.Controls.Add(Me.mname)
        Me.GroupBox_mname.Location = New System.Drawing.Point(262, 10)
        Me.GroupBox_mname.Name = "GroupBox_mname"
        Me.GroupBox_mname.Size = New System.Drawing.Size(270, 66)
        Me.GroupBox_mname.TabIndex = 6
        Me.GroupBox_mname.TabStop = False
        Me.GroupBox_mname.Text = "Name"
        '
        'mname
        '
        Me.mname.DefaultText = ""
        Me.mname.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.mname.ReadOnly = True
        Me.mname.Location = New System.Drawing.Point(10, 22)
        Me.mname.Name = "mname"
        Me.mname.Size = New System.Drawing.Size(250, 30)
        Me.mname.TabIndex = 7
        '
        'GroupBox_current_branch
        '
        Me.GroupBox_current_branch.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_current_branch.Controls.Add(Me.current_branch)
        Me.GroupBox_current_branch.Location = New System.Drawing.Point(552, 10)
        Me.GroupBox_current_branch.Name = "GroupBox_current_branch"
        Me.GroupBox_current_branch.Size = New System.Drawing.Size(220, 66)
        Me.GroupBox_current_branch.TabIndex = 8
        Me.GroupBox_current_branch.TabStop = False
        Me.GroupBox_current_branch.Text = "Current Branch"
        '
        'current_branch
        '
        Me.current_branch.DefaultText = ""
        Me.current_branch.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.current_branch.ReadOnly = True
        Me.current_branch.Location = New System.Drawing.Point(10, 22)
        Me.current_branch.Name = "current_branch"
        Me.current_branch.Size = New System.Drawing.Size(200, 30)
        Me.current_branch.TabIndex = 9
        '
        'GroupBox_current_intro
        '
        Me.GroupBox_current_intro.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_current_intro.Controls.Add(Me.current_intro)
        Me.GroupBox_current_intro.Location = New System.Drawing.Point(792, 10)
        Me.GroupBox_current_intro.Name = "GroupBox_current_intro"
        Me.GroupBox_current_intro.Size = New System.Drawing.Size(220, 66)
        Me.GroupBox_current_intro.TabIndex = 10
        Me.GroupBox_current_intro.TabStop = False
        Me.GroupBox_current_intro.Text = "Current Introducer"
        '
        'current_intro
        '
        Me.current_intro.DefaultText = ""
        Me.current_intro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.current_intro.ReadOnly = True
        Me.current_intro.Location = New System.Drawing.Point(10, 22)
        Me.current_intro.Name = "current_intro"
        Me.current_intro.Size = New System.Drawing.Size(200, 30)
        Me.current_intro.TabIndex = 11
        '
        'GroupBox_office_name
        '
        Me.GroupBox_office_name.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_office_name.Controls.Add(Me.office_name)
        Me.GroupBox_office_name.Location = New System.Drawing.Point(22, 90)
        Me.GroupBox_office_name.Name = "GroupBox_office_name"
        Me.GroupBox_office_name.Size = New System.Drawing.Size(220, 66)
        Me.GroupBox_office_name.TabIndex = 12
        Me.GroupBox_office_name.TabStop = False
        Me.GroupBox_office_name.Text = "New Branch"
        '
        'office_name
        '
        Me.office_name.BackColor = System.Drawing.Color.Transparent
        Me.office_name.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.office_name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.office_name.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.office_name.ItemHeight = 30
        Me.office_name.Location = New System.Drawing.Point(10, 22)
        Me.office_name.Name = "office_name"
        Me.office_name.Size = New System.Drawing.Size(200, 36)
        Me.office_name.TabIndex = 13
        '
        'GroupBox_intro_code
        '
        Me.GroupBox_intro_code.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_intro_code.Controls.Add(Me.intro_code)
        Me.GroupBox_intro_code.Location = New System.Drawing.Point(262, 90)
        Me.GroupBox_intro_code.Name = "GroupBox_intro_code"
        Me.GroupBox_intro_code.Size = New System.Drawing.Size(270, 66)
        Me.GroupBox_intro_code.TabIndex = 14
        Me.GroupBox_intro_code.TabStop = False
        Me.GroupBox_intro_code.Text = "New Introducer Code [Enter]"
        '
        'intro_code
        '
        Me.intro_code.DefaultText = ""
        Me.intro_code.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.intro_code.Location = New System.Drawing.Point(10, 22)
        Me.intro_code.Name = "intro_code"
        Me.intro_code.Size = New System.Drawing.Size(250, 30)
        Me.intro_code.TabIndex = 15
        '
        'GroupBox_intro_name
        '
        Me.GroupBox_intro_name.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_intro_name.Controls.Add(Me.intro_name)
        Me.GroupBox_intro_name.Location = New System.Drawing.Point(552, 90)
        Me.GroupBox_intro_name.Name = "GroupBox_intro_name"
        Me.GroupBox_intro_name.Size = New System.Drawing.Size(220, 66)
        Me.GroupBox_intro_name.TabIndex = 16
        Me.GroupBox_intro_name.TabStop = False
        Me.GroupBox_intro_name.Text = "New Introducer Name"
        '
        'intro_name
        '
        Me.intro_name.DefaultText = ""
        Me.intro_name.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.intro_name.ReadOnly = True
        Me.intro_name.Location = New System.Drawing.Point(10, 22)
        Me.intro_name.Name = "intro_name"
        Me.intro_name.Size = New System.Drawing.Size(200, 30)
        Me.intro_name.TabIndex = 17
        '
        'transferBTN
        '
        Me.transferBTN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.transferBTN.ForeColor = System.Drawing.Color.White
        Me.transferBTN.Location = New System.Drawing.Point(792, 110)
        Me.transferBTN.Name = "transferBTN"
        Me.transferBTN.Size = New System.Drawing.Size(100, 37)
        Me.transferBTN.TabIndex = 18
        Me.transferBTN.Text = "Transfer"
        '
        'Guna2Button3
        '
        Me.Guna2Button3.FillColor = System.Drawing.Color.Red
        Me.Guna2Button3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button3.ForeColor = System.Drawing.Color.White
        Me.Guna2Button3.Location = New System.Drawing.Point(900, 110)
        Me.Guna2Button3.Name = "Guna2Button3"
        Me.Guna2Button3.Size = New System.Drawing.Size(100, 37)
        Me.Guna2Button3.TabIndex = 19
        Me.Guna2Button3.Text = "Close"
        '
        'MemberTransfer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSalmon
        Me.ClientSize = New System.Drawing.Size(1054, 581)
        Me.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimumSize = New System.Drawing.Size(1054, 581)
        Me.Name = "MemberTransfer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Member / Associate Transfer"
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel2.ResumeLayout(False)
        Me.Guna2CustomGradientPanel3.ResumeLayout(False)
        Me.GroupBox_member_code.ResumeLayout(False)
        Me.GroupBox_mname.ResumeLayout(False)
        Me.GroupBox_current_branch.ResumeLayout(False)
        Me.GroupBox_current_intro.ResumeLayout(False)
        Me.GroupBox_office_name.ResumeLayout(False)
        Me.GroupBox_intro_code.ResumeLayout(False)
        Me.GroupBox_intro_name.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents GroupBox_member_code As GroupBox
    Friend WithEvents member_code As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents GroupBox_mname As GroupBox
    Friend WithEvents mname As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents GroupBox_current_branch As GroupBox
    Friend WithEvents current_branch As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents GroupBox_current_intro As GroupBox
    Friend WithEvents current_intro As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents GroupBox_office_name As GroupBox
    Friend WithEvents office_name As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents GroupBox_intro_code As GroupBox
    Friend WithEvents intro_code As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents GroupBox_intro_name As GroupBox
    Friend WithEvents intro_name As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents transferBTN As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button3 As Guna.UI2.WinForms.Guna2Button
End Class
