<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DirectorRegister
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
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(DirectorRegister))
        Dim CustomizableEdges1 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges36 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges37 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges38 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges7 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges39 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges8 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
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
        Dim CustomizableEdges2 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges62 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges18 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges3 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges4 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges5 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges6 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges63 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges19 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges64 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges20 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges65 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges21 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges66 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges67 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges9 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges69 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges10 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges70 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges71 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges73 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges22 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges23 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges74 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges24 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges25 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges26 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges27 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges28 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges11 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges29 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges30 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges31 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges32 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges85 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges86 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges87 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges33 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges88 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges89 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges90 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges34 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges35 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Me.Guna2CustomGradientPanel6 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        Me.email = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2CustomGradientPanel5 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.phone = New Guna.UI2.WinForms.Guna2TextBox()
        Me.join_date = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.gurdian = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel12 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel4 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2HtmlLabel13 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.close = New Guna.UI2.WinForms.Guna2Button()
        Me.updateCompany = New Guna.UI2.WinForms.Guna2Button()
        Me.dname = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel11 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2ContainerControl1 = New Guna.UI2.WinForms.Guna2ContainerControl()
        Me.Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.aadharImg = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.panImg = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.signImg = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.photoImg = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.dsc = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.Guna2Button5 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Button4 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Button3 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Button2 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2CustomGradientPanel7 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.cheque_date = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.cheque_no = New Guna.UI2.WinForms.Guna2TextBox()
        Me.pay_mode = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.share_amount = New Guna.UI2.WinForms.Guna2TextBox()
        Me.share_date = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.office_name = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Guna2HtmlLabel17 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel19 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel23 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel21 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel24 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel22 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel20 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel18 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.designation = New Guna.UI2.WinForms.Guna2TextBox()
        Me.din = New Guna.UI2.WinForms.Guna2TextBox()
        Me.aadhar = New Guna.UI2.WinForms.Guna2TextBox()
        Me.pan = New Guna.UI2.WinForms.Guna2TextBox()
        Me.daddress = New System.Windows.Forms.RichTextBox()
        Me.relation = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.dob = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.namePrefix = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Guna2HtmlLabel15 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel7 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel16 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel14 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel6 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel10 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel9 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel8 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel5 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2ContextMenuStrip1 = New Guna.UI2.WinForms.Guna2ContextMenuStrip()
        Me.diposit_ac = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Guna2CustomGradientPanel6.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2CustomGradientPanel5.SuspendLayout()
        Me.Guna2CustomGradientPanel4.SuspendLayout()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.Guna2ContainerControl1.SuspendLayout()
        Me.Guna2CustomGradientPanel3.SuspendLayout()
        Me.Guna2CustomGradientPanel2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Guna2CustomGradientPanel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2CustomGradientPanel6
        '
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.DataGridView1)
        Me.Guna2CustomGradientPanel6.CustomizableEdges = CustomizableEdges1
        Me.Guna2CustomGradientPanel6.Location = New System.Drawing.Point(8, 37)
        Me.Guna2CustomGradientPanel6.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2CustomGradientPanel6.Name = "Guna2CustomGradientPanel6"
        Me.Guna2CustomGradientPanel6.ShadowDecoration.CustomizableEdges = CustomizableEdges36
        Me.Guna2CustomGradientPanel6.Size = New System.Drawing.Size(434, 458)
        Me.Guna2CustomGradientPanel6.TabIndex = 6
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 25
        Me.DataGridView1.Size = New System.Drawing.Size(434, 458)
        Me.DataGridView1.TabIndex = 0
        '
        'Guna2Button1
        '
        Me.Guna2Button1.BorderRadius = 10
        Me.Guna2Button1.CustomizableEdges = CustomizableEdges37
        Me.Guna2Button1.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button1.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button1.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button1.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button1.FillColor = System.Drawing.Color.Red
        Me.Guna2Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button1.ForeColor = System.Drawing.Color.White
        Me.Guna2Button1.Location = New System.Drawing.Point(442, 467)
        Me.Guna2Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2Button1.Name = "Guna2Button1"
        Me.Guna2Button1.ShadowDecoration.CustomizableEdges = CustomizableEdges38
        Me.Guna2Button1.Size = New System.Drawing.Size(121, 31)
        Me.Guna2Button1.TabIndex = 37
        Me.Guna2Button1.Text = "Close"
        '
        'email
        '
        Me.email.CustomizableEdges = CustomizableEdges7
        Me.email.DefaultText = ""
        Me.email.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.email.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.email.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.email.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.email.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.email.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.email.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.email.Location = New System.Drawing.Point(352, 163)
        Me.email.Name = "email"
        Me.email.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.email.PlaceholderText = ""
        Me.email.SelectedText = ""
        Me.email.ShadowDecoration.CustomizableEdges = CustomizableEdges8
        Me.email.Size = New System.Drawing.Size(200, 22)
        Me.email.TabIndex = 35
        '
        'Guna2CustomGradientPanel5
        '
        Me.Guna2CustomGradientPanel5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel5.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel2)
        Me.Guna2CustomGradientPanel5.CustomizableEdges = CustomizableEdges39
        Me.Guna2CustomGradientPanel5.FillColor = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel5.FillColor4 = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel5.Location = New System.Drawing.Point(2, 2)
        Me.Guna2CustomGradientPanel5.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2CustomGradientPanel5.Name = "Guna2CustomGradientPanel5"
        Me.Guna2CustomGradientPanel5.ShadowDecoration.CustomizableEdges = CustomizableEdges40
        Me.Guna2CustomGradientPanel5.Size = New System.Drawing.Size(550, 27)
        Me.Guna2CustomGradientPanel5.TabIndex = 30
        '
        'Guna2HtmlLabel2
        '
        Me.Guna2HtmlLabel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel2.Location = New System.Drawing.Point(236, 3)
        Me.Guna2HtmlLabel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Me.Guna2HtmlLabel2.Size = New System.Drawing.Size(101, 22)
        Me.Guna2HtmlLabel2.TabIndex = 4
        Me.Guna2HtmlLabel2.Text = "Director Entry"
        '
        'phone
        '
        Me.phone.CustomizableEdges = CustomizableEdges41
        Me.phone.DefaultText = ""
        Me.phone.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.phone.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.phone.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.phone.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.phone.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.phone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.phone.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.phone.Location = New System.Drawing.Point(80, 163)
        Me.phone.Name = "phone"
        Me.phone.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.phone.PlaceholderText = ""
        Me.phone.SelectedText = ""
        Me.phone.ShadowDecoration.CustomizableEdges = CustomizableEdges42
        Me.phone.Size = New System.Drawing.Size(200, 22)
        Me.phone.TabIndex = 34
        '
        'join_date
        '
        Me.join_date.Checked = True
        Me.join_date.CustomizableEdges = CustomizableEdges43
        Me.join_date.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.join_date.Format = System.Windows.Forms.DateTimePickerFormat.[Long]
        Me.join_date.Location = New System.Drawing.Point(80, 260)
        Me.join_date.Margin = New System.Windows.Forms.Padding(2)
        Me.join_date.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.join_date.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.join_date.Name = "join_date"
        Me.join_date.ShadowDecoration.CustomizableEdges = CustomizableEdges44
        Me.join_date.Size = New System.Drawing.Size(200, 24)
        Me.join_date.TabIndex = 33
        Me.join_date.Value = New Date(2023, 9, 9, 10, 49, 11, 491)
        '
        'gurdian
        '
        Me.gurdian.CustomizableEdges = CustomizableEdges45
        Me.gurdian.DefaultText = ""
        Me.gurdian.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gurdian.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.gurdian.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gurdian.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gurdian.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gurdian.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.gurdian.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gurdian.Location = New System.Drawing.Point(80, 68)
        Me.gurdian.Name = "gurdian"
        Me.gurdian.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.gurdian.PlaceholderText = ""
        Me.gurdian.SelectedText = ""
        Me.gurdian.ShadowDecoration.CustomizableEdges = CustomizableEdges9
        Me.gurdian.Size = New System.Drawing.Size(273, 24)
        Me.gurdian.TabIndex = 32
        '
        'Guna2HtmlLabel12
        '
        Me.Guna2HtmlLabel12.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel12.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel12.Location = New System.Drawing.Point(9, 203)
        Me.Guna2HtmlLabel12.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel12.Name = "Guna2HtmlLabel12"
        Me.Guna2HtmlLabel12.Size = New System.Drawing.Size(39, 14)
        Me.Guna2HtmlLabel12.TabIndex = 6
        Me.Guna2HtmlLabel12.Text = "PAN No."
        '
        'Guna2CustomGradientPanel4
        '
        Me.Guna2CustomGradientPanel4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel4.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Guna2HtmlLabel13)
        Me.Guna2CustomGradientPanel4.CustomizableEdges = CustomizableEdges10
        Me.Guna2CustomGradientPanel4.FillColor = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel4.FillColor4 = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel4.Location = New System.Drawing.Point(0, 3)
        Me.Guna2CustomGradientPanel4.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2CustomGradientPanel4.Name = "Guna2CustomGradientPanel4"
        Me.Guna2CustomGradientPanel4.ShadowDecoration.CustomizableEdges = CustomizableEdges11
        Me.Guna2CustomGradientPanel4.Size = New System.Drawing.Size(442, 27)
        Me.Guna2CustomGradientPanel4.TabIndex = 5
        '
        'Guna2HtmlLabel13
        '
        Me.Guna2HtmlLabel13.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel13.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel13.Location = New System.Drawing.Point(174, 2)
        Me.Guna2HtmlLabel13.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel13.Name = "Guna2HtmlLabel13"
        Me.Guna2HtmlLabel13.Size = New System.Drawing.Size(100, 19)
        Me.Guna2HtmlLabel13.TabIndex = 4
        Me.Guna2HtmlLabel13.Text = "Director Details"
        '
        'close
        '
        Me.close.BorderRadius = 10
        Me.close.CustomizableEdges = CustomizableEdges46
        Me.close.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.close.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.close.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.close.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.close.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.close.ForeColor = System.Drawing.Color.White
        Me.close.Location = New System.Drawing.Point(443, 435)
        Me.close.Margin = New System.Windows.Forms.Padding(2)
        Me.close.Name = "close"
        Me.close.ShadowDecoration.CustomizableEdges = CustomizableEdges47
        Me.close.Size = New System.Drawing.Size(119, 31)
        Me.close.TabIndex = 27
        Me.close.Text = "Save"
        '
        'updateCompany
        '
        Me.updateCompany.BorderRadius = 10
        Me.updateCompany.CustomizableEdges = CustomizableEdges48
        Me.updateCompany.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.updateCompany.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.updateCompany.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.updateCompany.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.updateCompany.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.updateCompany.ForeColor = System.Drawing.Color.White
        Me.updateCompany.Location = New System.Drawing.Point(321, 433)
        Me.updateCompany.Margin = New System.Windows.Forms.Padding(2)
        Me.updateCompany.Name = "updateCompany"
        Me.updateCompany.ShadowDecoration.CustomizableEdges = CustomizableEdges49
        Me.updateCompany.Size = New System.Drawing.Size(119, 32)
        Me.updateCompany.TabIndex = 25
        Me.updateCompany.Text = "New"
        '
        'dname
        '
        Me.dname.CustomizableEdges = CustomizableEdges50
        Me.dname.DefaultText = ""
        Me.dname.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.dname.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.dname.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.dname.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.dname.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dname.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.dname.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dname.Location = New System.Drawing.Point(183, 36)
        Me.dname.Name = "dname"
        Me.dname.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.dname.PlaceholderText = ""
        Me.dname.SelectedText = ""
        Me.dname.ShadowDecoration.CustomizableEdges = CustomizableEdges51
        Me.dname.Size = New System.Drawing.Size(170, 26)
        Me.dname.TabIndex = 15
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.BorderColor = System.Drawing.Color.Black
        Me.Guna2CustomGradientPanel1.BorderThickness = 2
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges52
        Me.Guna2CustomGradientPanel1.FillColor = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel1.FillColor4 = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel1.Location = New System.Drawing.Point(2, 2)
        Me.Guna2CustomGradientPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Me.Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges53
        Me.Guna2CustomGradientPanel1.Size = New System.Drawing.Size(1175, 40)
        Me.Guna2CustomGradientPanel1.TabIndex = 0
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(385, 5)
        Me.Guna2HtmlLabel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(230, 27)
        Me.Guna2HtmlLabel1.TabIndex = 0
        Me.Guna2HtmlLabel1.Text = "Company Director Details"
        '
        'Guna2HtmlLabel11
        '
        Me.Guna2HtmlLabel11.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel11.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel11.Location = New System.Drawing.Point(294, 168)
        Me.Guna2HtmlLabel11.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel11.Name = "Guna2HtmlLabel11"
        Me.Guna2HtmlLabel11.Size = New System.Drawing.Size(41, 14)
        Me.Guna2HtmlLabel11.TabIndex = 6
        Me.Guna2HtmlLabel11.Text = "Email ID."
        '
        'Guna2ContainerControl1
        '
        Me.Guna2ContainerControl1.BackColor = System.Drawing.Color.White
        Me.Guna2ContainerControl1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2ContainerControl1.BorderThickness = 5
        Me.Guna2ContainerControl1.Controls.Add(Me.Guna2CustomGradientPanel3)
        Me.Guna2ContainerControl1.Controls.Add(Me.Guna2CustomGradientPanel2)
        Me.Guna2ContainerControl1.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.Guna2ContainerControl1.CustomizableEdges = CustomizableEdges54
        Me.Guna2ContainerControl1.Location = New System.Drawing.Point(10, 10)
        Me.Guna2ContainerControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2ContainerControl1.Name = "Guna2ContainerControl1"
        Me.Guna2ContainerControl1.ShadowDecoration.CustomizableEdges = CustomizableEdges55
        Me.Guna2ContainerControl1.Size = New System.Drawing.Size(1179, 560)
        Me.Guna2ContainerControl1.TabIndex = 6
        Me.Guna2ContainerControl1.Text = "Guna2ContainerControl1"
        '
        'Guna2CustomGradientPanel3
        '
        Me.Guna2CustomGradientPanel3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel3.BorderThickness = 2
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2CustomGradientPanel6)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2CustomGradientPanel4)
        Me.Guna2CustomGradientPanel3.CustomizableEdges = CustomizableEdges56
        Me.Guna2CustomGradientPanel3.Location = New System.Drawing.Point(739, 46)
        Me.Guna2CustomGradientPanel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Me.Guna2CustomGradientPanel3.ShadowDecoration.CustomizableEdges = CustomizableEdges57
        Me.Guna2CustomGradientPanel3.Size = New System.Drawing.Size(432, 500)
        Me.Guna2CustomGradientPanel3.TabIndex = 2
        '
        'Guna2CustomGradientPanel2
        '
        Me.Guna2CustomGradientPanel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel2.BorderColor = System.Drawing.Color.Black
        Me.Guna2CustomGradientPanel2.BorderThickness = 2
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.GroupBox4)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.GroupBox3)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.GroupBox2)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.GroupBox1)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.dsc)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2Button5)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2Button4)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2Button3)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2Button2)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2CustomGradientPanel7)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.designation)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.din)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.aadhar)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.pan)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.daddress)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.relation)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.dob)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.namePrefix)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2Button1)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.email)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.phone)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.join_date)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.gurdian)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2CustomGradientPanel5)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.close)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.updateCompany)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.dname)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel15)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel7)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel12)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel16)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel14)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel6)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel11)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel10)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel9)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel8)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel5)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel4)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel3)
        Me.Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges66
        Me.Guna2CustomGradientPanel2.Location = New System.Drawing.Point(9, 48)
        Me.Guna2CustomGradientPanel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Me.Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges67
        Me.Guna2CustomGradientPanel2.Size = New System.Drawing.Size(726, 500)
        Me.Guna2CustomGradientPanel2.TabIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.aadharImg)
        Me.GroupBox4.Location = New System.Drawing.Point(563, 349)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(154, 113)
        Me.GroupBox4.TabIndex = 57
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Aadhar Card"
        '
        'aadharImg
        '
        Me.aadharImg.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.aadharImg.HoverState.ImageSize = New System.Drawing.Size(100, 100)
        Me.aadharImg.Image = CType(resources.GetObject("aadharImg.Image"), System.Drawing.Image)
        Me.aadharImg.ImageOffset = New System.Drawing.Point(0, 0)
        Me.aadharImg.ImageRotate = 0!
        Me.aadharImg.ImageSize = New System.Drawing.Size(100, 100)
        Me.aadharImg.Location = New System.Drawing.Point(34, 26)
        Me.aadharImg.Name = "aadharImg"
        Me.aadharImg.PressedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.aadharImg.ShadowDecoration.CustomizableEdges = CustomizableEdges58
        Me.aadharImg.Size = New System.Drawing.Size(79, 68)
        Me.aadharImg.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.panImg)
        Me.GroupBox3.Location = New System.Drawing.Point(561, 233)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(154, 113)
        Me.GroupBox3.TabIndex = 56
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "PAN Card"
        '
        'panImg
        '
        Me.panImg.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.panImg.HoverState.ImageSize = New System.Drawing.Size(100, 100)
        Me.panImg.Image = CType(resources.GetObject("panImg.Image"), System.Drawing.Image)
        Me.panImg.ImageOffset = New System.Drawing.Point(0, 0)
        Me.panImg.ImageRotate = 0!
        Me.panImg.ImageSize = New System.Drawing.Size(100, 100)
        Me.panImg.Location = New System.Drawing.Point(34, 26)
        Me.panImg.Name = "panImg"
        Me.panImg.PressedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.panImg.ShadowDecoration.CustomizableEdges = CustomizableEdges59
        Me.panImg.Size = New System.Drawing.Size(79, 68)
        Me.panImg.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.signImg)
        Me.GroupBox2.Location = New System.Drawing.Point(561, 142)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(154, 88)
        Me.GroupBox2.TabIndex = 55
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Signature"
        '
        'signImg
        '
        Me.signImg.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.signImg.HoverState.ImageSize = New System.Drawing.Size(100, 100)
        Me.signImg.Image = CType(resources.GetObject("signImg.Image"), System.Drawing.Image)
        Me.signImg.ImageOffset = New System.Drawing.Point(0, 0)
        Me.signImg.ImageRotate = 0!
        Me.signImg.ImageSize = New System.Drawing.Size(100, 100)
        Me.signImg.Location = New System.Drawing.Point(34, 21)
        Me.signImg.Name = "signImg"
        Me.signImg.PressedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.signImg.ShadowDecoration.CustomizableEdges = CustomizableEdges60
        Me.signImg.Size = New System.Drawing.Size(79, 56)
        Me.signImg.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.photoImg)
        Me.GroupBox1.Location = New System.Drawing.Point(561, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(154, 113)
        Me.GroupBox1.TabIndex = 54
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Photo"
        '
        'photoImg
        '
        Me.photoImg.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.photoImg.HoverState.ImageSize = New System.Drawing.Size(100, 100)
        Me.photoImg.Image = CType(resources.GetObject("photoImg.Image"), System.Drawing.Image)
        Me.photoImg.ImageOffset = New System.Drawing.Point(0, 0)
        Me.photoImg.ImageRotate = 0!
        Me.photoImg.ImageSize = New System.Drawing.Size(100, 100)
        Me.photoImg.Location = New System.Drawing.Point(34, 26)
        Me.photoImg.Name = "photoImg"
        Me.photoImg.PressedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.photoImg.ShadowDecoration.CustomizableEdges = CustomizableEdges61
        Me.photoImg.Size = New System.Drawing.Size(79, 68)
        Me.photoImg.TabIndex = 0
        '
        'dsc
        '
        Me.dsc.AutoSize = True
        Me.dsc.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dsc.CheckedState.BorderRadius = 0
        Me.dsc.CheckedState.BorderThickness = 0
        Me.dsc.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dsc.Location = New System.Drawing.Point(354, 264)
        Me.dsc.Name = "dsc"
        Me.dsc.Size = New System.Drawing.Size(38, 16)
        Me.dsc.TabIndex = 53
        Me.dsc.Text = "Yes"
        Me.dsc.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.dsc.UncheckedState.BorderRadius = 0
        Me.dsc.UncheckedState.BorderThickness = 0
        Me.dsc.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        '
        'Guna2Button5
        '
        Me.Guna2Button5.CustomizableEdges = CustomizableEdges62
        Me.Guna2Button5.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button5.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button5.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button5.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button5.FillColor = System.Drawing.Color.Green
        Me.Guna2Button5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button5.ForeColor = System.Drawing.Color.White
        Me.Guna2Button5.Location = New System.Drawing.Point(157, 467)
        Me.Guna2Button5.Name = "Guna2Button5"
        Me.Guna2Button5.ShadowDecoration.CustomizableEdges = CustomizableEdges63
        Me.Guna2Button5.Size = New System.Drawing.Size(145, 26)
        Me.Guna2Button5.TabIndex = 52
        Me.Guna2Button5.Text = "Upload Aadhar Card"
        '
        'Guna2Button4
        '
        Me.Guna2Button4.CustomizableEdges = CustomizableEdges64
        Me.Guna2Button4.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button4.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button4.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button4.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button4.FillColor = System.Drawing.Color.Green
        Me.Guna2Button4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button4.ForeColor = System.Drawing.Color.White
        Me.Guna2Button4.Location = New System.Drawing.Point(13, 467)
        Me.Guna2Button4.Name = "Guna2Button4"
        Me.Guna2Button4.ShadowDecoration.CustomizableEdges = CustomizableEdges65
        Me.Guna2Button4.Size = New System.Drawing.Size(137, 27)
        Me.Guna2Button4.TabIndex = 51
        Me.Guna2Button4.Text = "Upload PAN Card"
        '
        'Guna2Button3
        '
        Me.Guna2Button3.CustomizableEdges = CustomizableEdges2
        Me.Guna2Button3.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button3.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button3.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button3.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button3.FillColor = System.Drawing.Color.Green
        Me.Guna2Button3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button3.ForeColor = System.Drawing.Color.White
        Me.Guna2Button3.Location = New System.Drawing.Point(157, 435)
        Me.Guna2Button3.Name = "Guna2Button3"
        Me.Guna2Button3.ShadowDecoration.CustomizableEdges = CustomizableEdges18
        Me.Guna2Button3.Size = New System.Drawing.Size(145, 26)
        Me.Guna2Button3.TabIndex = 50
        Me.Guna2Button3.Text = "Upload Signature"
        '
        'Guna2Button2
        '
        Me.Guna2Button2.CustomizableEdges = CustomizableEdges3
        Me.Guna2Button2.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button2.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button2.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button2.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button2.FillColor = System.Drawing.Color.Green
        Me.Guna2Button2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button2.ForeColor = System.Drawing.Color.White
        Me.Guna2Button2.Location = New System.Drawing.Point(13, 435)
        Me.Guna2Button2.Name = "Guna2Button2"
        Me.Guna2Button2.ShadowDecoration.CustomizableEdges = CustomizableEdges4
        Me.Guna2Button2.Size = New System.Drawing.Size(137, 26)
        Me.Guna2Button2.TabIndex = 49
        Me.Guna2Button2.Text = "Upload Photo"
        '
        'Guna2CustomGradientPanel7
        '
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.diposit_ac)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.cheque_date)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.cheque_no)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.pay_mode)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.share_amount)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.share_date)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.office_name)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel17)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel19)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel23)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel21)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel24)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel22)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel20)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel18)
        Me.Guna2CustomGradientPanel7.CustomizableEdges = CustomizableEdges5
        Me.Guna2CustomGradientPanel7.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2CustomGradientPanel7.Location = New System.Drawing.Point(13, 290)
        Me.Guna2CustomGradientPanel7.Name = "Guna2CustomGradientPanel7"
        Me.Guna2CustomGradientPanel7.ShadowDecoration.CustomizableEdges = CustomizableEdges6
        Me.Guna2CustomGradientPanel7.Size = New System.Drawing.Size(541, 139)
        Me.Guna2CustomGradientPanel7.TabIndex = 48
        '
        'cheque_date
        '
        Me.cheque_date.Checked = True
        Me.cheque_date.CustomizableEdges = CustomizableEdges19
        Me.cheque_date.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.cheque_date.Format = System.Windows.Forms.DateTimePickerFormat.[Long]
        Me.cheque_date.Location = New System.Drawing.Point(68, 116)
        Me.cheque_date.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.cheque_date.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.cheque_date.Name = "cheque_date"
        Me.cheque_date.ShadowDecoration.CustomizableEdges = CustomizableEdges20
        Me.cheque_date.Size = New System.Drawing.Size(200, 20)
        Me.cheque_date.TabIndex = 13
        Me.cheque_date.Value = New Date(2023, 9, 9, 11, 57, 21, 179)
        '
        'cheque_no
        '
        Me.cheque_no.CustomizableEdges = CustomizableEdges21
        Me.cheque_no.DefaultText = ""
        Me.cheque_no.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.cheque_no.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.cheque_no.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.cheque_no.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.cheque_no.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cheque_no.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.cheque_no.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cheque_no.Location = New System.Drawing.Point(341, 84)
        Me.cheque_no.Name = "cheque_no"
        Me.cheque_no.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.cheque_no.PlaceholderText = ""
        Me.cheque_no.SelectedText = ""
        Me.cheque_no.ShadowDecoration.CustomizableEdges = CustomizableEdges22
        Me.cheque_no.Size = New System.Drawing.Size(186, 28)
        Me.cheque_no.TabIndex = 12
        '
        'pay_mode
        '
        Me.pay_mode.BackColor = System.Drawing.Color.Transparent
        Me.pay_mode.CustomizableEdges = CustomizableEdges23
        Me.pay_mode.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.pay_mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.pay_mode.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pay_mode.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pay_mode.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.pay_mode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.pay_mode.ItemHeight = 20
        Me.pay_mode.Location = New System.Drawing.Point(341, 54)
        Me.pay_mode.Name = "pay_mode"
        Me.pay_mode.ShadowDecoration.CustomizableEdges = CustomizableEdges24
        Me.pay_mode.Size = New System.Drawing.Size(186, 26)
        Me.pay_mode.TabIndex = 10
        '
        'share_amount
        '
        Me.share_amount.CustomizableEdges = CustomizableEdges25
        Me.share_amount.DefaultText = ""
        Me.share_amount.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.share_amount.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.share_amount.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.share_amount.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.share_amount.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.share_amount.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.share_amount.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.share_amount.Location = New System.Drawing.Point(67, 55)
        Me.share_amount.Name = "share_amount"
        Me.share_amount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.share_amount.PlaceholderText = ""
        Me.share_amount.SelectedText = ""
        Me.share_amount.ShadowDecoration.CustomizableEdges = CustomizableEdges26
        Me.share_amount.Size = New System.Drawing.Size(200, 24)
        Me.share_amount.TabIndex = 9
        '
        'share_date
        '
        Me.share_date.Checked = True
        Me.share_date.CustomizableEdges = CustomizableEdges27
        Me.share_date.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.share_date.Format = System.Windows.Forms.DateTimePickerFormat.[Long]
        Me.share_date.Location = New System.Drawing.Point(341, 24)
        Me.share_date.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.share_date.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.share_date.Name = "share_date"
        Me.share_date.ShadowDecoration.CustomizableEdges = CustomizableEdges28
        Me.share_date.Size = New System.Drawing.Size(186, 23)
        Me.share_date.TabIndex = 8
        Me.share_date.Value = New Date(2023, 9, 9, 11, 52, 36, 290)
        '
        'office_name
        '
        Me.office_name.BackColor = System.Drawing.Color.Transparent
        Me.office_name.CustomizableEdges = CustomizableEdges29
        Me.office_name.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.office_name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.office_name.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.office_name.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.office_name.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.office_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.office_name.ItemHeight = 20
        Me.office_name.Location = New System.Drawing.Point(67, 23)
        Me.office_name.Name = "office_name"
        Me.office_name.ShadowDecoration.CustomizableEdges = CustomizableEdges30
        Me.office_name.Size = New System.Drawing.Size(200, 26)
        Me.office_name.TabIndex = 7
        '
        'Guna2HtmlLabel17
        '
        Me.Guna2HtmlLabel17.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel17.Location = New System.Drawing.Point(2, 2)
        Me.Guna2HtmlLabel17.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel17.Name = "Guna2HtmlLabel17"
        Me.Guna2HtmlLabel17.Size = New System.Drawing.Size(76, 17)
        Me.Guna2HtmlLabel17.TabIndex = 6
        Me.Guna2HtmlLabel17.Text = "Share Details"
        '
        'Guna2HtmlLabel19
        '
        Me.Guna2HtmlLabel19.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel19.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel19.Location = New System.Drawing.Point(277, 28)
        Me.Guna2HtmlLabel19.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel19.Name = "Guna2HtmlLabel19"
        Me.Guna2HtmlLabel19.Size = New System.Drawing.Size(50, 14)
        Me.Guna2HtmlLabel19.TabIndex = 6
        Me.Guna2HtmlLabel19.Text = "Share Date"
        Me.Guna2HtmlLabel19.TextAlignment = System.Drawing.ContentAlignment.TopRight
        '
        'Guna2HtmlLabel23
        '
        Me.Guna2HtmlLabel23.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel23.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel23.Location = New System.Drawing.Point(278, 95)
        Me.Guna2HtmlLabel23.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel23.Name = "Guna2HtmlLabel23"
        Me.Guna2HtmlLabel23.Size = New System.Drawing.Size(52, 14)
        Me.Guna2HtmlLabel23.TabIndex = 6
        Me.Guna2HtmlLabel23.Text = "Cheque No."
        Me.Guna2HtmlLabel23.TextAlignment = System.Drawing.ContentAlignment.TopRight
        '
        'Guna2HtmlLabel21
        '
        Me.Guna2HtmlLabel21.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel21.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel21.Location = New System.Drawing.Point(281, 62)
        Me.Guna2HtmlLabel21.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel21.Name = "Guna2HtmlLabel21"
        Me.Guna2HtmlLabel21.Size = New System.Drawing.Size(47, 14)
        Me.Guna2HtmlLabel21.TabIndex = 6
        Me.Guna2HtmlLabel21.Text = "Pay Mode"
        Me.Guna2HtmlLabel21.TextAlignment = System.Drawing.ContentAlignment.TopRight
        '
        'Guna2HtmlLabel24
        '
        Me.Guna2HtmlLabel24.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel24.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel24.Location = New System.Drawing.Point(4, 122)
        Me.Guna2HtmlLabel24.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel24.Name = "Guna2HtmlLabel24"
        Me.Guna2HtmlLabel24.Size = New System.Drawing.Size(58, 14)
        Me.Guna2HtmlLabel24.TabIndex = 6
        Me.Guna2HtmlLabel24.Text = "Cheque Date"
        Me.Guna2HtmlLabel24.TextAlignment = System.Drawing.ContentAlignment.TopRight
        '
        'Guna2HtmlLabel22
        '
        Me.Guna2HtmlLabel22.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel22.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel22.Location = New System.Drawing.Point(2, 92)
        Me.Guna2HtmlLabel22.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel22.Name = "Guna2HtmlLabel22"
        Me.Guna2HtmlLabel22.Size = New System.Drawing.Size(52, 14)
        Me.Guna2HtmlLabel22.TabIndex = 6
        Me.Guna2HtmlLabel22.Text = "Diposit A/c"
        Me.Guna2HtmlLabel22.TextAlignment = System.Drawing.ContentAlignment.TopRight
        '
        'Guna2HtmlLabel20
        '
        Me.Guna2HtmlLabel20.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel20.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel20.Location = New System.Drawing.Point(3, 65)
        Me.Guna2HtmlLabel20.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel20.Name = "Guna2HtmlLabel20"
        Me.Guna2HtmlLabel20.Size = New System.Drawing.Size(63, 14)
        Me.Guna2HtmlLabel20.TabIndex = 6
        Me.Guna2HtmlLabel20.Text = "Share Amount"
        Me.Guna2HtmlLabel20.TextAlignment = System.Drawing.ContentAlignment.TopRight
        '
        'Guna2HtmlLabel18
        '
        Me.Guna2HtmlLabel18.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel18.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel18.Location = New System.Drawing.Point(7, 28)
        Me.Guna2HtmlLabel18.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel18.Name = "Guna2HtmlLabel18"
        Me.Guna2HtmlLabel18.Size = New System.Drawing.Size(55, 14)
        Me.Guna2HtmlLabel18.TabIndex = 6
        Me.Guna2HtmlLabel18.Text = "Office Name"
        Me.Guna2HtmlLabel18.TextAlignment = System.Drawing.ContentAlignment.TopRight
        '
        'designation
        '
        Me.designation.CustomizableEdges = CustomizableEdges31
        Me.designation.DefaultText = ""
        Me.designation.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.designation.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.designation.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.designation.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.designation.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.designation.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.designation.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.designation.Location = New System.Drawing.Point(352, 223)
        Me.designation.Name = "designation"
        Me.designation.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.designation.PlaceholderText = ""
        Me.designation.SelectedText = ""
        Me.designation.ShadowDecoration.CustomizableEdges = CustomizableEdges32
        Me.designation.Size = New System.Drawing.Size(200, 25)
        Me.designation.TabIndex = 45
        '
        'din
        '
        Me.din.CustomizableEdges = CustomizableEdges85
        Me.din.DefaultText = ""
        Me.din.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.din.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.din.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.din.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.din.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.din.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.din.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.din.Location = New System.Drawing.Point(80, 226)
        Me.din.Name = "din"
        Me.din.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.din.PlaceholderText = ""
        Me.din.SelectedText = ""
        Me.din.ShadowDecoration.CustomizableEdges = CustomizableEdges86
        Me.din.Size = New System.Drawing.Size(200, 25)
        Me.din.TabIndex = 44
        '
        'aadhar
        '
        Me.aadhar.CustomizableEdges = CustomizableEdges87
        Me.aadhar.DefaultText = ""
        Me.aadhar.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.aadhar.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.aadhar.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.aadhar.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.aadhar.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aadhar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.aadhar.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aadhar.Location = New System.Drawing.Point(352, 191)
        Me.aadhar.Name = "aadhar"
        Me.aadhar.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.aadhar.PlaceholderText = ""
        Me.aadhar.SelectedText = ""
        Me.aadhar.ShadowDecoration.CustomizableEdges = CustomizableEdges88
        Me.aadhar.Size = New System.Drawing.Size(200, 24)
        Me.aadhar.TabIndex = 43
        '
        'pan
        '
        Me.pan.CustomizableEdges = CustomizableEdges89
        Me.pan.DefaultText = ""
        Me.pan.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pan.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pan.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pan.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pan.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pan.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.pan.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pan.Location = New System.Drawing.Point(80, 193)
        Me.pan.Name = "pan"
        Me.pan.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.pan.PlaceholderText = ""
        Me.pan.SelectedText = ""
        Me.pan.ShadowDecoration.CustomizableEdges = CustomizableEdges33
        Me.pan.Size = New System.Drawing.Size(200, 24)
        Me.pan.TabIndex = 42
        '
        'daddress
        '
        Me.daddress.Location = New System.Drawing.Point(80, 98)
        Me.daddress.Name = "daddress"
        Me.daddress.Size = New System.Drawing.Size(472, 59)
        Me.daddress.TabIndex = 41
        Me.daddress.Text = ""
        '
        'relation
        '
        Me.relation.BackColor = System.Drawing.Color.Transparent
        Me.relation.CustomizableEdges = CustomizableEdges90
        Me.relation.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.relation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.relation.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.relation.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.relation.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.relation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.relation.ItemHeight = 20
        Me.relation.Location = New System.Drawing.Point(420, 65)
        Me.relation.Name = "relation"
        Me.relation.ShadowDecoration.CustomizableEdges = CustomizableEdges34
        Me.relation.Size = New System.Drawing.Size(132, 26)
        Me.relation.TabIndex = 40
        '
        'dob
        '
        Me.dob.Checked = True
        Me.dob.CustomizableEdges = CustomizableEdges35
        Me.dob.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.dob.Format = System.Windows.Forms.DateTimePickerFormat.[Long]
        Me.dob.Location = New System.Drawing.Point(420, 33)
        Me.dob.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.dob.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.dob.Name = "dob"
        Me.dob.ShadowDecoration.CustomizableEdges = CustomizableEdges69
        Me.dob.Size = New System.Drawing.Size(132, 26)
        Me.dob.TabIndex = 39
        Me.dob.Value = New Date(2023, 9, 9, 11, 25, 58, 71)
        '
        'namePrefix
        '
        Me.namePrefix.BackColor = System.Drawing.Color.Transparent
        Me.namePrefix.CustomizableEdges = CustomizableEdges70
        Me.namePrefix.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.namePrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.namePrefix.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.namePrefix.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.namePrefix.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.namePrefix.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.namePrefix.ItemHeight = 20
        Me.namePrefix.Location = New System.Drawing.Point(80, 36)
        Me.namePrefix.Name = "namePrefix"
        Me.namePrefix.ShadowDecoration.CustomizableEdges = CustomizableEdges71
        Me.namePrefix.Size = New System.Drawing.Size(97, 26)
        Me.namePrefix.TabIndex = 38
        '
        'Guna2HtmlLabel15
        '
        Me.Guna2HtmlLabel15.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel15.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel15.Location = New System.Drawing.Point(11, 264)
        Me.Guna2HtmlLabel15.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel15.Name = "Guna2HtmlLabel15"
        Me.Guna2HtmlLabel15.Size = New System.Drawing.Size(58, 14)
        Me.Guna2HtmlLabel15.TabIndex = 6
        Me.Guna2HtmlLabel15.Text = "Joining Date"
        '
        'Guna2HtmlLabel7
        '
        Me.Guna2HtmlLabel7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel7.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel7.Location = New System.Drawing.Point(10, 234)
        Me.Guna2HtmlLabel7.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel7.Name = "Guna2HtmlLabel7"
        Me.Guna2HtmlLabel7.Size = New System.Drawing.Size(37, 14)
        Me.Guna2HtmlLabel7.TabIndex = 6
        Me.Guna2HtmlLabel7.Text = "DIN No."
        '
        'Guna2HtmlLabel16
        '
        Me.Guna2HtmlLabel16.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel16.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel16.Location = New System.Drawing.Point(294, 264)
        Me.Guna2HtmlLabel16.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel16.Name = "Guna2HtmlLabel16"
        Me.Guna2HtmlLabel16.Size = New System.Drawing.Size(21, 14)
        Me.Guna2HtmlLabel16.TabIndex = 6
        Me.Guna2HtmlLabel16.Text = "DSC"
        '
        'Guna2HtmlLabel14
        '
        Me.Guna2HtmlLabel14.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel14.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel14.Location = New System.Drawing.Point(294, 231)
        Me.Guna2HtmlLabel14.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel14.Name = "Guna2HtmlLabel14"
        Me.Guna2HtmlLabel14.Size = New System.Drawing.Size(56, 14)
        Me.Guna2HtmlLabel14.TabIndex = 6
        Me.Guna2HtmlLabel14.Text = "Designation"
        '
        'Guna2HtmlLabel6
        '
        Me.Guna2HtmlLabel6.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel6.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel6.Location = New System.Drawing.Point(294, 201)
        Me.Guna2HtmlLabel6.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel6.Name = "Guna2HtmlLabel6"
        Me.Guna2HtmlLabel6.Size = New System.Drawing.Size(51, 14)
        Me.Guna2HtmlLabel6.TabIndex = 6
        Me.Guna2HtmlLabel6.Text = "Aadhar No."
        '
        'Guna2HtmlLabel10
        '
        Me.Guna2HtmlLabel10.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel10.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel10.Location = New System.Drawing.Point(10, 169)
        Me.Guna2HtmlLabel10.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel10.Name = "Guna2HtmlLabel10"
        Me.Guna2HtmlLabel10.Size = New System.Drawing.Size(47, 14)
        Me.Guna2HtmlLabel10.TabIndex = 6
        Me.Guna2HtmlLabel10.Text = "Phone No."
        '
        'Guna2HtmlLabel9
        '
        Me.Guna2HtmlLabel9.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel9.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel9.Location = New System.Drawing.Point(10, 112)
        Me.Guna2HtmlLabel9.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel9.Name = "Guna2HtmlLabel9"
        Me.Guna2HtmlLabel9.Size = New System.Drawing.Size(38, 14)
        Me.Guna2HtmlLabel9.TabIndex = 6
        Me.Guna2HtmlLabel9.Text = "Address"
        '
        'Guna2HtmlLabel8
        '
        Me.Guna2HtmlLabel8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel8.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel8.Location = New System.Drawing.Point(372, 71)
        Me.Guna2HtmlLabel8.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel8.Name = "Guna2HtmlLabel8"
        Me.Guna2HtmlLabel8.Size = New System.Drawing.Size(40, 14)
        Me.Guna2HtmlLabel8.TabIndex = 6
        Me.Guna2HtmlLabel8.Text = "Relation"
        '
        'Guna2HtmlLabel5
        '
        Me.Guna2HtmlLabel5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel5.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel5.Location = New System.Drawing.Point(372, 40)
        Me.Guna2HtmlLabel5.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel5.Name = "Guna2HtmlLabel5"
        Me.Guna2HtmlLabel5.Size = New System.Drawing.Size(29, 14)
        Me.Guna2HtmlLabel5.TabIndex = 6
        Me.Guna2HtmlLabel5.Text = "D.O.B."
        '
        'Guna2HtmlLabel4
        '
        Me.Guna2HtmlLabel4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel4.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel4.Location = New System.Drawing.Point(6, 75)
        Me.Guna2HtmlLabel4.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Me.Guna2HtmlLabel4.Size = New System.Drawing.Size(64, 14)
        Me.Guna2HtmlLabel4.TabIndex = 6
        Me.Guna2HtmlLabel4.Text = "Gurdian Name"
        '
        'Guna2HtmlLabel3
        '
        Me.Guna2HtmlLabel3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel3.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel3.Location = New System.Drawing.Point(4, 40)
        Me.Guna2HtmlLabel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Me.Guna2HtmlLabel3.Size = New System.Drawing.Size(67, 14)
        Me.Guna2HtmlLabel3.TabIndex = 5
        Me.Guna2HtmlLabel3.Text = "Director Name"
        '
        'Guna2ContextMenuStrip1
        '
        Me.Guna2ContextMenuStrip1.Name = "Guna2ContextMenuStrip1"
        Me.Guna2ContextMenuStrip1.RenderStyle.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2ContextMenuStrip1.RenderStyle.BorderColor = System.Drawing.Color.Gainsboro
        Me.Guna2ContextMenuStrip1.RenderStyle.ColorTable = Nothing
        Me.Guna2ContextMenuStrip1.RenderStyle.RoundedEdges = True
        Me.Guna2ContextMenuStrip1.RenderStyle.SelectionArrowColor = System.Drawing.Color.White
        Me.Guna2ContextMenuStrip1.RenderStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2ContextMenuStrip1.RenderStyle.SelectionForeColor = System.Drawing.Color.White
        Me.Guna2ContextMenuStrip1.RenderStyle.SeparatorColor = System.Drawing.Color.Gainsboro
        Me.Guna2ContextMenuStrip1.RenderStyle.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SystemDefault
        Me.Guna2ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'diposit_ac
        '
        Me.diposit_ac.BackColor = System.Drawing.Color.Transparent
        Me.diposit_ac.CustomizableEdges = CustomizableEdges73
        Me.diposit_ac.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.diposit_ac.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.diposit_ac.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.diposit_ac.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.diposit_ac.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.diposit_ac.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.diposit_ac.ItemHeight = 20
        Me.diposit_ac.Location = New System.Drawing.Point(67, 84)
        Me.diposit_ac.Name = "diposit_ac"
        Me.diposit_ac.ShadowDecoration.CustomizableEdges = CustomizableEdges74
        Me.diposit_ac.Size = New System.Drawing.Size(200, 26)
        Me.diposit_ac.TabIndex = 14
        '
        'DirectorRegister
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSalmon
        Me.ClientSize = New System.Drawing.Size(1200, 581)
        Me.Controls.Add(Me.Guna2ContainerControl1)
        Me.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MinimumSize = New System.Drawing.Size(1054, 581)
        Me.Name = "DirectorRegister"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DirectorRegister"
        Me.Guna2CustomGradientPanel6.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2CustomGradientPanel5.ResumeLayout(False)
        Me.Guna2CustomGradientPanel5.PerformLayout()
        Me.Guna2CustomGradientPanel4.ResumeLayout(False)
        Me.Guna2CustomGradientPanel4.PerformLayout()
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel1.PerformLayout()
        Me.Guna2ContainerControl1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel3.ResumeLayout(False)
        Me.Guna2CustomGradientPanel2.ResumeLayout(False)
        Me.Guna2CustomGradientPanel2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel7.ResumeLayout(False)
        Me.Guna2CustomGradientPanel7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2CustomGradientPanel6 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents email As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2CustomGradientPanel5 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents phone As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents join_date As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents gurdian As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel12 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel4 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel13 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents close As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents updateCompany As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents dname As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel11 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2ContainerControl1 As Guna.UI2.WinForms.Guna2ContainerControl
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel10 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel9 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel8 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents namePrefix As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents relation As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents dob As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Guna2HtmlLabel5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents designation As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents din As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents aadhar As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents pan As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents daddress As RichTextBox
    Friend WithEvents Guna2HtmlLabel6 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2ContextMenuStrip1 As Guna.UI2.WinForms.Guna2ContextMenuStrip
    Friend WithEvents Guna2HtmlLabel15 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel7 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel16 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel14 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel7 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel17 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents office_name As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2HtmlLabel18 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents pay_mode As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents share_amount As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents share_date As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Guna2HtmlLabel19 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel21 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel20 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents cheque_no As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel23 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel22 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents cheque_date As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Guna2HtmlLabel24 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Button2 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button5 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button4 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button3 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents dsc As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents photoImg As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents signImg As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents aadharImg As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents panImg As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents diposit_ac As Guna.UI2.WinForms.Guna2ComboBox
End Class
