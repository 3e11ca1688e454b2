<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LoanEMiPayment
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
        Me.policy_id_search = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.uuid = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2CustomGradientPanel6 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.installments = New Guna.UI2.WinForms.Guna2TextBox()
        Me.totalPaybale = New Guna.UI2.WinForms.Guna2TextBox()
        Me.bank_ac = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.paymentMode = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.loan_date = New Guna.UI2.WinForms.Guna2TextBox()
        Me.policy_id = New Guna.UI2.WinForms.Guna2TextBox()
        Me.member_code = New Guna.UI2.WinForms.Guna2TextBox()
        Me.policy = New Guna.UI2.WinForms.Guna2TextBox()
        Me.member_name = New Guna.UI2.WinForms.Guna2TextBox()
        Me.collection_type = New Guna.UI2.WinForms.Guna2TextBox()
        Me.executive_code = New Guna.UI2.WinForms.Guna2TextBox()
        Me.installment_amt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.installment_paid = New Guna.UI2.WinForms.Guna2TextBox()
        Me.due_amount = New Guna.UI2.WinForms.Guna2TextBox()
        Me.interest = New Guna.UI2.WinForms.Guna2TextBox()
        Me.renewBTN = New Guna.UI2.WinForms.Guna2Button()
        Me.edtBTN = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Button3 = New Guna.UI2.WinForms.Guna2Button()
        Me.installment_rest = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Guna2CustomGradientPanel2.SuspendLayout()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.Guna2CustomGradientPanel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'policy_id_search
        '
        Me.policy_id_search.CustomizableEdges = CustomizableEdges1
        Me.policy_id_search.DefaultText = ""
        Me.policy_id_search.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.policy_id_search.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.policy_id_search.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.policy_id_search.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.policy_id_search.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.policy_id_search.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.policy_id_search.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.policy_id_search.Location = New System.Drawing.Point(26, 4)
        Me.policy_id_search.Name = "policy_id_search"
        Me.policy_id_search.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.policy_id_search.PlaceholderText = "Enter Loan ID"
        Me.policy_id_search.SelectedText = ""
        Me.policy_id_search.ShadowDecoration.CustomizableEdges = CustomizableEdges2
        Me.policy_id_search.Size = New System.Drawing.Size(200, 23)
        Me.policy_id_search.TabIndex = 12
        '
        'Guna2CustomGradientPanel2
        '
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.uuid)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2Button1)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.policy_id_search)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges3
        Me.Guna2CustomGradientPanel2.FillColor = System.Drawing.Color.Green
        Me.Guna2CustomGradientPanel2.FillColor4 = System.Drawing.Color.Green
        Me.Guna2CustomGradientPanel2.Location = New System.Drawing.Point(3, 3)
        Me.Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Me.Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges4
        Me.Guna2CustomGradientPanel2.Size = New System.Drawing.Size(1024, 32)
        Me.Guna2CustomGradientPanel2.TabIndex = 0
        '
        'uuid
        '
        Me.uuid.CustomizableEdges = CustomizableEdges5
        Me.uuid.DefaultText = ""
        Me.uuid.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.uuid.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.uuid.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.uuid.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.uuid.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uuid.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.uuid.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uuid.Location = New System.Drawing.Point(739, 4)
        Me.uuid.Name = "uuid"
        Me.uuid.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.uuid.PlaceholderText = ""
        Me.uuid.SelectedText = ""
        Me.uuid.ShadowDecoration.CustomizableEdges = CustomizableEdges6
        Me.uuid.Size = New System.Drawing.Size(76, 28)
        Me.uuid.TabIndex = 15
        '
        'Guna2Button1
        '
        Me.Guna2Button1.CustomizableEdges = CustomizableEdges7
        Me.Guna2Button1.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button1.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button1.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button1.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button1.ForeColor = System.Drawing.Color.White
        Me.Guna2Button1.Location = New System.Drawing.Point(231, 4)
        Me.Guna2Button1.Name = "Guna2Button1"
        Me.Guna2Button1.ShadowDecoration.CustomizableEdges = CustomizableEdges8
        Me.Guna2Button1.Size = New System.Drawing.Size(109, 25)
        Me.Guna2Button1.TabIndex = 13
        Me.Guna2Button1.Text = "Search"
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel1.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(468, 7)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(118, 19)
        Me.Guna2HtmlLabel1.TabIndex = 0
        Me.Guna2HtmlLabel1.Text = "Loan EMI Payment"
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel1.BorderThickness = 2
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel6)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel2)
        Me.Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges9
        Me.Guna2CustomGradientPanel1.Location = New System.Drawing.Point(12, 12)
        Me.Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Me.Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges10
        Me.Guna2CustomGradientPanel1.Size = New System.Drawing.Size(1030, 557)
        Me.Guna2CustomGradientPanel1.TabIndex = 7
        '
        'Guna2CustomGradientPanel6
        '
        Me.Guna2CustomGradientPanel6.BackgroundImage = My.Resources.Resources.rm222_mind_31
        Me.Guna2CustomGradientPanel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.installments)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.totalPaybale)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.bank_ac)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Label18)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.paymentMode)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Label17)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Label16)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Label15)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Label14)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Label11)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Label10)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Label9)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Label12)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Label4)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Label6)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Label5)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Label3)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Label2)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Label8)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Label1)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.loan_date)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.policy_id)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.member_code)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.policy)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.member_name)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.collection_type)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.executive_code)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.installment_amt)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.installment_rest)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.installment_paid)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.due_amount)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.interest)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.renewBTN)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.edtBTN)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Guna2Button3)
        Me.Guna2CustomGradientPanel6.CustomizableEdges = CustomizableEdges11
        Me.Guna2CustomGradientPanel6.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel6.FillColor2 = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel6.FillColor3 = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel6.FillColor4 = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel6.Location = New System.Drawing.Point(4, 36)
        Me.Guna2CustomGradientPanel6.Name = "Guna2CustomGradientPanel6"
        Me.Guna2CustomGradientPanel6.ShadowDecoration.CustomizableEdges = CustomizableEdges12
        Me.Guna2CustomGradientPanel6.Size = New System.Drawing.Size(1021, 518)
        Me.Guna2CustomGradientPanel6.TabIndex = 7
        '
        'installments
        '
        Me.installments.CustomizableEdges = CustomizableEdges13
        Me.installments.DefaultText = ""
        Me.installments.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.installments.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.installments.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.installments.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.installments.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.installments.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.installments.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.installments.Location = New System.Drawing.Point(673, 258)
        Me.installments.Name = "installments"
        Me.installments.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.installments.PlaceholderText = ""
        Me.installments.SelectedText = ""
        Me.installments.ShadowDecoration.CustomizableEdges = CustomizableEdges14
        Me.installments.Size = New System.Drawing.Size(309, 23)
        Me.installments.TabIndex = 54
        '
        'totalPaybale
        '
        Me.totalPaybale.CustomizableEdges = CustomizableEdges15
        Me.totalPaybale.DefaultText = ""
        Me.totalPaybale.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.totalPaybale.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.totalPaybale.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.totalPaybale.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.totalPaybale.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.totalPaybale.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.totalPaybale.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.totalPaybale.Location = New System.Drawing.Point(673, 296)
        Me.totalPaybale.Name = "totalPaybale"
        Me.totalPaybale.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.totalPaybale.PlaceholderText = ""
        Me.totalPaybale.ReadOnly = True
        Me.totalPaybale.SelectedText = ""
        Me.totalPaybale.ShadowDecoration.CustomizableEdges = CustomizableEdges16
        Me.totalPaybale.Size = New System.Drawing.Size(309, 23)
        Me.totalPaybale.TabIndex = 53
        '
        'bank_ac
        '
        Me.bank_ac.BackColor = System.Drawing.Color.Transparent
        Me.bank_ac.CustomizableEdges = CustomizableEdges17
        Me.bank_ac.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.bank_ac.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.bank_ac.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bank_ac.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bank_ac.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.bank_ac.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.bank_ac.ItemHeight = 20
        Me.bank_ac.Location = New System.Drawing.Point(672, 217)
        Me.bank_ac.Name = "bank_ac"
        Me.bank_ac.ShadowDecoration.CustomizableEdges = CustomizableEdges18
        Me.bank_ac.Size = New System.Drawing.Size(309, 26)
        Me.bank_ac.TabIndex = 52
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(565, 263)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(57, 12)
        Me.Label18.TabIndex = 49
        Me.Label18.Text = "Installments"
        '
        'paymentMode
        '
        Me.paymentMode.BackColor = System.Drawing.Color.Transparent
        Me.paymentMode.CustomizableEdges = CustomizableEdges19
        Me.paymentMode.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.paymentMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.paymentMode.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.paymentMode.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.paymentMode.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.paymentMode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.paymentMode.ItemHeight = 20
        Me.paymentMode.Location = New System.Drawing.Point(673, 176)
        Me.paymentMode.Name = "paymentMode"
        Me.paymentMode.ShadowDecoration.CustomizableEdges = CustomizableEdges20
        Me.paymentMode.Size = New System.Drawing.Size(309, 26)
        Me.paymentMode.TabIndex = 51
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(565, 303)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(101, 12)
        Me.Label17.TabIndex = 48
        Me.Label17.Text = "Total Payable Amount"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(565, 223)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 12)
        Me.Label16.TabIndex = 47
        Me.Label16.Text = "Received in"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(565, 183)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(73, 12)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "Payment Mode"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(565, 143)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 12)
        Me.Label14.TabIndex = 45
        Me.Label14.Text = "Executive Code"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(565, 103)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 12)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "Member Name"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(565, 63)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 12)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "Member Code"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(74, 318)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 12)
        Me.Label9.TabIndex = 41
        Me.Label9.Text = "Interest"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(71, 256)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 12)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "Paid Installments"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(71, 225)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 12)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Due Installments"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(71, 194)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 12)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "EMI Amount"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(71, 163)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 12)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Loan Type"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(71, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 12)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Loan Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(71, 101)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 12)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "Loan Date"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(71, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 12)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Loan ID"
        '
        'loan_date
        '
        Me.loan_date.CustomizableEdges = CustomizableEdges21
        Me.loan_date.DefaultText = ""
        Me.loan_date.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.loan_date.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.loan_date.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.loan_date.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.loan_date.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.loan_date.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.loan_date.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.loan_date.Location = New System.Drawing.Point(165, 95)
        Me.loan_date.Name = "loan_date"
        Me.loan_date.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.loan_date.PlaceholderText = ""
        Me.loan_date.ReadOnly = True
        Me.loan_date.SelectedText = ""
        Me.loan_date.ShadowDecoration.CustomizableEdges = CustomizableEdges22
        Me.loan_date.Size = New System.Drawing.Size(295, 23)
        Me.loan_date.TabIndex = 35
        '
        'policy_id
        '
        Me.policy_id.CustomizableEdges = CustomizableEdges23
        Me.policy_id.DefaultText = ""
        Me.policy_id.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.policy_id.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.policy_id.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.policy_id.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.policy_id.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.policy_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.policy_id.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.policy_id.Location = New System.Drawing.Point(165, 64)
        Me.policy_id.Name = "policy_id"
        Me.policy_id.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.policy_id.PlaceholderText = ""
        Me.policy_id.ReadOnly = True
        Me.policy_id.SelectedText = ""
        Me.policy_id.ShadowDecoration.CustomizableEdges = CustomizableEdges24
        Me.policy_id.Size = New System.Drawing.Size(295, 23)
        Me.policy_id.TabIndex = 35
        '
        'member_code
        '
        Me.member_code.CustomizableEdges = CustomizableEdges25
        Me.member_code.DefaultText = ""
        Me.member_code.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.member_code.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.member_code.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.member_code.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.member_code.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.member_code.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.member_code.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.member_code.Location = New System.Drawing.Point(673, 62)
        Me.member_code.Name = "member_code"
        Me.member_code.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.member_code.PlaceholderText = ""
        Me.member_code.ReadOnly = True
        Me.member_code.SelectedText = ""
        Me.member_code.ShadowDecoration.CustomizableEdges = CustomizableEdges26
        Me.member_code.Size = New System.Drawing.Size(309, 23)
        Me.member_code.TabIndex = 34
        '
        'policy
        '
        Me.policy.CustomizableEdges = CustomizableEdges27
        Me.policy.DefaultText = ""
        Me.policy.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.policy.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.policy.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.policy.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.policy.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.policy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.policy.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.policy.Location = New System.Drawing.Point(165, 126)
        Me.policy.Name = "policy"
        Me.policy.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.policy.PlaceholderText = ""
        Me.policy.ReadOnly = True
        Me.policy.SelectedText = ""
        Me.policy.ShadowDecoration.CustomizableEdges = CustomizableEdges28
        Me.policy.Size = New System.Drawing.Size(295, 23)
        Me.policy.TabIndex = 33
        '
        'member_name
        '
        Me.member_name.CustomizableEdges = CustomizableEdges29
        Me.member_name.DefaultText = ""
        Me.member_name.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.member_name.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.member_name.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.member_name.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.member_name.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.member_name.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.member_name.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.member_name.Location = New System.Drawing.Point(673, 100)
        Me.member_name.Name = "member_name"
        Me.member_name.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.member_name.PlaceholderText = ""
        Me.member_name.ReadOnly = True
        Me.member_name.SelectedText = ""
        Me.member_name.ShadowDecoration.CustomizableEdges = CustomizableEdges30
        Me.member_name.Size = New System.Drawing.Size(309, 23)
        Me.member_name.TabIndex = 32
        '
        'collection_type
        '
        Me.collection_type.CustomizableEdges = CustomizableEdges31
        Me.collection_type.DefaultText = ""
        Me.collection_type.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.collection_type.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.collection_type.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.collection_type.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.collection_type.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.collection_type.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.collection_type.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.collection_type.Location = New System.Drawing.Point(165, 157)
        Me.collection_type.Name = "collection_type"
        Me.collection_type.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.collection_type.PlaceholderText = ""
        Me.collection_type.ReadOnly = True
        Me.collection_type.SelectedText = ""
        Me.collection_type.ShadowDecoration.CustomizableEdges = CustomizableEdges32
        Me.collection_type.Size = New System.Drawing.Size(295, 23)
        Me.collection_type.TabIndex = 31
        '
        'executive_code
        '
        Me.executive_code.CustomizableEdges = CustomizableEdges33
        Me.executive_code.DefaultText = ""
        Me.executive_code.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.executive_code.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.executive_code.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.executive_code.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.executive_code.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.executive_code.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.executive_code.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.executive_code.Location = New System.Drawing.Point(673, 138)
        Me.executive_code.Name = "executive_code"
        Me.executive_code.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.executive_code.PlaceholderText = ""
        Me.executive_code.ReadOnly = True
        Me.executive_code.SelectedText = ""
        Me.executive_code.ShadowDecoration.CustomizableEdges = CustomizableEdges34
        Me.executive_code.Size = New System.Drawing.Size(309, 23)
        Me.executive_code.TabIndex = 29
        '
        'installment_amt
        '
        Me.installment_amt.CustomizableEdges = CustomizableEdges35
        Me.installment_amt.DefaultText = ""
        Me.installment_amt.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.installment_amt.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.installment_amt.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.installment_amt.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.installment_amt.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.installment_amt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.installment_amt.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.installment_amt.Location = New System.Drawing.Point(165, 188)
        Me.installment_amt.Name = "installment_amt"
        Me.installment_amt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.installment_amt.PlaceholderText = ""
        Me.installment_amt.ReadOnly = True
        Me.installment_amt.SelectedText = ""
        Me.installment_amt.ShadowDecoration.CustomizableEdges = CustomizableEdges36
        Me.installment_amt.Size = New System.Drawing.Size(295, 23)
        Me.installment_amt.TabIndex = 28
        '
        'installment_paid
        '
        Me.installment_paid.CustomizableEdges = CustomizableEdges37
        Me.installment_paid.DefaultText = ""
        Me.installment_paid.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.installment_paid.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.installment_paid.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.installment_paid.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.installment_paid.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.installment_paid.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.installment_paid.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.installment_paid.Location = New System.Drawing.Point(165, 250)
        Me.installment_paid.Name = "installment_paid"
        Me.installment_paid.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.installment_paid.PlaceholderText = ""
        Me.installment_paid.ReadOnly = True
        Me.installment_paid.SelectedText = ""
        Me.installment_paid.ShadowDecoration.CustomizableEdges = CustomizableEdges38
        Me.installment_paid.Size = New System.Drawing.Size(295, 23)
        Me.installment_paid.TabIndex = 27
        '
        'due_amount
        '
        Me.due_amount.CustomizableEdges = CustomizableEdges39
        Me.due_amount.DefaultText = ""
        Me.due_amount.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.due_amount.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.due_amount.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.due_amount.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.due_amount.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.due_amount.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.due_amount.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.due_amount.Location = New System.Drawing.Point(165, 219)
        Me.due_amount.Name = "due_amount"
        Me.due_amount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.due_amount.PlaceholderText = ""
        Me.due_amount.ReadOnly = True
        Me.due_amount.SelectedText = ""
        Me.due_amount.ShadowDecoration.CustomizableEdges = CustomizableEdges40
        Me.due_amount.Size = New System.Drawing.Size(295, 23)
        Me.due_amount.TabIndex = 27
        '
        'interest
        '
        Me.interest.CustomizableEdges = CustomizableEdges41
        Me.interest.DefaultText = ""
        Me.interest.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.interest.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.interest.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.interest.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.interest.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.interest.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.interest.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.interest.Location = New System.Drawing.Point(165, 312)
        Me.interest.Name = "interest"
        Me.interest.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.interest.PlaceholderText = ""
        Me.interest.ReadOnly = True
        Me.interest.SelectedText = ""
        Me.interest.ShadowDecoration.CustomizableEdges = CustomizableEdges42
        Me.interest.Size = New System.Drawing.Size(295, 23)
        Me.interest.TabIndex = 25
        '
        'renewBTN
        '
        Me.renewBTN.CustomizableEdges = CustomizableEdges43
        Me.renewBTN.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.renewBTN.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.renewBTN.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.renewBTN.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.renewBTN.FillColor = System.Drawing.Color.Green
        Me.renewBTN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.renewBTN.ForeColor = System.Drawing.Color.White
        Me.renewBTN.Location = New System.Drawing.Point(486, 400)
        Me.renewBTN.Name = "renewBTN"
        Me.renewBTN.ShadowDecoration.CustomizableEdges = CustomizableEdges44
        Me.renewBTN.Size = New System.Drawing.Size(149, 38)
        Me.renewBTN.TabIndex = 24
        Me.renewBTN.Text = "Pay"
        '
        'edtBTN
        '
        Me.edtBTN.CustomizableEdges = CustomizableEdges45
        Me.edtBTN.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.edtBTN.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.edtBTN.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.edtBTN.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.edtBTN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.edtBTN.ForeColor = System.Drawing.Color.White
        Me.edtBTN.Location = New System.Drawing.Point(659, 400)
        Me.edtBTN.Name = "edtBTN"
        Me.edtBTN.ShadowDecoration.CustomizableEdges = CustomizableEdges46
        Me.edtBTN.Size = New System.Drawing.Size(149, 38)
        Me.edtBTN.TabIndex = 23
        Me.edtBTN.Text = "Print"
        '
        'Guna2Button3
        '
        Me.Guna2Button3.CustomizableEdges = CustomizableEdges47
        Me.Guna2Button3.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button3.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button3.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button3.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button3.FillColor = System.Drawing.Color.Red
        Me.Guna2Button3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button3.ForeColor = System.Drawing.Color.White
        Me.Guna2Button3.Location = New System.Drawing.Point(832, 400)
        Me.Guna2Button3.Name = "Guna2Button3"
        Me.Guna2Button3.ShadowDecoration.CustomizableEdges = CustomizableEdges48
        Me.Guna2Button3.Size = New System.Drawing.Size(149, 38)
        Me.Guna2Button3.TabIndex = 22
        Me.Guna2Button3.Text = "Close"
        '
        'installment_rest
        '
        Me.installment_rest.CustomizableEdges = CustomizableEdges49
        Me.installment_rest.DefaultText = ""
        Me.installment_rest.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.installment_rest.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.installment_rest.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.installment_rest.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.installment_rest.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.installment_rest.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.installment_rest.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.installment_rest.Location = New System.Drawing.Point(165, 281)
        Me.installment_rest.Name = "installment_rest"
        Me.installment_rest.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.installment_rest.PlaceholderText = ""
        Me.installment_rest.ReadOnly = True
        Me.installment_rest.SelectedText = ""
        Me.installment_rest.ShadowDecoration.CustomizableEdges = CustomizableEdges50
        Me.installment_rest.Size = New System.Drawing.Size(295, 23)
        Me.installment_rest.TabIndex = 27
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(71, 287)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(78, 12)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "Rest Installments"
        '
        'LoanEMiPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSalmon
        Me.ClientSize = New System.Drawing.Size(1054, 581)
        Me.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "LoanEMiPayment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LoanEMiPayment"
        Me.Guna2CustomGradientPanel2.ResumeLayout(False)
        Me.Guna2CustomGradientPanel2.PerformLayout()
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel6.ResumeLayout(False)
        Me.Guna2CustomGradientPanel6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents totalPaybale As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents bank_ac As Guna.UI2.WinForms.Guna2ComboBox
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
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents policy_id_search As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents uuid As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label2 As Label
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel6 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents loan_id As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents member_code As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents title As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents member_name As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents installment_type As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents amount As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents executive_code As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents installment_amount As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents emi As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents interest As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents renewBTN As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents edtBTN As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button3 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents installments As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents policy_id As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents policy As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents collection_type As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents mobile As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents installment_amt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents due_amount As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Guna2TextBox1 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents installment_rest As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents loan_date As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Guna2TextBox2 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents installment_paid As Guna.UI2.WinForms.Guna2TextBox
End Class
