<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GroupLoanEMIPayment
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
        installments = New Guna.UI2.WinForms.Guna2TextBox()
        totalPaybale = New Guna.UI2.WinForms.Guna2TextBox()
        bank_ac = New Guna.UI2.WinForms.Guna2ComboBox()
        Label18 = New Label()
        paymentMode = New Guna.UI2.WinForms.Guna2ComboBox()
        Label17 = New Label()
        Label16 = New Label()
        Label15 = New Label()
        Label14 = New Label()
        Label11 = New Label()
        Label10 = New Label()
        Label9 = New Label()
        Label6 = New Label()
        Label5 = New Label()
        Label3 = New Label()
        Label2 = New Label()
        Label1 = New Label()
        group_code = New Guna.UI2.WinForms.Guna2TextBox()
        group_capacity = New Guna.UI2.WinForms.Guna2TextBox()
        group_name = New Guna.UI2.WinForms.Guna2TextBox()
        loan_for = New Guna.UI2.WinForms.Guna2TextBox()
        installment_type = New Guna.UI2.WinForms.Guna2TextBox()
        total_discloser = New Guna.UI2.WinForms.Guna2TextBox()
        group_emi = New Guna.UI2.WinForms.Guna2TextBox()
        due_installments = New Guna.UI2.WinForms.Guna2TextBox()
        interest = New Guna.UI2.WinForms.Guna2TextBox()
        renewBTN = New Guna.UI2.WinForms.Guna2Button()
        edtBTN = New Guna.UI2.WinForms.Guna2Button()
        Guna2Button3 = New Guna.UI2.WinForms.Guna2Button()
        Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2CustomGradientPanel6 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        uuid = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        policy_id_search = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2CustomGradientPanel1.SuspendLayout()
        Guna2CustomGradientPanel6.SuspendLayout()
        Guna2CustomGradientPanel2.SuspendLayout()
        SuspendLayout()
        ' 
        ' installments
        ' 
        installments.CustomizableEdges = CustomizableEdges1
        installments.DefaultText = ""
        installments.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        installments.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        installments.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        installments.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        installments.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        installments.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        installments.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        installments.Location = New Point(673, 258)
        installments.Name = "installments"
        installments.PasswordChar = ControlChars.NullChar
        installments.PlaceholderText = ""
        installments.SelectedText = ""
        installments.ShadowDecoration.CustomizableEdges = CustomizableEdges2
        installments.Size = New Size(309, 23)
        installments.TabIndex = 54
        ' 
        ' totalPaybale
        ' 
        totalPaybale.CustomizableEdges = CustomizableEdges3
        totalPaybale.DefaultText = ""
        totalPaybale.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        totalPaybale.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        totalPaybale.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        totalPaybale.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        totalPaybale.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        totalPaybale.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        totalPaybale.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        totalPaybale.Location = New Point(673, 296)
        totalPaybale.Name = "totalPaybale"
        totalPaybale.PasswordChar = ControlChars.NullChar
        totalPaybale.PlaceholderText = ""
        totalPaybale.ReadOnly = True
        totalPaybale.SelectedText = ""
        totalPaybale.ShadowDecoration.CustomizableEdges = CustomizableEdges4
        totalPaybale.Size = New Size(309, 23)
        totalPaybale.TabIndex = 53
        ' 
        ' bank_ac
        ' 
        bank_ac.BackColor = Color.Transparent
        bank_ac.CustomizableEdges = CustomizableEdges5
        bank_ac.DrawMode = DrawMode.OwnerDrawFixed
        bank_ac.DropDownStyle = ComboBoxStyle.DropDownList
        bank_ac.FocusedColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        bank_ac.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        bank_ac.Font = New Font("Segoe UI", 10F, FontStyle.Regular, GraphicsUnit.Point)
        bank_ac.ForeColor = Color.FromArgb(CByte(68), CByte(88), CByte(112))
        bank_ac.ItemHeight = 20
        bank_ac.Location = New Point(672, 217)
        bank_ac.Name = "bank_ac"
        bank_ac.ShadowDecoration.CustomizableEdges = CustomizableEdges6
        bank_ac.Size = New Size(309, 26)
        bank_ac.TabIndex = 52
        ' 
        ' Label18
        ' 
        Label18.AutoSize = True
        Label18.BackColor = Color.Transparent
        Label18.Location = New Point(565, 263)
        Label18.Name = "Label18"
        Label18.Size = New Size(57, 12)
        Label18.TabIndex = 49
        Label18.Text = "Installments"
        ' 
        ' paymentMode
        ' 
        paymentMode.BackColor = Color.Transparent
        paymentMode.CustomizableEdges = CustomizableEdges7
        paymentMode.DrawMode = DrawMode.OwnerDrawFixed
        paymentMode.DropDownStyle = ComboBoxStyle.DropDownList
        paymentMode.FocusedColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        paymentMode.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        paymentMode.Font = New Font("Segoe UI", 10F, FontStyle.Regular, GraphicsUnit.Point)
        paymentMode.ForeColor = Color.FromArgb(CByte(68), CByte(88), CByte(112))
        paymentMode.ItemHeight = 20
        paymentMode.Location = New Point(673, 176)
        paymentMode.Name = "paymentMode"
        paymentMode.ShadowDecoration.CustomizableEdges = CustomizableEdges8
        paymentMode.Size = New Size(309, 26)
        paymentMode.TabIndex = 51
        ' 
        ' Label17
        ' 
        Label17.AutoSize = True
        Label17.BackColor = Color.Transparent
        Label17.Location = New Point(565, 303)
        Label17.Name = "Label17"
        Label17.Size = New Size(101, 12)
        Label17.TabIndex = 48
        Label17.Text = "Total Payable Amount"
        ' 
        ' Label16
        ' 
        Label16.AutoSize = True
        Label16.BackColor = Color.Transparent
        Label16.Location = New Point(565, 223)
        Label16.Name = "Label16"
        Label16.Size = New Size(55, 12)
        Label16.TabIndex = 47
        Label16.Text = "Received in"
        ' 
        ' Label15
        ' 
        Label15.AutoSize = True
        Label15.BackColor = Color.Transparent
        Label15.Location = New Point(565, 183)
        Label15.Name = "Label15"
        Label15.Size = New Size(73, 12)
        Label15.TabIndex = 46
        Label15.Text = "Payment Mode"
        ' 
        ' Label14
        ' 
        Label14.AutoSize = True
        Label14.BackColor = Color.Transparent
        Label14.Location = New Point(565, 143)
        Label14.Name = "Label14"
        Label14.Size = New Size(72, 12)
        Label14.TabIndex = 45
        Label14.Text = "Total Disclouser"
        ' 
        ' Label11
        ' 
        Label11.AutoSize = True
        Label11.BackColor = Color.Transparent
        Label11.Location = New Point(565, 103)
        Label11.Name = "Label11"
        Label11.Size = New Size(44, 12)
        Label11.TabIndex = 43
        Label11.Text = "Loan For"
        ' 
        ' Label10
        ' 
        Label10.AutoSize = True
        Label10.BackColor = Color.Transparent
        Label10.Location = New Point(565, 63)
        Label10.Name = "Label10"
        Label10.Size = New Size(73, 12)
        Label10.TabIndex = 42
        Label10.Text = "Group Capacity"
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.BackColor = Color.Transparent
        Label9.Location = New Point(70, 274)
        Label9.Name = "Label9"
        Label9.Size = New Size(37, 12)
        Label9.TabIndex = 41
        Label9.Text = "Interest"
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.BackColor = Color.Transparent
        Label6.Location = New Point(70, 232)
        Label6.Name = "Label6"
        Label6.Size = New Size(78, 12)
        Label6.TabIndex = 39
        Label6.Text = "Due Installments"
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.BackColor = Color.Transparent
        Label5.Location = New Point(70, 190)
        Label5.Name = "Label5"
        Label5.Size = New Size(61, 12)
        Label5.TabIndex = 50
        Label5.Text = "EMI Amount"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.BackColor = Color.Transparent
        Label3.Location = New Point(70, 148)
        Label3.Name = "Label3"
        Label3.Size = New Size(50, 12)
        Label3.TabIndex = 38
        Label3.Text = "Loan Type"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.BackColor = Color.Transparent
        Label2.Location = New Point(70, 106)
        Label2.Name = "Label2"
        Label2.Size = New Size(62, 12)
        Label2.TabIndex = 37
        Label2.Text = "Group Name"
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.BackColor = Color.Transparent
        Label1.Location = New Point(70, 64)
        Label1.Name = "Label1"
        Label1.Size = New Size(46, 12)
        Label1.TabIndex = 36
        Label1.Text = "Group ID"
        ' 
        ' group_code
        ' 
        group_code.CustomizableEdges = CustomizableEdges9
        group_code.DefaultText = ""
        group_code.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        group_code.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        group_code.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        group_code.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        group_code.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        group_code.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        group_code.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        group_code.Location = New Point(165, 64)
        group_code.Name = "group_code"
        group_code.PasswordChar = ControlChars.NullChar
        group_code.PlaceholderText = ""
        group_code.ReadOnly = True
        group_code.SelectedText = ""
        group_code.ShadowDecoration.CustomizableEdges = CustomizableEdges10
        group_code.Size = New Size(295, 23)
        group_code.TabIndex = 35
        ' 
        ' group_capacity
        ' 
        group_capacity.CustomizableEdges = CustomizableEdges11
        group_capacity.DefaultText = ""
        group_capacity.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        group_capacity.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        group_capacity.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        group_capacity.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        group_capacity.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        group_capacity.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        group_capacity.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        group_capacity.Location = New Point(673, 62)
        group_capacity.Name = "group_capacity"
        group_capacity.PasswordChar = ControlChars.NullChar
        group_capacity.PlaceholderText = ""
        group_capacity.ReadOnly = True
        group_capacity.SelectedText = ""
        group_capacity.ShadowDecoration.CustomizableEdges = CustomizableEdges12
        group_capacity.Size = New Size(309, 23)
        group_capacity.TabIndex = 34
        ' 
        ' group_name
        ' 
        group_name.CustomizableEdges = CustomizableEdges13
        group_name.DefaultText = ""
        group_name.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        group_name.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        group_name.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        group_name.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        group_name.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        group_name.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        group_name.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        group_name.Location = New Point(165, 105)
        group_name.Name = "group_name"
        group_name.PasswordChar = ControlChars.NullChar
        group_name.PlaceholderText = ""
        group_name.ReadOnly = True
        group_name.SelectedText = ""
        group_name.ShadowDecoration.CustomizableEdges = CustomizableEdges14
        group_name.Size = New Size(295, 23)
        group_name.TabIndex = 33
        ' 
        ' loan_for
        ' 
        loan_for.CustomizableEdges = CustomizableEdges15
        loan_for.DefaultText = ""
        loan_for.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        loan_for.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        loan_for.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        loan_for.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        loan_for.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        loan_for.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        loan_for.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        loan_for.Location = New Point(673, 100)
        loan_for.Name = "loan_for"
        loan_for.PasswordChar = ControlChars.NullChar
        loan_for.PlaceholderText = ""
        loan_for.ReadOnly = True
        loan_for.SelectedText = ""
        loan_for.ShadowDecoration.CustomizableEdges = CustomizableEdges16
        loan_for.Size = New Size(309, 23)
        loan_for.TabIndex = 32
        ' 
        ' installment_type
        ' 
        installment_type.CustomizableEdges = CustomizableEdges17
        installment_type.DefaultText = ""
        installment_type.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        installment_type.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        installment_type.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        installment_type.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        installment_type.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        installment_type.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        installment_type.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        installment_type.Location = New Point(165, 146)
        installment_type.Name = "installment_type"
        installment_type.PasswordChar = ControlChars.NullChar
        installment_type.PlaceholderText = ""
        installment_type.ReadOnly = True
        installment_type.SelectedText = ""
        installment_type.ShadowDecoration.CustomizableEdges = CustomizableEdges18
        installment_type.Size = New Size(295, 23)
        installment_type.TabIndex = 31
        ' 
        ' total_discloser
        ' 
        total_discloser.CustomizableEdges = CustomizableEdges19
        total_discloser.DefaultText = ""
        total_discloser.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        total_discloser.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        total_discloser.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        total_discloser.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        total_discloser.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        total_discloser.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        total_discloser.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        total_discloser.Location = New Point(673, 138)
        total_discloser.Name = "total_discloser"
        total_discloser.PasswordChar = ControlChars.NullChar
        total_discloser.PlaceholderText = ""
        total_discloser.ReadOnly = True
        total_discloser.SelectedText = ""
        total_discloser.ShadowDecoration.CustomizableEdges = CustomizableEdges20
        total_discloser.Size = New Size(309, 23)
        total_discloser.TabIndex = 29
        ' 
        ' group_emi
        ' 
        group_emi.CustomizableEdges = CustomizableEdges21
        group_emi.DefaultText = ""
        group_emi.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        group_emi.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        group_emi.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        group_emi.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        group_emi.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        group_emi.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        group_emi.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        group_emi.Location = New Point(165, 187)
        group_emi.Name = "group_emi"
        group_emi.PasswordChar = ControlChars.NullChar
        group_emi.PlaceholderText = ""
        group_emi.ReadOnly = True
        group_emi.SelectedText = ""
        group_emi.ShadowDecoration.CustomizableEdges = CustomizableEdges22
        group_emi.Size = New Size(295, 23)
        group_emi.TabIndex = 28
        ' 
        ' due_installments
        ' 
        due_installments.CustomizableEdges = CustomizableEdges23
        due_installments.DefaultText = ""
        due_installments.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        due_installments.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        due_installments.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        due_installments.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        due_installments.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        due_installments.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        due_installments.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        due_installments.Location = New Point(165, 228)
        due_installments.Name = "due_installments"
        due_installments.PasswordChar = ControlChars.NullChar
        due_installments.PlaceholderText = ""
        due_installments.ReadOnly = True
        due_installments.SelectedText = ""
        due_installments.ShadowDecoration.CustomizableEdges = CustomizableEdges24
        due_installments.Size = New Size(295, 23)
        due_installments.TabIndex = 27
        ' 
        ' interest
        ' 
        interest.CustomizableEdges = CustomizableEdges25
        interest.DefaultText = ""
        interest.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        interest.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        interest.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        interest.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        interest.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        interest.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        interest.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        interest.Location = New Point(165, 269)
        interest.Name = "interest"
        interest.PasswordChar = ControlChars.NullChar
        interest.PlaceholderText = ""
        interest.ReadOnly = True
        interest.SelectedText = ""
        interest.ShadowDecoration.CustomizableEdges = CustomizableEdges26
        interest.Size = New Size(295, 23)
        interest.TabIndex = 25
        ' 
        ' renewBTN
        ' 
        renewBTN.CustomizableEdges = CustomizableEdges27
        renewBTN.DisabledState.BorderColor = Color.DarkGray
        renewBTN.DisabledState.CustomBorderColor = Color.DarkGray
        renewBTN.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        renewBTN.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        renewBTN.FillColor = Color.Green
        renewBTN.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        renewBTN.ForeColor = Color.White
        renewBTN.Location = New Point(311, 419)
        renewBTN.Name = "renewBTN"
        renewBTN.ShadowDecoration.CustomizableEdges = CustomizableEdges28
        renewBTN.Size = New Size(149, 38)
        renewBTN.TabIndex = 24
        renewBTN.Text = "Pay"
        ' 
        ' edtBTN
        ' 
        edtBTN.CustomizableEdges = CustomizableEdges29
        edtBTN.DisabledState.BorderColor = Color.DarkGray
        edtBTN.DisabledState.CustomBorderColor = Color.DarkGray
        edtBTN.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        edtBTN.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        edtBTN.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        edtBTN.ForeColor = Color.White
        edtBTN.Location = New Point(484, 419)
        edtBTN.Name = "edtBTN"
        edtBTN.ShadowDecoration.CustomizableEdges = CustomizableEdges30
        edtBTN.Size = New Size(149, 38)
        edtBTN.TabIndex = 23
        edtBTN.Text = "Print"
        ' 
        ' Guna2Button3
        ' 
        Guna2Button3.CustomizableEdges = CustomizableEdges31
        Guna2Button3.DisabledState.BorderColor = Color.DarkGray
        Guna2Button3.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button3.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button3.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button3.FillColor = Color.Red
        Guna2Button3.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button3.ForeColor = Color.White
        Guna2Button3.Location = New Point(657, 419)
        Guna2Button3.Name = "Guna2Button3"
        Guna2Button3.ShadowDecoration.CustomizableEdges = CustomizableEdges32
        Guna2Button3.Size = New Size(149, 38)
        Guna2Button3.TabIndex = 22
        Guna2Button3.Text = "Close"
        ' 
        ' Guna2CustomGradientPanel1
        ' 
        Guna2CustomGradientPanel1.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2CustomGradientPanel1.BorderThickness = 2
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel6)
        Guna2CustomGradientPanel1.Controls.Add(Guna2CustomGradientPanel2)
        Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges33
        Guna2CustomGradientPanel1.Location = New Point(12, 12)
        Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges34
        Guna2CustomGradientPanel1.Size = New Size(1030, 557)
        Guna2CustomGradientPanel1.TabIndex = 8
        ' 
        ' Guna2CustomGradientPanel6
        ' 
        Guna2CustomGradientPanel6.Controls.Add(installments)
        Guna2CustomGradientPanel6.Controls.Add(totalPaybale)
        Guna2CustomGradientPanel6.Controls.Add(bank_ac)
        Guna2CustomGradientPanel6.Controls.Add(Label18)
        Guna2CustomGradientPanel6.Controls.Add(paymentMode)
        Guna2CustomGradientPanel6.Controls.Add(Label17)
        Guna2CustomGradientPanel6.Controls.Add(Label16)
        Guna2CustomGradientPanel6.Controls.Add(Label15)
        Guna2CustomGradientPanel6.Controls.Add(Label14)
        Guna2CustomGradientPanel6.Controls.Add(Label11)
        Guna2CustomGradientPanel6.Controls.Add(Label10)
        Guna2CustomGradientPanel6.Controls.Add(Label9)
        Guna2CustomGradientPanel6.Controls.Add(Label6)
        Guna2CustomGradientPanel6.Controls.Add(Label5)
        Guna2CustomGradientPanel6.Controls.Add(Label3)
        Guna2CustomGradientPanel6.Controls.Add(Label2)
        Guna2CustomGradientPanel6.Controls.Add(Label1)
        Guna2CustomGradientPanel6.Controls.Add(group_code)
        Guna2CustomGradientPanel6.Controls.Add(group_capacity)
        Guna2CustomGradientPanel6.Controls.Add(group_name)
        Guna2CustomGradientPanel6.Controls.Add(loan_for)
        Guna2CustomGradientPanel6.Controls.Add(installment_type)
        Guna2CustomGradientPanel6.Controls.Add(total_discloser)
        Guna2CustomGradientPanel6.Controls.Add(group_emi)
        Guna2CustomGradientPanel6.Controls.Add(due_installments)
        Guna2CustomGradientPanel6.Controls.Add(interest)
        Guna2CustomGradientPanel6.Controls.Add(renewBTN)
        Guna2CustomGradientPanel6.Controls.Add(edtBTN)
        Guna2CustomGradientPanel6.Controls.Add(Guna2Button3)
        Guna2CustomGradientPanel6.CustomizableEdges = CustomizableEdges35
        Guna2CustomGradientPanel6.Location = New Point(4, 36)
        Guna2CustomGradientPanel6.Name = "Guna2CustomGradientPanel6"
        Guna2CustomGradientPanel6.ShadowDecoration.CustomizableEdges = CustomizableEdges36
        Guna2CustomGradientPanel6.Size = New Size(1021, 518)
        Guna2CustomGradientPanel6.TabIndex = 7
        ' 
        ' Guna2CustomGradientPanel2
        ' 
        Guna2CustomGradientPanel2.Controls.Add(uuid)
        Guna2CustomGradientPanel2.Controls.Add(Guna2Button1)
        Guna2CustomGradientPanel2.Controls.Add(policy_id_search)
        Guna2CustomGradientPanel2.Controls.Add(Guna2HtmlLabel1)
        Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges37
        Guna2CustomGradientPanel2.FillColor = Color.Green
        Guna2CustomGradientPanel2.FillColor4 = Color.Green
        Guna2CustomGradientPanel2.Location = New Point(3, 3)
        Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges38
        Guna2CustomGradientPanel2.Size = New Size(1024, 32)
        Guna2CustomGradientPanel2.TabIndex = 0
        ' 
        ' uuid
        ' 
        uuid.CustomizableEdges = CustomizableEdges39
        uuid.DefaultText = ""
        uuid.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        uuid.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        uuid.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        uuid.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        uuid.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        uuid.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        uuid.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        uuid.Location = New Point(739, 4)
        uuid.Name = "uuid"
        uuid.PasswordChar = ControlChars.NullChar
        uuid.PlaceholderText = ""
        uuid.SelectedText = ""
        uuid.ShadowDecoration.CustomizableEdges = CustomizableEdges40
        uuid.Size = New Size(76, 28)
        uuid.TabIndex = 15
        ' 
        ' Guna2Button1
        ' 
        Guna2Button1.CustomizableEdges = CustomizableEdges41
        Guna2Button1.DisabledState.BorderColor = Color.DarkGray
        Guna2Button1.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button1.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button1.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button1.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button1.ForeColor = Color.White
        Guna2Button1.Location = New Point(231, 4)
        Guna2Button1.Name = "Guna2Button1"
        Guna2Button1.ShadowDecoration.CustomizableEdges = CustomizableEdges42
        Guna2Button1.Size = New Size(109, 25)
        Guna2Button1.TabIndex = 13
        Guna2Button1.Text = "Search"
        ' 
        ' policy_id_search
        ' 
        policy_id_search.CustomizableEdges = CustomizableEdges43
        policy_id_search.DefaultText = ""
        policy_id_search.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        policy_id_search.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        policy_id_search.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        policy_id_search.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        policy_id_search.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        policy_id_search.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        policy_id_search.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        policy_id_search.Location = New Point(26, 4)
        policy_id_search.Name = "policy_id_search"
        policy_id_search.PasswordChar = ControlChars.NullChar
        policy_id_search.PlaceholderText = "Enter Group ID"
        policy_id_search.SelectedText = ""
        policy_id_search.ShadowDecoration.CustomizableEdges = CustomizableEdges44
        policy_id_search.Size = New Size(200, 23)
        policy_id_search.TabIndex = 12
        ' 
        ' Guna2HtmlLabel1
        ' 
        Guna2HtmlLabel1.BackColor = Color.Transparent
        Guna2HtmlLabel1.Font = New Font("Segoe UI", 10F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel1.ForeColor = Color.White
        Guna2HtmlLabel1.Location = New Point(461, 6)
        Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Guna2HtmlLabel1.Size = New Size(160, 19)
        Guna2HtmlLabel1.TabIndex = 0
        Guna2HtmlLabel1.Text = "Group Loan EMI Payment"
        ' 
        ' GroupLoanEMIPayment
        ' 
        AutoScaleDimensions = New SizeF(5F, 12F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.DarkSalmon
        ClientSize = New Size(1054, 581)
        Controls.Add(Guna2CustomGradientPanel1)
        Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        FormBorderStyle = FormBorderStyle.None
        Margin = New Padding(2)
        Name = "GroupLoanEMIPayment"
        StartPosition = FormStartPosition.CenterScreen
        Text = "GroupLoanEMIPayment"
        Guna2CustomGradientPanel1.ResumeLayout(False)
        Guna2CustomGradientPanel6.ResumeLayout(False)
        Guna2CustomGradientPanel6.PerformLayout()
        Guna2CustomGradientPanel2.ResumeLayout(False)
        Guna2CustomGradientPanel2.PerformLayout()
        ResumeLayout(False)
    End Sub
    Friend WithEvents installments As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents totalPaybale As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents bank_ac As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Label18 As Label
    Friend WithEvents paymentMode As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents group_code As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents group_capacity As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents group_name As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents loan_for As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents installment_type As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents total_discloser As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents group_emi As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents due_installments As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents interest As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents renewBTN As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents edtBTN As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button3 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel6 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents uuid As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents policy_id_search As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
End Class
