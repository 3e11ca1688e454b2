<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BankAccountTransactionEntry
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BankAccountTransactionEntry))
        Dim CustomizableEdges58 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Me.Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Button2 = New Guna.UI2.WinForms.Guna2Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Guna2HtmlLabel5 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel15 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel13 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel14 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel12 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel7 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel11 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel6 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.open_branch = New Guna.UI2.WinForms.Guna2TextBox()
        Me.access_type = New Guna.UI2.WinForms.Guna2TextBox()
        Me.last_txn_no = New Guna.UI2.WinForms.Guna2TextBox()
        Me.balance = New Guna.UI2.WinForms.Guna2TextBox()
        Me.last_txn_date = New Guna.UI2.WinForms.Guna2TextBox()
        Me.open_date = New Guna.UI2.WinForms.Guna2TextBox()
        Me.ac_type = New Guna.UI2.WinForms.Guna2TextBox()
        Me.phone = New Guna.UI2.WinForms.Guna2TextBox()
        Me.gurdian = New Guna.UI2.WinForms.Guna2TextBox()
        Me.mname = New Guna.UI2.WinForms.Guna2TextBox()
        Me.ac_no = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2Button3 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txn_type = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.remarks = New System.Windows.Forms.RichTextBox()
        Me.bank_account = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.txn_mode = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Guna2HtmlLabel16 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel22 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel25 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel26 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel27 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel28 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.txn_branch = New Guna.UI2.WinForms.Guna2TextBox()
        Me.txn_amount = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel20 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2CustomGradientPanel4 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.photo_group = New System.Windows.Forms.GroupBox()
        Me.Guna2HtmlLabel8 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel9 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Button5 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Button4 = New Guna.UI2.WinForms.Guna2Button()
        Me.member_search = New Guna.UI2.WinForms.Guna2TextBox()
        Me.ac_search = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2CustomGradientPanel6 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Guna2CustomGradientPanel5 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.photo = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.sign = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Guna2CustomGradientPanel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Guna2CustomGradientPanel3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.Guna2CustomGradientPanel4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.photo_group.SuspendLayout()
        Me.Guna2CustomGradientPanel6.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2CustomGradientPanel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2CustomGradientPanel2
        '
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges1
        Me.Guna2CustomGradientPanel2.FillColor = System.Drawing.Color.Green
        Me.Guna2CustomGradientPanel2.FillColor4 = System.Drawing.Color.Green
        Me.Guna2CustomGradientPanel2.Location = New System.Drawing.Point(3, 3)
        Me.Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Me.Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges2
        Me.Guna2CustomGradientPanel2.Size = New System.Drawing.Size(1334, 32)
        Me.Guna2CustomGradientPanel2.TabIndex = 0
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel1.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(550, 3)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(199, 19)
        Me.Guna2HtmlLabel1.TabIndex = 0
        Me.Guna2HtmlLabel1.Text = "Bank Account Transaction Entry"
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
        Me.Guna2Button2.Location = New System.Drawing.Point(279, 593)
        Me.Guna2Button2.Name = "Guna2Button2"
        Me.Guna2Button2.ShadowDecoration.CustomizableEdges = CustomizableEdges4
        Me.Guna2Button2.Size = New System.Drawing.Size(115, 37)
        Me.Guna2Button2.TabIndex = 16
        Me.Guna2Button2.Text = "Save"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Guna2HtmlLabel5)
        Me.GroupBox1.Controls.Add(Me.Guna2HtmlLabel15)
        Me.GroupBox1.Controls.Add(Me.Guna2HtmlLabel13)
        Me.GroupBox1.Controls.Add(Me.Guna2HtmlLabel14)
        Me.GroupBox1.Controls.Add(Me.Guna2HtmlLabel12)
        Me.GroupBox1.Controls.Add(Me.Guna2HtmlLabel7)
        Me.GroupBox1.Controls.Add(Me.Guna2HtmlLabel11)
        Me.GroupBox1.Controls.Add(Me.Guna2HtmlLabel6)
        Me.GroupBox1.Controls.Add(Me.Guna2HtmlLabel4)
        Me.GroupBox1.Controls.Add(Me.Guna2HtmlLabel3)
        Me.GroupBox1.Controls.Add(Me.Guna2HtmlLabel2)
        Me.GroupBox1.Controls.Add(Me.open_branch)
        Me.GroupBox1.Controls.Add(Me.access_type)
        Me.GroupBox1.Controls.Add(Me.last_txn_no)
        Me.GroupBox1.Controls.Add(Me.balance)
        Me.GroupBox1.Controls.Add(Me.last_txn_date)
        Me.GroupBox1.Controls.Add(Me.open_date)
        Me.GroupBox1.Controls.Add(Me.ac_type)
        Me.GroupBox1.Controls.Add(Me.phone)
        Me.GroupBox1.Controls.Add(Me.gurdian)
        Me.GroupBox1.Controls.Add(Me.mname)
        Me.GroupBox1.Controls.Add(Me.ac_no)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(492, 256)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Account Summary"
        '
        'Guna2HtmlLabel5
        '
        Me.Guna2HtmlLabel5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel5.Location = New System.Drawing.Point(17, 121)
        Me.Guna2HtmlLabel5.Name = "Guna2HtmlLabel5"
        Me.Guna2HtmlLabel5.Size = New System.Drawing.Size(59, 17)
        Me.Guna2HtmlLabel5.TabIndex = 8
        Me.Guna2HtmlLabel5.Text = "Phone No."
        '
        'Guna2HtmlLabel15
        '
        Me.Guna2HtmlLabel15.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel15.Location = New System.Drawing.Point(243, 227)
        Me.Guna2HtmlLabel15.Name = "Guna2HtmlLabel15"
        Me.Guna2HtmlLabel15.Size = New System.Drawing.Size(80, 17)
        Me.Guna2HtmlLabel15.TabIndex = 8
        Me.Guna2HtmlLabel15.Text = "Last Trans. No."
        '
        'Guna2HtmlLabel13
        '
        Me.Guna2HtmlLabel13.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel13.Location = New System.Drawing.Point(243, 200)
        Me.Guna2HtmlLabel13.Name = "Guna2HtmlLabel13"
        Me.Guna2HtmlLabel13.Size = New System.Drawing.Size(85, 17)
        Me.Guna2HtmlLabel13.TabIndex = 8
        Me.Guna2HtmlLabel13.Text = "Last Trans. Date"
        '
        'Guna2HtmlLabel14
        '
        Me.Guna2HtmlLabel14.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel14.Location = New System.Drawing.Point(17, 227)
        Me.Guna2HtmlLabel14.Name = "Guna2HtmlLabel14"
        Me.Guna2HtmlLabel14.Size = New System.Drawing.Size(87, 17)
        Me.Guna2HtmlLabel14.TabIndex = 8
        Me.Guna2HtmlLabel14.Text = "Current Balance"
        '
        'Guna2HtmlLabel12
        '
        Me.Guna2HtmlLabel12.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel12.Location = New System.Drawing.Point(17, 200)
        Me.Guna2HtmlLabel12.Name = "Guna2HtmlLabel12"
        Me.Guna2HtmlLabel12.Size = New System.Drawing.Size(76, 17)
        Me.Guna2HtmlLabel12.TabIndex = 8
        Me.Guna2HtmlLabel12.Text = "Opening Date"
        '
        'Guna2HtmlLabel7
        '
        Me.Guna2HtmlLabel7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel7.Location = New System.Drawing.Point(17, 177)
        Me.Guna2HtmlLabel7.Name = "Guna2HtmlLabel7"
        Me.Guna2HtmlLabel7.Size = New System.Drawing.Size(89, 17)
        Me.Guna2HtmlLabel7.TabIndex = 8
        Me.Guna2HtmlLabel7.Text = "Opening Branch"
        '
        'Guna2HtmlLabel11
        '
        Me.Guna2HtmlLabel11.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel11.Location = New System.Drawing.Point(249, 145)
        Me.Guna2HtmlLabel11.Name = "Guna2HtmlLabel11"
        Me.Guna2HtmlLabel11.Size = New System.Drawing.Size(67, 17)
        Me.Guna2HtmlLabel11.TabIndex = 8
        Me.Guna2HtmlLabel11.Text = "Access Type"
        '
        'Guna2HtmlLabel6
        '
        Me.Guna2HtmlLabel6.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel6.Location = New System.Drawing.Point(17, 145)
        Me.Guna2HtmlLabel6.Name = "Guna2HtmlLabel6"
        Me.Guna2HtmlLabel6.Size = New System.Drawing.Size(76, 17)
        Me.Guna2HtmlLabel6.TabIndex = 8
        Me.Guna2HtmlLabel6.Text = "Account Type"
        '
        'Guna2HtmlLabel4
        '
        Me.Guna2HtmlLabel4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel4.Location = New System.Drawing.Point(17, 93)
        Me.Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Me.Guna2HtmlLabel4.Size = New System.Drawing.Size(80, 17)
        Me.Guna2HtmlLabel4.TabIndex = 8
        Me.Guna2HtmlLabel4.Text = "Gurdian Name"
        '
        'Guna2HtmlLabel3
        '
        Me.Guna2HtmlLabel3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel3.Location = New System.Drawing.Point(17, 65)
        Me.Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Me.Guna2HtmlLabel3.Size = New System.Drawing.Size(98, 17)
        Me.Guna2HtmlLabel3.TabIndex = 8
        Me.Guna2HtmlLabel3.Text = "A/C Holder Name"
        '
        'Guna2HtmlLabel2
        '
        Me.Guna2HtmlLabel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel2.Location = New System.Drawing.Point(17, 37)
        Me.Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Me.Guna2HtmlLabel2.Size = New System.Drawing.Size(67, 17)
        Me.Guna2HtmlLabel2.TabIndex = 8
        Me.Guna2HtmlLabel2.Text = "Account No"
        '
        'open_branch
        '
        Me.open_branch.CustomizableEdges = CustomizableEdges5
        Me.open_branch.DefaultText = ""
        Me.open_branch.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.open_branch.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.open_branch.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.open_branch.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.open_branch.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.open_branch.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.open_branch.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.open_branch.Location = New System.Drawing.Point(134, 167)
        Me.open_branch.Name = "open_branch"
        Me.open_branch.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.open_branch.PlaceholderText = ""
        Me.open_branch.ReadOnly = True
        Me.open_branch.SelectedText = ""
        Me.open_branch.ShadowDecoration.CustomizableEdges = CustomizableEdges6
        Me.open_branch.Size = New System.Drawing.Size(321, 22)
        Me.open_branch.TabIndex = 7
        '
        'access_type
        '
        Me.access_type.CustomizableEdges = CustomizableEdges7
        Me.access_type.DefaultText = ""
        Me.access_type.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.access_type.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.access_type.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.access_type.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.access_type.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.access_type.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.access_type.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.access_type.Location = New System.Drawing.Point(329, 140)
        Me.access_type.Name = "access_type"
        Me.access_type.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.access_type.PlaceholderText = ""
        Me.access_type.ReadOnly = True
        Me.access_type.SelectedText = ""
        Me.access_type.ShadowDecoration.CustomizableEdges = CustomizableEdges8
        Me.access_type.Size = New System.Drawing.Size(125, 22)
        Me.access_type.TabIndex = 7
        '
        'last_txn_no
        '
        Me.last_txn_no.CustomizableEdges = CustomizableEdges9
        Me.last_txn_no.DefaultText = ""
        Me.last_txn_no.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.last_txn_no.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.last_txn_no.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.last_txn_no.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.last_txn_no.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.last_txn_no.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.last_txn_no.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.last_txn_no.Location = New System.Drawing.Point(330, 222)
        Me.last_txn_no.Name = "last_txn_no"
        Me.last_txn_no.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.last_txn_no.PlaceholderText = ""
        Me.last_txn_no.ReadOnly = True
        Me.last_txn_no.SelectedText = ""
        Me.last_txn_no.ShadowDecoration.CustomizableEdges = CustomizableEdges10
        Me.last_txn_no.Size = New System.Drawing.Size(125, 22)
        Me.last_txn_no.TabIndex = 7
        '
        'balance
        '
        Me.balance.CustomizableEdges = CustomizableEdges11
        Me.balance.DefaultText = ""
        Me.balance.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.balance.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.balance.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.balance.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.balance.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.balance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.balance.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.balance.Location = New System.Drawing.Point(134, 222)
        Me.balance.Name = "balance"
        Me.balance.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.balance.PlaceholderText = ""
        Me.balance.ReadOnly = True
        Me.balance.SelectedText = ""
        Me.balance.ShadowDecoration.CustomizableEdges = CustomizableEdges12
        Me.balance.Size = New System.Drawing.Size(97, 22)
        Me.balance.TabIndex = 7
        '
        'last_txn_date
        '
        Me.last_txn_date.CustomizableEdges = CustomizableEdges13
        Me.last_txn_date.DefaultText = ""
        Me.last_txn_date.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.last_txn_date.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.last_txn_date.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.last_txn_date.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.last_txn_date.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.last_txn_date.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.last_txn_date.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.last_txn_date.Location = New System.Drawing.Point(330, 195)
        Me.last_txn_date.Name = "last_txn_date"
        Me.last_txn_date.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.last_txn_date.PlaceholderText = ""
        Me.last_txn_date.SelectedText = ""
        Me.last_txn_date.ShadowDecoration.CustomizableEdges = CustomizableEdges14
        Me.last_txn_date.Size = New System.Drawing.Size(125, 22)
        Me.last_txn_date.TabIndex = 7
        '
        'open_date
        '
        Me.open_date.CustomizableEdges = CustomizableEdges15
        Me.open_date.DefaultText = ""
        Me.open_date.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.open_date.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.open_date.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.open_date.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.open_date.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.open_date.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.open_date.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.open_date.Location = New System.Drawing.Point(134, 195)
        Me.open_date.Name = "open_date"
        Me.open_date.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.open_date.PlaceholderText = ""
        Me.open_date.ReadOnly = True
        Me.open_date.SelectedText = ""
        Me.open_date.ShadowDecoration.CustomizableEdges = CustomizableEdges16
        Me.open_date.Size = New System.Drawing.Size(97, 22)
        Me.open_date.TabIndex = 7
        '
        'ac_type
        '
        Me.ac_type.CustomizableEdges = CustomizableEdges17
        Me.ac_type.DefaultText = ""
        Me.ac_type.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ac_type.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ac_type.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.ac_type.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.ac_type.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ac_type.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ac_type.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ac_type.Location = New System.Drawing.Point(135, 140)
        Me.ac_type.Name = "ac_type"
        Me.ac_type.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ac_type.PlaceholderText = ""
        Me.ac_type.ReadOnly = True
        Me.ac_type.SelectedText = ""
        Me.ac_type.ShadowDecoration.CustomizableEdges = CustomizableEdges18
        Me.ac_type.Size = New System.Drawing.Size(97, 22)
        Me.ac_type.TabIndex = 7
        '
        'phone
        '
        Me.phone.CustomizableEdges = CustomizableEdges19
        Me.phone.DefaultText = ""
        Me.phone.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.phone.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.phone.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.phone.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.phone.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.phone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.phone.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.phone.Location = New System.Drawing.Point(134, 113)
        Me.phone.Name = "phone"
        Me.phone.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.phone.PlaceholderText = ""
        Me.phone.SelectedText = ""
        Me.phone.ShadowDecoration.CustomizableEdges = CustomizableEdges20
        Me.phone.Size = New System.Drawing.Size(320, 22)
        Me.phone.TabIndex = 7
        '
        'gurdian
        '
        Me.gurdian.CustomizableEdges = CustomizableEdges21
        Me.gurdian.DefaultText = ""
        Me.gurdian.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gurdian.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.gurdian.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gurdian.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gurdian.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gurdian.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.gurdian.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gurdian.Location = New System.Drawing.Point(135, 86)
        Me.gurdian.Name = "gurdian"
        Me.gurdian.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.gurdian.PlaceholderText = ""
        Me.gurdian.ReadOnly = True
        Me.gurdian.SelectedText = ""
        Me.gurdian.ShadowDecoration.CustomizableEdges = CustomizableEdges22
        Me.gurdian.Size = New System.Drawing.Size(320, 22)
        Me.gurdian.TabIndex = 7
        '
        'mname
        '
        Me.mname.CustomizableEdges = CustomizableEdges23
        Me.mname.DefaultText = ""
        Me.mname.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.mname.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.mname.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.mname.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.mname.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mname.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.mname.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mname.Location = New System.Drawing.Point(135, 59)
        Me.mname.Name = "mname"
        Me.mname.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.mname.PlaceholderText = ""
        Me.mname.ReadOnly = True
        Me.mname.SelectedText = ""
        Me.mname.ShadowDecoration.CustomizableEdges = CustomizableEdges24
        Me.mname.Size = New System.Drawing.Size(320, 22)
        Me.mname.TabIndex = 7
        '
        'ac_no
        '
        Me.ac_no.CustomizableEdges = CustomizableEdges25
        Me.ac_no.DefaultText = ""
        Me.ac_no.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ac_no.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ac_no.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.ac_no.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.ac_no.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ac_no.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ac_no.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ac_no.Location = New System.Drawing.Point(135, 32)
        Me.ac_no.Name = "ac_no"
        Me.ac_no.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ac_no.PlaceholderText = ""
        Me.ac_no.ReadOnly = True
        Me.ac_no.SelectedText = ""
        Me.ac_no.ShadowDecoration.CustomizableEdges = CustomizableEdges26
        Me.ac_no.Size = New System.Drawing.Size(320, 22)
        Me.ac_no.TabIndex = 7
        '
        'Guna2Button3
        '
        Me.Guna2Button3.CustomizableEdges = CustomizableEdges27
        Me.Guna2Button3.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button3.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button3.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button3.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button3.FillColor = System.Drawing.Color.Red
        Me.Guna2Button3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button3.ForeColor = System.Drawing.Color.White
        Me.Guna2Button3.Location = New System.Drawing.Point(400, 593)
        Me.Guna2Button3.Name = "Guna2Button3"
        Me.Guna2Button3.ShadowDecoration.CustomizableEdges = CustomizableEdges28
        Me.Guna2Button3.Size = New System.Drawing.Size(104, 37)
        Me.Guna2Button3.TabIndex = 9
        Me.Guna2Button3.Text = "Close"
        '
        'Guna2Button1
        '
        Me.Guna2Button1.CustomizableEdges = CustomizableEdges29
        Me.Guna2Button1.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button1.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button1.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button1.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button1.ForeColor = System.Drawing.Color.White
        Me.Guna2Button1.Location = New System.Drawing.Point(155, 593)
        Me.Guna2Button1.Name = "Guna2Button1"
        Me.Guna2Button1.ShadowDecoration.CustomizableEdges = CustomizableEdges30
        Me.Guna2Button1.Size = New System.Drawing.Size(118, 37)
        Me.Guna2Button1.TabIndex = 12
        Me.Guna2Button1.Text = "New"
        '
        'Guna2CustomGradientPanel3
        '
        Me.Guna2CustomGradientPanel3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel3.BorderThickness = 2
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.GroupBox4)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2Button2)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.GroupBox1)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2Button3)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2Button1)
        Me.Guna2CustomGradientPanel3.CustomizableEdges = CustomizableEdges31
        Me.Guna2CustomGradientPanel3.Location = New System.Drawing.Point(179, 37)
        Me.Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Me.Guna2CustomGradientPanel3.ShadowDecoration.CustomizableEdges = CustomizableEdges32
        Me.Guna2CustomGradientPanel3.Size = New System.Drawing.Size(523, 672)
        Me.Guna2CustomGradientPanel3.TabIndex = 4
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.txn_type)
        Me.GroupBox4.Controls.Add(Me.remarks)
        Me.GroupBox4.Controls.Add(Me.bank_account)
        Me.GroupBox4.Controls.Add(Me.txn_mode)
        Me.GroupBox4.Controls.Add(Me.Guna2HtmlLabel16)
        Me.GroupBox4.Controls.Add(Me.Guna2HtmlLabel22)
        Me.GroupBox4.Controls.Add(Me.Guna2HtmlLabel25)
        Me.GroupBox4.Controls.Add(Me.Guna2HtmlLabel26)
        Me.GroupBox4.Controls.Add(Me.Guna2HtmlLabel27)
        Me.GroupBox4.Controls.Add(Me.Guna2HtmlLabel28)
        Me.GroupBox4.Controls.Add(Me.txn_branch)
        Me.GroupBox4.Controls.Add(Me.txn_amount)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 288)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(492, 256)
        Me.GroupBox4.TabIndex = 15
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Transaction"
        '
        'txn_type
        '
        Me.txn_type.AutoSize = True
        Me.txn_type.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txn_type.CheckedState.BorderRadius = 0
        Me.txn_type.CheckedState.BorderThickness = 0
        Me.txn_type.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txn_type.Location = New System.Drawing.Point(142, 37)
        Me.txn_type.Name = "txn_type"
        Me.txn_type.Size = New System.Drawing.Size(67, 16)
        Me.txn_type.TabIndex = 14
        Me.txn_type.Text = "Withdrawl"
        Me.txn_type.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.txn_type.UncheckedState.BorderRadius = 0
        Me.txn_type.UncheckedState.BorderThickness = 0
        Me.txn_type.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        '
        'remarks
        '
        Me.remarks.Location = New System.Drawing.Point(142, 169)
        Me.remarks.Name = "remarks"
        Me.remarks.Size = New System.Drawing.Size(320, 78)
        Me.remarks.TabIndex = 12
        Me.remarks.Text = ""
        '
        'bank_account
        '
        Me.bank_account.BackColor = System.Drawing.Color.Transparent
        Me.bank_account.CustomizableEdges = CustomizableEdges33
        Me.bank_account.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.bank_account.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.bank_account.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bank_account.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bank_account.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.bank_account.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.bank_account.ItemHeight = 15
        Me.bank_account.Location = New System.Drawing.Point(142, 142)
        Me.bank_account.Name = "bank_account"
        Me.bank_account.ShadowDecoration.CustomizableEdges = CustomizableEdges34
        Me.bank_account.Size = New System.Drawing.Size(321, 21)
        Me.bank_account.TabIndex = 9
        '
        'txn_mode
        '
        Me.txn_mode.BackColor = System.Drawing.Color.Transparent
        Me.txn_mode.CustomizableEdges = CustomizableEdges35
        Me.txn_mode.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.txn_mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txn_mode.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txn_mode.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txn_mode.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txn_mode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.txn_mode.ItemHeight = 15
        Me.txn_mode.Location = New System.Drawing.Point(142, 115)
        Me.txn_mode.Name = "txn_mode"
        Me.txn_mode.ShadowDecoration.CustomizableEdges = CustomizableEdges36
        Me.txn_mode.Size = New System.Drawing.Size(320, 21)
        Me.txn_mode.TabIndex = 9
        '
        'Guna2HtmlLabel16
        '
        Me.Guna2HtmlLabel16.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel16.Location = New System.Drawing.Point(23, 121)
        Me.Guna2HtmlLabel16.Name = "Guna2HtmlLabel16"
        Me.Guna2HtmlLabel16.Size = New System.Drawing.Size(68, 17)
        Me.Guna2HtmlLabel16.TabIndex = 8
        Me.Guna2HtmlLabel16.Text = "Trans. Mode"
        '
        'Guna2HtmlLabel22
        '
        Me.Guna2HtmlLabel22.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel22.Location = New System.Drawing.Point(23, 177)
        Me.Guna2HtmlLabel22.Name = "Guna2HtmlLabel22"
        Me.Guna2HtmlLabel22.Size = New System.Drawing.Size(112, 17)
        Me.Guna2HtmlLabel22.TabIndex = 8
        Me.Guna2HtmlLabel22.Text = "Transaction Remarks"
        '
        'Guna2HtmlLabel25
        '
        Me.Guna2HtmlLabel25.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel25.Location = New System.Drawing.Point(23, 149)
        Me.Guna2HtmlLabel25.Name = "Guna2HtmlLabel25"
        Me.Guna2HtmlLabel25.Size = New System.Drawing.Size(86, 17)
        Me.Guna2HtmlLabel25.TabIndex = 8
        Me.Guna2HtmlLabel25.Text = "Diposit A/C No."
        '
        'Guna2HtmlLabel26
        '
        Me.Guna2HtmlLabel26.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel26.Location = New System.Drawing.Point(23, 93)
        Me.Guna2HtmlLabel26.Name = "Guna2HtmlLabel26"
        Me.Guna2HtmlLabel26.Size = New System.Drawing.Size(104, 17)
        Me.Guna2HtmlLabel26.TabIndex = 8
        Me.Guna2HtmlLabel26.Text = "Transaction Branch"
        '
        'Guna2HtmlLabel27
        '
        Me.Guna2HtmlLabel27.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel27.Location = New System.Drawing.Point(23, 65)
        Me.Guna2HtmlLabel27.Name = "Guna2HtmlLabel27"
        Me.Guna2HtmlLabel27.Size = New System.Drawing.Size(111, 17)
        Me.Guna2HtmlLabel27.TabIndex = 8
        Me.Guna2HtmlLabel27.Text = "Transaction Amount"
        '
        'Guna2HtmlLabel28
        '
        Me.Guna2HtmlLabel28.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel28.Location = New System.Drawing.Point(23, 37)
        Me.Guna2HtmlLabel28.Name = "Guna2HtmlLabel28"
        Me.Guna2HtmlLabel28.Size = New System.Drawing.Size(92, 17)
        Me.Guna2HtmlLabel28.TabIndex = 8
        Me.Guna2HtmlLabel28.Text = "Transaction Type"
        '
        'txn_branch
        '
        Me.txn_branch.CustomizableEdges = CustomizableEdges37
        Me.txn_branch.DefaultText = ""
        Me.txn_branch.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.txn_branch.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txn_branch.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.txn_branch.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.txn_branch.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txn_branch.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txn_branch.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txn_branch.Location = New System.Drawing.Point(143, 87)
        Me.txn_branch.Name = "txn_branch"
        Me.txn_branch.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txn_branch.PlaceholderText = ""
        Me.txn_branch.ReadOnly = True
        Me.txn_branch.SelectedText = ""
        Me.txn_branch.ShadowDecoration.CustomizableEdges = CustomizableEdges38
        Me.txn_branch.Size = New System.Drawing.Size(320, 22)
        Me.txn_branch.TabIndex = 7
        '
        'txn_amount
        '
        Me.txn_amount.CustomizableEdges = CustomizableEdges39
        Me.txn_amount.DefaultText = ""
        Me.txn_amount.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.txn_amount.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txn_amount.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.txn_amount.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.txn_amount.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txn_amount.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txn_amount.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txn_amount.Location = New System.Drawing.Point(143, 59)
        Me.txn_amount.Name = "txn_amount"
        Me.txn_amount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txn_amount.PlaceholderText = ""
        Me.txn_amount.SelectedText = ""
        Me.txn_amount.ShadowDecoration.CustomizableEdges = CustomizableEdges40
        Me.txn_amount.Size = New System.Drawing.Size(320, 22)
        Me.txn_amount.TabIndex = 7
        '
        'Guna2HtmlLabel20
        '
        Me.Guna2HtmlLabel20.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel20.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel20.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel20.Location = New System.Drawing.Point(296, 3)
        Me.Guna2HtmlLabel20.Name = "Guna2HtmlLabel20"
        Me.Guna2HtmlLabel20.Size = New System.Drawing.Size(124, 19)
        Me.Guna2HtmlLabel20.TabIndex = 1
        Me.Guna2HtmlLabel20.Text = "Transaction History"
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel1.BorderThickness = 2
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel4)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel6)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel5)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel3)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel2)
        Me.Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges41
        Me.Guna2CustomGradientPanel1.Location = New System.Drawing.Point(12, 12)
        Me.Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Me.Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges42
        Me.Guna2CustomGradientPanel1.Size = New System.Drawing.Size(1340, 712)
        Me.Guna2CustomGradientPanel1.TabIndex = 6
        '
        'Guna2CustomGradientPanel4
        '
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.GroupBox3)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.photo_group)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Guna2HtmlLabel8)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Guna2HtmlLabel9)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Guna2Button5)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Guna2Button4)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.member_search)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.ac_search)
        Me.Guna2CustomGradientPanel4.CustomizableEdges = CustomizableEdges43
        Me.Guna2CustomGradientPanel4.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Guna2CustomGradientPanel4.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Guna2CustomGradientPanel4.Location = New System.Drawing.Point(5, 37)
        Me.Guna2CustomGradientPanel4.Name = "Guna2CustomGradientPanel4"
        Me.Guna2CustomGradientPanel4.ShadowDecoration.CustomizableEdges = CustomizableEdges44
        Me.Guna2CustomGradientPanel4.Size = New System.Drawing.Size(172, 672)
        Me.Guna2CustomGradientPanel4.TabIndex = 8
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.sign)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 259)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(131, 83)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Signature"
        '
        'photo_group
        '
        Me.photo_group.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.photo_group.Controls.Add(Me.photo)
        Me.photo_group.Location = New System.Drawing.Point(14, 133)
        Me.photo_group.Name = "photo_group"
        Me.photo_group.Size = New System.Drawing.Size(131, 100)
        Me.photo_group.TabIndex = 17
        Me.photo_group.TabStop = False
        Me.photo_group.Text = "Applicant"
        '
        'Guna2HtmlLabel8
        '
        Me.Guna2HtmlLabel8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel8.Location = New System.Drawing.Point(14, 61)
        Me.Guna2HtmlLabel8.Name = "Guna2HtmlLabel8"
        Me.Guna2HtmlLabel8.Size = New System.Drawing.Size(133, 17)
        Me.Guna2HtmlLabel8.TabIndex = 2
        Me.Guna2HtmlLabel8.Text = "Search by Member Code"
        '
        'Guna2HtmlLabel9
        '
        Me.Guna2HtmlLabel9.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel9.Location = New System.Drawing.Point(14, 4)
        Me.Guna2HtmlLabel9.Name = "Guna2HtmlLabel9"
        Me.Guna2HtmlLabel9.Size = New System.Drawing.Size(97, 17)
        Me.Guna2HtmlLabel9.TabIndex = 2
        Me.Guna2HtmlLabel9.Text = "Search by A/C No"
        '
        'Guna2Button5
        '
        Me.Guna2Button5.CustomizableEdges = CustomizableEdges45
        Me.Guna2Button5.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button5.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button5.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button5.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button5.ForeColor = System.Drawing.Color.White
        Me.Guna2Button5.Location = New System.Drawing.Point(27, 304)
        Me.Guna2Button5.Name = "Guna2Button5"
        Me.Guna2Button5.ShadowDecoration.CustomizableEdges = CustomizableEdges46
        Me.Guna2Button5.Size = New System.Drawing.Size(118, 37)
        Me.Guna2Button5.TabIndex = 12
        Me.Guna2Button5.Text = "Print Recp."
        '
        'Guna2Button4
        '
        Me.Guna2Button4.CustomizableEdges = CustomizableEdges47
        Me.Guna2Button4.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button4.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button4.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button4.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button4.ForeColor = System.Drawing.Color.White
        Me.Guna2Button4.Location = New System.Drawing.Point(14, 593)
        Me.Guna2Button4.Name = "Guna2Button4"
        Me.Guna2Button4.ShadowDecoration.CustomizableEdges = CustomizableEdges48
        Me.Guna2Button4.Size = New System.Drawing.Size(131, 37)
        Me.Guna2Button4.TabIndex = 12
        Me.Guna2Button4.Text = "Print Recp."
        '
        'member_search
        '
        Me.member_search.CustomizableEdges = CustomizableEdges49
        Me.member_search.DefaultText = ""
        Me.member_search.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.member_search.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.member_search.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.member_search.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.member_search.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.member_search.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.member_search.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.member_search.Location = New System.Drawing.Point(13, 79)
        Me.member_search.Name = "member_search"
        Me.member_search.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.member_search.PlaceholderText = ""
        Me.member_search.SelectedText = ""
        Me.member_search.ShadowDecoration.CustomizableEdges = CustomizableEdges50
        Me.member_search.Size = New System.Drawing.Size(132, 27)
        Me.member_search.TabIndex = 0
        '
        'ac_search
        '
        Me.ac_search.CustomizableEdges = CustomizableEdges51
        Me.ac_search.DefaultText = ""
        Me.ac_search.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ac_search.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ac_search.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.ac_search.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.ac_search.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ac_search.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ac_search.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ac_search.Location = New System.Drawing.Point(13, 22)
        Me.ac_search.Name = "ac_search"
        Me.ac_search.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ac_search.PlaceholderText = ""
        Me.ac_search.SelectedText = ""
        Me.ac_search.ShadowDecoration.CustomizableEdges = CustomizableEdges52
        Me.ac_search.Size = New System.Drawing.Size(132, 27)
        Me.ac_search.TabIndex = 0
        '
        'Guna2CustomGradientPanel6
        '
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.DataGridView1)
        Me.Guna2CustomGradientPanel6.CustomizableEdges = CustomizableEdges53
        Me.Guna2CustomGradientPanel6.Location = New System.Drawing.Point(708, 69)
        Me.Guna2CustomGradientPanel6.Name = "Guna2CustomGradientPanel6"
        Me.Guna2CustomGradientPanel6.ShadowDecoration.CustomizableEdges = CustomizableEdges54
        Me.Guna2CustomGradientPanel6.Size = New System.Drawing.Size(629, 640)
        Me.Guna2CustomGradientPanel6.TabIndex = 7
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 25
        Me.DataGridView1.Size = New System.Drawing.Size(629, 640)
        Me.DataGridView1.TabIndex = 0
        '
        'Guna2CustomGradientPanel5
        '
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel20)
        Me.Guna2CustomGradientPanel5.CustomizableEdges = CustomizableEdges55
        Me.Guna2CustomGradientPanel5.FillColor = System.Drawing.Color.Green
        Me.Guna2CustomGradientPanel5.FillColor4 = System.Drawing.Color.Green
        Me.Guna2CustomGradientPanel5.Location = New System.Drawing.Point(708, 37)
        Me.Guna2CustomGradientPanel5.Name = "Guna2CustomGradientPanel5"
        Me.Guna2CustomGradientPanel5.ShadowDecoration.CustomizableEdges = CustomizableEdges56
        Me.Guna2CustomGradientPanel5.Size = New System.Drawing.Size(629, 30)
        Me.Guna2CustomGradientPanel5.TabIndex = 6
        '
        'photo
        '
        Me.photo.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.photo.HoverState.ImageSize = New System.Drawing.Size(64, 64)
        Me.photo.Image = CType(resources.GetObject("photo.Image"), System.Drawing.Image)
        Me.photo.ImageOffset = New System.Drawing.Point(0, 0)
        Me.photo.ImageRotate = 0!
        Me.photo.Location = New System.Drawing.Point(17, 20)
        Me.photo.Name = "photo"
        Me.photo.PressedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.photo.ShadowDecoration.CustomizableEdges = CustomizableEdges57
        Me.photo.Size = New System.Drawing.Size(80, 80)
        Me.photo.TabIndex = 0
        '
        'sign
        '
        Me.sign.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.sign.HoverState.ImageSize = New System.Drawing.Size(64, 64)
        Me.sign.Image = CType(resources.GetObject("sign.Image"), System.Drawing.Image)
        Me.sign.ImageOffset = New System.Drawing.Point(0, 0)
        Me.sign.ImageRotate = 0!
        Me.sign.Location = New System.Drawing.Point(5, 21)
        Me.sign.Name = "sign"
        Me.sign.PressedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.sign.ShadowDecoration.CustomizableEdges = CustomizableEdges58
        Me.sign.Size = New System.Drawing.Size(120, 60)
        Me.sign.TabIndex = 0
        '
        'BankAccountTransactionEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSalmon
        Me.ClientSize = New System.Drawing.Size(1364, 736)
        Me.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MinimumSize = New System.Drawing.Size(1364, 736)
        Me.Name = "BankAccountTransactionEntry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BankAccountTransactionEntry"
        Me.Guna2CustomGradientPanel2.ResumeLayout(False)
        Me.Guna2CustomGradientPanel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Guna2CustomGradientPanel3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel4.ResumeLayout(False)
        Me.Guna2CustomGradientPanel4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.photo_group.ResumeLayout(False)
        Me.Guna2CustomGradientPanel6.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2CustomGradientPanel5.ResumeLayout(False)
        Me.Guna2CustomGradientPanel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Button2 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Guna2HtmlLabel5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel7 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel6 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents open_branch As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents phone As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents gurdian As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents mname As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents ac_no As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2Button3 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel20 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel6 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Guna2CustomGradientPanel5 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel4 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents photo_group As GroupBox
    Friend WithEvents Guna2HtmlLabel8 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel9 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents member_search As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents ac_search As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel11 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents access_type As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents ac_type As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel15 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel13 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel14 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel12 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents last_txn_no As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents balance As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents last_txn_date As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents open_date As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents txn_mode As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2HtmlLabel16 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel17 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel22 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel25 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel26 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel27 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel28 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents txn_branch As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents txn_amount As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents bank_account As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents remarks As RichTextBox
    Friend WithEvents txn_date As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents txn_type As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2Button5 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button4 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents sign As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents photo As Guna.UI2.WinForms.Guna2ImageButton
End Class
