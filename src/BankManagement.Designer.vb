<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BankManagement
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
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.close = New Guna.UI2.WinForms.Guna2Button()
        Me.updateCompany = New Guna.UI2.WinForms.Guna2Button()
        Me.ac_no = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel5 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.bank_name = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        Me.branch = New Guna.UI2.WinForms.Guna2TextBox()
        Me.opening_cr = New Guna.UI2.WinForms.Guna2TextBox()
        Me.opening_dr = New Guna.UI2.WinForms.Guna2TextBox()
        Me.start_date = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.baddress = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel12 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel11 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel10 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel9 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel8 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2ContainerControl1 = New Guna.UI2.WinForms.Guna2ContainerControl()
        Me.Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2CustomGradientPanel6 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Guna2CustomGradientPanel4 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2HtmlLabel13 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2CustomGradientPanel5.SuspendLayout()
        Me.Guna2CustomGradientPanel2.SuspendLayout()
        Me.Guna2ContainerControl1.SuspendLayout()
        Me.Guna2CustomGradientPanel3.SuspendLayout()
        Me.Guna2CustomGradientPanel6.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2CustomGradientPanel4.SuspendLayout()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(423, 8)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(188, 32)
        Me.Guna2HtmlLabel1.TabIndex = 0
        Me.Guna2HtmlLabel1.Text = "Bank Management"
        '
        'close
        '
        Me.close.BorderRadius = 10
        Me.close.CustomizableEdges = CustomizableEdges1
        Me.close.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.close.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.close.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.close.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.close.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.close.ForeColor = System.Drawing.Color.White
        Me.close.Location = New System.Drawing.Point(168, 375)
        Me.close.Name = "close"
        Me.close.ShadowDecoration.CustomizableEdges = CustomizableEdges2
        Me.close.Size = New System.Drawing.Size(127, 45)
        Me.close.TabIndex = 27
        Me.close.Text = "Save"
        '
        'updateCompany
        '
        Me.updateCompany.BorderRadius = 10
        Me.updateCompany.CustomizableEdges = CustomizableEdges3
        Me.updateCompany.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.updateCompany.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.updateCompany.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.updateCompany.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.updateCompany.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.updateCompany.ForeColor = System.Drawing.Color.White
        Me.updateCompany.Location = New System.Drawing.Point(9, 375)
        Me.updateCompany.Name = "updateCompany"
        Me.updateCompany.ShadowDecoration.CustomizableEdges = CustomizableEdges4
        Me.updateCompany.Size = New System.Drawing.Size(130, 45)
        Me.updateCompany.TabIndex = 25
        Me.updateCompany.Text = "New"
        '
        'ac_no
        '
        Me.ac_no.CustomizableEdges = CustomizableEdges5
        Me.ac_no.DefaultText = ""
        Me.ac_no.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ac_no.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ac_no.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.ac_no.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.ac_no.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ac_no.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ac_no.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ac_no.Location = New System.Drawing.Point(98, 46)
        Me.ac_no.Name = "ac_no"
        Me.ac_no.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ac_no.PlaceholderText = ""
        Me.ac_no.SelectedText = ""
        Me.ac_no.ShadowDecoration.CustomizableEdges = CustomizableEdges6
        Me.ac_no.Size = New System.Drawing.Size(200, 36)
        Me.ac_no.TabIndex = 15
        '
        'Guna2HtmlLabel4
        '
        Me.Guna2HtmlLabel4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel4.Location = New System.Drawing.Point(8, 100)
        Me.Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Me.Guna2HtmlLabel4.Size = New System.Drawing.Size(67, 17)
        Me.Guna2HtmlLabel4.TabIndex = 6
        Me.Guna2HtmlLabel4.Text = "Bank Name"
        '
        'Guna2HtmlLabel3
        '
        Me.Guna2HtmlLabel3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel3.Location = New System.Drawing.Point(6, 50)
        Me.Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Me.Guna2HtmlLabel3.Size = New System.Drawing.Size(44, 17)
        Me.Guna2HtmlLabel3.TabIndex = 5
        Me.Guna2HtmlLabel3.Text = "A/c No."
        '
        'Guna2HtmlLabel2
        '
        Me.Guna2HtmlLabel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel2.Location = New System.Drawing.Point(76, 3)
        Me.Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Me.Guna2HtmlLabel2.Size = New System.Drawing.Size(137, 23)
        Me.Guna2HtmlLabel2.TabIndex = 4
        Me.Guna2HtmlLabel2.Text = "Bank Information"
        '
        'Guna2CustomGradientPanel5
        '
        Me.Guna2CustomGradientPanel5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel5.BorderRadius = 10
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel2)
        Me.Guna2CustomGradientPanel5.CustomizableEdges = CustomizableEdges7
        Me.Guna2CustomGradientPanel5.FillColor = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel5.FillColor4 = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel5.Location = New System.Drawing.Point(3, 4)
        Me.Guna2CustomGradientPanel5.Name = "Guna2CustomGradientPanel5"
        Me.Guna2CustomGradientPanel5.ShadowDecoration.CustomizableEdges = CustomizableEdges8
        Me.Guna2CustomGradientPanel5.Size = New System.Drawing.Size(307, 34)
        Me.Guna2CustomGradientPanel5.TabIndex = 30
        '
        'Guna2CustomGradientPanel2
        '
        Me.Guna2CustomGradientPanel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel2.BorderColor = System.Drawing.Color.Black
        Me.Guna2CustomGradientPanel2.BorderRadius = 10
        Me.Guna2CustomGradientPanel2.BorderThickness = 2
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.bank_name)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2Button1)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.branch)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.opening_cr)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.opening_dr)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.start_date)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.baddress)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2CustomGradientPanel5)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.close)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.updateCompany)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.ac_no)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel12)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel11)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel10)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel9)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel8)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel4)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel3)
        Me.Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges9
        Me.Guna2CustomGradientPanel2.Location = New System.Drawing.Point(13, 60)
        Me.Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Me.Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges10
        Me.Guna2CustomGradientPanel2.Size = New System.Drawing.Size(316, 478)
        Me.Guna2CustomGradientPanel2.TabIndex = 1
        '
        'bank_name
        '
        Me.bank_name.CustomizableEdges = CustomizableEdges11
        Me.bank_name.DefaultText = ""
        Me.bank_name.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.bank_name.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.bank_name.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.bank_name.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.bank_name.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bank_name.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.bank_name.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bank_name.Location = New System.Drawing.Point(98, 95)
        Me.bank_name.Name = "bank_name"
        Me.bank_name.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.bank_name.PlaceholderText = ""
        Me.bank_name.SelectedText = ""
        Me.bank_name.ShadowDecoration.CustomizableEdges = CustomizableEdges12
        Me.bank_name.Size = New System.Drawing.Size(200, 36)
        Me.bank_name.TabIndex = 38
        '
        'Guna2Button1
        '
        Me.Guna2Button1.BorderRadius = 10
        Me.Guna2Button1.CustomizableEdges = CustomizableEdges13
        Me.Guna2Button1.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button1.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button1.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button1.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button1.FillColor = System.Drawing.Color.Red
        Me.Guna2Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button1.ForeColor = System.Drawing.Color.White
        Me.Guna2Button1.Location = New System.Drawing.Point(70, 426)
        Me.Guna2Button1.Name = "Guna2Button1"
        Me.Guna2Button1.ShadowDecoration.CustomizableEdges = CustomizableEdges14
        Me.Guna2Button1.Size = New System.Drawing.Size(170, 45)
        Me.Guna2Button1.TabIndex = 37
        Me.Guna2Button1.Text = "Close"
        '
        'branch
        '
        Me.branch.CustomizableEdges = CustomizableEdges15
        Me.branch.DefaultText = ""
        Me.branch.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.branch.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.branch.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.branch.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.branch.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.branch.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.branch.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.branch.Location = New System.Drawing.Point(98, 322)
        Me.branch.Name = "branch"
        Me.branch.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.branch.PlaceholderText = ""
        Me.branch.SelectedText = ""
        Me.branch.ShadowDecoration.CustomizableEdges = CustomizableEdges16
        Me.branch.Size = New System.Drawing.Size(200, 36)
        Me.branch.TabIndex = 36
        '
        'opening_cr
        '
        Me.opening_cr.CustomizableEdges = CustomizableEdges17
        Me.opening_cr.DefaultText = ""
        Me.opening_cr.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.opening_cr.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.opening_cr.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.opening_cr.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.opening_cr.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.opening_cr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.opening_cr.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.opening_cr.Location = New System.Drawing.Point(98, 273)
        Me.opening_cr.Name = "opening_cr"
        Me.opening_cr.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.opening_cr.PlaceholderText = ""
        Me.opening_cr.SelectedText = ""
        Me.opening_cr.ShadowDecoration.CustomizableEdges = CustomizableEdges18
        Me.opening_cr.Size = New System.Drawing.Size(200, 36)
        Me.opening_cr.TabIndex = 35
        '
        'opening_dr
        '
        Me.opening_dr.CustomizableEdges = CustomizableEdges19
        Me.opening_dr.DefaultText = ""
        Me.opening_dr.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.opening_dr.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.opening_dr.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.opening_dr.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.opening_dr.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.opening_dr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.opening_dr.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.opening_dr.Location = New System.Drawing.Point(98, 227)
        Me.opening_dr.Name = "opening_dr"
        Me.opening_dr.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.opening_dr.PlaceholderText = ""
        Me.opening_dr.SelectedText = ""
        Me.opening_dr.ShadowDecoration.CustomizableEdges = CustomizableEdges20
        Me.opening_dr.Size = New System.Drawing.Size(200, 36)
        Me.opening_dr.TabIndex = 34
        '
        'start_date
        '
        Me.start_date.Checked = True
        Me.start_date.CustomizableEdges = CustomizableEdges21
        Me.start_date.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.start_date.Format = System.Windows.Forms.DateTimePickerFormat.[Long]
        Me.start_date.Location = New System.Drawing.Point(98, 181)
        Me.start_date.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.start_date.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.start_date.Name = "start_date"
        Me.start_date.ShadowDecoration.CustomizableEdges = CustomizableEdges22
        Me.start_date.Size = New System.Drawing.Size(200, 36)
        Me.start_date.TabIndex = 33
        Me.start_date.Value = New Date(2023, 9, 9, 10, 49, 11, 491)
        '
        'baddress
        '
        Me.baddress.CustomizableEdges = CustomizableEdges23
        Me.baddress.DefaultText = ""
        Me.baddress.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.baddress.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.baddress.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.baddress.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.baddress.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.baddress.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.baddress.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.baddress.Location = New System.Drawing.Point(98, 137)
        Me.baddress.Name = "baddress"
        Me.baddress.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.baddress.PlaceholderText = ""
        Me.baddress.SelectedText = ""
        Me.baddress.ShadowDecoration.CustomizableEdges = CustomizableEdges24
        Me.baddress.Size = New System.Drawing.Size(200, 36)
        Me.baddress.TabIndex = 32
        '
        'Guna2HtmlLabel12
        '
        Me.Guna2HtmlLabel12.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel12.Location = New System.Drawing.Point(14, 326)
        Me.Guna2HtmlLabel12.Name = "Guna2HtmlLabel12"
        Me.Guna2HtmlLabel12.Size = New System.Drawing.Size(42, 17)
        Me.Guna2HtmlLabel12.TabIndex = 6
        Me.Guna2HtmlLabel12.Text = "Branch"
        '
        'Guna2HtmlLabel11
        '
        Me.Guna2HtmlLabel11.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel11.Location = New System.Drawing.Point(11, 276)
        Me.Guna2HtmlLabel11.Name = "Guna2HtmlLabel11"
        Me.Guna2HtmlLabel11.Size = New System.Drawing.Size(68, 17)
        Me.Guna2HtmlLabel11.TabIndex = 6
        Me.Guna2HtmlLabel11.Text = "Opening Cr."
        '
        'Guna2HtmlLabel10
        '
        Me.Guna2HtmlLabel10.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel10.Location = New System.Drawing.Point(9, 229)
        Me.Guna2HtmlLabel10.Name = "Guna2HtmlLabel10"
        Me.Guna2HtmlLabel10.Size = New System.Drawing.Size(70, 17)
        Me.Guna2HtmlLabel10.TabIndex = 6
        Me.Guna2HtmlLabel10.Text = "Opening Dr."
        '
        'Guna2HtmlLabel9
        '
        Me.Guna2HtmlLabel9.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel9.Location = New System.Drawing.Point(8, 186)
        Me.Guna2HtmlLabel9.Name = "Guna2HtmlLabel9"
        Me.Guna2HtmlLabel9.Size = New System.Drawing.Size(80, 17)
        Me.Guna2HtmlLabel9.TabIndex = 6
        Me.Guna2HtmlLabel9.Text = "Opening Date"
        '
        'Guna2HtmlLabel8
        '
        Me.Guna2HtmlLabel8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel8.Location = New System.Drawing.Point(9, 143)
        Me.Guna2HtmlLabel8.Name = "Guna2HtmlLabel8"
        Me.Guna2HtmlLabel8.Size = New System.Drawing.Size(47, 17)
        Me.Guna2HtmlLabel8.TabIndex = 6
        Me.Guna2HtmlLabel8.Text = "Address"
        '
        'Guna2ContainerControl1
        '
        Me.Guna2ContainerControl1.BackColor = System.Drawing.Color.White
        Me.Guna2ContainerControl1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2ContainerControl1.BorderThickness = 5
        Me.Guna2ContainerControl1.Controls.Add(Me.Guna2CustomGradientPanel3)
        Me.Guna2ContainerControl1.Controls.Add(Me.Guna2CustomGradientPanel2)
        Me.Guna2ContainerControl1.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.Guna2ContainerControl1.CustomizableEdges = CustomizableEdges25
        Me.Guna2ContainerControl1.Location = New System.Drawing.Point(12, 12)
        Me.Guna2ContainerControl1.Name = "Guna2ContainerControl1"
        Me.Guna2ContainerControl1.ShadowDecoration.CustomizableEdges = CustomizableEdges26
        Me.Guna2ContainerControl1.Size = New System.Drawing.Size(1023, 552)
        Me.Guna2ContainerControl1.TabIndex = 5
        Me.Guna2ContainerControl1.Text = "Guna2ContainerControl1"
        '
        'Guna2CustomGradientPanel3
        '
        Me.Guna2CustomGradientPanel3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel3.BorderRadius = 10
        Me.Guna2CustomGradientPanel3.BorderThickness = 2
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2CustomGradientPanel6)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2CustomGradientPanel4)
        Me.Guna2CustomGradientPanel3.CustomizableEdges = CustomizableEdges27
        Me.Guna2CustomGradientPanel3.Location = New System.Drawing.Point(335, 63)
        Me.Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Me.Guna2CustomGradientPanel3.ShadowDecoration.CustomizableEdges = CustomizableEdges28
        Me.Guna2CustomGradientPanel3.Size = New System.Drawing.Size(679, 472)
        Me.Guna2CustomGradientPanel3.TabIndex = 2
        '
        'Guna2CustomGradientPanel6
        '
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.DataGridView1)
        Me.Guna2CustomGradientPanel6.CustomizableEdges = CustomizableEdges29
        Me.Guna2CustomGradientPanel6.Location = New System.Drawing.Point(11, 46)
        Me.Guna2CustomGradientPanel6.Name = "Guna2CustomGradientPanel6"
        Me.Guna2CustomGradientPanel6.ShadowDecoration.CustomizableEdges = CustomizableEdges30
        Me.Guna2CustomGradientPanel6.Size = New System.Drawing.Size(655, 422)
        Me.Guna2CustomGradientPanel6.TabIndex = 6
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 25
        Me.DataGridView1.Size = New System.Drawing.Size(655, 422)
        Me.DataGridView1.TabIndex = 0
        '
        'Guna2CustomGradientPanel4
        '
        Me.Guna2CustomGradientPanel4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel4.BorderRadius = 10
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Guna2HtmlLabel13)
        Me.Guna2CustomGradientPanel4.CustomizableEdges = CustomizableEdges31
        Me.Guna2CustomGradientPanel4.FillColor = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel4.FillColor4 = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel4.Location = New System.Drawing.Point(0, 4)
        Me.Guna2CustomGradientPanel4.Name = "Guna2CustomGradientPanel4"
        Me.Guna2CustomGradientPanel4.ShadowDecoration.CustomizableEdges = CustomizableEdges32
        Me.Guna2CustomGradientPanel4.Size = New System.Drawing.Size(676, 34)
        Me.Guna2CustomGradientPanel4.TabIndex = 5
        '
        'Guna2HtmlLabel13
        '
        Me.Guna2HtmlLabel13.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel13.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel13.Location = New System.Drawing.Point(243, 3)
        Me.Guna2HtmlLabel13.Name = "Guna2HtmlLabel13"
        Me.Guna2HtmlLabel13.Size = New System.Drawing.Size(165, 23)
        Me.Guna2HtmlLabel13.TabIndex = 4
        Me.Guna2HtmlLabel13.Text = "Bank Account Details"
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges33
        Me.Guna2CustomGradientPanel1.FillColor = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel1.FillColor4 = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel1.Location = New System.Drawing.Point(3, 3)
        Me.Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Me.Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges34
        Me.Guna2CustomGradientPanel1.Size = New System.Drawing.Size(1017, 50)
        Me.Guna2CustomGradientPanel1.TabIndex = 0
        '
        'BankManagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSalmon
        Me.ClientSize = New System.Drawing.Size(1054, 581)
        Me.Controls.Add(Me.Guna2ContainerControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimumSize = New System.Drawing.Size(1054, 581)
        Me.Name = "BankManagement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BankManagement"
        Me.Guna2CustomGradientPanel5.ResumeLayout(False)
        Me.Guna2CustomGradientPanel5.PerformLayout()
        Me.Guna2CustomGradientPanel2.ResumeLayout(False)
        Me.Guna2CustomGradientPanel2.PerformLayout()
        Me.Guna2ContainerControl1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel3.ResumeLayout(False)
        Me.Guna2CustomGradientPanel6.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2CustomGradientPanel4.ResumeLayout(False)
        Me.Guna2CustomGradientPanel4.PerformLayout()
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents close As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents updateCompany As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents ac_no As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel5 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2ContainerControl1 As Guna.UI2.WinForms.Guna2ContainerControl
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel6 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Guna2CustomGradientPanel4 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel13 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel8 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents branch As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents opening_cr As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents opening_dr As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents start_date As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents baddress As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel12 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel11 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel10 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel9 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents bank_name As Guna.UI2.WinForms.Guna2TextBox
End Class
