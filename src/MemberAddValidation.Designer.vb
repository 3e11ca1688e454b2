<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MemberAddValidation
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
        Dim CustomizableEdges9 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges10 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges11 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges12 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges5 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges6 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges7 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges8 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges1 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges2 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges3 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges4 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        GroupBox1 = New GroupBox()
        Guna2CheckBox9 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox8 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox6 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox10 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox5 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox7 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox3 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox4 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox2 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox1 = New Guna.UI2.WinForms.Guna2CheckBox()
        GroupBox2 = New GroupBox()
        Guna2CheckBox29 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox28 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox27 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        GroupBox5 = New GroupBox()
        Guna2CheckBox33 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox34 = New Guna.UI2.WinForms.Guna2CheckBox()
        GroupBox4 = New GroupBox()
        Guna2CheckBox11 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox14 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox21 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox22 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox23 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox24 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox25 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox26 = New Guna.UI2.WinForms.Guna2CheckBox()
        GroupBox3 = New GroupBox()
        Guna2CheckBox12 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox13 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox15 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox16 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox17 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox18 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox19 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox20 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2Button3 = New Guna.UI2.WinForms.Guna2Button()
        Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        RichTextBox1 = New RichTextBox()
        Guna2CustomGradientPanel5 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        GroupBox7 = New GroupBox()
        Guna2CheckBox38 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox36 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox37 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox30 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox35 = New Guna.UI2.WinForms.Guna2CheckBox()
        GroupBox6 = New GroupBox()
        Guna2CheckBox31 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CheckBox32 = New Guna.UI2.WinForms.Guna2CheckBox()
        Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        GroupBox1.SuspendLayout()
        GroupBox2.SuspendLayout()
        Guna2CustomGradientPanel3.SuspendLayout()
        GroupBox5.SuspendLayout()
        GroupBox4.SuspendLayout()
        GroupBox3.SuspendLayout()
        Guna2CustomGradientPanel1.SuspendLayout()
        Guna2CustomGradientPanel5.SuspendLayout()
        GroupBox7.SuspendLayout()
        GroupBox6.SuspendLayout()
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
        Guna2Button1.Location = New Point(367, 275)
        Guna2Button1.Name = "Guna2Button1"
        Guna2Button1.ShadowDecoration.CustomizableEdges = CustomizableEdges2
        Guna2Button1.Size = New Size(118, 37)
        Guna2Button1.TabIndex = 12
        Guna2Button1.Text = "Save"
        ' 
        ' GroupBox1
        ' 
        GroupBox1.BackColor = Color.Teal
        GroupBox1.Controls.Add(Guna2CheckBox9)
        GroupBox1.Controls.Add(Guna2CheckBox8)
        GroupBox1.Controls.Add(Guna2CheckBox6)
        GroupBox1.Controls.Add(Guna2CheckBox10)
        GroupBox1.Controls.Add(Guna2CheckBox5)
        GroupBox1.Controls.Add(Guna2CheckBox7)
        GroupBox1.Controls.Add(Guna2CheckBox3)
        GroupBox1.Controls.Add(Guna2CheckBox4)
        GroupBox1.Controls.Add(Guna2CheckBox2)
        GroupBox1.Controls.Add(Guna2CheckBox1)
        GroupBox1.ForeColor = Color.White
        GroupBox1.Location = New Point(12, 6)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(466, 148)
        GroupBox1.TabIndex = 14
        GroupBox1.TabStop = False
        GroupBox1.Text = "Personal Information"
        ' 
        ' Guna2CheckBox9
        ' 
        Guna2CheckBox9.AutoSize = True
        Guna2CheckBox9.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox9.CheckedState.BorderRadius = 0
        Guna2CheckBox9.CheckedState.BorderThickness = 0
        Guna2CheckBox9.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox9.Location = New Point(353, 87)
        Guna2CheckBox9.Name = "Guna2CheckBox9"
        Guna2CheckBox9.Size = New Size(64, 16)
        Guna2CheckBox9.TabIndex = 0
        Guna2CheckBox9.Text = "Pin Code"
        Guna2CheckBox9.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox9.UncheckedState.BorderRadius = 0
        Guna2CheckBox9.UncheckedState.BorderThickness = 0
        Guna2CheckBox9.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox8
        ' 
        Guna2CheckBox8.AutoSize = True
        Guna2CheckBox8.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox8.CheckedState.BorderRadius = 0
        Guna2CheckBox8.CheckedState.BorderThickness = 0
        Guna2CheckBox8.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox8.Location = New Point(183, 87)
        Guna2CheckBox8.Name = "Guna2CheckBox8"
        Guna2CheckBox8.Size = New Size(60, 16)
        Guna2CheckBox8.TabIndex = 0
        Guna2CheckBox8.Text = "Email ID"
        Guna2CheckBox8.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox8.UncheckedState.BorderRadius = 0
        Guna2CheckBox8.UncheckedState.BorderThickness = 0
        Guna2CheckBox8.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox6
        ' 
        Guna2CheckBox6.AutoSize = True
        Guna2CheckBox6.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox6.CheckedState.BorderRadius = 0
        Guna2CheckBox6.CheckedState.BorderThickness = 0
        Guna2CheckBox6.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox6.Location = New Point(353, 50)
        Guna2CheckBox6.Name = "Guna2CheckBox6"
        Guna2CheckBox6.Size = New Size(70, 16)
        Guna2CheckBox6.TabIndex = 0
        Guna2CheckBox6.Text = "Mobile No"
        Guna2CheckBox6.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox6.UncheckedState.BorderRadius = 0
        Guna2CheckBox6.UncheckedState.BorderThickness = 0
        Guna2CheckBox6.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox10
        ' 
        Guna2CheckBox10.AutoSize = True
        Guna2CheckBox10.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox10.CheckedState.BorderRadius = 0
        Guna2CheckBox10.CheckedState.BorderThickness = 0
        Guna2CheckBox10.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox10.Location = New Point(24, 123)
        Guna2CheckBox10.Name = "Guna2CheckBox10"
        Guna2CheckBox10.Size = New Size(84, 16)
        Guna2CheckBox10.TabIndex = 0
        Guna2CheckBox10.Text = "Maritial Status"
        Guna2CheckBox10.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox10.UncheckedState.BorderRadius = 0
        Guna2CheckBox10.UncheckedState.BorderThickness = 0
        Guna2CheckBox10.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox5
        ' 
        Guna2CheckBox5.AutoSize = True
        Guna2CheckBox5.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox5.CheckedState.BorderRadius = 0
        Guna2CheckBox5.CheckedState.BorderThickness = 0
        Guna2CheckBox5.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox5.Location = New Point(183, 50)
        Guna2CheckBox5.Name = "Guna2CheckBox5"
        Guna2CheckBox5.Size = New Size(109, 16)
        Guna2CheckBox5.TabIndex = 0
        Guna2CheckBox5.Text = "Parmanent Address"
        Guna2CheckBox5.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox5.UncheckedState.BorderRadius = 0
        Guna2CheckBox5.UncheckedState.BorderThickness = 0
        Guna2CheckBox5.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox7
        ' 
        Guna2CheckBox7.AutoSize = True
        Guna2CheckBox7.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox7.CheckedState.BorderRadius = 0
        Guna2CheckBox7.CheckedState.BorderThickness = 0
        Guna2CheckBox7.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox7.Location = New Point(24, 87)
        Guna2CheckBox7.Name = "Guna2CheckBox7"
        Guna2CheckBox7.Size = New Size(93, 16)
        Guna2CheckBox7.TabIndex = 0
        Guna2CheckBox7.Text = "Current Address"
        Guna2CheckBox7.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox7.UncheckedState.BorderRadius = 0
        Guna2CheckBox7.UncheckedState.BorderThickness = 0
        Guna2CheckBox7.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox3
        ' 
        Guna2CheckBox3.AutoSize = True
        Guna2CheckBox3.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox3.CheckedState.BorderRadius = 0
        Guna2CheckBox3.CheckedState.BorderThickness = 0
        Guna2CheckBox3.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox3.Location = New Point(353, 16)
        Guna2CheckBox3.Name = "Guna2CheckBox3"
        Guna2CheckBox3.Size = New Size(88, 16)
        Guna2CheckBox3.TabIndex = 0
        Guna2CheckBox3.Text = "Gurdian Name"
        Guna2CheckBox3.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox3.UncheckedState.BorderRadius = 0
        Guna2CheckBox3.UncheckedState.BorderThickness = 0
        Guna2CheckBox3.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox4
        ' 
        Guna2CheckBox4.AutoSize = True
        Guna2CheckBox4.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox4.CheckedState.BorderRadius = 0
        Guna2CheckBox4.CheckedState.BorderThickness = 0
        Guna2CheckBox4.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox4.Location = New Point(24, 50)
        Guna2CheckBox4.Name = "Guna2CheckBox4"
        Guna2CheckBox4.Size = New Size(79, 16)
        Guna2CheckBox4.TabIndex = 0
        Guna2CheckBox4.Text = "Date of birth"
        Guna2CheckBox4.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox4.UncheckedState.BorderRadius = 0
        Guna2CheckBox4.UncheckedState.BorderThickness = 0
        Guna2CheckBox4.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox2
        ' 
        Guna2CheckBox2.AutoSize = True
        Guna2CheckBox2.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox2.CheckedState.BorderRadius = 0
        Guna2CheckBox2.CheckedState.BorderThickness = 0
        Guna2CheckBox2.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox2.Location = New Point(183, 16)
        Guna2CheckBox2.Name = "Guna2CheckBox2"
        Guna2CheckBox2.Size = New Size(90, 16)
        Guna2CheckBox2.TabIndex = 0
        Guna2CheckBox2.Text = "Member Name"
        Guna2CheckBox2.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox2.UncheckedState.BorderRadius = 0
        Guna2CheckBox2.UncheckedState.BorderThickness = 0
        Guna2CheckBox2.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox1
        ' 
        Guna2CheckBox1.AutoSize = True
        Guna2CheckBox1.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox1.CheckedState.BorderRadius = 0
        Guna2CheckBox1.CheckedState.BorderThickness = 0
        Guna2CheckBox1.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox1.Location = New Point(24, 16)
        Guna2CheckBox1.Name = "Guna2CheckBox1"
        Guna2CheckBox1.Size = New Size(63, 16)
        Guna2CheckBox1.TabIndex = 0
        Guna2CheckBox1.Text = "Form No"
        Guna2CheckBox1.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox1.UncheckedState.BorderRadius = 0
        Guna2CheckBox1.UncheckedState.BorderThickness = 0
        Guna2CheckBox1.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' GroupBox2
        ' 
        GroupBox2.BackColor = Color.Transparent
        GroupBox2.Controls.Add(Guna2CheckBox29)
        GroupBox2.Controls.Add(Guna2CheckBox28)
        GroupBox2.Controls.Add(Guna2CheckBox27)
        GroupBox2.Location = New Point(8, 4)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New Size(489, 56)
        GroupBox2.TabIndex = 15
        GroupBox2.TabStop = False
        GroupBox2.Text = "Registration Information"
        ' 
        ' Guna2CheckBox29
        ' 
        Guna2CheckBox29.AutoSize = True
        Guna2CheckBox29.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox29.CheckedState.BorderRadius = 0
        Guna2CheckBox29.CheckedState.BorderThickness = 0
        Guna2CheckBox29.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox29.Location = New Point(324, 22)
        Guna2CheckBox29.Name = "Guna2CheckBox29"
        Guna2CheckBox29.Size = New Size(87, 16)
        Guna2CheckBox29.TabIndex = 0
        Guna2CheckBox29.Text = "Share Amount"
        Guna2CheckBox29.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox29.UncheckedState.BorderRadius = 0
        Guna2CheckBox29.UncheckedState.BorderThickness = 0
        Guna2CheckBox29.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox28
        ' 
        Guna2CheckBox28.AutoSize = True
        Guna2CheckBox28.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox28.CheckedState.BorderRadius = 0
        Guna2CheckBox28.CheckedState.BorderThickness = 0
        Guna2CheckBox28.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox28.Location = New Point(199, 22)
        Guna2CheckBox28.Name = "Guna2CheckBox28"
        Guna2CheckBox28.Size = New Size(41, 16)
        Guna2CheckBox28.TabIndex = 0
        Guna2CheckBox28.Text = "GST"
        Guna2CheckBox28.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox28.UncheckedState.BorderRadius = 0
        Guna2CheckBox28.UncheckedState.BorderThickness = 0
        Guna2CheckBox28.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox27
        ' 
        Guna2CheckBox27.AutoSize = True
        Guna2CheckBox27.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox27.CheckedState.BorderRadius = 0
        Guna2CheckBox27.CheckedState.BorderThickness = 0
        Guna2CheckBox27.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox27.Location = New Point(29, 22)
        Guna2CheckBox27.Name = "Guna2CheckBox27"
        Guna2CheckBox27.Size = New Size(82, 16)
        Guna2CheckBox27.TabIndex = 0
        Guna2CheckBox27.Text = "Reg. Amount"
        Guna2CheckBox27.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox27.UncheckedState.BorderRadius = 0
        Guna2CheckBox27.UncheckedState.BorderThickness = 0
        Guna2CheckBox27.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CustomGradientPanel3
        ' 
        Guna2CustomGradientPanel3.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2CustomGradientPanel3.BorderThickness = 2
        Guna2CustomGradientPanel3.Controls.Add(GroupBox5)
        Guna2CustomGradientPanel3.Controls.Add(GroupBox4)
        Guna2CustomGradientPanel3.Controls.Add(GroupBox3)
        Guna2CustomGradientPanel3.Controls.Add(GroupBox1)
        Guna2CustomGradientPanel3.CustomizableEdges = CustomizableEdges9
        Guna2CustomGradientPanel3.Location = New Point(3, 38)
        Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Guna2CustomGradientPanel3.ShadowDecoration.CustomizableEdges = CustomizableEdges10
        Guna2CustomGradientPanel3.Size = New Size(492, 516)
        Guna2CustomGradientPanel3.TabIndex = 4
        ' 
        ' GroupBox5
        ' 
        GroupBox5.BackColor = Color.Olive
        GroupBox5.Controls.Add(Guna2CheckBox33)
        GroupBox5.Controls.Add(Guna2CheckBox34)
        GroupBox5.ForeColor = Color.White
        GroupBox5.Location = New Point(12, 423)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New Size(466, 71)
        GroupBox5.TabIndex = 14
        GroupBox5.TabStop = False
        GroupBox5.Text = "Member Banking Information"
        ' 
        ' Guna2CheckBox33
        ' 
        Guna2CheckBox33.AutoSize = True
        Guna2CheckBox33.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox33.CheckedState.BorderRadius = 0
        Guna2CheckBox33.CheckedState.BorderThickness = 0
        Guna2CheckBox33.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox33.Location = New Point(183, 38)
        Guna2CheckBox33.Name = "Guna2CheckBox33"
        Guna2CheckBox33.Size = New Size(94, 16)
        Guna2CheckBox33.TabIndex = 0
        Guna2CheckBox33.Text = "Bank IFSC Code"
        Guna2CheckBox33.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox33.UncheckedState.BorderRadius = 0
        Guna2CheckBox33.UncheckedState.BorderThickness = 0
        Guna2CheckBox33.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox34
        ' 
        Guna2CheckBox34.AutoSize = True
        Guna2CheckBox34.BackColor = Color.Transparent
        Guna2CheckBox34.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox34.CheckedState.BorderRadius = 0
        Guna2CheckBox34.CheckedState.BorderThickness = 0
        Guna2CheckBox34.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox34.Location = New Point(24, 38)
        Guna2CheckBox34.Name = "Guna2CheckBox34"
        Guna2CheckBox34.Size = New Size(102, 16)
        Guna2CheckBox34.TabIndex = 0
        Guna2CheckBox34.Text = "Bank Account No"
        Guna2CheckBox34.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox34.UncheckedState.BorderRadius = 0
        Guna2CheckBox34.UncheckedState.BorderThickness = 0
        Guna2CheckBox34.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox34.UseVisualStyleBackColor = False
        ' 
        ' GroupBox4
        ' 
        GroupBox4.BackColor = Color.Purple
        GroupBox4.Controls.Add(Guna2CheckBox11)
        GroupBox4.Controls.Add(Guna2CheckBox14)
        GroupBox4.Controls.Add(Guna2CheckBox21)
        GroupBox4.Controls.Add(Guna2CheckBox22)
        GroupBox4.Controls.Add(Guna2CheckBox23)
        GroupBox4.Controls.Add(Guna2CheckBox24)
        GroupBox4.Controls.Add(Guna2CheckBox25)
        GroupBox4.Controls.Add(Guna2CheckBox26)
        GroupBox4.ForeColor = Color.White
        GroupBox4.Location = New Point(12, 279)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New Size(466, 138)
        GroupBox4.TabIndex = 14
        GroupBox4.TabStop = False
        GroupBox4.Text = "Member General Information"
        ' 
        ' Guna2CheckBox11
        ' 
        Guna2CheckBox11.AutoSize = True
        Guna2CheckBox11.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox11.CheckedState.BorderRadius = 0
        Guna2CheckBox11.CheckedState.BorderThickness = 0
        Guna2CheckBox11.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox11.Location = New Point(183, 90)
        Guna2CheckBox11.Name = "Guna2CheckBox11"
        Guna2CheckBox11.Size = New Size(71, 16)
        Guna2CheckBox11.TabIndex = 0
        Guna2CheckBox11.Text = "Aadhar No"
        Guna2CheckBox11.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox11.UncheckedState.BorderRadius = 0
        Guna2CheckBox11.UncheckedState.BorderThickness = 0
        Guna2CheckBox11.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox14
        ' 
        Guna2CheckBox14.AutoSize = True
        Guna2CheckBox14.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox14.CheckedState.BorderRadius = 0
        Guna2CheckBox14.CheckedState.BorderThickness = 0
        Guna2CheckBox14.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox14.Location = New Point(353, 53)
        Guna2CheckBox14.Name = "Guna2CheckBox14"
        Guna2CheckBox14.Size = New Size(85, 16)
        Guna2CheckBox14.TabIndex = 0
        Guna2CheckBox14.Text = "Address Proof"
        Guna2CheckBox14.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox14.UncheckedState.BorderRadius = 0
        Guna2CheckBox14.UncheckedState.BorderThickness = 0
        Guna2CheckBox14.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox21
        ' 
        Guna2CheckBox21.AutoSize = True
        Guna2CheckBox21.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox21.CheckedState.BorderRadius = 0
        Guna2CheckBox21.CheckedState.BorderThickness = 0
        Guna2CheckBox21.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox21.Location = New Point(183, 53)
        Guna2CheckBox21.Name = "Guna2CheckBox21"
        Guna2CheckBox21.Size = New Size(76, 16)
        Guna2CheckBox21.TabIndex = 0
        Guna2CheckBox21.Text = "Occupation"
        Guna2CheckBox21.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox21.UncheckedState.BorderRadius = 0
        Guna2CheckBox21.UncheckedState.BorderThickness = 0
        Guna2CheckBox21.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox22
        ' 
        Guna2CheckBox22.AutoSize = True
        Guna2CheckBox22.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox22.CheckedState.BorderRadius = 0
        Guna2CheckBox22.CheckedState.BorderThickness = 0
        Guna2CheckBox22.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox22.Location = New Point(24, 90)
        Guna2CheckBox22.Name = "Guna2CheckBox22"
        Guna2CheckBox22.Size = New Size(58, 16)
        Guna2CheckBox22.TabIndex = 0
        Guna2CheckBox22.Text = "PAN No"
        Guna2CheckBox22.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox22.UncheckedState.BorderRadius = 0
        Guna2CheckBox22.UncheckedState.BorderThickness = 0
        Guna2CheckBox22.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox23
        ' 
        Guna2CheckBox23.AutoSize = True
        Guna2CheckBox23.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox23.CheckedState.BorderRadius = 0
        Guna2CheckBox23.CheckedState.BorderThickness = 0
        Guna2CheckBox23.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox23.Location = New Point(353, 19)
        Guna2CheckBox23.Name = "Guna2CheckBox23"
        Guna2CheckBox23.Size = New Size(70, 16)
        Guna2CheckBox23.TabIndex = 0
        Guna2CheckBox23.Text = "Sign Proof"
        Guna2CheckBox23.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox23.UncheckedState.BorderRadius = 0
        Guna2CheckBox23.UncheckedState.BorderThickness = 0
        Guna2CheckBox23.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox24
        ' 
        Guna2CheckBox24.AutoSize = True
        Guna2CheckBox24.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox24.CheckedState.BorderRadius = 0
        Guna2CheckBox24.CheckedState.BorderThickness = 0
        Guna2CheckBox24.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox24.Location = New Point(24, 53)
        Guna2CheckBox24.Name = "Guna2CheckBox24"
        Guna2CheckBox24.Size = New Size(61, 16)
        Guna2CheckBox24.TabIndex = 0
        Guna2CheckBox24.Text = "ID Proof"
        Guna2CheckBox24.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox24.UncheckedState.BorderRadius = 0
        Guna2CheckBox24.UncheckedState.BorderThickness = 0
        Guna2CheckBox24.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox25
        ' 
        Guna2CheckBox25.AutoSize = True
        Guna2CheckBox25.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox25.CheckedState.BorderRadius = 0
        Guna2CheckBox25.CheckedState.BorderThickness = 0
        Guna2CheckBox25.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox25.Location = New Point(183, 19)
        Guna2CheckBox25.Name = "Guna2CheckBox25"
        Guna2CheckBox25.Size = New Size(56, 16)
        Guna2CheckBox25.TabIndex = 0
        Guna2CheckBox25.Text = "Gender"
        Guna2CheckBox25.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox25.UncheckedState.BorderRadius = 0
        Guna2CheckBox25.UncheckedState.BorderThickness = 0
        Guna2CheckBox25.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox26
        ' 
        Guna2CheckBox26.AutoSize = True
        Guna2CheckBox26.BackColor = Color.Transparent
        Guna2CheckBox26.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox26.CheckedState.BorderRadius = 0
        Guna2CheckBox26.CheckedState.BorderThickness = 0
        Guna2CheckBox26.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox26.Location = New Point(24, 19)
        Guna2CheckBox26.Name = "Guna2CheckBox26"
        Guna2CheckBox26.Size = New Size(81, 16)
        Guna2CheckBox26.TabIndex = 0
        Guna2CheckBox26.Text = "Blood Group"
        Guna2CheckBox26.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox26.UncheckedState.BorderRadius = 0
        Guna2CheckBox26.UncheckedState.BorderThickness = 0
        Guna2CheckBox26.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox26.UseVisualStyleBackColor = False
        ' 
        ' GroupBox3
        ' 
        GroupBox3.BackColor = Color.DarkSlateGray
        GroupBox3.Controls.Add(Guna2CheckBox12)
        GroupBox3.Controls.Add(Guna2CheckBox13)
        GroupBox3.Controls.Add(Guna2CheckBox15)
        GroupBox3.Controls.Add(Guna2CheckBox16)
        GroupBox3.Controls.Add(Guna2CheckBox17)
        GroupBox3.Controls.Add(Guna2CheckBox18)
        GroupBox3.Controls.Add(Guna2CheckBox19)
        GroupBox3.Controls.Add(Guna2CheckBox20)
        GroupBox3.ForeColor = Color.White
        GroupBox3.Location = New Point(12, 160)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New Size(466, 113)
        GroupBox3.TabIndex = 14
        GroupBox3.TabStop = False
        GroupBox3.Text = "Nominee Information"
        ' 
        ' Guna2CheckBox12
        ' 
        Guna2CheckBox12.AutoSize = True
        Guna2CheckBox12.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox12.CheckedState.BorderRadius = 0
        Guna2CheckBox12.CheckedState.BorderThickness = 0
        Guna2CheckBox12.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox12.Location = New Point(183, 86)
        Guna2CheckBox12.Name = "Guna2CheckBox12"
        Guna2CheckBox12.Size = New Size(84, 16)
        Guna2CheckBox12.TabIndex = 0
        Guna2CheckBox12.Text = "Nominee Age"
        Guna2CheckBox12.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox12.UncheckedState.BorderRadius = 0
        Guna2CheckBox12.UncheckedState.BorderThickness = 0
        Guna2CheckBox12.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox13
        ' 
        Guna2CheckBox13.AutoSize = True
        Guna2CheckBox13.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox13.CheckedState.BorderRadius = 0
        Guna2CheckBox13.CheckedState.BorderThickness = 0
        Guna2CheckBox13.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox13.Location = New Point(353, 49)
        Guna2CheckBox13.Name = "Guna2CheckBox13"
        Guna2CheckBox13.Size = New Size(71, 16)
        Guna2CheckBox13.TabIndex = 0
        Guna2CheckBox13.Text = "Phone No."
        Guna2CheckBox13.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox13.UncheckedState.BorderRadius = 0
        Guna2CheckBox13.UncheckedState.BorderThickness = 0
        Guna2CheckBox13.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox15
        ' 
        Guna2CheckBox15.AutoSize = True
        Guna2CheckBox15.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox15.CheckedState.BorderRadius = 0
        Guna2CheckBox15.CheckedState.BorderThickness = 0
        Guna2CheckBox15.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox15.Location = New Point(183, 49)
        Guna2CheckBox15.Name = "Guna2CheckBox15"
        Guna2CheckBox15.Size = New Size(77, 16)
        Guna2CheckBox15.TabIndex = 0
        Guna2CheckBox15.Text = "ID Proof No"
        Guna2CheckBox15.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox15.UncheckedState.BorderRadius = 0
        Guna2CheckBox15.UncheckedState.BorderThickness = 0
        Guna2CheckBox15.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox16
        ' 
        Guna2CheckBox16.AutoSize = True
        Guna2CheckBox16.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox16.CheckedState.BorderRadius = 0
        Guna2CheckBox16.CheckedState.BorderThickness = 0
        Guna2CheckBox16.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox16.Location = New Point(24, 86)
        Guna2CheckBox16.Name = "Guna2CheckBox16"
        Guna2CheckBox16.Size = New Size(102, 16)
        Guna2CheckBox16.TabIndex = 0
        Guna2CheckBox16.Text = "Nominee Relation"
        Guna2CheckBox16.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox16.UncheckedState.BorderRadius = 0
        Guna2CheckBox16.UncheckedState.BorderThickness = 0
        Guna2CheckBox16.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox17
        ' 
        Guna2CheckBox17.AutoSize = True
        Guna2CheckBox17.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox17.CheckedState.BorderRadius = 0
        Guna2CheckBox17.CheckedState.BorderThickness = 0
        Guna2CheckBox17.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox17.Location = New Point(353, 15)
        Guna2CheckBox17.Name = "Guna2CheckBox17"
        Guna2CheckBox17.Size = New Size(101, 16)
        Guna2CheckBox17.TabIndex = 0
        Guna2CheckBox17.Text = "Nominee Address"
        Guna2CheckBox17.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox17.UncheckedState.BorderRadius = 0
        Guna2CheckBox17.UncheckedState.BorderThickness = 0
        Guna2CheckBox17.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox18
        ' 
        Guna2CheckBox18.AutoSize = True
        Guna2CheckBox18.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox18.CheckedState.BorderRadius = 0
        Guna2CheckBox18.CheckedState.BorderThickness = 0
        Guna2CheckBox18.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox18.Location = New Point(24, 49)
        Guna2CheckBox18.Name = "Guna2CheckBox18"
        Guna2CheckBox18.Size = New Size(93, 16)
        Guna2CheckBox18.TabIndex = 0
        Guna2CheckBox18.Text = "Nominee Name"
        Guna2CheckBox18.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox18.UncheckedState.BorderRadius = 0
        Guna2CheckBox18.UncheckedState.BorderThickness = 0
        Guna2CheckBox18.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox19
        ' 
        Guna2CheckBox19.AutoSize = True
        Guna2CheckBox19.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox19.CheckedState.BorderRadius = 0
        Guna2CheckBox19.CheckedState.BorderThickness = 0
        Guna2CheckBox19.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox19.Location = New Point(183, 15)
        Guna2CheckBox19.Name = "Guna2CheckBox19"
        Guna2CheckBox19.Size = New Size(90, 16)
        Guna2CheckBox19.TabIndex = 0
        Guna2CheckBox19.Text = "Nominee Code"
        Guna2CheckBox19.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox19.UncheckedState.BorderRadius = 0
        Guna2CheckBox19.UncheckedState.BorderThickness = 0
        Guna2CheckBox19.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox20
        ' 
        Guna2CheckBox20.AutoSize = True
        Guna2CheckBox20.BackColor = Color.DarkSlateGray
        Guna2CheckBox20.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox20.CheckedState.BorderRadius = 0
        Guna2CheckBox20.CheckedState.BorderThickness = 0
        Guna2CheckBox20.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox20.Location = New Point(24, 15)
        Guna2CheckBox20.Name = "Guna2CheckBox20"
        Guna2CheckBox20.Size = New Size(87, 16)
        Guna2CheckBox20.TabIndex = 0
        Guna2CheckBox20.Text = "Nominee Type"
        Guna2CheckBox20.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox20.UncheckedState.BorderRadius = 0
        Guna2CheckBox20.UncheckedState.BorderThickness = 0
        Guna2CheckBox20.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox20.UseVisualStyleBackColor = False
        ' 
        ' Guna2Button3
        ' 
        Guna2Button3.CustomizableEdges = CustomizableEdges11
        Guna2Button3.DisabledState.BorderColor = Color.DarkGray
        Guna2Button3.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button3.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button3.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button3.FillColor = Color.Red
        Guna2Button3.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button3.ForeColor = Color.White
        Guna2Button3.Location = New Point(367, 330)
        Guna2Button3.Name = "Guna2Button3"
        Guna2Button3.ShadowDecoration.CustomizableEdges = CustomizableEdges12
        Guna2Button3.Size = New Size(118, 37)
        Guna2Button3.TabIndex = 9
        Guna2Button3.Text = "Close"
        ' 
        ' Guna2CustomGradientPanel1
        ' 
        Guna2CustomGradientPanel1.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2CustomGradientPanel1.BorderThickness = 2
        Guna2CustomGradientPanel1.Controls.Add(RichTextBox1)
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel5)
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel3)
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel2)
        Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges5
        Guna2CustomGradientPanel1.Location = New Point(12, 12)
        Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges6
        Guna2CustomGradientPanel1.Size = New Size(1030, 557)
        Guna2CustomGradientPanel1.TabIndex = 4
        ' 
        ' RichTextBox1
        ' 
        RichTextBox1.BackColor = Color.Green
        RichTextBox1.Font = New Font("Segoe UI", 17F, FontStyle.Regular, GraphicsUnit.Point)
        RichTextBox1.ForeColor = Color.White
        RichTextBox1.Location = New Point(508, 461)
        RichTextBox1.Name = "RichTextBox1"
        RichTextBox1.ReadOnly = True
        RichTextBox1.ScrollBars = RichTextBoxScrollBars.None
        RichTextBox1.ShortcutsEnabled = False
        RichTextBox1.Size = New Size(510, 71)
        RichTextBox1.TabIndex = 0
        RichTextBox1.Text = "N.B. All applied changes will " & vbLf & "be reflacted on  Member Entry form"
        ' 
        ' Guna2CustomGradientPanel5
        ' 
        Guna2CustomGradientPanel5.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2CustomGradientPanel5.BorderThickness = 2
        Guna2CustomGradientPanel5.Controls.Add(GroupBox7)
        Guna2CustomGradientPanel5.Controls.Add(GroupBox6)
        Guna2CustomGradientPanel5.Controls.Add(GroupBox2)
        Guna2CustomGradientPanel5.Controls.Add(Guna2Button1)
        Guna2CustomGradientPanel5.Controls.Add(Guna2Button3)
        Guna2CustomGradientPanel5.CustomizableEdges = CustomizableEdges7
        Guna2CustomGradientPanel5.Location = New Point(508, 40)
        Guna2CustomGradientPanel5.Name = "Guna2CustomGradientPanel5"
        Guna2CustomGradientPanel5.ShadowDecoration.CustomizableEdges = CustomizableEdges8
        Guna2CustomGradientPanel5.Size = New Size(510, 415)
        Guna2CustomGradientPanel5.TabIndex = 6
        ' 
        ' GroupBox7
        ' 
        GroupBox7.BackColor = Color.Transparent
        GroupBox7.Controls.Add(Guna2CheckBox38)
        GroupBox7.Controls.Add(Guna2CheckBox36)
        GroupBox7.Controls.Add(Guna2CheckBox37)
        GroupBox7.Controls.Add(Guna2CheckBox30)
        GroupBox7.Controls.Add(Guna2CheckBox35)
        GroupBox7.Location = New Point(8, 133)
        GroupBox7.Name = "GroupBox7"
        GroupBox7.Size = New Size(489, 90)
        GroupBox7.TabIndex = 15
        GroupBox7.TabStop = False
        GroupBox7.Text = "Pictures"
        ' 
        ' Guna2CheckBox38
        ' 
        Guna2CheckBox38.AutoSize = True
        Guna2CheckBox38.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox38.CheckedState.BorderRadius = 0
        Guna2CheckBox38.CheckedState.BorderThickness = 0
        Guna2CheckBox38.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox38.Location = New Point(199, 53)
        Guna2CheckBox38.Name = "Guna2CheckBox38"
        Guna2CheckBox38.Size = New Size(61, 16)
        Guna2CheckBox38.TabIndex = 0
        Guna2CheckBox38.Text = "Remarks"
        Guna2CheckBox38.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox38.UncheckedState.BorderRadius = 0
        Guna2CheckBox38.UncheckedState.BorderThickness = 0
        Guna2CheckBox38.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox36
        ' 
        Guna2CheckBox36.AutoSize = True
        Guna2CheckBox36.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox36.CheckedState.BorderRadius = 0
        Guna2CheckBox36.CheckedState.BorderThickness = 0
        Guna2CheckBox36.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox36.Location = New Point(324, 25)
        Guna2CheckBox36.Name = "Guna2CheckBox36"
        Guna2CheckBox36.Size = New Size(79, 16)
        Guna2CheckBox36.TabIndex = 0
        Guna2CheckBox36.Text = "Document 1"
        Guna2CheckBox36.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox36.UncheckedState.BorderRadius = 0
        Guna2CheckBox36.UncheckedState.BorderThickness = 0
        Guna2CheckBox36.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox37
        ' 
        Guna2CheckBox37.AutoSize = True
        Guna2CheckBox37.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox37.CheckedState.BorderRadius = 0
        Guna2CheckBox37.CheckedState.BorderThickness = 0
        Guna2CheckBox37.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox37.Location = New Point(29, 53)
        Guna2CheckBox37.Name = "Guna2CheckBox37"
        Guna2CheckBox37.Size = New Size(82, 16)
        Guna2CheckBox37.TabIndex = 0
        Guna2CheckBox37.Text = "Document 2 "
        Guna2CheckBox37.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox37.UncheckedState.BorderRadius = 0
        Guna2CheckBox37.UncheckedState.BorderThickness = 0
        Guna2CheckBox37.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox30
        ' 
        Guna2CheckBox30.AutoSize = True
        Guna2CheckBox30.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox30.CheckedState.BorderRadius = 0
        Guna2CheckBox30.CheckedState.BorderThickness = 0
        Guna2CheckBox30.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox30.Location = New Point(199, 22)
        Guna2CheckBox30.Name = "Guna2CheckBox30"
        Guna2CheckBox30.Size = New Size(83, 16)
        Guna2CheckBox30.TabIndex = 0
        Guna2CheckBox30.Text = "Member Sign"
        Guna2CheckBox30.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox30.UncheckedState.BorderRadius = 0
        Guna2CheckBox30.UncheckedState.BorderThickness = 0
        Guna2CheckBox30.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox35
        ' 
        Guna2CheckBox35.AutoSize = True
        Guna2CheckBox35.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox35.CheckedState.BorderRadius = 0
        Guna2CheckBox35.CheckedState.BorderThickness = 0
        Guna2CheckBox35.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox35.Location = New Point(29, 22)
        Guna2CheckBox35.Name = "Guna2CheckBox35"
        Guna2CheckBox35.Size = New Size(91, 16)
        Guna2CheckBox35.TabIndex = 0
        Guna2CheckBox35.Text = "Member Photo"
        Guna2CheckBox35.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox35.UncheckedState.BorderRadius = 0
        Guna2CheckBox35.UncheckedState.BorderThickness = 0
        Guna2CheckBox35.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' GroupBox6
        ' 
        GroupBox6.BackColor = Color.Transparent
        GroupBox6.Controls.Add(Guna2CheckBox31)
        GroupBox6.Controls.Add(Guna2CheckBox32)
        GroupBox6.Location = New Point(8, 66)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Size = New Size(489, 56)
        GroupBox6.TabIndex = 15
        GroupBox6.TabStop = False
        GroupBox6.Text = "Introducer Information"
        ' 
        ' Guna2CheckBox31
        ' 
        Guna2CheckBox31.AutoSize = True
        Guna2CheckBox31.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox31.CheckedState.BorderRadius = 0
        Guna2CheckBox31.CheckedState.BorderThickness = 0
        Guna2CheckBox31.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox31.Location = New Point(199, 22)
        Guna2CheckBox31.Name = "Guna2CheckBox31"
        Guna2CheckBox31.Size = New Size(74, 16)
        Guna2CheckBox31.TabIndex = 0
        Guna2CheckBox31.Text = "Intro Name"
        Guna2CheckBox31.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox31.UncheckedState.BorderRadius = 0
        Guna2CheckBox31.UncheckedState.BorderThickness = 0
        Guna2CheckBox31.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CheckBox32
        ' 
        Guna2CheckBox32.AutoSize = True
        Guna2CheckBox32.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox32.CheckedState.BorderRadius = 0
        Guna2CheckBox32.CheckedState.BorderThickness = 0
        Guna2CheckBox32.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2CheckBox32.Location = New Point(29, 22)
        Guna2CheckBox32.Name = "Guna2CheckBox32"
        Guna2CheckBox32.Size = New Size(71, 16)
        Guna2CheckBox32.TabIndex = 0
        Guna2CheckBox32.Text = "Intro Code"
        Guna2CheckBox32.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        Guna2CheckBox32.UncheckedState.BorderRadius = 0
        Guna2CheckBox32.UncheckedState.BorderThickness = 0
        Guna2CheckBox32.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2CustomGradientPanel2
        ' 
        Guna2CustomGradientPanel2.Controls.Add(Guna2HtmlLabel1)
        Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges3
        Guna2CustomGradientPanel2.FillColor = Color.Green
        Guna2CustomGradientPanel2.FillColor4 = Color.Green
        Guna2CustomGradientPanel2.Location = New Point(3, 3)
        Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges4
        Guna2CustomGradientPanel2.Size = New Size(1024, 32)
        Guna2CustomGradientPanel2.TabIndex = 0
        ' 
        ' Guna2HtmlLabel1
        ' 
        Guna2HtmlLabel1.BackColor = Color.Transparent
        Guna2HtmlLabel1.Font = New Font("Segoe UI", 10F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel1.ForeColor = Color.White
        Guna2HtmlLabel1.Location = New Point(433, 7)
        Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Guna2HtmlLabel1.Size = New Size(158, 19)
        Guna2HtmlLabel1.TabIndex = 0
        Guna2HtmlLabel1.Text = "Member Entry Validation"
        ' 
        ' MemberAddValidation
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
        Name = "MemberAddValidation"
        StartPosition = FormStartPosition.CenterScreen
        Text = "MemberAddValidation"
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        Guna2CustomGradientPanel3.ResumeLayout(False)
        GroupBox5.ResumeLayout(False)
        GroupBox5.PerformLayout()
        GroupBox4.ResumeLayout(False)
        GroupBox4.PerformLayout()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        Guna2CustomGradientPanel1.ResumeLayout(False)
        Guna2CustomGradientPanel5.ResumeLayout(False)
        GroupBox7.ResumeLayout(False)
        GroupBox7.PerformLayout()
        GroupBox6.ResumeLayout(False)
        GroupBox6.PerformLayout()
        Guna2CustomGradientPanel2.ResumeLayout(False)
        Guna2CustomGradientPanel2.PerformLayout()
        ResumeLayout(False)
    End Sub

    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Guna2CheckBox9 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox8 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox6 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox10 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox5 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox7 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox3 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox4 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox2 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox1 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2Button3 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel5 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Guna2CheckBox12 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox13 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox15 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox16 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox17 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox18 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox19 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox20 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Guna2CheckBox33 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox34 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Guna2CheckBox11 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox14 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox21 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox22 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox23 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox24 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox25 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox26 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox29 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox28 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox27 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Guna2CheckBox31 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox32 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Guna2CheckBox38 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox36 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox37 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox30 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox35 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents RichTextBox1 As RichTextBox
End Class
