<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BankAccountSearch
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
        Dim CustomizableEdges8 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges1 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges2 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges3 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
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
        Me.Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        Me.acc_no = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.uuid = New Guna.UI2.WinForms.Guna2TextBox()
        Me.rejectBTN = New Guna.UI2.WinForms.Guna2Button()
        Me.editACBTN = New Guna.UI2.WinForms.Guna2Button()
        Me.acceptBTN = New Guna.UI2.WinForms.Guna2Button()
        Me.printBTN = New Guna.UI2.WinForms.Guna2Button()
        Me.printCheque = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Button3 = New Guna.UI2.WinForms.Guna2Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Guna2CustomGradientPanel6 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2CustomGradientPanel5 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2HtmlLabel20 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2CustomGradientPanel6.SuspendLayout()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.Guna2CustomGradientPanel5.SuspendLayout()
        Me.Guna2CustomGradientPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2Button1
        '
        Me.Guna2Button1.CustomizableEdges = CustomizableEdges8
        Me.Guna2Button1.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button1.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button1.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button1.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button1.ForeColor = System.Drawing.Color.White
        Me.Guna2Button1.Location = New System.Drawing.Point(220, 8)
        Me.Guna2Button1.Name = "Guna2Button1"
        Me.Guna2Button1.ShadowDecoration.CustomizableEdges = CustomizableEdges1
        Me.Guna2Button1.Size = New System.Drawing.Size(118, 32)
        Me.Guna2Button1.TabIndex = 12
        Me.Guna2Button1.Text = "Search"
        '
        'acc_no
        '
        Me.acc_no.CustomizableEdges = CustomizableEdges2
        Me.acc_no.DefaultText = ""
        Me.acc_no.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.acc_no.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.acc_no.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.acc_no.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.acc_no.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.acc_no.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.acc_no.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.acc_no.Location = New System.Drawing.Point(15, 8)
        Me.acc_no.Name = "acc_no"
        Me.acc_no.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.acc_no.PlaceholderText = "Enter A/C No."
        Me.acc_no.SelectedText = ""
        Me.acc_no.ShadowDecoration.CustomizableEdges = CustomizableEdges3
        Me.acc_no.Size = New System.Drawing.Size(199, 32)
        Me.acc_no.TabIndex = 7
        '
        'Guna2CustomGradientPanel3
        '
        Me.Guna2CustomGradientPanel3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel3.BorderThickness = 2
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.acc_no)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.uuid)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2Button1)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.rejectBTN)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.editACBTN)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.acceptBTN)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.printBTN)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.printCheque)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2Button3)
        Me.Guna2CustomGradientPanel3.CustomizableEdges = CustomizableEdges9
        Me.Guna2CustomGradientPanel3.Location = New System.Drawing.Point(3, 38)
        Me.Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Me.Guna2CustomGradientPanel3.ShadowDecoration.CustomizableEdges = CustomizableEdges10
        Me.Guna2CustomGradientPanel3.Size = New System.Drawing.Size(1022, 50)
        Me.Guna2CustomGradientPanel3.TabIndex = 4
        '
        'uuid
        '
        Me.uuid.CustomizableEdges = CustomizableEdges11
        Me.uuid.DefaultText = ""
        Me.uuid.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.uuid.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.uuid.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.uuid.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.uuid.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uuid.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.uuid.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uuid.Location = New System.Drawing.Point(937, -4)
        Me.uuid.Name = "uuid"
        Me.uuid.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.uuid.PlaceholderText = ""
        Me.uuid.SelectedText = ""
        Me.uuid.ShadowDecoration.CustomizableEdges = CustomizableEdges12
        Me.uuid.Size = New System.Drawing.Size(61, 36)
        Me.uuid.TabIndex = 18
        '
        'rejectBTN
        '
        Me.rejectBTN.CustomizableEdges = CustomizableEdges13
        Me.rejectBTN.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.rejectBTN.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.rejectBTN.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.rejectBTN.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.rejectBTN.FillColor = System.Drawing.Color.Maroon
        Me.rejectBTN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.rejectBTN.ForeColor = System.Drawing.Color.White
        Me.rejectBTN.Location = New System.Drawing.Point(580, 8)
        Me.rejectBTN.Name = "rejectBTN"
        Me.rejectBTN.ShadowDecoration.CustomizableEdges = CustomizableEdges14
        Me.rejectBTN.Size = New System.Drawing.Size(110, 32)
        Me.rejectBTN.TabIndex = 17
        Me.rejectBTN.Text = "Reject"
        '
        'editACBTN
        '
        Me.editACBTN.CustomizableEdges = CustomizableEdges15
        Me.editACBTN.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.editACBTN.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.editACBTN.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.editACBTN.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.editACBTN.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.editACBTN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.editACBTN.ForeColor = System.Drawing.Color.White
        Me.editACBTN.Location = New System.Drawing.Point(348, 8)
        Me.editACBTN.Name = "editACBTN"
        Me.editACBTN.ShadowDecoration.CustomizableEdges = CustomizableEdges16
        Me.editACBTN.Size = New System.Drawing.Size(110, 32)
        Me.editACBTN.TabIndex = 17
        Me.editACBTN.Text = "Edit A/c"
        '
        'acceptBTN
        '
        Me.acceptBTN.CustomizableEdges = CustomizableEdges17
        Me.acceptBTN.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.acceptBTN.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.acceptBTN.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.acceptBTN.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.acceptBTN.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.acceptBTN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.acceptBTN.ForeColor = System.Drawing.Color.White
        Me.acceptBTN.Location = New System.Drawing.Point(464, 8)
        Me.acceptBTN.Name = "acceptBTN"
        Me.acceptBTN.ShadowDecoration.CustomizableEdges = CustomizableEdges18
        Me.acceptBTN.Size = New System.Drawing.Size(110, 32)
        Me.acceptBTN.TabIndex = 17
        Me.acceptBTN.Text = "Approve"
        '
        'printBTN
        '
        Me.printBTN.CustomizableEdges = CustomizableEdges19
        Me.printBTN.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.printBTN.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.printBTN.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.printBTN.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.printBTN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.printBTN.ForeColor = System.Drawing.Color.White
        Me.printBTN.Location = New System.Drawing.Point(696, 8)
        Me.printBTN.Name = "printBTN"
        Me.printBTN.ShadowDecoration.CustomizableEdges = CustomizableEdges20
        Me.printBTN.Size = New System.Drawing.Size(110, 32)
        Me.printBTN.TabIndex = 17
        Me.printBTN.Text = "Print Passbook"
        '
        'printCheque
        '
        Me.printCheque.CustomizableEdges = CustomizableEdges21
        Me.printCheque.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.printCheque.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.printCheque.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.printCheque.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.printCheque.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.printCheque.ForeColor = System.Drawing.Color.White
        Me.printCheque.Location = New System.Drawing.Point(812, 8)
        Me.printCheque.Name = "printCheque"
        Me.printCheque.ShadowDecoration.CustomizableEdges = CustomizableEdges22
        Me.printCheque.Size = New System.Drawing.Size(96, 32)
        Me.printCheque.TabIndex = 16
        Me.printCheque.Text = "Print Cheque"
        '
        'Guna2Button3
        '
        Me.Guna2Button3.CustomizableEdges = CustomizableEdges23
        Me.Guna2Button3.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button3.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button3.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button3.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button3.FillColor = System.Drawing.Color.Red
        Me.Guna2Button3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button3.ForeColor = System.Drawing.Color.White
        Me.Guna2Button3.Location = New System.Drawing.Point(914, 8)
        Me.Guna2Button3.Name = "Guna2Button3"
        Me.Guna2Button3.ShadowDecoration.CustomizableEdges = CustomizableEdges24
        Me.Guna2Button3.Size = New System.Drawing.Size(96, 32)
        Me.Guna2Button3.TabIndex = 9
        Me.Guna2Button3.Text = "Close"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 25
        Me.DataGridView1.Size = New System.Drawing.Size(1021, 439)
        Me.DataGridView1.TabIndex = 0
        '
        'Guna2CustomGradientPanel6
        '
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.DataGridView1)
        Me.Guna2CustomGradientPanel6.CustomizableEdges = CustomizableEdges25
        Me.Guna2CustomGradientPanel6.Location = New System.Drawing.Point(4, 115)
        Me.Guna2CustomGradientPanel6.Name = "Guna2CustomGradientPanel6"
        Me.Guna2CustomGradientPanel6.ShadowDecoration.CustomizableEdges = CustomizableEdges26
        Me.Guna2CustomGradientPanel6.Size = New System.Drawing.Size(1021, 439)
        Me.Guna2CustomGradientPanel6.TabIndex = 7
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel1.BorderThickness = 2
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel6)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel5)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel3)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel2)
        Me.Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges27
        Me.Guna2CustomGradientPanel1.Location = New System.Drawing.Point(12, 12)
        Me.Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Me.Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges28
        Me.Guna2CustomGradientPanel1.Size = New System.Drawing.Size(1030, 557)
        Me.Guna2CustomGradientPanel1.TabIndex = 4
        '
        'Guna2CustomGradientPanel5
        '
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel20)
        Me.Guna2CustomGradientPanel5.CustomizableEdges = CustomizableEdges29
        Me.Guna2CustomGradientPanel5.FillColor = System.Drawing.Color.Green
        Me.Guna2CustomGradientPanel5.FillColor4 = System.Drawing.Color.Green
        Me.Guna2CustomGradientPanel5.Location = New System.Drawing.Point(4, 90)
        Me.Guna2CustomGradientPanel5.Name = "Guna2CustomGradientPanel5"
        Me.Guna2CustomGradientPanel5.ShadowDecoration.CustomizableEdges = CustomizableEdges30
        Me.Guna2CustomGradientPanel5.Size = New System.Drawing.Size(1021, 26)
        Me.Guna2CustomGradientPanel5.TabIndex = 6
        '
        'Guna2HtmlLabel20
        '
        Me.Guna2HtmlLabel20.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel20.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel20.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel20.Location = New System.Drawing.Point(511, 5)
        Me.Guna2HtmlLabel20.Name = "Guna2HtmlLabel20"
        Me.Guna2HtmlLabel20.Size = New System.Drawing.Size(33, 19)
        Me.Guna2HtmlLabel20.TabIndex = 1
        Me.Guna2HtmlLabel20.Text = "View"
        '
        'Guna2CustomGradientPanel2
        '
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges31
        Me.Guna2CustomGradientPanel2.FillColor = System.Drawing.Color.Green
        Me.Guna2CustomGradientPanel2.FillColor4 = System.Drawing.Color.Green
        Me.Guna2CustomGradientPanel2.Location = New System.Drawing.Point(3, 3)
        Me.Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Me.Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges32
        Me.Guna2CustomGradientPanel2.Size = New System.Drawing.Size(1024, 32)
        Me.Guna2CustomGradientPanel2.TabIndex = 0
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel1.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(436, 7)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(131, 19)
        Me.Guna2HtmlLabel1.TabIndex = 0
        Me.Guna2HtmlLabel1.Text = "Bank Account Search"
        '
        'BankAccountSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSalmon
        Me.ClientSize = New System.Drawing.Size(1054, 581)
        Me.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MinimumSize = New System.Drawing.Size(1054, 581)
        Me.Name = "BankAccountSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BankAccountSearch"
        Me.Guna2CustomGradientPanel3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2CustomGradientPanel6.ResumeLayout(False)
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel5.ResumeLayout(False)
        Me.Guna2CustomGradientPanel5.PerformLayout()
        Me.Guna2CustomGradientPanel2.ResumeLayout(False)
        Me.Guna2CustomGradientPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents acc_no As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2Button3 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Guna2CustomGradientPanel6 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel5 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel20 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Button2 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button4 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents uuid As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2Button6 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button5 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents rejectBTN As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents acceptBTN As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents printBTN As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents printCheque As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents editACBTN As Guna.UI2.WinForms.Guna2Button
End Class
