<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MemberClosure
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
        Dim CustomizableEdges23 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges24 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges25 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges26 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges27 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges28 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges29 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges30 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges31 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges32 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges33 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges34 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges35 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges36 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges37 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges38 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges39 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges40 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges41 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges42 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges43 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges44 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges45 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges46 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges47 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges48 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges49 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges50 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges51 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges52 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges53 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges54 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges55 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges56 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges57 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges58 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges59 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges60 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges61 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges62 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges63 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges64 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges65 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges66 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges67 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges68 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        GroupBox1 = New GroupBox()
        Guna2TextBox11 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox10 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox9 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox8 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox7 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox6 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox5 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2DateTimePicker1 = New Guna.UI2.WinForms.Guna2DateTimePicker()
        RichTextBox1 = New RichTextBox()
        Guna2TextBox4 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox2 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2HtmlLabel7 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel10 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel6 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel13 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel12 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel9 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel11 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel8 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel5 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2TextBox3 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        DataGridView1 = New DataGridView()
        Sl = New DataGridViewTextBoxColumn()
        mcode = New DataGridViewTextBoxColumn()
        mname = New DataGridViewTextBoxColumn()
        gender = New DataGridViewTextBoxColumn()
        dob = New DataGridViewTextBoxColumn()
        pan = New DataGridViewTextBoxColumn()
        phone = New DataGridViewTextBoxColumn()
        nominee = New DataGridViewTextBoxColumn()
        aadhar = New DataGridViewTextBoxColumn()
        Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        GroupBox8 = New GroupBox()
        Guna2DateTimePicker4 = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Guna2ComboBox3 = New Guna.UI2.WinForms.Guna2ComboBox()
        Guna2ComboBox2 = New Guna.UI2.WinForms.Guna2ComboBox()
        Guna2ComboBox1 = New Guna.UI2.WinForms.Guna2ComboBox()
        Guna2DateTimePicker3 = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Guna2DateTimePicker2 = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Guna2TextBox17 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox16 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox19 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox18 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox15 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2HtmlLabel25 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel22 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel19 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel27 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel24 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel21 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel18 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel26 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel23 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel20 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel17 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        GroupBox7 = New GroupBox()
        Guna2TextBox14 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox13 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2TextBox12 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2HtmlLabel16 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel15 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel14 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        GroupBox2 = New GroupBox()
        Guna2CustomGradientPanel4 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2Button8 = New Guna.UI2.WinForms.Guna2Button()
        Guna2Button7 = New Guna.UI2.WinForms.Guna2Button()
        Guna2Button6 = New Guna.UI2.WinForms.Guna2Button()
        GroupBox6 = New GroupBox()
        GroupBox5 = New GroupBox()
        GroupBox3 = New GroupBox()
        GroupBox4 = New GroupBox()
        Guna2Button5 = New Guna.UI2.WinForms.Guna2Button()
        Guna2TextBox1 = New Guna.UI2.WinForms.Guna2TextBox()
        GroupBox1.SuspendLayout()
        Guna2CustomGradientPanel3.SuspendLayout()
        CType(DataGridView1, ComponentModel.ISupportInitialize).BeginInit()
        Guna2CustomGradientPanel2.SuspendLayout()
        Guna2CustomGradientPanel1.SuspendLayout()
        GroupBox8.SuspendLayout()
        GroupBox7.SuspendLayout()
        GroupBox2.SuspendLayout()
        Guna2CustomGradientPanel4.SuspendLayout()
        GroupBox4.SuspendLayout()
        SuspendLayout()
        ' 
        ' GroupBox1
        ' 
        GroupBox1.BackColor = Color.Transparent
        GroupBox1.Controls.Add(Guna2TextBox11)
        GroupBox1.Controls.Add(Guna2TextBox10)
        GroupBox1.Controls.Add(Guna2TextBox9)
        GroupBox1.Controls.Add(Guna2TextBox8)
        GroupBox1.Controls.Add(Guna2TextBox7)
        GroupBox1.Controls.Add(Guna2TextBox6)
        GroupBox1.Controls.Add(Guna2TextBox5)
        GroupBox1.Controls.Add(Guna2DateTimePicker1)
        GroupBox1.Controls.Add(RichTextBox1)
        GroupBox1.Controls.Add(Guna2TextBox4)
        GroupBox1.Controls.Add(Guna2TextBox2)
        GroupBox1.Controls.Add(Guna2HtmlLabel7)
        GroupBox1.Controls.Add(Guna2HtmlLabel4)
        GroupBox1.Controls.Add(Guna2HtmlLabel10)
        GroupBox1.Controls.Add(Guna2HtmlLabel6)
        GroupBox1.Controls.Add(Guna2HtmlLabel13)
        GroupBox1.Controls.Add(Guna2HtmlLabel12)
        GroupBox1.Controls.Add(Guna2HtmlLabel9)
        GroupBox1.Controls.Add(Guna2HtmlLabel3)
        GroupBox1.Controls.Add(Guna2HtmlLabel11)
        GroupBox1.Controls.Add(Guna2HtmlLabel8)
        GroupBox1.Controls.Add(Guna2HtmlLabel5)
        GroupBox1.Controls.Add(Guna2HtmlLabel2)
        GroupBox1.Controls.Add(Guna2TextBox3)
        GroupBox1.Location = New Point(12, 14)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(831, 166)
        GroupBox1.TabIndex = 14
        GroupBox1.TabStop = False
        GroupBox1.Text = "Personal Details"
        ' 
        ' Guna2TextBox11
        ' 
        Guna2TextBox11.CustomizableEdges = CustomizableEdges1
        Guna2TextBox11.DefaultText = ""
        Guna2TextBox11.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox11.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox11.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox11.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox11.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox11.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox11.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox11.Location = New Point(631, 122)
        Guna2TextBox11.Name = "Guna2TextBox11"
        Guna2TextBox11.PasswordChar = Chr(0)
        Guna2TextBox11.PlaceholderText = ""
        Guna2TextBox11.SelectedText = ""
        Guna2TextBox11.ShadowDecoration.CustomizableEdges = CustomizableEdges2
        Guna2TextBox11.Size = New Size(164, 22)
        Guna2TextBox11.TabIndex = 17
        ' 
        ' Guna2TextBox10
        ' 
        Guna2TextBox10.CustomizableEdges = CustomizableEdges3
        Guna2TextBox10.DefaultText = ""
        Guna2TextBox10.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox10.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox10.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox10.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox10.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox10.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox10.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox10.Location = New Point(352, 120)
        Guna2TextBox10.Name = "Guna2TextBox10"
        Guna2TextBox10.PasswordChar = Chr(0)
        Guna2TextBox10.PlaceholderText = ""
        Guna2TextBox10.SelectedText = ""
        Guna2TextBox10.ShadowDecoration.CustomizableEdges = CustomizableEdges4
        Guna2TextBox10.Size = New Size(164, 24)
        Guna2TextBox10.TabIndex = 16
        ' 
        ' Guna2TextBox9
        ' 
        Guna2TextBox9.CustomizableEdges = CustomizableEdges5
        Guna2TextBox9.DefaultText = ""
        Guna2TextBox9.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox9.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox9.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox9.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox9.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox9.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox9.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox9.Location = New Point(69, 122)
        Guna2TextBox9.Name = "Guna2TextBox9"
        Guna2TextBox9.PasswordChar = Chr(0)
        Guna2TextBox9.PlaceholderText = ""
        Guna2TextBox9.SelectedText = ""
        Guna2TextBox9.ShadowDecoration.CustomizableEdges = CustomizableEdges6
        Guna2TextBox9.Size = New Size(168, 22)
        Guna2TextBox9.TabIndex = 15
        ' 
        ' Guna2TextBox8
        ' 
        Guna2TextBox8.CustomizableEdges = CustomizableEdges7
        Guna2TextBox8.DefaultText = ""
        Guna2TextBox8.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox8.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox8.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox8.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox8.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox8.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox8.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox8.Location = New Point(631, 95)
        Guna2TextBox8.Name = "Guna2TextBox8"
        Guna2TextBox8.PasswordChar = Chr(0)
        Guna2TextBox8.PlaceholderText = ""
        Guna2TextBox8.SelectedText = ""
        Guna2TextBox8.ShadowDecoration.CustomizableEdges = CustomizableEdges8
        Guna2TextBox8.Size = New Size(164, 21)
        Guna2TextBox8.TabIndex = 14
        ' 
        ' Guna2TextBox7
        ' 
        Guna2TextBox7.CustomizableEdges = CustomizableEdges9
        Guna2TextBox7.DefaultText = ""
        Guna2TextBox7.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox7.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox7.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox7.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox7.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox7.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox7.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox7.Location = New Point(352, 92)
        Guna2TextBox7.Name = "Guna2TextBox7"
        Guna2TextBox7.PasswordChar = Chr(0)
        Guna2TextBox7.PlaceholderText = ""
        Guna2TextBox7.SelectedText = ""
        Guna2TextBox7.ShadowDecoration.CustomizableEdges = CustomizableEdges10
        Guna2TextBox7.Size = New Size(164, 21)
        Guna2TextBox7.TabIndex = 14
        ' 
        ' Guna2TextBox6
        ' 
        Guna2TextBox6.CustomizableEdges = CustomizableEdges11
        Guna2TextBox6.DefaultText = ""
        Guna2TextBox6.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox6.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox6.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox6.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox6.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox6.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox6.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox6.Location = New Point(68, 92)
        Guna2TextBox6.Name = "Guna2TextBox6"
        Guna2TextBox6.PasswordChar = Chr(0)
        Guna2TextBox6.PlaceholderText = ""
        Guna2TextBox6.SelectedText = ""
        Guna2TextBox6.ShadowDecoration.CustomizableEdges = CustomizableEdges12
        Guna2TextBox6.Size = New Size(169, 21)
        Guna2TextBox6.TabIndex = 14
        ' 
        ' Guna2TextBox5
        ' 
        Guna2TextBox5.CustomizableEdges = CustomizableEdges13
        Guna2TextBox5.DefaultText = ""
        Guna2TextBox5.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox5.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox5.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox5.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox5.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox5.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox5.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox5.Location = New Point(631, 49)
        Guna2TextBox5.Name = "Guna2TextBox5"
        Guna2TextBox5.PasswordChar = Chr(0)
        Guna2TextBox5.PlaceholderText = ""
        Guna2TextBox5.SelectedText = ""
        Guna2TextBox5.ShadowDecoration.CustomizableEdges = CustomizableEdges14
        Guna2TextBox5.Size = New Size(164, 30)
        Guna2TextBox5.TabIndex = 13
        ' 
        ' Guna2DateTimePicker1
        ' 
        Guna2DateTimePicker1.Checked = True
        Guna2DateTimePicker1.CustomizableEdges = CustomizableEdges15
        Guna2DateTimePicker1.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2DateTimePicker1.Format = DateTimePickerFormat.[Short]
        Guna2DateTimePicker1.Location = New Point(352, 47)
        Guna2DateTimePicker1.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Guna2DateTimePicker1.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Guna2DateTimePicker1.Name = "Guna2DateTimePicker1"
        Guna2DateTimePicker1.ShadowDecoration.CustomizableEdges = CustomizableEdges16
        Guna2DateTimePicker1.Size = New Size(164, 32)
        Guna2DateTimePicker1.TabIndex = 12
        Guna2DateTimePicker1.Value = New Date(2023, 9, 11, 18, 2, 58, 707)
        ' 
        ' RichTextBox1
        ' 
        RichTextBox1.Location = New Point(68, 46)
        RichTextBox1.Name = "RichTextBox1"
        RichTextBox1.Size = New Size(169, 41)
        RichTextBox1.TabIndex = 11
        RichTextBox1.Text = ""
        ' 
        ' Guna2TextBox4
        ' 
        Guna2TextBox4.CustomizableEdges = CustomizableEdges17
        Guna2TextBox4.DefaultText = ""
        Guna2TextBox4.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox4.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox4.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox4.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox4.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox4.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox4.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox4.Location = New Point(631, 19)
        Guna2TextBox4.Name = "Guna2TextBox4"
        Guna2TextBox4.PasswordChar = Chr(0)
        Guna2TextBox4.PlaceholderText = ""
        Guna2TextBox4.SelectedText = ""
        Guna2TextBox4.ShadowDecoration.CustomizableEdges = CustomizableEdges18
        Guna2TextBox4.Size = New Size(164, 21)
        Guna2TextBox4.TabIndex = 10
        ' 
        ' Guna2TextBox2
        ' 
        Guna2TextBox2.CustomizableEdges = CustomizableEdges19
        Guna2TextBox2.DefaultText = ""
        Guna2TextBox2.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox2.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox2.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox2.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox2.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox2.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox2.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox2.Location = New Point(352, 19)
        Guna2TextBox2.Name = "Guna2TextBox2"
        Guna2TextBox2.PasswordChar = Chr(0)
        Guna2TextBox2.PlaceholderText = ""
        Guna2TextBox2.SelectedText = ""
        Guna2TextBox2.ShadowDecoration.CustomizableEdges = CustomizableEdges20
        Guna2TextBox2.Size = New Size(164, 21)
        Guna2TextBox2.TabIndex = 9
        ' 
        ' Guna2HtmlLabel7
        ' 
        Guna2HtmlLabel7.BackColor = Color.Transparent
        Guna2HtmlLabel7.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel7.Location = New Point(551, 54)
        Guna2HtmlLabel7.Name = "Guna2HtmlLabel7"
        Guna2HtmlLabel7.Size = New Size(19, 14)
        Guna2HtmlLabel7.TabIndex = 8
        Guna2HtmlLabel7.Text = "Age"
        ' 
        ' Guna2HtmlLabel4
        ' 
        Guna2HtmlLabel4.BackColor = Color.Transparent
        Guna2HtmlLabel4.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel4.Location = New Point(551, 26)
        Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Guna2HtmlLabel4.Size = New Size(27, 14)
        Guna2HtmlLabel4.TabIndex = 8
        Guna2HtmlLabel4.Text = "Office"
        ' 
        ' Guna2HtmlLabel10
        ' 
        Guna2HtmlLabel10.BackColor = Color.Transparent
        Guna2HtmlLabel10.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel10.Location = New Point(551, 99)
        Guna2HtmlLabel10.Name = "Guna2HtmlLabel10"
        Guna2HtmlLabel10.Size = New Size(68, 14)
        Guna2HtmlLabel10.TabIndex = 8
        Guna2HtmlLabel10.Text = "Retirement Date"
        ' 
        ' Guna2HtmlLabel6
        ' 
        Guna2HtmlLabel6.BackColor = Color.Transparent
        Guna2HtmlLabel6.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel6.Location = New Point(271, 54)
        Guna2HtmlLabel6.Name = "Guna2HtmlLabel6"
        Guna2HtmlLabel6.Size = New Size(61, 14)
        Guna2HtmlLabel6.TabIndex = 8
        Guna2HtmlLabel6.Text = "Member D.O.B"
        ' 
        ' Guna2HtmlLabel13
        ' 
        Guna2HtmlLabel13.BackColor = Color.Transparent
        Guna2HtmlLabel13.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel13.Location = New Point(552, 130)
        Guna2HtmlLabel13.Name = "Guna2HtmlLabel13"
        Guna2HtmlLabel13.Size = New Size(35, 14)
        Guna2HtmlLabel13.TabIndex = 8
        Guna2HtmlLabel13.Text = "PAN No"
        ' 
        ' Guna2HtmlLabel12
        ' 
        Guna2HtmlLabel12.BackColor = Color.Transparent
        Guna2HtmlLabel12.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel12.Location = New Point(273, 126)
        Guna2HtmlLabel12.Name = "Guna2HtmlLabel12"
        Guna2HtmlLabel12.Size = New Size(34, 14)
        Guna2HtmlLabel12.TabIndex = 8
        Guna2HtmlLabel12.Text = "Email id"
        ' 
        ' Guna2HtmlLabel9
        ' 
        Guna2HtmlLabel9.BackColor = Color.Transparent
        Guna2HtmlLabel9.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel9.Location = New Point(273, 97)
        Guna2HtmlLabel9.Name = "Guna2HtmlLabel9"
        Guna2HtmlLabel9.Size = New Size(44, 14)
        Guna2HtmlLabel9.TabIndex = 8
        Guna2HtmlLabel9.Text = "Phone No."
        ' 
        ' Guna2HtmlLabel3
        ' 
        Guna2HtmlLabel3.BackColor = Color.Transparent
        Guna2HtmlLabel3.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel3.Location = New Point(271, 24)
        Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Guna2HtmlLabel3.Size = New Size(61, 14)
        Guna2HtmlLabel3.TabIndex = 8
        Guna2HtmlLabel3.Text = "Gurdian Name"
        ' 
        ' Guna2HtmlLabel11
        ' 
        Guna2HtmlLabel11.BackColor = Color.Transparent
        Guna2HtmlLabel11.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel11.Location = New Point(6, 130)
        Guna2HtmlLabel11.Name = "Guna2HtmlLabel11"
        Guna2HtmlLabel11.Size = New Size(38, 14)
        Guna2HtmlLabel11.TabIndex = 8
        Guna2HtmlLabel11.Text = "Pin Code"
        ' 
        ' Guna2HtmlLabel8
        ' 
        Guna2HtmlLabel8.BackColor = Color.Transparent
        Guna2HtmlLabel8.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel8.Location = New Point(6, 95)
        Guna2HtmlLabel8.Name = "Guna2HtmlLabel8"
        Guna2HtmlLabel8.Size = New Size(51, 14)
        Guna2HtmlLabel8.TabIndex = 8
        Guna2HtmlLabel8.Text = "Joining Date"
        ' 
        ' Guna2HtmlLabel5
        ' 
        Guna2HtmlLabel5.BackColor = Color.Transparent
        Guna2HtmlLabel5.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel5.Location = New Point(6, 49)
        Guna2HtmlLabel5.Name = "Guna2HtmlLabel5"
        Guna2HtmlLabel5.Size = New Size(35, 14)
        Guna2HtmlLabel5.TabIndex = 8
        Guna2HtmlLabel5.Text = "Address"
        ' 
        ' Guna2HtmlLabel2
        ' 
        Guna2HtmlLabel2.BackColor = Color.Transparent
        Guna2HtmlLabel2.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel2.Location = New Point(6, 19)
        Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Guna2HtmlLabel2.Size = New Size(28, 14)
        Guna2HtmlLabel2.TabIndex = 8
        Guna2HtmlLabel2.Text = "Name"
        ' 
        ' Guna2TextBox3
        ' 
        Guna2TextBox3.CustomizableEdges = CustomizableEdges21
        Guna2TextBox3.DefaultText = ""
        Guna2TextBox3.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox3.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox3.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox3.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox3.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox3.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox3.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox3.Location = New Point(67, 17)
        Guna2TextBox3.Name = "Guna2TextBox3"
        Guna2TextBox3.PasswordChar = Chr(0)
        Guna2TextBox3.PlaceholderText = ""
        Guna2TextBox3.SelectedText = ""
        Guna2TextBox3.ShadowDecoration.CustomizableEdges = CustomizableEdges22
        Guna2TextBox3.Size = New Size(170, 22)
        Guna2TextBox3.TabIndex = 7
        ' 
        ' Guna2CustomGradientPanel3
        ' 
        Guna2CustomGradientPanel3.BackColor = Color.DarkSalmon
        Guna2CustomGradientPanel3.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2CustomGradientPanel3.BorderThickness = 2
        Guna2CustomGradientPanel3.Controls.Add(GroupBox1)
        Guna2CustomGradientPanel3.CustomizableEdges = CustomizableEdges23
        Guna2CustomGradientPanel3.FillColor = Color.FromArgb(CByte(255), CByte(192), CByte(255))
        Guna2CustomGradientPanel3.FillColor4 = Color.FromArgb(CByte(255), CByte(192), CByte(255))
        Guna2CustomGradientPanel3.Location = New Point(169, 36)
        Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Guna2CustomGradientPanel3.ShadowDecoration.CustomizableEdges = CustomizableEdges24
        Guna2CustomGradientPanel3.Size = New Size(858, 191)
        Guna2CustomGradientPanel3.TabIndex = 4
        ' 
        ' DataGridView1
        ' 
        DataGridView1.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView1.Columns.AddRange(New DataGridViewColumn() {Sl, mcode, mname, gender, dob, pan, phone, nominee, aadhar})
        DataGridView1.Dock = DockStyle.Fill
        DataGridView1.Location = New Point(3, 16)
        DataGridView1.Name = "DataGridView1"
        DataGridView1.RowTemplate.Height = 25
        DataGridView1.Size = New Size(471, 149)
        DataGridView1.TabIndex = 0
        ' 
        ' Sl
        ' 
        Sl.HeaderText = "SL"
        Sl.Name = "Sl"
        ' 
        ' mcode
        ' 
        mcode.HeaderText = "M Code"
        mcode.Name = "mcode"
        ' 
        ' mname
        ' 
        mname.HeaderText = "M Name"
        mname.Name = "mname"
        ' 
        ' gender
        ' 
        gender.HeaderText = "Gender"
        gender.Name = "gender"
        ' 
        ' dob
        ' 
        dob.HeaderText = "D. O. B"
        dob.Name = "dob"
        ' 
        ' pan
        ' 
        pan.HeaderText = "PAN No"
        pan.Name = "pan"
        ' 
        ' phone
        ' 
        phone.HeaderText = "Phone"
        phone.Name = "phone"
        ' 
        ' nominee
        ' 
        nominee.HeaderText = "Nominee"
        nominee.Name = "nominee"
        ' 
        ' aadhar
        ' 
        aadhar.HeaderText = "Aadhar No"
        aadhar.Name = "aadhar"
        ' 
        ' Guna2CustomGradientPanel2
        ' 
        Guna2CustomGradientPanel2.Controls.Add(Guna2HtmlLabel1)
        Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges25
        Guna2CustomGradientPanel2.FillColor = Color.Green
        Guna2CustomGradientPanel2.FillColor4 = Color.Green
        Guna2CustomGradientPanel2.Location = New Point(3, 3)
        Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges26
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
        Guna2HtmlLabel1.Size = New Size(104, 19)
        Guna2HtmlLabel1.TabIndex = 0
        Guna2HtmlLabel1.Text = "Member Closure"
        ' 
        ' Guna2CustomGradientPanel1
        ' 
        Guna2CustomGradientPanel1.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2CustomGradientPanel1.BorderThickness = 2
        Guna2CustomGradientPanel1.Controls.Add(GroupBox8)
        Guna2CustomGradientPanel1.Controls.Add(GroupBox7)
        Guna2CustomGradientPanel1.Controls.Add(GroupBox2)
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel4)
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel3)
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel2)
        Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges27
        Guna2CustomGradientPanel1.Location = New Point(12, 12)
        Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges28
        Guna2CustomGradientPanel1.Size = New Size(1030, 557)
        Guna2CustomGradientPanel1.TabIndex = 4
        ' 
        ' GroupBox8
        ' 
        GroupBox8.Controls.Add(Guna2DateTimePicker4)
        GroupBox8.Controls.Add(Guna2ComboBox3)
        GroupBox8.Controls.Add(Guna2ComboBox2)
        GroupBox8.Controls.Add(Guna2ComboBox1)
        GroupBox8.Controls.Add(Guna2DateTimePicker3)
        GroupBox8.Controls.Add(Guna2DateTimePicker2)
        GroupBox8.Controls.Add(Guna2TextBox17)
        GroupBox8.Controls.Add(Guna2TextBox16)
        GroupBox8.Controls.Add(Guna2TextBox19)
        GroupBox8.Controls.Add(Guna2TextBox18)
        GroupBox8.Controls.Add(Guna2TextBox15)
        GroupBox8.Controls.Add(Guna2HtmlLabel25)
        GroupBox8.Controls.Add(Guna2HtmlLabel22)
        GroupBox8.Controls.Add(Guna2HtmlLabel19)
        GroupBox8.Controls.Add(Guna2HtmlLabel27)
        GroupBox8.Controls.Add(Guna2HtmlLabel24)
        GroupBox8.Controls.Add(Guna2HtmlLabel21)
        GroupBox8.Controls.Add(Guna2HtmlLabel18)
        GroupBox8.Controls.Add(Guna2HtmlLabel26)
        GroupBox8.Controls.Add(Guna2HtmlLabel23)
        GroupBox8.Controls.Add(Guna2HtmlLabel20)
        GroupBox8.Controls.Add(Guna2HtmlLabel17)
        GroupBox8.Location = New Point(172, 407)
        GroupBox8.Name = "GroupBox8"
        GroupBox8.Size = New Size(858, 146)
        GroupBox8.TabIndex = 21
        GroupBox8.TabStop = False
        GroupBox8.Text = "Transaction Details"
        ' 
        ' Guna2DateTimePicker4
        ' 
        Guna2DateTimePicker4.Checked = True
        Guna2DateTimePicker4.CustomizableEdges = CustomizableEdges29
        Guna2DateTimePicker4.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2DateTimePicker4.Format = DateTimePickerFormat.[Short]
        Guna2DateTimePicker4.Location = New Point(406, 108)
        Guna2DateTimePicker4.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Guna2DateTimePicker4.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Guna2DateTimePicker4.Name = "Guna2DateTimePicker4"
        Guna2DateTimePicker4.ShadowDecoration.CustomizableEdges = CustomizableEdges30
        Guna2DateTimePicker4.Size = New Size(120, 21)
        Guna2DateTimePicker4.TabIndex = 7
        Guna2DateTimePicker4.Value = New Date(2023, 9, 11, 18, 29, 8, 779)
        ' 
        ' Guna2ComboBox3
        ' 
        Guna2ComboBox3.BackColor = Color.Transparent
        Guna2ComboBox3.CustomizableEdges = CustomizableEdges31
        Guna2ComboBox3.DrawMode = DrawMode.OwnerDrawFixed
        Guna2ComboBox3.DropDownStyle = ComboBoxStyle.DropDownList
        Guna2ComboBox3.FocusedColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2ComboBox3.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2ComboBox3.Font = New Font("Segoe UI", 10F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2ComboBox3.ForeColor = Color.FromArgb(CByte(68), CByte(88), CByte(112))
        Guna2ComboBox3.ItemHeight = 15
        Guna2ComboBox3.Location = New Point(146, 108)
        Guna2ComboBox3.Name = "Guna2ComboBox3"
        Guna2ComboBox3.ShadowDecoration.CustomizableEdges = CustomizableEdges32
        Guna2ComboBox3.Size = New Size(120, 21)
        Guna2ComboBox3.TabIndex = 6
        ' 
        ' Guna2ComboBox2
        ' 
        Guna2ComboBox2.BackColor = Color.Transparent
        Guna2ComboBox2.CustomizableEdges = CustomizableEdges33
        Guna2ComboBox2.DrawMode = DrawMode.OwnerDrawFixed
        Guna2ComboBox2.DropDownStyle = ComboBoxStyle.DropDownList
        Guna2ComboBox2.FocusedColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2ComboBox2.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2ComboBox2.Font = New Font("Segoe UI", 10F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2ComboBox2.ForeColor = Color.FromArgb(CByte(68), CByte(88), CByte(112))
        Guna2ComboBox2.ItemHeight = 15
        Guna2ComboBox2.Location = New Point(697, 84)
        Guna2ComboBox2.Name = "Guna2ComboBox2"
        Guna2ComboBox2.ShadowDecoration.CustomizableEdges = CustomizableEdges34
        Guna2ComboBox2.Size = New Size(120, 21)
        Guna2ComboBox2.TabIndex = 5
        ' 
        ' Guna2ComboBox1
        ' 
        Guna2ComboBox1.BackColor = Color.Transparent
        Guna2ComboBox1.CustomizableEdges = CustomizableEdges35
        Guna2ComboBox1.DrawMode = DrawMode.OwnerDrawFixed
        Guna2ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        Guna2ComboBox1.FocusedColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2ComboBox1.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2ComboBox1.Font = New Font("Segoe UI", 10F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2ComboBox1.ForeColor = Color.FromArgb(CByte(68), CByte(88), CByte(112))
        Guna2ComboBox1.ItemHeight = 15
        Guna2ComboBox1.Location = New Point(406, 81)
        Guna2ComboBox1.Name = "Guna2ComboBox1"
        Guna2ComboBox1.ShadowDecoration.CustomizableEdges = CustomizableEdges36
        Guna2ComboBox1.Size = New Size(120, 21)
        Guna2ComboBox1.TabIndex = 4
        ' 
        ' Guna2DateTimePicker3
        ' 
        Guna2DateTimePicker3.Checked = True
        Guna2DateTimePicker3.CustomizableEdges = CustomizableEdges37
        Guna2DateTimePicker3.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2DateTimePicker3.Format = DateTimePickerFormat.[Short]
        Guna2DateTimePicker3.Location = New Point(147, 79)
        Guna2DateTimePicker3.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Guna2DateTimePicker3.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Guna2DateTimePicker3.Name = "Guna2DateTimePicker3"
        Guna2DateTimePicker3.ShadowDecoration.CustomizableEdges = CustomizableEdges38
        Guna2DateTimePicker3.Size = New Size(119, 23)
        Guna2DateTimePicker3.TabIndex = 3
        Guna2DateTimePicker3.Value = New Date(2023, 9, 11, 18, 25, 24, 129)
        ' 
        ' Guna2DateTimePicker2
        ' 
        Guna2DateTimePicker2.Checked = True
        Guna2DateTimePicker2.CustomizableEdges = CustomizableEdges39
        Guna2DateTimePicker2.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2DateTimePicker2.Format = DateTimePickerFormat.[Short]
        Guna2DateTimePicker2.Location = New Point(698, 53)
        Guna2DateTimePicker2.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Guna2DateTimePicker2.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Guna2DateTimePicker2.Name = "Guna2DateTimePicker2"
        Guna2DateTimePicker2.ShadowDecoration.CustomizableEdges = CustomizableEdges40
        Guna2DateTimePicker2.Size = New Size(119, 23)
        Guna2DateTimePicker2.TabIndex = 2
        Guna2DateTimePicker2.Value = New Date(2023, 9, 11, 18, 24, 50, 841)
        ' 
        ' Guna2TextBox17
        ' 
        Guna2TextBox17.CustomizableEdges = CustomizableEdges41
        Guna2TextBox17.DefaultText = ""
        Guna2TextBox17.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox17.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox17.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox17.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox17.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox17.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox17.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox17.Location = New Point(697, 19)
        Guna2TextBox17.Name = "Guna2TextBox17"
        Guna2TextBox17.PasswordChar = Chr(0)
        Guna2TextBox17.PlaceholderText = ""
        Guna2TextBox17.SelectedText = ""
        Guna2TextBox17.ShadowDecoration.CustomizableEdges = CustomizableEdges42
        Guna2TextBox17.Size = New Size(120, 23)
        Guna2TextBox17.TabIndex = 1
        ' 
        ' Guna2TextBox16
        ' 
        Guna2TextBox16.CustomizableEdges = CustomizableEdges43
        Guna2TextBox16.DefaultText = ""
        Guna2TextBox16.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox16.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox16.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox16.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox16.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox16.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox16.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox16.Location = New Point(406, 19)
        Guna2TextBox16.Name = "Guna2TextBox16"
        Guna2TextBox16.PasswordChar = Chr(0)
        Guna2TextBox16.PlaceholderText = ""
        Guna2TextBox16.SelectedText = ""
        Guna2TextBox16.ShadowDecoration.CustomizableEdges = CustomizableEdges44
        Guna2TextBox16.Size = New Size(120, 23)
        Guna2TextBox16.TabIndex = 1
        ' 
        ' Guna2TextBox19
        ' 
        Guna2TextBox19.CustomizableEdges = CustomizableEdges45
        Guna2TextBox19.DefaultText = ""
        Guna2TextBox19.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox19.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox19.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox19.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox19.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox19.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox19.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox19.Location = New Point(406, 53)
        Guna2TextBox19.Name = "Guna2TextBox19"
        Guna2TextBox19.PasswordChar = Chr(0)
        Guna2TextBox19.PlaceholderText = ""
        Guna2TextBox19.SelectedText = ""
        Guna2TextBox19.ShadowDecoration.CustomizableEdges = CustomizableEdges46
        Guna2TextBox19.Size = New Size(120, 23)
        Guna2TextBox19.TabIndex = 1
        ' 
        ' Guna2TextBox18
        ' 
        Guna2TextBox18.CustomizableEdges = CustomizableEdges47
        Guna2TextBox18.DefaultText = ""
        Guna2TextBox18.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox18.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox18.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox18.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox18.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox18.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox18.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox18.Location = New Point(146, 45)
        Guna2TextBox18.Name = "Guna2TextBox18"
        Guna2TextBox18.PasswordChar = Chr(0)
        Guna2TextBox18.PlaceholderText = ""
        Guna2TextBox18.SelectedText = ""
        Guna2TextBox18.ShadowDecoration.CustomizableEdges = CustomizableEdges48
        Guna2TextBox18.Size = New Size(120, 23)
        Guna2TextBox18.TabIndex = 1
        ' 
        ' Guna2TextBox15
        ' 
        Guna2TextBox15.CustomizableEdges = CustomizableEdges49
        Guna2TextBox15.DefaultText = ""
        Guna2TextBox15.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox15.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox15.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox15.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox15.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox15.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox15.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox15.Location = New Point(146, 16)
        Guna2TextBox15.Name = "Guna2TextBox15"
        Guna2TextBox15.PasswordChar = Chr(0)
        Guna2TextBox15.PlaceholderText = ""
        Guna2TextBox15.SelectedText = ""
        Guna2TextBox15.ShadowDecoration.CustomizableEdges = CustomizableEdges50
        Guna2TextBox15.Size = New Size(120, 23)
        Guna2TextBox15.TabIndex = 1
        ' 
        ' Guna2HtmlLabel25
        ' 
        Guna2HtmlLabel25.BackColor = Color.Transparent
        Guna2HtmlLabel25.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel25.Location = New Point(612, 88)
        Guna2HtmlLabel25.Name = "Guna2HtmlLabel25"
        Guna2HtmlLabel25.Size = New Size(48, 14)
        Guna2HtmlLabel25.TabIndex = 0
        Guna2HtmlLabel25.Text = "Diposit A/C"
        ' 
        ' Guna2HtmlLabel22
        ' 
        Guna2HtmlLabel22.BackColor = Color.Transparent
        Guna2HtmlLabel22.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel22.Location = New Point(612, 54)
        Guna2HtmlLabel22.Name = "Guna2HtmlLabel22"
        Guna2HtmlLabel22.Size = New Size(53, 14)
        Guna2HtmlLabel22.TabIndex = 0
        Guna2HtmlLabel22.Text = "Closing Date"
        ' 
        ' Guna2HtmlLabel19
        ' 
        Guna2HtmlLabel19.BackColor = Color.Transparent
        Guna2HtmlLabel19.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel19.Location = New Point(612, 25)
        Guna2HtmlLabel19.Name = "Guna2HtmlLabel19"
        Guna2HtmlLabel19.Size = New Size(50, 14)
        Guna2HtmlLabel19.TabIndex = 0
        Guna2HtmlLabel19.Text = "Cheque No."
        ' 
        ' Guna2HtmlLabel27
        ' 
        Guna2HtmlLabel27.BackColor = Color.Transparent
        Guna2HtmlLabel27.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel27.Location = New Point(310, 114)
        Guna2HtmlLabel27.Name = "Guna2HtmlLabel27"
        Guna2HtmlLabel27.Size = New Size(55, 14)
        Guna2HtmlLabel27.TabIndex = 0
        Guna2HtmlLabel27.Text = "Cheque Date"
        ' 
        ' Guna2HtmlLabel24
        ' 
        Guna2HtmlLabel24.BackColor = Color.Transparent
        Guna2HtmlLabel24.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel24.Location = New Point(310, 81)
        Guna2HtmlLabel24.Name = "Guna2HtmlLabel24"
        Guna2HtmlLabel24.Size = New Size(52, 14)
        Guna2HtmlLabel24.TabIndex = 0
        Guna2HtmlLabel24.Text = "Trans. Mode"
        ' 
        ' Guna2HtmlLabel21
        ' 
        Guna2HtmlLabel21.BackColor = Color.Transparent
        Guna2HtmlLabel21.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel21.Location = New Point(310, 54)
        Guna2HtmlLabel21.Name = "Guna2HtmlLabel21"
        Guna2HtmlLabel21.Size = New Size(85, 14)
        Guna2HtmlLabel21.TabIndex = 0
        Guna2HtmlLabel21.Text = "Member Will Receive"
        ' 
        ' Guna2HtmlLabel18
        ' 
        Guna2HtmlLabel18.BackColor = Color.Transparent
        Guna2HtmlLabel18.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel18.Location = New Point(310, 23)
        Guna2HtmlLabel18.Name = "Guna2HtmlLabel18"
        Guna2HtmlLabel18.Size = New Size(69, 14)
        Guna2HtmlLabel18.TabIndex = 0
        Guna2HtmlLabel18.Text = "Member Will Pay"
        ' 
        ' Guna2HtmlLabel26
        ' 
        Guna2HtmlLabel26.BackColor = Color.Transparent
        Guna2HtmlLabel26.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel26.Location = New Point(15, 114)
        Guna2HtmlLabel26.Name = "Guna2HtmlLabel26"
        Guna2HtmlLabel26.Size = New Size(47, 14)
        Guna2HtmlLabel26.TabIndex = 0
        Guna2HtmlLabel26.Text = "SB Account"
        ' 
        ' Guna2HtmlLabel23
        ' 
        Guna2HtmlLabel23.BackColor = Color.Transparent
        Guna2HtmlLabel23.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel23.Location = New Point(15, 81)
        Guna2HtmlLabel23.Name = "Guna2HtmlLabel23"
        Guna2HtmlLabel23.Size = New Size(44, 14)
        Guna2HtmlLabel23.TabIndex = 0
        Guna2HtmlLabel23.Text = "Entry Date"
        ' 
        ' Guna2HtmlLabel20
        ' 
        Guna2HtmlLabel20.BackColor = Color.Transparent
        Guna2HtmlLabel20.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel20.Location = New Point(15, 53)
        Guna2HtmlLabel20.Name = "Guna2HtmlLabel20"
        Guna2HtmlLabel20.Size = New Size(101, 14)
        Guna2HtmlLabel20.TabIndex = 0
        Guna2HtmlLabel20.Text = "Total Adjustable Amount"
        ' 
        ' Guna2HtmlLabel17
        ' 
        Guna2HtmlLabel17.BackColor = Color.Transparent
        Guna2HtmlLabel17.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel17.Location = New Point(15, 19)
        Guna2HtmlLabel17.Name = "Guna2HtmlLabel17"
        Guna2HtmlLabel17.Size = New Size(90, 14)
        Guna2HtmlLabel17.TabIndex = 0
        Guna2HtmlLabel17.Text = "Total Disposit Amount"
        ' 
        ' GroupBox7
        ' 
        GroupBox7.BackColor = Color.White
        GroupBox7.Controls.Add(Guna2TextBox14)
        GroupBox7.Controls.Add(Guna2TextBox13)
        GroupBox7.Controls.Add(Guna2TextBox12)
        GroupBox7.Controls.Add(Guna2HtmlLabel16)
        GroupBox7.Controls.Add(Guna2HtmlLabel15)
        GroupBox7.Controls.Add(Guna2HtmlLabel14)
        GroupBox7.Location = New Point(649, 233)
        GroupBox7.Name = "GroupBox7"
        GroupBox7.Size = New Size(378, 168)
        GroupBox7.TabIndex = 20
        GroupBox7.TabStop = False
        GroupBox7.Text = "Share Adjustment Information"
        ' 
        ' Guna2TextBox14
        ' 
        Guna2TextBox14.CustomizableEdges = CustomizableEdges51
        Guna2TextBox14.DefaultText = ""
        Guna2TextBox14.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox14.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox14.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox14.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox14.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox14.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox14.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox14.Location = New Point(290, 25)
        Guna2TextBox14.Name = "Guna2TextBox14"
        Guna2TextBox14.PasswordChar = Chr(0)
        Guna2TextBox14.PlaceholderText = ""
        Guna2TextBox14.SelectedText = ""
        Guna2TextBox14.ShadowDecoration.CustomizableEdges = CustomizableEdges52
        Guna2TextBox14.Size = New Size(54, 25)
        Guna2TextBox14.TabIndex = 3
        ' 
        ' Guna2TextBox13
        ' 
        Guna2TextBox13.CustomizableEdges = CustomizableEdges53
        Guna2TextBox13.DefaultText = ""
        Guna2TextBox13.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox13.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox13.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox13.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox13.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox13.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox13.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox13.Location = New Point(177, 25)
        Guna2TextBox13.Name = "Guna2TextBox13"
        Guna2TextBox13.PasswordChar = Chr(0)
        Guna2TextBox13.PlaceholderText = ""
        Guna2TextBox13.SelectedText = ""
        Guna2TextBox13.ShadowDecoration.CustomizableEdges = CustomizableEdges54
        Guna2TextBox13.Size = New Size(54, 25)
        Guna2TextBox13.TabIndex = 2
        ' 
        ' Guna2TextBox12
        ' 
        Guna2TextBox12.CustomizableEdges = CustomizableEdges55
        Guna2TextBox12.DefaultText = ""
        Guna2TextBox12.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox12.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox12.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox12.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox12.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox12.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox12.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox12.Location = New Point(56, 25)
        Guna2TextBox12.Name = "Guna2TextBox12"
        Guna2TextBox12.PasswordChar = Chr(0)
        Guna2TextBox12.PlaceholderText = ""
        Guna2TextBox12.SelectedText = ""
        Guna2TextBox12.ShadowDecoration.CustomizableEdges = CustomizableEdges56
        Guna2TextBox12.Size = New Size(54, 25)
        Guna2TextBox12.TabIndex = 1
        ' 
        ' Guna2HtmlLabel16
        ' 
        Guna2HtmlLabel16.BackColor = Color.Transparent
        Guna2HtmlLabel16.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel16.Location = New Point(256, 30)
        Guna2HtmlLabel16.Name = "Guna2HtmlLabel16"
        Guna2HtmlLabel16.Size = New Size(23, 14)
        Guna2HtmlLabel16.TabIndex = 0
        Guna2HtmlLabel16.Text = "Total"
        ' 
        ' Guna2HtmlLabel15
        ' 
        Guna2HtmlLabel15.BackColor = Color.Transparent
        Guna2HtmlLabel15.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel15.Location = New Point(135, 30)
        Guna2HtmlLabel15.Name = "Guna2HtmlLabel15"
        Guna2HtmlLabel15.Size = New Size(37, 14)
        Guna2HtmlLabel15.TabIndex = 0
        Guna2HtmlLabel15.Text = "Dividend"
        ' 
        ' Guna2HtmlLabel14
        ' 
        Guna2HtmlLabel14.BackColor = Color.Transparent
        Guna2HtmlLabel14.Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2HtmlLabel14.Location = New Point(12, 30)
        Guna2HtmlLabel14.Name = "Guna2HtmlLabel14"
        Guna2HtmlLabel14.Size = New Size(35, 14)
        Guna2HtmlLabel14.TabIndex = 0
        Guna2HtmlLabel14.Text = "Amount"
        ' 
        ' GroupBox2
        ' 
        GroupBox2.BackColor = Color.White
        GroupBox2.Controls.Add(DataGridView1)
        GroupBox2.Location = New Point(169, 233)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New Size(477, 168)
        GroupBox2.TabIndex = 19
        GroupBox2.TabStop = False
        GroupBox2.Text = "Loan Adjustment Information"
        ' 
        ' Guna2CustomGradientPanel4
        ' 
        Guna2CustomGradientPanel4.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2CustomGradientPanel4.BorderThickness = 2
        Guna2CustomGradientPanel4.Controls.Add(Guna2Button8)
        Guna2CustomGradientPanel4.Controls.Add(Guna2Button7)
        Guna2CustomGradientPanel4.Controls.Add(Guna2Button6)
        Guna2CustomGradientPanel4.Controls.Add(GroupBox6)
        Guna2CustomGradientPanel4.Controls.Add(GroupBox5)
        Guna2CustomGradientPanel4.Controls.Add(GroupBox3)
        Guna2CustomGradientPanel4.Controls.Add(GroupBox4)
        Guna2CustomGradientPanel4.CustomizableEdges = CustomizableEdges57
        Guna2CustomGradientPanel4.Location = New Point(3, 35)
        Guna2CustomGradientPanel4.Name = "Guna2CustomGradientPanel4"
        Guna2CustomGradientPanel4.ShadowDecoration.CustomizableEdges = CustomizableEdges58
        Guna2CustomGradientPanel4.Size = New Size(163, 519)
        Guna2CustomGradientPanel4.TabIndex = 18
        ' 
        ' Guna2Button8
        ' 
        Guna2Button8.CustomizableEdges = CustomizableEdges59
        Guna2Button8.DisabledState.BorderColor = Color.DarkGray
        Guna2Button8.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button8.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button8.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button8.FillColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Guna2Button8.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button8.ForeColor = Color.White
        Guna2Button8.Location = New Point(12, 453)
        Guna2Button8.Name = "Guna2Button8"
        Guna2Button8.ShadowDecoration.CustomizableEdges = CustomizableEdges60
        Guna2Button8.Size = New Size(139, 34)
        Guna2Button8.TabIndex = 18
        Guna2Button8.Text = "Exit"
        ' 
        ' Guna2Button7
        ' 
        Guna2Button7.CustomizableEdges = CustomizableEdges61
        Guna2Button7.DisabledState.BorderColor = Color.DarkGray
        Guna2Button7.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button7.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button7.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button7.FillColor = Color.FromArgb(CByte(255), CByte(128), CByte(0))
        Guna2Button7.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button7.ForeColor = Color.White
        Guna2Button7.Location = New Point(12, 388)
        Guna2Button7.Name = "Guna2Button7"
        Guna2Button7.ShadowDecoration.CustomizableEdges = CustomizableEdges62
        Guna2Button7.Size = New Size(139, 32)
        Guna2Button7.TabIndex = 17
        Guna2Button7.Text = "A/C Close"
        ' 
        ' Guna2Button6
        ' 
        Guna2Button6.CustomizableEdges = CustomizableEdges63
        Guna2Button6.DisabledState.BorderColor = Color.DarkGray
        Guna2Button6.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button6.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button6.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button6.FillColor = Color.Silver
        Guna2Button6.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button6.ForeColor = Color.White
        Guna2Button6.Location = New Point(12, 352)
        Guna2Button6.Name = "Guna2Button6"
        Guna2Button6.ShadowDecoration.CustomizableEdges = CustomizableEdges64
        Guna2Button6.Size = New Size(139, 30)
        Guna2Button6.TabIndex = 16
        Guna2Button6.Text = "Reset"
        ' 
        ' GroupBox6
        ' 
        GroupBox6.BackColor = Color.Transparent
        GroupBox6.Location = New Point(12, 284)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Size = New Size(139, 62)
        GroupBox6.TabIndex = 15
        GroupBox6.TabStop = False
        GroupBox6.Text = "Remarks"
        ' 
        ' GroupBox5
        ' 
        GroupBox5.BackColor = Color.Transparent
        GroupBox5.Location = New Point(12, 198)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New Size(139, 62)
        GroupBox5.TabIndex = 15
        GroupBox5.TabStop = False
        GroupBox5.Text = "Member Signature"
        ' 
        ' GroupBox3
        ' 
        GroupBox3.BackColor = Color.Transparent
        GroupBox3.Location = New Point(12, 103)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New Size(139, 89)
        GroupBox3.TabIndex = 15
        GroupBox3.TabStop = False
        GroupBox3.Text = "Member Photo"
        ' 
        ' GroupBox4
        ' 
        GroupBox4.BackColor = Color.Transparent
        GroupBox4.Controls.Add(Guna2Button5)
        GroupBox4.Controls.Add(Guna2TextBox1)
        GroupBox4.Location = New Point(12, 14)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New Size(148, 80)
        GroupBox4.TabIndex = 14
        GroupBox4.TabStop = False
        GroupBox4.Text = "Search By"
        ' 
        ' Guna2Button5
        ' 
        Guna2Button5.CustomizableEdges = CustomizableEdges65
        Guna2Button5.DisabledState.BorderColor = Color.DarkGray
        Guna2Button5.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button5.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button5.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button5.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button5.ForeColor = Color.White
        Guna2Button5.Location = New Point(6, 42)
        Guna2Button5.Name = "Guna2Button5"
        Guna2Button5.ShadowDecoration.CustomizableEdges = CustomizableEdges66
        Guna2Button5.Size = New Size(133, 22)
        Guna2Button5.TabIndex = 8
        Guna2Button5.Text = "Search"
        ' 
        ' Guna2TextBox1
        ' 
        Guna2TextBox1.CustomizableEdges = CustomizableEdges67
        Guna2TextBox1.DefaultText = ""
        Guna2TextBox1.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox1.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox1.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox1.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox1.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox1.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox1.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox1.Location = New Point(6, 19)
        Guna2TextBox1.Name = "Guna2TextBox1"
        Guna2TextBox1.PasswordChar = Chr(0)
        Guna2TextBox1.PlaceholderText = ""
        Guna2TextBox1.SelectedText = ""
        Guna2TextBox1.ShadowDecoration.CustomizableEdges = CustomizableEdges68
        Guna2TextBox1.Size = New Size(133, 22)
        Guna2TextBox1.TabIndex = 7
        ' 
        ' MemberClosure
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
        Name = "MemberClosure"
        StartPosition = FormStartPosition.Manual
        Text = "MemberClosure"
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        Guna2CustomGradientPanel3.ResumeLayout(False)
        CType(DataGridView1, ComponentModel.ISupportInitialize).EndInit()
        Guna2CustomGradientPanel2.ResumeLayout(False)
        Guna2CustomGradientPanel2.PerformLayout()
        Guna2CustomGradientPanel1.ResumeLayout(False)
        GroupBox8.ResumeLayout(False)
        GroupBox8.PerformLayout()
        GroupBox7.ResumeLayout(False)
        GroupBox7.PerformLayout()
        GroupBox2.ResumeLayout(False)
        Guna2CustomGradientPanel4.ResumeLayout(False)
        GroupBox4.ResumeLayout(False)
        ResumeLayout(False)
    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Guna2TextBox3 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Sl As DataGridViewTextBoxColumn
    Friend WithEvents mcode As DataGridViewTextBoxColumn
    Friend WithEvents mname As DataGridViewTextBoxColumn
    Friend WithEvents gender As DataGridViewTextBoxColumn
    Friend WithEvents dob As DataGridViewTextBoxColumn
    Friend WithEvents pan As DataGridViewTextBoxColumn
    Friend WithEvents phone As DataGridViewTextBoxColumn
    Friend WithEvents nominee As DataGridViewTextBoxColumn
    Friend WithEvents aadhar As DataGridViewTextBoxColumn
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel4 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Guna2Button5 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2TextBox1 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2Button8 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button7 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button6 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2TextBox5 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2DateTimePicker1 As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents Guna2TextBox4 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2TextBox2 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel7 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel6 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel8 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2TextBox11 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2TextBox10 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2TextBox9 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2TextBox8 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2TextBox7 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2TextBox6 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel10 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel13 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel12 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel9 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel11 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Guna2TextBox14 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2TextBox13 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2TextBox12 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel15 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel14 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Guna2HtmlLabel16 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents Guna2TextBox17 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2TextBox16 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2TextBox15 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel19 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel18 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel17 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2TextBox19 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2TextBox18 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel22 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel21 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel20 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2ComboBox1 As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2DateTimePicker3 As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Guna2DateTimePicker2 As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Guna2HtmlLabel24 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel23 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2ComboBox3 As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2ComboBox2 As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2HtmlLabel25 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel26 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2DateTimePicker4 As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Guna2HtmlLabel27 As Guna.UI2.WinForms.Guna2HtmlLabel
End Class
