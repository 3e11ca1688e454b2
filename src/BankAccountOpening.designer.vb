Partial Class BankAccountOpening
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BankAccountOpening))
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
        Dim CustomizableEdges69 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges70 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges71 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges72 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges73 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges74 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges75 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges76 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges77 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges78 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges79 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges80 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges81 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges82 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges83 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges84 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges85 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges86 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges87 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges88 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges89 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges90 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges91 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges92 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges93 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges94 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges95 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges96 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Me.sign = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Guna2CustomGradientPanel10 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.remarks = New System.Windows.Forms.RichTextBox()
        Me.guarntor_name = New Guna.UI2.WinForms.Guna2TextBox()
        Me.guarntor_ac_no = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2ContainerControl1 = New Guna.UI2.WinForms.Guna2ContainerControl()
        Me.associate_name = New Guna.UI2.WinForms.Guna2TextBox()
        Me.associate_rank = New Guna.UI2.WinForms.Guna2TextBox()
        Me.executive_code = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel48 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel59 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel53 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel47 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel52 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel46 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.photo = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Guna2HtmlLabel56 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel55 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2CustomGradientPanel6 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2Button7 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Button6 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Button3 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Button5 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel9 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Button4 = New Guna.UI2.WinForms.Guna2Button()
        Me.ac_no = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2CustomGradientPanel8 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2HtmlLabel38 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel7 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.nominee_id_proof = New Guna.UI2.WinForms.Guna2TextBox()
        Me.nominee_id_proof_no = New Guna.UI2.WinForms.Guna2TextBox()
        Me.nominee_relation = New Guna.UI2.WinForms.Guna2TextBox()
        Me.nominee_phone = New Guna.UI2.WinForms.Guna2TextBox()
        Me.nominee_mobile = New Guna.UI2.WinForms.Guna2TextBox()
        Me.nominee_dob = New Guna.UI2.WinForms.Guna2TextBox()
        Me.nominee_age = New Guna.UI2.WinForms.Guna2TextBox()
        Me.nominee_address = New System.Windows.Forms.RichTextBox()
        Me.nominee_name = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel19 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel20 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel22 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel23 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel24 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel25 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel26 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel27 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel28 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel29 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel5 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.pin_code = New Guna.UI2.WinForms.Guna2TextBox()
        Me.phone = New Guna.UI2.WinForms.Guna2TextBox()
        Me.dob = New Guna.UI2.WinForms.Guna2TextBox()
        Me.mstate = New Guna.UI2.WinForms.Guna2TextBox()
        Me.mobile = New Guna.UI2.WinForms.Guna2TextBox()
        Me.age = New Guna.UI2.WinForms.Guna2TextBox()
        Me.address = New System.Windows.Forms.RichTextBox()
        Me.gurdian = New Guna.UI2.WinForms.Guna2TextBox()
        Me.mname = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel11 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel13 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel15 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel12 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel10 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel7 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel14 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel8 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel18 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel6 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel4 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.open_date = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.form_no = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel5 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.access_type = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Guna2HtmlLabel17 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.account_type = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Guna2HtmlLabel16 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.branch = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.member_code = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.frc = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel21 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel10.SuspendLayout()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.Guna2CustomGradientPanel6.SuspendLayout()
        Me.Guna2CustomGradientPanel3.SuspendLayout()
        Me.Guna2CustomGradientPanel8.SuspendLayout()
        Me.Guna2CustomGradientPanel7.SuspendLayout()
        Me.Guna2CustomGradientPanel5.SuspendLayout()
        Me.Guna2CustomGradientPanel4.SuspendLayout()
        Me.Guna2CustomGradientPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'sign
        '
        Me.sign.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.sign.HoverState.ImageSize = New System.Drawing.Size(64, 64)
        Me.sign.Image = CType(resources.GetObject("sign.Image"), System.Drawing.Image)
        Me.sign.ImageOffset = New System.Drawing.Point(0, 0)
        Me.sign.ImageRotate = 0!
        Me.sign.Location = New System.Drawing.Point(260, 94)
        Me.sign.Name = "sign"
        Me.sign.PressedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.sign.ShadowDecoration.CustomizableEdges = CustomizableEdges7
        Me.sign.Size = New System.Drawing.Size(140, 60)
        Me.sign.TabIndex = 13
        '
        'Guna2CustomGradientPanel10
        '
        Me.Guna2CustomGradientPanel10.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel10.BorderRadius = 10
        Me.Guna2CustomGradientPanel10.BorderThickness = 2
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.remarks)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.guarntor_name)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.guarntor_ac_no)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2ContainerControl1)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.associate_name)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.frc)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.associate_rank)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.executive_code)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel48)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel59)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel21)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel53)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel47)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel52)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel46)
        Me.Guna2CustomGradientPanel10.CustomizableEdges = CustomizableEdges8
        Me.Guna2CustomGradientPanel10.Location = New System.Drawing.Point(1038, 41)
        Me.Guna2CustomGradientPanel10.Name = "Guna2CustomGradientPanel10"
        Me.Guna2CustomGradientPanel10.ShadowDecoration.CustomizableEdges = CustomizableEdges9
        Me.Guna2CustomGradientPanel10.Size = New System.Drawing.Size(300, 679)
        Me.Guna2CustomGradientPanel10.TabIndex = 8
        '
        'remarks
        '
        Me.remarks.Location = New System.Drawing.Point(7, 448)
        Me.remarks.Name = "remarks"
        Me.remarks.Size = New System.Drawing.Size(287, 96)
        Me.remarks.TabIndex = 14
        Me.remarks.Text = ""
        '
        'guarntor_name
        '
        Me.guarntor_name.CustomizableEdges = CustomizableEdges10
        Me.guarntor_name.DefaultText = ""
        Me.guarntor_name.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.guarntor_name.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.guarntor_name.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.guarntor_name.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.guarntor_name.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.guarntor_name.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.guarntor_name.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.guarntor_name.Location = New System.Drawing.Point(7, 392)
        Me.guarntor_name.Name = "guarntor_name"
        Me.guarntor_name.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.guarntor_name.PlaceholderText = ""
        Me.guarntor_name.SelectedText = ""
        Me.guarntor_name.ShadowDecoration.CustomizableEdges = CustomizableEdges11
        Me.guarntor_name.Size = New System.Drawing.Size(287, 23)
        Me.guarntor_name.TabIndex = 11
        '
        'guarntor_ac_no
        '
        Me.guarntor_ac_no.CustomizableEdges = CustomizableEdges12
        Me.guarntor_ac_no.DefaultText = ""
        Me.guarntor_ac_no.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.guarntor_ac_no.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.guarntor_ac_no.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.guarntor_ac_no.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.guarntor_ac_no.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.guarntor_ac_no.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.guarntor_ac_no.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.guarntor_ac_no.Location = New System.Drawing.Point(7, 362)
        Me.guarntor_ac_no.Name = "guarntor_ac_no"
        Me.guarntor_ac_no.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.guarntor_ac_no.PlaceholderText = ""
        Me.guarntor_ac_no.SelectedText = ""
        Me.guarntor_ac_no.ShadowDecoration.CustomizableEdges = CustomizableEdges13
        Me.guarntor_ac_no.Size = New System.Drawing.Size(287, 23)
        Me.guarntor_ac_no.TabIndex = 10
        '
        'Guna2ContainerControl1
        '
        Me.Guna2ContainerControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2ContainerControl1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2ContainerControl1.BorderThickness = 5
        Me.Guna2ContainerControl1.CustomizableEdges = CustomizableEdges14
        Me.Guna2ContainerControl1.Location = New System.Drawing.Point(26, 291)
        Me.Guna2ContainerControl1.Name = "Guna2ContainerControl1"
        Me.Guna2ContainerControl1.ShadowDecoration.CustomizableEdges = CustomizableEdges15
        Me.Guna2ContainerControl1.Size = New System.Drawing.Size(250, 10)
        Me.Guna2ContainerControl1.TabIndex = 9
        Me.Guna2ContainerControl1.Text = "Guna2ContainerControl1"
        '
        'associate_name
        '
        Me.associate_name.CustomizableEdges = CustomizableEdges16
        Me.associate_name.DefaultText = ""
        Me.associate_name.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.associate_name.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.associate_name.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.associate_name.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.associate_name.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.associate_name.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.associate_name.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.associate_name.Location = New System.Drawing.Point(7, 132)
        Me.associate_name.Name = "associate_name"
        Me.associate_name.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.associate_name.PlaceholderText = ""
        Me.associate_name.SelectedText = ""
        Me.associate_name.ShadowDecoration.CustomizableEdges = CustomizableEdges17
        Me.associate_name.Size = New System.Drawing.Size(287, 22)
        Me.associate_name.TabIndex = 6
        '
        'associate_rank
        '
        Me.associate_rank.CustomizableEdges = CustomizableEdges18
        Me.associate_rank.DefaultText = ""
        Me.associate_rank.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.associate_rank.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.associate_rank.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.associate_rank.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.associate_rank.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.associate_rank.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.associate_rank.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.associate_rank.Location = New System.Drawing.Point(7, 104)
        Me.associate_rank.Name = "associate_rank"
        Me.associate_rank.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.associate_rank.PlaceholderText = ""
        Me.associate_rank.SelectedText = ""
        Me.associate_rank.ShadowDecoration.CustomizableEdges = CustomizableEdges19
        Me.associate_rank.Size = New System.Drawing.Size(287, 22)
        Me.associate_rank.TabIndex = 4
        '
        'executive_code
        '
        Me.executive_code.CustomizableEdges = CustomizableEdges20
        Me.executive_code.DefaultText = ""
        Me.executive_code.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.executive_code.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.executive_code.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.executive_code.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.executive_code.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.executive_code.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.executive_code.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.executive_code.Location = New System.Drawing.Point(7, 52)
        Me.executive_code.Name = "executive_code"
        Me.executive_code.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.executive_code.PlaceholderText = ""
        Me.executive_code.SelectedText = ""
        Me.executive_code.ShadowDecoration.CustomizableEdges = CustomizableEdges21
        Me.executive_code.Size = New System.Drawing.Size(287, 22)
        Me.executive_code.TabIndex = 4
        '
        'Guna2HtmlLabel48
        '
        Me.Guna2HtmlLabel48.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel48.Location = New System.Drawing.Point(7, 81)
        Me.Guna2HtmlLabel48.Name = "Guna2HtmlLabel48"
        Me.Guna2HtmlLabel48.Size = New System.Drawing.Size(29, 17)
        Me.Guna2HtmlLabel48.TabIndex = 3
        Me.Guna2HtmlLabel48.Text = "Rank"
        '
        'Guna2HtmlLabel59
        '
        Me.Guna2HtmlLabel59.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel59.Location = New System.Drawing.Point(13, 421)
        Me.Guna2HtmlLabel59.Name = "Guna2HtmlLabel59"
        Me.Guna2HtmlLabel59.Size = New System.Drawing.Size(48, 17)
        Me.Guna2HtmlLabel59.TabIndex = 3
        Me.Guna2HtmlLabel59.Text = "Remarks"
        '
        'Guna2HtmlLabel53
        '
        Me.Guna2HtmlLabel53.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel53.Location = New System.Drawing.Point(13, 333)
        Me.Guna2HtmlLabel53.Name = "Guna2HtmlLabel53"
        Me.Guna2HtmlLabel53.Size = New System.Drawing.Size(70, 17)
        Me.Guna2HtmlLabel53.TabIndex = 3
        Me.Guna2HtmlLabel53.Text = "Account No."
        '
        'Guna2HtmlLabel47
        '
        Me.Guna2HtmlLabel47.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel47.Location = New System.Drawing.Point(7, 32)
        Me.Guna2HtmlLabel47.Name = "Guna2HtmlLabel47"
        Me.Guna2HtmlLabel47.Size = New System.Drawing.Size(84, 17)
        Me.Guna2HtmlLabel47.TabIndex = 3
        Me.Guna2HtmlLabel47.Text = "Executive Code"
        '
        'Guna2HtmlLabel52
        '
        Me.Guna2HtmlLabel52.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel52.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel52.Location = New System.Drawing.Point(13, 308)
        Me.Guna2HtmlLabel52.Name = "Guna2HtmlLabel52"
        Me.Guna2HtmlLabel52.Size = New System.Drawing.Size(143, 19)
        Me.Guna2HtmlLabel52.TabIndex = 2
        Me.Guna2HtmlLabel52.Text = "Guarantor Information"
        '
        'Guna2HtmlLabel46
        '
        Me.Guna2HtmlLabel46.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel46.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel46.Location = New System.Drawing.Point(12, 6)
        Me.Guna2HtmlLabel46.Name = "Guna2HtmlLabel46"
        Me.Guna2HtmlLabel46.Size = New System.Drawing.Size(139, 19)
        Me.Guna2HtmlLabel46.TabIndex = 2
        Me.Guna2HtmlLabel46.Text = "Executive Information"
        '
        'photo
        '
        Me.photo.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.photo.HoverState.ImageSize = New System.Drawing.Size(64, 64)
        Me.photo.Image = CType(resources.GetObject("photo.Image"), System.Drawing.Image)
        Me.photo.ImageOffset = New System.Drawing.Point(0, 0)
        Me.photo.ImageRotate = 0!
        Me.photo.Location = New System.Drawing.Point(28, 84)
        Me.photo.Name = "photo"
        Me.photo.PressedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.photo.ShadowDecoration.CustomizableEdges = CustomizableEdges22
        Me.photo.Size = New System.Drawing.Size(86, 78)
        Me.photo.TabIndex = 12
        '
        'Guna2HtmlLabel56
        '
        Me.Guna2HtmlLabel56.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel56.Location = New System.Drawing.Point(268, 58)
        Me.Guna2HtmlLabel56.Name = "Guna2HtmlLabel56"
        Me.Guna2HtmlLabel56.Size = New System.Drawing.Size(53, 17)
        Me.Guna2HtmlLabel56.TabIndex = 3
        Me.Guna2HtmlLabel56.Text = "Signature"
        '
        'Guna2HtmlLabel55
        '
        Me.Guna2HtmlLabel55.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel55.Location = New System.Drawing.Point(27, 58)
        Me.Guna2HtmlLabel55.Name = "Guna2HtmlLabel55"
        Me.Guna2HtmlLabel55.Size = New System.Drawing.Size(83, 17)
        Me.Guna2HtmlLabel55.TabIndex = 3
        Me.Guna2HtmlLabel55.Text = "Member Photo"
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel1.BorderThickness = 2
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel10)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel6)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel3)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel2)
        Me.Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges23
        Me.Guna2CustomGradientPanel1.Location = New System.Drawing.Point(11, 5)
        Me.Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Me.Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges24
        Me.Guna2CustomGradientPanel1.Size = New System.Drawing.Size(1343, 726)
        Me.Guna2CustomGradientPanel1.TabIndex = 3
        '
        'Guna2CustomGradientPanel6
        '
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Guna2Button7)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Guna2Button6)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Guna2Button3)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Guna2Button5)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Guna2HtmlLabel9)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Guna2Button4)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.ac_no)
        Me.Guna2CustomGradientPanel6.CustomizableEdges = CustomizableEdges25
        Me.Guna2CustomGradientPanel6.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Guna2CustomGradientPanel6.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Guna2CustomGradientPanel6.Location = New System.Drawing.Point(4, 41)
        Me.Guna2CustomGradientPanel6.Name = "Guna2CustomGradientPanel6"
        Me.Guna2CustomGradientPanel6.ShadowDecoration.CustomizableEdges = CustomizableEdges26
        Me.Guna2CustomGradientPanel6.Size = New System.Drawing.Size(172, 682)
        Me.Guna2CustomGradientPanel6.TabIndex = 7
        '
        'Guna2Button7
        '
        Me.Guna2Button7.CustomizableEdges = CustomizableEdges27
        Me.Guna2Button7.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button7.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button7.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button7.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button7.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Guna2Button7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button7.ForeColor = System.Drawing.Color.White
        Me.Guna2Button7.Location = New System.Drawing.Point(14, 535)
        Me.Guna2Button7.Name = "Guna2Button7"
        Me.Guna2Button7.ShadowDecoration.CustomizableEdges = CustomizableEdges28
        Me.Guna2Button7.Size = New System.Drawing.Size(131, 32)
        Me.Guna2Button7.TabIndex = 16
        Me.Guna2Button7.Text = "Print Receipt"
        '
        'Guna2Button6
        '
        Me.Guna2Button6.CustomizableEdges = CustomizableEdges29
        Me.Guna2Button6.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button6.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button6.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button6.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button6.ForeColor = System.Drawing.Color.White
        Me.Guna2Button6.Location = New System.Drawing.Point(13, 431)
        Me.Guna2Button6.Name = "Guna2Button6"
        Me.Guna2Button6.ShadowDecoration.CustomizableEdges = CustomizableEdges30
        Me.Guna2Button6.Size = New System.Drawing.Size(132, 32)
        Me.Guna2Button6.TabIndex = 4
        Me.Guna2Button6.Text = "Save [Ctrl+S]"
        '
        'Guna2Button3
        '
        Me.Guna2Button3.CustomizableEdges = CustomizableEdges31
        Me.Guna2Button3.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button3.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button3.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button3.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button3.FillColor = System.Drawing.Color.Red
        Me.Guna2Button3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button3.ForeColor = System.Drawing.Color.White
        Me.Guna2Button3.Location = New System.Drawing.Point(13, 586)
        Me.Guna2Button3.Name = "Guna2Button3"
        Me.Guna2Button3.ShadowDecoration.CustomizableEdges = CustomizableEdges32
        Me.Guna2Button3.Size = New System.Drawing.Size(132, 27)
        Me.Guna2Button3.TabIndex = 15
        Me.Guna2Button3.Text = "Close"
        '
        'Guna2Button5
        '
        Me.Guna2Button5.CustomizableEdges = CustomizableEdges33
        Me.Guna2Button5.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button5.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button5.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button5.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button5.ForeColor = System.Drawing.Color.White
        Me.Guna2Button5.Location = New System.Drawing.Point(14, 393)
        Me.Guna2Button5.Name = "Guna2Button5"
        Me.Guna2Button5.ShadowDecoration.CustomizableEdges = CustomizableEdges34
        Me.Guna2Button5.Size = New System.Drawing.Size(131, 32)
        Me.Guna2Button5.TabIndex = 3
        Me.Guna2Button5.Text = "New [Ctrl+N]"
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
        'Guna2Button4
        '
        Me.Guna2Button4.CustomizableEdges = CustomizableEdges35
        Me.Guna2Button4.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button4.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button4.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button4.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button4.ForeColor = System.Drawing.Color.White
        Me.Guna2Button4.Location = New System.Drawing.Point(13, 57)
        Me.Guna2Button4.Name = "Guna2Button4"
        Me.Guna2Button4.ShadowDecoration.CustomizableEdges = CustomizableEdges36
        Me.Guna2Button4.Size = New System.Drawing.Size(132, 35)
        Me.Guna2Button4.TabIndex = 1
        Me.Guna2Button4.Text = "Search"
        '
        'ac_no
        '
        Me.ac_no.CustomizableEdges = CustomizableEdges37
        Me.ac_no.DefaultText = ""
        Me.ac_no.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ac_no.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ac_no.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.ac_no.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.ac_no.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ac_no.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ac_no.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ac_no.Location = New System.Drawing.Point(13, 22)
        Me.ac_no.Name = "ac_no"
        Me.ac_no.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ac_no.PlaceholderText = ""
        Me.ac_no.SelectedText = ""
        Me.ac_no.ShadowDecoration.CustomizableEdges = CustomizableEdges38
        Me.ac_no.Size = New System.Drawing.Size(132, 27)
        Me.ac_no.TabIndex = 0
        '
        'Guna2CustomGradientPanel3
        '
        Me.Guna2CustomGradientPanel3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel3.BorderThickness = 2
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2CustomGradientPanel8)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2CustomGradientPanel7)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2CustomGradientPanel5)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2CustomGradientPanel4)
        Me.Guna2CustomGradientPanel3.CustomizableEdges = CustomizableEdges39
        Me.Guna2CustomGradientPanel3.Location = New System.Drawing.Point(178, 41)
        Me.Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Me.Guna2CustomGradientPanel3.ShadowDecoration.CustomizableEdges = CustomizableEdges40
        Me.Guna2CustomGradientPanel3.Size = New System.Drawing.Size(856, 682)
        Me.Guna2CustomGradientPanel3.TabIndex = 4
        '
        'Guna2CustomGradientPanel8
        '
        Me.Guna2CustomGradientPanel8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel8.BorderRadius = 10
        Me.Guna2CustomGradientPanel8.BorderThickness = 2
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.Guna2HtmlLabel38)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.photo)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.sign)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.Guna2HtmlLabel55)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.Guna2HtmlLabel56)
        Me.Guna2CustomGradientPanel8.CustomizableEdges = CustomizableEdges41
        Me.Guna2CustomGradientPanel8.Location = New System.Drawing.Point(6, 469)
        Me.Guna2CustomGradientPanel8.Name = "Guna2CustomGradientPanel8"
        Me.Guna2CustomGradientPanel8.ShadowDecoration.CustomizableEdges = CustomizableEdges42
        Me.Guna2CustomGradientPanel8.Size = New System.Drawing.Size(849, 177)
        Me.Guna2CustomGradientPanel8.TabIndex = 17
        '
        'Guna2HtmlLabel38
        '
        Me.Guna2HtmlLabel38.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel38.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel38.Location = New System.Drawing.Point(6, 5)
        Me.Guna2HtmlLabel38.Name = "Guna2HtmlLabel38"
        Me.Guna2HtmlLabel38.Size = New System.Drawing.Size(321, 19)
        Me.Guna2HtmlLabel38.TabIndex = 0
        Me.Guna2HtmlLabel38.Text = "Photo & Signature [Default from Member Account]"
        '
        'Guna2CustomGradientPanel7
        '
        Me.Guna2CustomGradientPanel7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel7.BorderRadius = 10
        Me.Guna2CustomGradientPanel7.BorderThickness = 2
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_id_proof)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_id_proof_no)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_relation)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_phone)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_mobile)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_dob)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_age)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_address)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_name)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel19)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel20)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel22)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel23)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel24)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel25)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel26)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel27)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel28)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel29)
        Me.Guna2CustomGradientPanel7.CustomizableEdges = CustomizableEdges43
        Me.Guna2CustomGradientPanel7.Location = New System.Drawing.Point(3, 286)
        Me.Guna2CustomGradientPanel7.Name = "Guna2CustomGradientPanel7"
        Me.Guna2CustomGradientPanel7.ShadowDecoration.CustomizableEdges = CustomizableEdges44
        Me.Guna2CustomGradientPanel7.Size = New System.Drawing.Size(849, 177)
        Me.Guna2CustomGradientPanel7.TabIndex = 16
        '
        'nominee_id_proof
        '
        Me.nominee_id_proof.CustomizableEdges = CustomizableEdges45
        Me.nominee_id_proof.DefaultText = ""
        Me.nominee_id_proof.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.nominee_id_proof.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.nominee_id_proof.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_id_proof.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_id_proof.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_id_proof.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.nominee_id_proof.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_id_proof.Location = New System.Drawing.Point(107, 128)
        Me.nominee_id_proof.Name = "nominee_id_proof"
        Me.nominee_id_proof.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.nominee_id_proof.PlaceholderText = ""
        Me.nominee_id_proof.SelectedText = ""
        Me.nominee_id_proof.ShadowDecoration.CustomizableEdges = CustomizableEdges46
        Me.nominee_id_proof.Size = New System.Drawing.Size(216, 24)
        Me.nominee_id_proof.TabIndex = 12
        '
        'nominee_id_proof_no
        '
        Me.nominee_id_proof_no.CustomizableEdges = CustomizableEdges47
        Me.nominee_id_proof_no.DefaultText = ""
        Me.nominee_id_proof_no.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.nominee_id_proof_no.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.nominee_id_proof_no.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_id_proof_no.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_id_proof_no.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_id_proof_no.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.nominee_id_proof_no.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_id_proof_no.Location = New System.Drawing.Point(444, 120)
        Me.nominee_id_proof_no.Name = "nominee_id_proof_no"
        Me.nominee_id_proof_no.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.nominee_id_proof_no.PlaceholderText = ""
        Me.nominee_id_proof_no.SelectedText = ""
        Me.nominee_id_proof_no.ShadowDecoration.CustomizableEdges = CustomizableEdges48
        Me.nominee_id_proof_no.Size = New System.Drawing.Size(134, 24)
        Me.nominee_id_proof_no.TabIndex = 12
        '
        'nominee_relation
        '
        Me.nominee_relation.CustomizableEdges = CustomizableEdges49
        Me.nominee_relation.DefaultText = ""
        Me.nominee_relation.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.nominee_relation.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.nominee_relation.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_relation.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_relation.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_relation.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.nominee_relation.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_relation.Location = New System.Drawing.Point(701, 128)
        Me.nominee_relation.Name = "nominee_relation"
        Me.nominee_relation.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.nominee_relation.PlaceholderText = ""
        Me.nominee_relation.SelectedText = ""
        Me.nominee_relation.ShadowDecoration.CustomizableEdges = CustomizableEdges50
        Me.nominee_relation.Size = New System.Drawing.Size(134, 24)
        Me.nominee_relation.TabIndex = 9
        '
        'nominee_phone
        '
        Me.nominee_phone.CustomizableEdges = CustomizableEdges51
        Me.nominee_phone.DefaultText = ""
        Me.nominee_phone.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.nominee_phone.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.nominee_phone.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_phone.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_phone.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_phone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.nominee_phone.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_phone.Location = New System.Drawing.Point(701, 98)
        Me.nominee_phone.Name = "nominee_phone"
        Me.nominee_phone.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.nominee_phone.PlaceholderText = ""
        Me.nominee_phone.SelectedText = ""
        Me.nominee_phone.ShadowDecoration.CustomizableEdges = CustomizableEdges52
        Me.nominee_phone.Size = New System.Drawing.Size(134, 24)
        Me.nominee_phone.TabIndex = 9
        '
        'nominee_mobile
        '
        Me.nominee_mobile.CustomizableEdges = CustomizableEdges53
        Me.nominee_mobile.DefaultText = ""
        Me.nominee_mobile.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.nominee_mobile.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.nominee_mobile.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_mobile.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_mobile.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_mobile.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.nominee_mobile.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_mobile.Location = New System.Drawing.Point(444, 91)
        Me.nominee_mobile.Name = "nominee_mobile"
        Me.nominee_mobile.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.nominee_mobile.PlaceholderText = ""
        Me.nominee_mobile.SelectedText = ""
        Me.nominee_mobile.ShadowDecoration.CustomizableEdges = CustomizableEdges54
        Me.nominee_mobile.Size = New System.Drawing.Size(134, 24)
        Me.nominee_mobile.TabIndex = 8
        '
        'nominee_dob
        '
        Me.nominee_dob.CustomizableEdges = CustomizableEdges55
        Me.nominee_dob.DefaultText = ""
        Me.nominee_dob.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.nominee_dob.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.nominee_dob.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_dob.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_dob.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_dob.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.nominee_dob.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_dob.Location = New System.Drawing.Point(444, 62)
        Me.nominee_dob.Name = "nominee_dob"
        Me.nominee_dob.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.nominee_dob.PlaceholderText = ""
        Me.nominee_dob.SelectedText = ""
        Me.nominee_dob.ShadowDecoration.CustomizableEdges = CustomizableEdges56
        Me.nominee_dob.Size = New System.Drawing.Size(134, 24)
        Me.nominee_dob.TabIndex = 7
        '
        'nominee_age
        '
        Me.nominee_age.CustomizableEdges = CustomizableEdges57
        Me.nominee_age.DefaultText = ""
        Me.nominee_age.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.nominee_age.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.nominee_age.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_age.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_age.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_age.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.nominee_age.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_age.Location = New System.Drawing.Point(701, 68)
        Me.nominee_age.Name = "nominee_age"
        Me.nominee_age.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.nominee_age.PlaceholderText = ""
        Me.nominee_age.SelectedText = ""
        Me.nominee_age.ShadowDecoration.CustomizableEdges = CustomizableEdges58
        Me.nominee_age.Size = New System.Drawing.Size(134, 24)
        Me.nominee_age.TabIndex = 7
        '
        'nominee_address
        '
        Me.nominee_address.Location = New System.Drawing.Point(107, 62)
        Me.nominee_address.Name = "nominee_address"
        Me.nominee_address.Size = New System.Drawing.Size(216, 53)
        Me.nominee_address.TabIndex = 5
        Me.nominee_address.Text = ""
        '
        'nominee_name
        '
        Me.nominee_name.CustomizableEdges = CustomizableEdges59
        Me.nominee_name.DefaultText = ""
        Me.nominee_name.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.nominee_name.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.nominee_name.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_name.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_name.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_name.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.nominee_name.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_name.Location = New System.Drawing.Point(107, 25)
        Me.nominee_name.Name = "nominee_name"
        Me.nominee_name.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.nominee_name.PlaceholderText = ""
        Me.nominee_name.SelectedText = ""
        Me.nominee_name.ShadowDecoration.CustomizableEdges = CustomizableEdges60
        Me.nominee_name.Size = New System.Drawing.Size(216, 26)
        Me.nominee_name.TabIndex = 3
        '
        'Guna2HtmlLabel19
        '
        Me.Guna2HtmlLabel19.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel19.Location = New System.Drawing.Point(626, 68)
        Me.Guna2HtmlLabel19.Name = "Guna2HtmlLabel19"
        Me.Guna2HtmlLabel19.Size = New System.Drawing.Size(24, 17)
        Me.Guna2HtmlLabel19.TabIndex = 0
        Me.Guna2HtmlLabel19.Text = "Age"
        '
        'Guna2HtmlLabel20
        '
        Me.Guna2HtmlLabel20.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel20.Location = New System.Drawing.Point(626, 98)
        Me.Guna2HtmlLabel20.Name = "Guna2HtmlLabel20"
        Me.Guna2HtmlLabel20.Size = New System.Drawing.Size(37, 17)
        Me.Guna2HtmlLabel20.TabIndex = 0
        Me.Guna2HtmlLabel20.Text = "Phone"
        '
        'Guna2HtmlLabel22
        '
        Me.Guna2HtmlLabel22.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel22.Location = New System.Drawing.Point(626, 128)
        Me.Guna2HtmlLabel22.Name = "Guna2HtmlLabel22"
        Me.Guna2HtmlLabel22.Size = New System.Drawing.Size(46, 17)
        Me.Guna2HtmlLabel22.TabIndex = 0
        Me.Guna2HtmlLabel22.Text = "Relation"
        '
        'Guna2HtmlLabel23
        '
        Me.Guna2HtmlLabel23.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel23.Location = New System.Drawing.Point(9, 122)
        Me.Guna2HtmlLabel23.Name = "Guna2HtmlLabel23"
        Me.Guna2HtmlLabel23.Size = New System.Drawing.Size(46, 17)
        Me.Guna2HtmlLabel23.TabIndex = 0
        Me.Guna2HtmlLabel23.Text = "ID Proof"
        '
        'Guna2HtmlLabel24
        '
        Me.Guna2HtmlLabel24.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel24.Location = New System.Drawing.Point(353, 98)
        Me.Guna2HtmlLabel24.Name = "Guna2HtmlLabel24"
        Me.Guna2HtmlLabel24.Size = New System.Drawing.Size(62, 17)
        Me.Guna2HtmlLabel24.TabIndex = 0
        Me.Guna2HtmlLabel24.Text = "Mobile No."
        '
        'Guna2HtmlLabel25
        '
        Me.Guna2HtmlLabel25.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel25.Location = New System.Drawing.Point(353, 68)
        Me.Guna2HtmlLabel25.Name = "Guna2HtmlLabel25"
        Me.Guna2HtmlLabel25.Size = New System.Drawing.Size(79, 17)
        Me.Guna2HtmlLabel25.TabIndex = 0
        Me.Guna2HtmlLabel25.Text = "Nominee DOB"
        '
        'Guna2HtmlLabel26
        '
        Me.Guna2HtmlLabel26.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel26.Location = New System.Drawing.Point(10, 30)
        Me.Guna2HtmlLabel26.Name = "Guna2HtmlLabel26"
        Me.Guna2HtmlLabel26.Size = New System.Drawing.Size(87, 17)
        Me.Guna2HtmlLabel26.TabIndex = 0
        Me.Guna2HtmlLabel26.Text = "Nominee Name"
        '
        'Guna2HtmlLabel27
        '
        Me.Guna2HtmlLabel27.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel27.Location = New System.Drawing.Point(354, 123)
        Me.Guna2HtmlLabel27.Name = "Guna2HtmlLabel27"
        Me.Guna2HtmlLabel27.Size = New System.Drawing.Size(36, 17)
        Me.Guna2HtmlLabel27.TabIndex = 0
        Me.Guna2HtmlLabel27.Text = "ID No."
        '
        'Guna2HtmlLabel28
        '
        Me.Guna2HtmlLabel28.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel28.Location = New System.Drawing.Point(9, 70)
        Me.Guna2HtmlLabel28.Name = "Guna2HtmlLabel28"
        Me.Guna2HtmlLabel28.Size = New System.Drawing.Size(97, 17)
        Me.Guna2HtmlLabel28.TabIndex = 0
        Me.Guna2HtmlLabel28.Text = "Nominee Address"
        '
        'Guna2HtmlLabel29
        '
        Me.Guna2HtmlLabel29.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel29.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel29.Location = New System.Drawing.Point(6, 5)
        Me.Guna2HtmlLabel29.Name = "Guna2HtmlLabel29"
        Me.Guna2HtmlLabel29.Size = New System.Drawing.Size(137, 19)
        Me.Guna2HtmlLabel29.TabIndex = 0
        Me.Guna2HtmlLabel29.Text = "Nominee Information"
        '
        'Guna2CustomGradientPanel5
        '
        Me.Guna2CustomGradientPanel5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel5.BorderRadius = 10
        Me.Guna2CustomGradientPanel5.BorderThickness = 2
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.pin_code)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.phone)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.dob)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.mstate)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.mobile)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.age)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.address)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.gurdian)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.mname)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel11)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel13)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel15)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel12)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel10)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel7)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel14)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel8)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel18)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel6)
        Me.Guna2CustomGradientPanel5.CustomizableEdges = CustomizableEdges61
        Me.Guna2CustomGradientPanel5.Location = New System.Drawing.Point(4, 95)
        Me.Guna2CustomGradientPanel5.Name = "Guna2CustomGradientPanel5"
        Me.Guna2CustomGradientPanel5.ShadowDecoration.CustomizableEdges = CustomizableEdges62
        Me.Guna2CustomGradientPanel5.Size = New System.Drawing.Size(849, 189)
        Me.Guna2CustomGradientPanel5.TabIndex = 6
        '
        'pin_code
        '
        Me.pin_code.CustomizableEdges = CustomizableEdges63
        Me.pin_code.DefaultText = ""
        Me.pin_code.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pin_code.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pin_code.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pin_code.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pin_code.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pin_code.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.pin_code.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pin_code.Location = New System.Drawing.Point(107, 125)
        Me.pin_code.Name = "pin_code"
        Me.pin_code.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.pin_code.PlaceholderText = ""
        Me.pin_code.SelectedText = ""
        Me.pin_code.ShadowDecoration.CustomizableEdges = CustomizableEdges64
        Me.pin_code.Size = New System.Drawing.Size(216, 23)
        Me.pin_code.TabIndex = 12
        '
        'phone
        '
        Me.phone.CustomizableEdges = CustomizableEdges65
        Me.phone.DefaultText = ""
        Me.phone.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.phone.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.phone.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.phone.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.phone.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.phone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.phone.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.phone.Location = New System.Drawing.Point(701, 92)
        Me.phone.Name = "phone"
        Me.phone.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.phone.PlaceholderText = ""
        Me.phone.SelectedText = ""
        Me.phone.ShadowDecoration.CustomizableEdges = CustomizableEdges66
        Me.phone.Size = New System.Drawing.Size(138, 23)
        Me.phone.TabIndex = 9
        '
        'dob
        '
        Me.dob.CustomizableEdges = CustomizableEdges67
        Me.dob.DefaultText = ""
        Me.dob.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.dob.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.dob.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.dob.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.dob.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dob.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.dob.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dob.Location = New System.Drawing.Point(440, 61)
        Me.dob.Name = "dob"
        Me.dob.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.dob.PlaceholderText = ""
        Me.dob.SelectedText = ""
        Me.dob.ShadowDecoration.CustomizableEdges = CustomizableEdges68
        Me.dob.Size = New System.Drawing.Size(147, 24)
        Me.dob.TabIndex = 8
        '
        'mstate
        '
        Me.mstate.CustomizableEdges = CustomizableEdges69
        Me.mstate.DefaultText = ""
        Me.mstate.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.mstate.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.mstate.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.mstate.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.mstate.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mstate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.mstate.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mstate.Location = New System.Drawing.Point(440, 124)
        Me.mstate.Name = "mstate"
        Me.mstate.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.mstate.PlaceholderText = ""
        Me.mstate.SelectedText = ""
        Me.mstate.ShadowDecoration.CustomizableEdges = CustomizableEdges70
        Me.mstate.Size = New System.Drawing.Size(398, 26)
        Me.mstate.TabIndex = 8
        '
        'mobile
        '
        Me.mobile.CustomizableEdges = CustomizableEdges71
        Me.mobile.DefaultText = ""
        Me.mobile.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.mobile.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.mobile.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.mobile.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.mobile.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mobile.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.mobile.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mobile.Location = New System.Drawing.Point(440, 92)
        Me.mobile.Name = "mobile"
        Me.mobile.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.mobile.PlaceholderText = ""
        Me.mobile.SelectedText = ""
        Me.mobile.ShadowDecoration.CustomizableEdges = CustomizableEdges72
        Me.mobile.Size = New System.Drawing.Size(147, 24)
        Me.mobile.TabIndex = 8
        '
        'age
        '
        Me.age.CustomizableEdges = CustomizableEdges73
        Me.age.DefaultText = ""
        Me.age.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.age.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.age.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.age.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.age.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.age.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.age.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.age.Location = New System.Drawing.Point(701, 62)
        Me.age.Name = "age"
        Me.age.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.age.PlaceholderText = ""
        Me.age.SelectedText = ""
        Me.age.ShadowDecoration.CustomizableEdges = CustomizableEdges74
        Me.age.Size = New System.Drawing.Size(138, 24)
        Me.age.TabIndex = 7
        '
        'address
        '
        Me.address.Location = New System.Drawing.Point(106, 62)
        Me.address.Name = "address"
        Me.address.Size = New System.Drawing.Size(216, 57)
        Me.address.TabIndex = 5
        Me.address.Text = ""
        '
        'gurdian
        '
        Me.gurdian.CustomizableEdges = CustomizableEdges75
        Me.gurdian.DefaultText = ""
        Me.gurdian.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gurdian.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.gurdian.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gurdian.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gurdian.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gurdian.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.gurdian.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gurdian.Location = New System.Drawing.Point(440, 30)
        Me.gurdian.Name = "gurdian"
        Me.gurdian.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.gurdian.PlaceholderText = ""
        Me.gurdian.SelectedText = ""
        Me.gurdian.ShadowDecoration.CustomizableEdges = CustomizableEdges76
        Me.gurdian.Size = New System.Drawing.Size(398, 26)
        Me.gurdian.TabIndex = 3
        '
        'mname
        '
        Me.mname.CustomizableEdges = CustomizableEdges77
        Me.mname.DefaultText = ""
        Me.mname.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.mname.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.mname.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.mname.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.mname.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mname.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.mname.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mname.Location = New System.Drawing.Point(107, 30)
        Me.mname.Name = "mname"
        Me.mname.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.mname.PlaceholderText = ""
        Me.mname.SelectedText = ""
        Me.mname.ShadowDecoration.CustomizableEdges = CustomizableEdges78
        Me.mname.Size = New System.Drawing.Size(215, 26)
        Me.mname.TabIndex = 1
        '
        'Guna2HtmlLabel11
        '
        Me.Guna2HtmlLabel11.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel11.Location = New System.Drawing.Point(626, 68)
        Me.Guna2HtmlLabel11.Name = "Guna2HtmlLabel11"
        Me.Guna2HtmlLabel11.Size = New System.Drawing.Size(24, 17)
        Me.Guna2HtmlLabel11.TabIndex = 0
        Me.Guna2HtmlLabel11.Text = "Age"
        '
        'Guna2HtmlLabel13
        '
        Me.Guna2HtmlLabel13.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel13.Location = New System.Drawing.Point(626, 98)
        Me.Guna2HtmlLabel13.Name = "Guna2HtmlLabel13"
        Me.Guna2HtmlLabel13.Size = New System.Drawing.Size(37, 17)
        Me.Guna2HtmlLabel13.TabIndex = 0
        Me.Guna2HtmlLabel13.Text = "Phone"
        '
        'Guna2HtmlLabel15
        '
        Me.Guna2HtmlLabel15.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel15.Location = New System.Drawing.Point(353, 131)
        Me.Guna2HtmlLabel15.Name = "Guna2HtmlLabel15"
        Me.Guna2HtmlLabel15.Size = New System.Drawing.Size(29, 17)
        Me.Guna2HtmlLabel15.TabIndex = 0
        Me.Guna2HtmlLabel15.Text = "State"
        '
        'Guna2HtmlLabel12
        '
        Me.Guna2HtmlLabel12.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel12.Location = New System.Drawing.Point(354, 98)
        Me.Guna2HtmlLabel12.Name = "Guna2HtmlLabel12"
        Me.Guna2HtmlLabel12.Size = New System.Drawing.Size(62, 17)
        Me.Guna2HtmlLabel12.TabIndex = 0
        Me.Guna2HtmlLabel12.Text = "Mobile No."
        '
        'Guna2HtmlLabel10
        '
        Me.Guna2HtmlLabel10.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel10.Location = New System.Drawing.Point(353, 68)
        Me.Guna2HtmlLabel10.Name = "Guna2HtmlLabel10"
        Me.Guna2HtmlLabel10.Size = New System.Drawing.Size(84, 17)
        Me.Guna2HtmlLabel10.TabIndex = 0
        Me.Guna2HtmlLabel10.Text = "Member D.O.B."
        '
        'Guna2HtmlLabel7
        '
        Me.Guna2HtmlLabel7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel7.Location = New System.Drawing.Point(350, 37)
        Me.Guna2HtmlLabel7.Name = "Guna2HtmlLabel7"
        Me.Guna2HtmlLabel7.Size = New System.Drawing.Size(80, 17)
        Me.Guna2HtmlLabel7.TabIndex = 0
        Me.Guna2HtmlLabel7.Text = "Gurdian Name"
        '
        'Guna2HtmlLabel14
        '
        Me.Guna2HtmlLabel14.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel14.Location = New System.Drawing.Point(9, 131)
        Me.Guna2HtmlLabel14.Name = "Guna2HtmlLabel14"
        Me.Guna2HtmlLabel14.Size = New System.Drawing.Size(51, 17)
        Me.Guna2HtmlLabel14.TabIndex = 0
        Me.Guna2HtmlLabel14.Text = "Pin Code"
        '
        'Guna2HtmlLabel8
        '
        Me.Guna2HtmlLabel8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel8.Location = New System.Drawing.Point(9, 80)
        Me.Guna2HtmlLabel8.Name = "Guna2HtmlLabel8"
        Me.Guna2HtmlLabel8.Size = New System.Drawing.Size(45, 17)
        Me.Guna2HtmlLabel8.TabIndex = 0
        Me.Guna2HtmlLabel8.Text = "Address"
        '
        'Guna2HtmlLabel18
        '
        Me.Guna2HtmlLabel18.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel18.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel18.Location = New System.Drawing.Point(6, 5)
        Me.Guna2HtmlLabel18.Name = "Guna2HtmlLabel18"
        Me.Guna2HtmlLabel18.Size = New System.Drawing.Size(134, 19)
        Me.Guna2HtmlLabel18.TabIndex = 0
        Me.Guna2HtmlLabel18.Text = "Personal Information"
        '
        'Guna2HtmlLabel6
        '
        Me.Guna2HtmlLabel6.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel6.Location = New System.Drawing.Point(9, 37)
        Me.Guna2HtmlLabel6.Name = "Guna2HtmlLabel6"
        Me.Guna2HtmlLabel6.Size = New System.Drawing.Size(83, 17)
        Me.Guna2HtmlLabel6.TabIndex = 0
        Me.Guna2HtmlLabel6.Text = "Member Name"
        '
        'Guna2CustomGradientPanel4
        '
        Me.Guna2CustomGradientPanel4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel4.BorderColor = System.Drawing.Color.Gray
        Me.Guna2CustomGradientPanel4.BorderRadius = 10
        Me.Guna2CustomGradientPanel4.BorderThickness = 2
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.open_date)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.form_no)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Guna2HtmlLabel2)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Guna2HtmlLabel4)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Guna2HtmlLabel5)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.access_type)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Guna2HtmlLabel17)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.account_type)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Guna2HtmlLabel16)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.branch)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Guna2HtmlLabel3)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.member_code)
        Me.Guna2CustomGradientPanel4.CustomizableEdges = CustomizableEdges79
        Me.Guna2CustomGradientPanel4.Location = New System.Drawing.Point(4, 6)
        Me.Guna2CustomGradientPanel4.Name = "Guna2CustomGradientPanel4"
        Me.Guna2CustomGradientPanel4.ShadowDecoration.CustomizableEdges = CustomizableEdges80
        Me.Guna2CustomGradientPanel4.Size = New System.Drawing.Size(849, 86)
        Me.Guna2CustomGradientPanel4.TabIndex = 5
        '
        'open_date
        '
        Me.open_date.Checked = True
        Me.open_date.CustomizableEdges = CustomizableEdges81
        Me.open_date.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.open_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.open_date.Location = New System.Drawing.Point(655, 50)
        Me.open_date.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.open_date.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.open_date.Name = "open_date"
        Me.open_date.ShadowDecoration.CustomizableEdges = CustomizableEdges82
        Me.open_date.Size = New System.Drawing.Size(184, 24)
        Me.open_date.TabIndex = 5
        Me.open_date.Value = New Date(2023, 11, 7, 18, 20, 39, 65)
        '
        'form_no
        '
        Me.form_no.CustomizableEdges = CustomizableEdges83
        Me.form_no.DefaultText = ""
        Me.form_no.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.form_no.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.form_no.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.form_no.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.form_no.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.form_no.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.form_no.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.form_no.Location = New System.Drawing.Point(655, 13)
        Me.form_no.Name = "form_no"
        Me.form_no.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.form_no.PlaceholderText = ""
        Me.form_no.SelectedText = ""
        Me.form_no.ShadowDecoration.CustomizableEdges = CustomizableEdges84
        Me.form_no.Size = New System.Drawing.Size(184, 24)
        Me.form_no.TabIndex = 4
        '
        'Guna2HtmlLabel2
        '
        Me.Guna2HtmlLabel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel2.Location = New System.Drawing.Point(9, 19)
        Me.Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Me.Guna2HtmlLabel2.Size = New System.Drawing.Size(79, 17)
        Me.Guna2HtmlLabel2.TabIndex = 0
        Me.Guna2HtmlLabel2.Text = "Member Code"
        '
        'Guna2HtmlLabel4
        '
        Me.Guna2HtmlLabel4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel4.Location = New System.Drawing.Point(596, 52)
        Me.Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Me.Guna2HtmlLabel4.Size = New System.Drawing.Size(27, 17)
        Me.Guna2HtmlLabel4.TabIndex = 0
        Me.Guna2HtmlLabel4.Text = "Date"
        '
        'Guna2HtmlLabel5
        '
        Me.Guna2HtmlLabel5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel5.Location = New System.Drawing.Point(596, 19)
        Me.Guna2HtmlLabel5.Name = "Guna2HtmlLabel5"
        Me.Guna2HtmlLabel5.Size = New System.Drawing.Size(53, 17)
        Me.Guna2HtmlLabel5.TabIndex = 0
        Me.Guna2HtmlLabel5.Text = "Form No."
        '
        'access_type
        '
        Me.access_type.BackColor = System.Drawing.Color.Transparent
        Me.access_type.CustomizableEdges = CustomizableEdges85
        Me.access_type.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.access_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.access_type.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.access_type.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.access_type.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.access_type.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.access_type.ItemHeight = 20
        Me.access_type.Location = New System.Drawing.Point(96, 43)
        Me.access_type.Name = "access_type"
        Me.access_type.ShadowDecoration.CustomizableEdges = CustomizableEdges86
        Me.access_type.Size = New System.Drawing.Size(125, 26)
        Me.access_type.TabIndex = 2
        '
        'Guna2HtmlLabel17
        '
        Me.Guna2HtmlLabel17.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel17.Location = New System.Drawing.Point(9, 52)
        Me.Guna2HtmlLabel17.Name = "Guna2HtmlLabel17"
        Me.Guna2HtmlLabel17.Size = New System.Drawing.Size(67, 17)
        Me.Guna2HtmlLabel17.TabIndex = 0
        Me.Guna2HtmlLabel17.Text = "Access Type"
        '
        'account_type
        '
        Me.account_type.BackColor = System.Drawing.Color.Transparent
        Me.account_type.CustomizableEdges = CustomizableEdges87
        Me.account_type.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.account_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.account_type.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.account_type.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.account_type.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.account_type.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.account_type.ItemHeight = 20
        Me.account_type.Location = New System.Drawing.Point(316, 43)
        Me.account_type.Name = "account_type"
        Me.account_type.ShadowDecoration.CustomizableEdges = CustomizableEdges88
        Me.account_type.Size = New System.Drawing.Size(241, 26)
        Me.account_type.TabIndex = 2
        '
        'Guna2HtmlLabel16
        '
        Me.Guna2HtmlLabel16.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel16.Location = New System.Drawing.Point(240, 52)
        Me.Guna2HtmlLabel16.Name = "Guna2HtmlLabel16"
        Me.Guna2HtmlLabel16.Size = New System.Drawing.Size(76, 17)
        Me.Guna2HtmlLabel16.TabIndex = 0
        Me.Guna2HtmlLabel16.Text = "Account Type"
        '
        'branch
        '
        Me.branch.BackColor = System.Drawing.Color.Transparent
        Me.branch.CustomizableEdges = CustomizableEdges89
        Me.branch.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.branch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.branch.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.branch.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.branch.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.branch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.branch.ItemHeight = 20
        Me.branch.Location = New System.Drawing.Point(316, 10)
        Me.branch.Name = "branch"
        Me.branch.ShadowDecoration.CustomizableEdges = CustomizableEdges90
        Me.branch.Size = New System.Drawing.Size(241, 26)
        Me.branch.TabIndex = 2
        '
        'Guna2HtmlLabel3
        '
        Me.Guna2HtmlLabel3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel3.Location = New System.Drawing.Point(240, 19)
        Me.Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Me.Guna2HtmlLabel3.Size = New System.Drawing.Size(40, 17)
        Me.Guna2HtmlLabel3.TabIndex = 0
        Me.Guna2HtmlLabel3.Text = "Branch"
        '
        'member_code
        '
        Me.member_code.CustomizableEdges = CustomizableEdges91
        Me.member_code.DefaultText = ""
        Me.member_code.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.member_code.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.member_code.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.member_code.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.member_code.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.member_code.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.member_code.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.member_code.Location = New System.Drawing.Point(96, 10)
        Me.member_code.Name = "member_code"
        Me.member_code.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.member_code.PlaceholderText = ""
        Me.member_code.SelectedText = ""
        Me.member_code.ShadowDecoration.CustomizableEdges = CustomizableEdges92
        Me.member_code.Size = New System.Drawing.Size(125, 26)
        Me.member_code.TabIndex = 1
        '
        'Guna2CustomGradientPanel2
        '
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges93
        Me.Guna2CustomGradientPanel2.FillColor = System.Drawing.Color.Green
        Me.Guna2CustomGradientPanel2.FillColor4 = System.Drawing.Color.Green
        Me.Guna2CustomGradientPanel2.Location = New System.Drawing.Point(3, 3)
        Me.Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Me.Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges94
        Me.Guna2CustomGradientPanel2.Size = New System.Drawing.Size(1337, 32)
        Me.Guna2CustomGradientPanel2.TabIndex = 0
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel1.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(616, 8)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(140, 19)
        Me.Guna2HtmlLabel1.TabIndex = 0
        Me.Guna2HtmlLabel1.Text = "Savings Account Entry"
        '
        'frc
        '
        Me.frc.CustomizableEdges = CustomizableEdges95
        Me.frc.DefaultText = "100"
        Me.frc.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.frc.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.frc.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.frc.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.frc.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.frc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.frc.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.frc.Location = New System.Drawing.Point(7, 193)
        Me.frc.Name = "frc"
        Me.frc.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.frc.PlaceholderText = ""
        Me.frc.SelectedText = ""
        Me.frc.ShadowDecoration.CustomizableEdges = CustomizableEdges96
        Me.frc.Size = New System.Drawing.Size(287, 22)
        Me.frc.TabIndex = 4
        '
        'Guna2HtmlLabel21
        '
        Me.Guna2HtmlLabel21.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel21.Location = New System.Drawing.Point(7, 175)
        Me.Guna2HtmlLabel21.Name = "Guna2HtmlLabel21"
        Me.Guna2HtmlLabel21.Size = New System.Drawing.Size(102, 14)
        Me.Guna2HtmlLabel21.TabIndex = 3
        Me.Guna2HtmlLabel21.Text = "Account opening amount"
        '
        'BankAccountOpening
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
        Me.Name = "BankAccountOpening"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BankAccountOpening"
        Me.Guna2CustomGradientPanel10.ResumeLayout(False)
        Me.Guna2CustomGradientPanel10.PerformLayout()
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel6.ResumeLayout(False)
        Me.Guna2CustomGradientPanel6.PerformLayout()
        Me.Guna2CustomGradientPanel3.ResumeLayout(False)
        Me.Guna2CustomGradientPanel8.ResumeLayout(False)
        Me.Guna2CustomGradientPanel8.PerformLayout()
        Me.Guna2CustomGradientPanel7.ResumeLayout(False)
        Me.Guna2CustomGradientPanel7.PerformLayout()
        Me.Guna2CustomGradientPanel5.ResumeLayout(False)
        Me.Guna2CustomGradientPanel5.PerformLayout()
        Me.Guna2CustomGradientPanel4.ResumeLayout(False)
        Me.Guna2CustomGradientPanel4.PerformLayout()
        Me.Guna2CustomGradientPanel2.ResumeLayout(False)
        Me.Guna2CustomGradientPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
