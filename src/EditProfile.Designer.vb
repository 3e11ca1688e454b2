<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditProfile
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
    <System.Diagnostics.DebuggerStepThrough()>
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
        Dim CustomizableEdges23 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges24 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges25 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges26 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges27 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges28 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2Button2 = New Guna.UI2.WinForms.Guna2Button()
        GroupBox1 = New GroupBox()
        Guna2CheckBox1 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2HtmlLabel5 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel10 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        Guna2HtmlLabel9 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel8 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel7 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel6 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2TextBox8 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox7 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox5 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox6 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox4 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox2 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox1 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox3 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2Button3 = New Guna.UI2.WinForms.Guna2Button()
        Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2CustomGradientPanel2.SuspendLayout()
        GroupBox1.SuspendLayout()
        Guna2CustomGradientPanel3.SuspendLayout()
        Guna2CustomGradientPanel1.SuspendLayout()
        SuspendLayout()
        ' Guna2CustomGradientPanel2
        Guna2CustomGradientPanel2.Controls.Add(Guna2HtmlLabel1)
        Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges1
        Guna2CustomGradientPanel2.FillColor = Color.Green
        Guna2CustomGradientPanel2.FillColor4 = Color.Green
        Guna2CustomGradientPanel2.Location = New Point(3, 3)
        Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges2
        Guna2CustomGradientPanel2.Size = New Size(449, 32)
        Guna2CustomGradientPanel2.TabIndex = 0
        ' Guna2HtmlLabel1
        Guna2HtmlLabel1.BackColor = Color.Transparent
        Guna2HtmlLabel1.Font = New Font("Segoe UI", 10F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel1.ForeColor = Color.White
        Guna2HtmlLabel1.Location = New Point(149, 7)
        Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Guna2HtmlLabel1.Size = New Size(155, 19)
        Guna2HtmlLabel1.TabIndex = 0
        Guna2HtmlLabel1.Text = "Personal Profile Settings"
        ' Guna2Button2
        Guna2Button2.CustomizableEdges = CustomizableEdges3
        Guna2Button2.DisabledState.BorderColor = Color.DarkGray
        Guna2Button2.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button2.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button2.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button2.FillColor = Color.Teal
        Guna2Button2.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button2.ForeColor = Color.White
        Guna2Button2.Location = New Point(202, 376)
        Guna2Button2.Name = "Guna2Button2"
        Guna2Button2.ShadowDecoration.CustomizableEdges = CustomizableEdges4
        Guna2Button2.Size = New Size(115, 37)
        Guna2Button2.TabIndex = 16
        Guna2Button2.Text = "Change Password"
        ' GroupBox1
        GroupBox1.BackColor = Color.Transparent
        GroupBox1.Controls.Add(Guna2CheckBox1)
        GroupBox1.Controls.Add(Guna2HtmlLabel5)
        GroupBox1.Controls.Add(Guna2HtmlLabel10)
        GroupBox1.Controls.Add(Guna2Button1)
        GroupBox1.Controls.Add(Guna2HtmlLabel9)
        GroupBox1.Controls.Add(Guna2HtmlLabel8)
        GroupBox1.Controls.Add(Guna2HtmlLabel7)
        GroupBox1.Controls.Add(Guna2HtmlLabel6)
        GroupBox1.Controls.Add(Guna2HtmlLabel4)
        GroupBox1.Controls.Add(Guna2HtmlLabel3)
        GroupBox1.Controls.Add(Guna2HtmlLabel2)
        GroupBox1.Controls.Add(Guna2TextBox8)
        GroupBox1.Controls.Add(Guna2TextBox7)
        GroupBox1.Controls.Add(Guna2TextBox5)
        GroupBox1.Controls.Add(Guna2TextBox6)
        GroupBox1.Controls.Add(Guna2TextBox4)
        GroupBox1.Controls.Add(Guna2TextBox2)
        GroupBox1.Controls.Add(Guna2TextBox1)
        GroupBox1.Controls.Add(Guna2TextBox3)
        GroupBox1.Location = New Point(12, 14)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(422, 347)
        GroupBox1.TabIndex = 14
        GroupBox1.TabStop = False
        GroupBox1.Text = "My Account Details"
        ' Guna2CheckBox1
        Guna2CheckBox1.AutoSize = True
        Guna2CheckBox1.Checked = True
        Guna2CheckBox1.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox1.CheckedState.BorderRadius = 0
        Guna2CheckBox1.CheckedState.BorderThickness = 0
        Guna2CheckBox1.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox1.CheckState = CheckState.Checked
        Guna2CheckBox1.Location = New Point(134, 248)
        Guna2CheckBox1.Name = "Guna2CheckBox1"
        Guna2CheckBox1.Size = New Size(50, 16)
        Guna2CheckBox1.TabIndex = 9
        Guna2CheckBox1.Text = "Active"
        Guna2CheckBox1.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox1.UncheckedState.BorderRadius = 0
        Guna2CheckBox1.UncheckedState.BorderThickness = 0
        Guna2CheckBox1.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' Guna2HtmlLabel5
        Guna2HtmlLabel5.BackColor = Color.Transparent
        Guna2HtmlLabel5.Location = New Point(16, 116)
        Guna2HtmlLabel5.Name = "Guna2HtmlLabel5"
        Guna2HtmlLabel5.Size = New Size(63, 17)
        Guna2HtmlLabel5.TabIndex = 8
        Guna2HtmlLabel5.Text = "Aadhar No."
        ' Guna2HtmlLabel10
        Guna2HtmlLabel10.BackColor = Color.Transparent
        Guna2HtmlLabel10.Location = New Point(16, 248)
        Guna2HtmlLabel10.Name = "Guna2HtmlLabel10"
        Guna2HtmlLabel10.Size = New Size(35, 17)
        Guna2HtmlLabel10.TabIndex = 8
        Guna2HtmlLabel10.Text = "Status"
        ' Guna2Button1
        Guna2Button1.CustomizableEdges = CustomizableEdges5
        Guna2Button1.DisabledState.BorderColor = Color.DarkGray
        Guna2Button1.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button1.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button1.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button1.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button1.ForeColor = Color.White
        Guna2Button1.Location = New Point(135, 296)
        Guna2Button1.Name = "Guna2Button1"
        Guna2Button1.ShadowDecoration.CustomizableEdges = CustomizableEdges6
        Guna2Button1.Size = New Size(280, 32)
        Guna2Button1.TabIndex = 12
        Guna2Button1.Text = "Update Profile"
        ' Guna2HtmlLabel9
        Guna2HtmlLabel9.BackColor = Color.Transparent
        Guna2HtmlLabel9.Location = New Point(16, 228)
        Guna2HtmlLabel9.Name = "Guna2HtmlLabel9"
        Guna2HtmlLabel9.Size = New Size(29, 17)
        Guna2HtmlLabel9.TabIndex = 8
        Guna2HtmlLabel9.Text = "State"
        ' Guna2HtmlLabel8
        Guna2HtmlLabel8.BackColor = Color.Transparent
        Guna2HtmlLabel8.Location = New Point(15, 203)
        Guna2HtmlLabel8.Name = "Guna2HtmlLabel8"
        Guna2HtmlLabel8.Size = New Size(24, 17)
        Guna2HtmlLabel8.TabIndex = 8
        Guna2HtmlLabel8.Text = "City"
        ' Guna2HtmlLabel7
        Guna2HtmlLabel7.BackColor = Color.Transparent
        Guna2HtmlLabel7.Location = New Point(15, 174)
        Guna2HtmlLabel7.Name = "Guna2HtmlLabel7"
        Guna2HtmlLabel7.Size = New Size(45, 17)
        Guna2HtmlLabel7.TabIndex = 8
        Guna2HtmlLabel7.Text = "Address"
        ' Guna2HtmlLabel6
        Guna2HtmlLabel6.BackColor = Color.Transparent
        Guna2HtmlLabel6.Location = New Point(15, 146)
        Guna2HtmlLabel6.Name = "Guna2HtmlLabel6"
        Guna2HtmlLabel6.Size = New Size(49, 17)
        Guna2HtmlLabel6.TabIndex = 8
        Guna2HtmlLabel6.Text = "PAN No."
        ' Guna2HtmlLabel4
        Guna2HtmlLabel4.BackColor = Color.Transparent
        Guna2HtmlLabel4.Location = New Point(16, 93)
        Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Guna2HtmlLabel4.Size = New Size(46, 17)
        Guna2HtmlLabel4.TabIndex = 8
        Guna2HtmlLabel4.Text = "Email ID"
        ' Guna2HtmlLabel3
        Guna2HtmlLabel3.BackColor = Color.Transparent
        Guna2HtmlLabel3.Location = New Point(16, 65)
        Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Guna2HtmlLabel3.Size = New Size(59, 17)
        Guna2HtmlLabel3.TabIndex = 8
        Guna2HtmlLabel3.Text = "Phone No."
        ' Guna2HtmlLabel2
        Guna2HtmlLabel2.BackColor = Color.Transparent
        Guna2HtmlLabel2.Location = New Point(16, 37)
        Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Guna2HtmlLabel2.Size = New Size(35, 17)
        Guna2HtmlLabel2.TabIndex = 8
        Guna2HtmlLabel2.Text = "Name"
        ' Guna2TextBox8
        Guna2TextBox8.CustomizableEdges = CustomizableEdges7
        Guna2TextBox8.DefaultText = ""
        Guna2TextBox8.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox8.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox8.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox8.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox8.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox8.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox8.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox8.Location = New Point(135, 220)
        Guna2TextBox8.Name = "Guna2TextBox8"
        Guna2TextBox8.PasswordChar = ControlChars.NullChar
        Guna2TextBox8.PlaceholderText = ""
        Guna2TextBox8.SelectedText = ""
        Guna2TextBox8.ShadowDecoration.CustomizableEdges = CustomizableEdges8
        Guna2TextBox8.Size = New Size(281, 22)
        Guna2TextBox8.TabIndex = 7
        ' Guna2TextBox7
        Guna2TextBox7.CustomizableEdges = CustomizableEdges9
        Guna2TextBox7.DefaultText = ""
        Guna2TextBox7.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox7.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox7.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox7.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox7.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox7.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox7.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox7.Location = New Point(135, 195)
        Guna2TextBox7.Name = "Guna2TextBox7"
        Guna2TextBox7.PasswordChar = ControlChars.NullChar
        Guna2TextBox7.PlaceholderText = ""
        Guna2TextBox7.SelectedText = ""
        Guna2TextBox7.ShadowDecoration.CustomizableEdges = CustomizableEdges10
        Guna2TextBox7.Size = New Size(281, 22)
        Guna2TextBox7.TabIndex = 7
        ' Guna2TextBox5
        Guna2TextBox5.CustomizableEdges = CustomizableEdges11
        Guna2TextBox5.DefaultText = ""
        Guna2TextBox5.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox5.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox5.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox5.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox5.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox5.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox5.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox5.Location = New Point(134, 169)
        Guna2TextBox5.Name = "Guna2TextBox5"
        Guna2TextBox5.PasswordChar = ControlChars.NullChar
        Guna2TextBox5.PlaceholderText = ""
        Guna2TextBox5.SelectedText = ""
        Guna2TextBox5.ShadowDecoration.CustomizableEdges = CustomizableEdges12
        Guna2TextBox5.Size = New Size(281, 22)
        Guna2TextBox5.TabIndex = 7
        ' Guna2TextBox6
        Guna2TextBox6.CustomizableEdges = CustomizableEdges13
        Guna2TextBox6.DefaultText = ""
        Guna2TextBox6.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox6.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox6.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox6.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox6.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox6.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox6.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox6.Location = New Point(134, 116)
        Guna2TextBox6.Name = "Guna2TextBox6"
        Guna2TextBox6.PasswordChar = ControlChars.NullChar
        Guna2TextBox6.PlaceholderText = ""
        Guna2TextBox6.SelectedText = ""
        Guna2TextBox6.ShadowDecoration.CustomizableEdges = CustomizableEdges14
        Guna2TextBox6.Size = New Size(281, 22)
        Guna2TextBox6.TabIndex = 7
        ' Guna2TextBox4
        Guna2TextBox4.CustomizableEdges = CustomizableEdges15
        Guna2TextBox4.DefaultText = ""
        Guna2TextBox4.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox4.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox4.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox4.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox4.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox4.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox4.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox4.Location = New Point(134, 141)
        Guna2TextBox4.Name = "Guna2TextBox4"
        Guna2TextBox4.PasswordChar = ControlChars.NullChar
        Guna2TextBox4.PlaceholderText = ""
        Guna2TextBox4.SelectedText = ""
        Guna2TextBox4.ShadowDecoration.CustomizableEdges = CustomizableEdges16
        Guna2TextBox4.Size = New Size(281, 22)
        Guna2TextBox4.TabIndex = 7
        ' Guna2TextBox2
        Guna2TextBox2.CustomizableEdges = CustomizableEdges17
        Guna2TextBox2.DefaultText = ""
        Guna2TextBox2.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox2.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox2.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox2.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox2.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox2.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox2.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox2.Location = New Point(135, 88)
        Guna2TextBox2.Name = "Guna2TextBox2"
        Guna2TextBox2.PasswordChar = ControlChars.NullChar
        Guna2TextBox2.PlaceholderText = ""
        Guna2TextBox2.SelectedText = ""
        Guna2TextBox2.ShadowDecoration.CustomizableEdges = CustomizableEdges18
        Guna2TextBox2.Size = New Size(281, 22)
        Guna2TextBox2.TabIndex = 7
        ' Guna2TextBox1
        Guna2TextBox1.CustomizableEdges = CustomizableEdges19
        Guna2TextBox1.DefaultText = ""
        Guna2TextBox1.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox1.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox1.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox1.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox1.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox1.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox1.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox1.Location = New Point(135, 60)
        Guna2TextBox1.Name = "Guna2TextBox1"
        Guna2TextBox1.PasswordChar = ControlChars.NullChar
        Guna2TextBox1.PlaceholderText = ""
        Guna2TextBox1.SelectedText = ""
        Guna2TextBox1.ShadowDecoration.CustomizableEdges = CustomizableEdges20
        Guna2TextBox1.Size = New Size(281, 22)
        Guna2TextBox1.TabIndex = 7
        ' Guna2TextBox3
        Guna2TextBox3.CustomizableEdges = CustomizableEdges21
        Guna2TextBox3.DefaultText = ""
        Guna2TextBox3.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox3.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox3.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox3.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox3.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox3.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox3.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox3.Location = New Point(135, 32)
        Guna2TextBox3.Name = "Guna2TextBox3"
        Guna2TextBox3.PasswordChar = ControlChars.NullChar
        Guna2TextBox3.PlaceholderText = ""
        Guna2TextBox3.SelectedText = ""
        Guna2TextBox3.ShadowDecoration.CustomizableEdges = CustomizableEdges22
        Guna2TextBox3.Size = New Size(281, 22)
        Guna2TextBox3.TabIndex = 7
        ' Guna2Button3
        Guna2Button3.CustomizableEdges = CustomizableEdges23
        Guna2Button3.DisabledState.BorderColor = Color.DarkGray
        Guna2Button3.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button3.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button3.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button3.FillColor = Color.Red
        Guna2Button3.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button3.ForeColor = Color.White
        Guna2Button3.Location = New Point(323, 376)
        Guna2Button3.Name = "Guna2Button3"
        Guna2Button3.ShadowDecoration.CustomizableEdges = CustomizableEdges24
        Guna2Button3.Size = New Size(104, 37)
        Guna2Button3.TabIndex = 9
        Guna2Button3.Text = "Close"
        ' Guna2CustomGradientPanel3
        Guna2CustomGradientPanel3.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2CustomGradientPanel3.BorderThickness = 2
        Guna2CustomGradientPanel3.Controls.Add(Guna2Button2)
        Guna2CustomGradientPanel3.Controls.Add(GroupBox1)
        Guna2CustomGradientPanel3.Controls.Add(Guna2Button3)
        Guna2CustomGradientPanel3.CustomizableEdges = CustomizableEdges25
        Guna2CustomGradientPanel3.Location = New Point(5, 38)
        Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Guna2CustomGradientPanel3.ShadowDecoration.CustomizableEdges = CustomizableEdges26
        Guna2CustomGradientPanel3.Size = New Size(447, 439)
        Guna2CustomGradientPanel3.TabIndex = 4
        ' Guna2CustomGradientPanel1
        Guna2CustomGradientPanel1.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2CustomGradientPanel1.BorderThickness = 2
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel3)
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel2)
        Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges27
        Guna2CustomGradientPanel1.Location = New Point(12, 12)
        Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges28
        Guna2CustomGradientPanel1.Size = New Size(456, 481)
        Guna2CustomGradientPanel1.TabIndex = 6
        ' EditProfile
        AutoScaleDimensions = New SizeF(5F, 12F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.DarkSalmon
        ClientSize = New Size(482, 505)
        Controls.Add(Guna2CustomGradientPanel1)
        Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        FormBorderStyle = FormBorderStyle.None
        Margin = New Padding(2)
        Name = "EditProfile"
        StartPosition = FormStartPosition.CenterScreen
        Text = "EditProfile"
        Guna2CustomGradientPanel2.ResumeLayout(False)
        Guna2CustomGradientPanel2.PerformLayout()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        Guna2CustomGradientPanel3.ResumeLayout(False)
        Guna2CustomGradientPanel1.ResumeLayout(False)
        ResumeLayout(False)
    End Sub

    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Button2 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Guna2CheckBox1 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2HtmlLabel5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel10 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel9 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel8 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel7 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel6 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2TextBox5 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2TextBox4 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2TextBox2 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2TextBox1 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2TextBox3 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2Button3 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2TextBox8 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2TextBox7 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2TextBox6 As Guna.UI2.WinForms.Guna2TextBox
End Class
