Partial Class MemberEntry
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MemberEntry))
        Dim CustomizableEdges89 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges90 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges91 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges92 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges93 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges94 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges95 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges96 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges97 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges98 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges99 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges100 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges101 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges102 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges103 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges104 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges105 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges106 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges107 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges108 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges109 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges110 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges111 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges112 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges113 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges114 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges115 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges116 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges117 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges118 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges119 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges120 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Me.Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2CustomGradientPanel8 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2HtmlLabel39 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel38 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.occupation = New Guna.UI2.WinForms.Guna2TextBox()
        Me.pan_no = New Guna.UI2.WinForms.Guna2TextBox()
        Me.address_proof_no = New Guna.UI2.WinForms.Guna2TextBox()
        Me.address_proof = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.id_proof_no = New Guna.UI2.WinForms.Guna2TextBox()
        Me.id_proof = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.gender = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.blood_group = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Guna2HtmlLabel37 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel34 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel36 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel33 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel35 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel32 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel21 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel7 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.nominee_relation = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.nominee_id_proof = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.nominee_id_no = New Guna.UI2.WinForms.Guna2TextBox()
        Me.nominee_phone = New Guna.UI2.WinForms.Guna2TextBox()
        Me.nominee_mobile = New Guna.UI2.WinForms.Guna2TextBox()
        Me.nominee_age = New Guna.UI2.WinForms.Guna2TextBox()
        Me.nominee_dob = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.nominee_address = New System.Windows.Forms.RichTextBox()
        Me.nominee_name = New Guna.UI2.WinForms.Guna2TextBox()
        Me.nname_prefix = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.nominee_code = New Guna.UI2.WinForms.Guna2TextBox()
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
        Me.Guna2HtmlLabel31 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel5 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.email = New Guna.UI2.WinForms.Guna2TextBox()
        Me.maritial_status = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.category = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.mstate = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.pin_code = New Guna.UI2.WinForms.Guna2TextBox()
        Me.same_address = New System.Windows.Forms.CheckBox()
        Me.paddress = New System.Windows.Forms.RichTextBox()
        Me.phone = New Guna.UI2.WinForms.Guna2TextBox()
        Me.mobile = New Guna.UI2.WinForms.Guna2TextBox()
        Me.age = New Guna.UI2.WinForms.Guna2TextBox()
        Me.dob = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.p_address = New System.Windows.Forms.RichTextBox()
        Me.namePrefix = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.gurdian = New Guna.UI2.WinForms.Guna2TextBox()
        Me.gnamePrefix = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.mname = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel11 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel13 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel17 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel16 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel15 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel12 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel10 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel7 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel60 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel14 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel8 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel18 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel6 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel4 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.form_no = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.join_date = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Guna2HtmlLabel5 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.office_name = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.member_code = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Button3 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2CustomGradientPanel10 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.remarks = New System.Windows.Forms.RichTextBox()
        Me.mdoc2 = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.mdoc1 = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.msignature = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.mphoto = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Guna2ContainerControl2 = New Guna.UI2.WinForms.Guna2ContainerControl()
        Me.intro_name = New Guna.UI2.WinForms.Guna2TextBox()
        Me.intro_code = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2ContainerControl1 = New Guna.UI2.WinForms.Guna2ContainerControl()
        Me.diposit_ac = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.pay_mode = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.share_no = New Guna.UI2.WinForms.Guna2TextBox()
        Me.gst_amount = New Guna.UI2.WinForms.Guna2TextBox()
        Me.gst = New System.Windows.Forms.CheckBox()
        Me.share_amount = New Guna.UI2.WinForms.Guna2TextBox()
        Me.reg_amount = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel49 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel51 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel50 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel58 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel48 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel59 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel57 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel56 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel55 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel54 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel53 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel47 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel52 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel46 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel6 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2Button7 = New Guna.UI2.WinForms.Guna2Button()
        Me.saveBTN = New Guna.UI2.WinForms.Guna2Button()
        Me.newBTN = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2CustomGradientPanel3.SuspendLayout()
        Me.Guna2CustomGradientPanel8.SuspendLayout()
        Me.Guna2CustomGradientPanel7.SuspendLayout()
        Me.Guna2CustomGradientPanel5.SuspendLayout()
        Me.Guna2CustomGradientPanel4.SuspendLayout()
        Me.Guna2CustomGradientPanel2.SuspendLayout()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.Guna2CustomGradientPanel10.SuspendLayout()
        Me.Guna2CustomGradientPanel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2CustomGradientPanel3
        '
        Me.Guna2CustomGradientPanel3.AutoScroll = True
        Me.Guna2CustomGradientPanel3.BackColor = System.Drawing.Color.White
        Me.Guna2CustomGradientPanel3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel3.BorderThickness = 2
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2CustomGradientPanel8)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2CustomGradientPanel7)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2CustomGradientPanel5)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2CustomGradientPanel4)
        Me.Guna2CustomGradientPanel3.CustomizableEdges = CustomizableEdges1
        Me.Guna2CustomGradientPanel3.Location = New System.Drawing.Point(178, 41)
        Me.Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Me.Guna2CustomGradientPanel3.ShadowDecoration.CustomizableEdges = CustomizableEdges2
        Me.Guna2CustomGradientPanel3.Size = New System.Drawing.Size(856, 682)
        Me.Guna2CustomGradientPanel3.TabIndex = 4
        '
        'Guna2CustomGradientPanel8
        '
        Me.Guna2CustomGradientPanel8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel8.BorderRadius = 10
        Me.Guna2CustomGradientPanel8.BorderThickness = 2
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.Guna2HtmlLabel39)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.Guna2HtmlLabel38)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.occupation)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.pan_no)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.address_proof_no)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.address_proof)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.id_proof_no)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.id_proof)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.gender)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.blood_group)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.Guna2HtmlLabel37)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.Guna2HtmlLabel34)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.Guna2HtmlLabel36)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.Guna2HtmlLabel33)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.Guna2HtmlLabel35)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.Guna2HtmlLabel32)
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.Guna2HtmlLabel21)
        Me.Guna2CustomGradientPanel8.CustomizableEdges = CustomizableEdges3
        Me.Guna2CustomGradientPanel8.Location = New System.Drawing.Point(6, 497)
        Me.Guna2CustomGradientPanel8.Name = "Guna2CustomGradientPanel8"
        Me.Guna2CustomGradientPanel8.ShadowDecoration.CustomizableEdges = CustomizableEdges4
        Me.Guna2CustomGradientPanel8.Size = New System.Drawing.Size(822, 135)
        Me.Guna2CustomGradientPanel8.TabIndex = 17
        '
        'Guna2HtmlLabel39
        '
        Me.Guna2HtmlLabel39.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel39.Location = New System.Drawing.Point(337, 97)
        Me.Guna2HtmlLabel39.Name = "Guna2HtmlLabel39"
        Me.Guna2HtmlLabel39.Size = New System.Drawing.Size(65, 17)
        Me.Guna2HtmlLabel39.TabIndex = 11
        Me.Guna2HtmlLabel39.Text = "Occupation"
        '
        'Guna2HtmlLabel38
        '
        Me.Guna2HtmlLabel38.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel38.Location = New System.Drawing.Point(24, 97)
        Me.Guna2HtmlLabel38.Name = "Guna2HtmlLabel38"
        Me.Guna2HtmlLabel38.Size = New System.Drawing.Size(49, 17)
        Me.Guna2HtmlLabel38.TabIndex = 12
        Me.Guna2HtmlLabel38.Text = "PAN No."
        '
        'occupation
        '
        Me.occupation.CustomizableEdges = CustomizableEdges5
        Me.occupation.DefaultText = ""
        Me.occupation.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.occupation.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.occupation.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.occupation.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.occupation.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.occupation.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.occupation.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.occupation.Location = New System.Drawing.Point(426, 94)
        Me.occupation.Name = "occupation"
        Me.occupation.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.occupation.PlaceholderText = ""
        Me.occupation.SelectedText = ""
        Me.occupation.ShadowDecoration.CustomizableEdges = CustomizableEdges6
        Me.occupation.Size = New System.Drawing.Size(387, 28)
        Me.occupation.TabIndex = 10
        '
        'pan_no
        '
        Me.pan_no.CustomizableEdges = CustomizableEdges7
        Me.pan_no.DefaultText = ""
        Me.pan_no.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pan_no.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pan_no.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pan_no.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pan_no.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pan_no.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.pan_no.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pan_no.Location = New System.Drawing.Point(110, 94)
        Me.pan_no.Name = "pan_no"
        Me.pan_no.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.pan_no.PlaceholderText = ""
        Me.pan_no.SelectedText = ""
        Me.pan_no.ShadowDecoration.CustomizableEdges = CustomizableEdges8
        Me.pan_no.Size = New System.Drawing.Size(217, 28)
        Me.pan_no.TabIndex = 9
        '
        'address_proof_no
        '
        Me.address_proof_no.CustomizableEdges = CustomizableEdges9
        Me.address_proof_no.DefaultText = ""
        Me.address_proof_no.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.address_proof_no.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.address_proof_no.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.address_proof_no.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.address_proof_no.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.address_proof_no.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.address_proof_no.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.address_proof_no.Location = New System.Drawing.Point(676, 60)
        Me.address_proof_no.Name = "address_proof_no"
        Me.address_proof_no.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.address_proof_no.PlaceholderText = ""
        Me.address_proof_no.SelectedText = ""
        Me.address_proof_no.ShadowDecoration.CustomizableEdges = CustomizableEdges10
        Me.address_proof_no.Size = New System.Drawing.Size(137, 28)
        Me.address_proof_no.TabIndex = 8
        '
        'address_proof
        '
        Me.address_proof.BackColor = System.Drawing.Color.Transparent
        Me.address_proof.CustomizableEdges = CustomizableEdges11
        Me.address_proof.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.address_proof.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.address_proof.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.address_proof.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.address_proof.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.address_proof.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.address_proof.ItemHeight = 20
        Me.address_proof.Location = New System.Drawing.Point(426, 62)
        Me.address_proof.Name = "address_proof"
        Me.address_proof.ShadowDecoration.CustomizableEdges = CustomizableEdges12
        Me.address_proof.Size = New System.Drawing.Size(160, 26)
        Me.address_proof.TabIndex = 7
        '
        'id_proof_no
        '
        Me.id_proof_no.CustomizableEdges = CustomizableEdges13
        Me.id_proof_no.DefaultText = ""
        Me.id_proof_no.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.id_proof_no.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.id_proof_no.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.id_proof_no.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.id_proof_no.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.id_proof_no.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.id_proof_no.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.id_proof_no.Location = New System.Drawing.Point(111, 59)
        Me.id_proof_no.Name = "id_proof_no"
        Me.id_proof_no.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.id_proof_no.PlaceholderText = ""
        Me.id_proof_no.SelectedText = ""
        Me.id_proof_no.ShadowDecoration.CustomizableEdges = CustomizableEdges14
        Me.id_proof_no.Size = New System.Drawing.Size(216, 27)
        Me.id_proof_no.TabIndex = 6
        '
        'id_proof
        '
        Me.id_proof.BackColor = System.Drawing.Color.Transparent
        Me.id_proof.CustomizableEdges = CustomizableEdges15
        Me.id_proof.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.id_proof.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.id_proof.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.id_proof.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.id_proof.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.id_proof.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.id_proof.ItemHeight = 20
        Me.id_proof.Location = New System.Drawing.Point(675, 28)
        Me.id_proof.Name = "id_proof"
        Me.id_proof.ShadowDecoration.CustomizableEdges = CustomizableEdges16
        Me.id_proof.Size = New System.Drawing.Size(140, 26)
        Me.id_proof.TabIndex = 5
        '
        'gender
        '
        Me.gender.BackColor = System.Drawing.Color.Transparent
        Me.gender.CustomizableEdges = CustomizableEdges17
        Me.gender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.gender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.gender.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gender.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gender.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.gender.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.gender.ItemHeight = 20
        Me.gender.Location = New System.Drawing.Point(426, 28)
        Me.gender.Name = "gender"
        Me.gender.ShadowDecoration.CustomizableEdges = CustomizableEdges18
        Me.gender.Size = New System.Drawing.Size(160, 26)
        Me.gender.TabIndex = 4
        '
        'blood_group
        '
        Me.blood_group.BackColor = System.Drawing.Color.Transparent
        Me.blood_group.CustomizableEdges = CustomizableEdges19
        Me.blood_group.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.blood_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.blood_group.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.blood_group.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.blood_group.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.blood_group.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.blood_group.ItemHeight = 20
        Me.blood_group.Location = New System.Drawing.Point(111, 28)
        Me.blood_group.Name = "blood_group"
        Me.blood_group.ShadowDecoration.CustomizableEdges = CustomizableEdges20
        Me.blood_group.Size = New System.Drawing.Size(216, 26)
        Me.blood_group.TabIndex = 3
        '
        'Guna2HtmlLabel37
        '
        Me.Guna2HtmlLabel37.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel37.Location = New System.Drawing.Point(595, 66)
        Me.Guna2HtmlLabel37.Name = "Guna2HtmlLabel37"
        Me.Guna2HtmlLabel37.Size = New System.Drawing.Size(79, 17)
        Me.Guna2HtmlLabel37.TabIndex = 2
        Me.Guna2HtmlLabel37.Text = "Adr. Proof No."
        '
        'Guna2HtmlLabel34
        '
        Me.Guna2HtmlLabel34.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel34.Location = New System.Drawing.Point(594, 37)
        Me.Guna2HtmlLabel34.Name = "Guna2HtmlLabel34"
        Me.Guna2HtmlLabel34.Size = New System.Drawing.Size(46, 17)
        Me.Guna2HtmlLabel34.TabIndex = 2
        Me.Guna2HtmlLabel34.Text = "ID Proof"
        '
        'Guna2HtmlLabel36
        '
        Me.Guna2HtmlLabel36.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel36.Location = New System.Drawing.Point(338, 69)
        Me.Guna2HtmlLabel36.Name = "Guna2HtmlLabel36"
        Me.Guna2HtmlLabel36.Size = New System.Drawing.Size(77, 17)
        Me.Guna2HtmlLabel36.TabIndex = 2
        Me.Guna2HtmlLabel36.Text = "Address Proof"
        '
        'Guna2HtmlLabel33
        '
        Me.Guna2HtmlLabel33.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel33.Location = New System.Drawing.Point(338, 32)
        Me.Guna2HtmlLabel33.Name = "Guna2HtmlLabel33"
        Me.Guna2HtmlLabel33.Size = New System.Drawing.Size(41, 17)
        Me.Guna2HtmlLabel33.TabIndex = 2
        Me.Guna2HtmlLabel33.Text = "Gender"
        '
        'Guna2HtmlLabel35
        '
        Me.Guna2HtmlLabel35.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel35.Location = New System.Drawing.Point(24, 69)
        Me.Guna2HtmlLabel35.Name = "Guna2HtmlLabel35"
        Me.Guna2HtmlLabel35.Size = New System.Drawing.Size(68, 17)
        Me.Guna2HtmlLabel35.TabIndex = 2
        Me.Guna2HtmlLabel35.Text = "ID Proof No."
        '
        'Guna2HtmlLabel32
        '
        Me.Guna2HtmlLabel32.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel32.Location = New System.Drawing.Point(24, 40)
        Me.Guna2HtmlLabel32.Name = "Guna2HtmlLabel32"
        Me.Guna2HtmlLabel32.Size = New System.Drawing.Size(70, 17)
        Me.Guna2HtmlLabel32.TabIndex = 2
        Me.Guna2HtmlLabel32.Text = "Blood Group"
        '
        'Guna2HtmlLabel21
        '
        Me.Guna2HtmlLabel21.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel21.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel21.Location = New System.Drawing.Point(11, 7)
        Me.Guna2HtmlLabel21.Name = "Guna2HtmlLabel21"
        Me.Guna2HtmlLabel21.Size = New System.Drawing.Size(128, 19)
        Me.Guna2HtmlLabel21.TabIndex = 1
        Me.Guna2HtmlLabel21.Text = "General Information"
        '
        'Guna2CustomGradientPanel7
        '
        Me.Guna2CustomGradientPanel7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel7.BorderRadius = 10
        Me.Guna2CustomGradientPanel7.BorderThickness = 2
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_relation)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_id_proof)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_id_no)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_phone)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_mobile)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_age)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_dob)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_address)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_name)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nname_prefix)
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.nominee_code)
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
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Guna2HtmlLabel31)
        Me.Guna2CustomGradientPanel7.CustomizableEdges = CustomizableEdges21
        Me.Guna2CustomGradientPanel7.Location = New System.Drawing.Point(3, 319)
        Me.Guna2CustomGradientPanel7.Name = "Guna2CustomGradientPanel7"
        Me.Guna2CustomGradientPanel7.ShadowDecoration.CustomizableEdges = CustomizableEdges22
        Me.Guna2CustomGradientPanel7.Size = New System.Drawing.Size(825, 164)
        Me.Guna2CustomGradientPanel7.TabIndex = 16
        '
        'nominee_relation
        '
        Me.nominee_relation.BackColor = System.Drawing.Color.Transparent
        Me.nominee_relation.CustomizableEdges = CustomizableEdges23
        Me.nominee_relation.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.nominee_relation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.nominee_relation.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_relation.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_relation.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.nominee_relation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.nominee_relation.ItemHeight = 20
        Me.nominee_relation.Location = New System.Drawing.Point(677, 122)
        Me.nominee_relation.Name = "nominee_relation"
        Me.nominee_relation.ShadowDecoration.CustomizableEdges = CustomizableEdges24
        Me.nominee_relation.Size = New System.Drawing.Size(138, 26)
        Me.nominee_relation.TabIndex = 14
        '
        'nominee_id_proof
        '
        Me.nominee_id_proof.BackColor = System.Drawing.Color.Transparent
        Me.nominee_id_proof.CustomizableEdges = CustomizableEdges25
        Me.nominee_id_proof.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.nominee_id_proof.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.nominee_id_proof.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_id_proof.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_id_proof.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.nominee_id_proof.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.nominee_id_proof.ItemHeight = 20
        Me.nominee_id_proof.Location = New System.Drawing.Point(114, 121)
        Me.nominee_id_proof.Name = "nominee_id_proof"
        Me.nominee_id_proof.ShadowDecoration.CustomizableEdges = CustomizableEdges26
        Me.nominee_id_proof.Size = New System.Drawing.Size(216, 26)
        Me.nominee_id_proof.TabIndex = 13
        '
        'nominee_id_no
        '
        Me.nominee_id_no.CustomizableEdges = CustomizableEdges27
        Me.nominee_id_no.DefaultText = ""
        Me.nominee_id_no.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.nominee_id_no.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.nominee_id_no.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_id_no.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_id_no.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_id_no.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.nominee_id_no.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_id_no.Location = New System.Drawing.Point(434, 121)
        Me.nominee_id_no.Name = "nominee_id_no"
        Me.nominee_id_no.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.nominee_id_no.PlaceholderText = ""
        Me.nominee_id_no.SelectedText = ""
        Me.nominee_id_no.ShadowDecoration.CustomizableEdges = CustomizableEdges28
        Me.nominee_id_no.Size = New System.Drawing.Size(160, 23)
        Me.nominee_id_no.TabIndex = 12
        '
        'nominee_phone
        '
        Me.nominee_phone.CustomizableEdges = CustomizableEdges29
        Me.nominee_phone.DefaultText = ""
        Me.nominee_phone.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.nominee_phone.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.nominee_phone.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_phone.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_phone.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_phone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.nominee_phone.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_phone.Location = New System.Drawing.Point(677, 91)
        Me.nominee_phone.Name = "nominee_phone"
        Me.nominee_phone.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.nominee_phone.PlaceholderText = ""
        Me.nominee_phone.SelectedText = ""
        Me.nominee_phone.ShadowDecoration.CustomizableEdges = CustomizableEdges30
        Me.nominee_phone.Size = New System.Drawing.Size(138, 23)
        Me.nominee_phone.TabIndex = 9
        '
        'nominee_mobile
        '
        Me.nominee_mobile.CustomizableEdges = CustomizableEdges31
        Me.nominee_mobile.DefaultText = ""
        Me.nominee_mobile.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.nominee_mobile.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.nominee_mobile.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_mobile.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_mobile.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_mobile.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.nominee_mobile.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_mobile.Location = New System.Drawing.Point(434, 92)
        Me.nominee_mobile.Name = "nominee_mobile"
        Me.nominee_mobile.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.nominee_mobile.PlaceholderText = ""
        Me.nominee_mobile.SelectedText = ""
        Me.nominee_mobile.ShadowDecoration.CustomizableEdges = CustomizableEdges32
        Me.nominee_mobile.Size = New System.Drawing.Size(160, 24)
        Me.nominee_mobile.TabIndex = 8
        '
        'nominee_age
        '
        Me.nominee_age.CustomizableEdges = CustomizableEdges33
        Me.nominee_age.DefaultText = ""
        Me.nominee_age.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.nominee_age.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.nominee_age.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_age.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_age.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_age.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.nominee_age.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_age.Location = New System.Drawing.Point(677, 61)
        Me.nominee_age.Name = "nominee_age"
        Me.nominee_age.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.nominee_age.PlaceholderText = ""
        Me.nominee_age.SelectedText = ""
        Me.nominee_age.ShadowDecoration.CustomizableEdges = CustomizableEdges34
        Me.nominee_age.Size = New System.Drawing.Size(138, 24)
        Me.nominee_age.TabIndex = 7
        '
        'nominee_dob
        '
        Me.nominee_dob.Checked = True
        Me.nominee_dob.CustomizableEdges = CustomizableEdges35
        Me.nominee_dob.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.nominee_dob.Format = System.Windows.Forms.DateTimePickerFormat.[Long]
        Me.nominee_dob.Location = New System.Drawing.Point(434, 62)
        Me.nominee_dob.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.nominee_dob.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.nominee_dob.Name = "nominee_dob"
        Me.nominee_dob.ShadowDecoration.CustomizableEdges = CustomizableEdges36
        Me.nominee_dob.Size = New System.Drawing.Size(160, 24)
        Me.nominee_dob.TabIndex = 6
        Me.nominee_dob.Value = New Date(2023, 9, 9, 22, 19, 4, 120)
        '
        'nominee_address
        '
        Me.nominee_address.Location = New System.Drawing.Point(114, 62)
        Me.nominee_address.Name = "nominee_address"
        Me.nominee_address.Size = New System.Drawing.Size(216, 53)
        Me.nominee_address.TabIndex = 5
        Me.nominee_address.Text = ""
        '
        'nominee_name
        '
        Me.nominee_name.CustomizableEdges = CustomizableEdges37
        Me.nominee_name.DefaultText = ""
        Me.nominee_name.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.nominee_name.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.nominee_name.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_name.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_name.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_name.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.nominee_name.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_name.Location = New System.Drawing.Point(587, 30)
        Me.nominee_name.Name = "nominee_name"
        Me.nominee_name.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.nominee_name.PlaceholderText = ""
        Me.nominee_name.SelectedText = ""
        Me.nominee_name.ShadowDecoration.CustomizableEdges = CustomizableEdges38
        Me.nominee_name.Size = New System.Drawing.Size(228, 26)
        Me.nominee_name.TabIndex = 3
        '
        'nname_prefix
        '
        Me.nname_prefix.BackColor = System.Drawing.Color.Transparent
        Me.nname_prefix.CustomizableEdges = CustomizableEdges39
        Me.nname_prefix.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.nname_prefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.nname_prefix.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nname_prefix.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nname_prefix.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.nname_prefix.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.nname_prefix.ItemHeight = 20
        Me.nname_prefix.Location = New System.Drawing.Point(433, 30)
        Me.nname_prefix.Name = "nname_prefix"
        Me.nname_prefix.ShadowDecoration.CustomizableEdges = CustomizableEdges40
        Me.nname_prefix.Size = New System.Drawing.Size(135, 26)
        Me.nname_prefix.TabIndex = 2
        '
        'nominee_code
        '
        Me.nominee_code.CustomizableEdges = CustomizableEdges41
        Me.nominee_code.DefaultText = ""
        Me.nominee_code.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.nominee_code.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.nominee_code.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_code.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.nominee_code.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_code.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.nominee_code.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nominee_code.Location = New System.Drawing.Point(113, 30)
        Me.nominee_code.Name = "nominee_code"
        Me.nominee_code.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.nominee_code.PlaceholderText = ""
        Me.nominee_code.SelectedText = ""
        Me.nominee_code.ShadowDecoration.CustomizableEdges = CustomizableEdges42
        Me.nominee_code.Size = New System.Drawing.Size(217, 26)
        Me.nominee_code.TabIndex = 1
        '
        'Guna2HtmlLabel19
        '
        Me.Guna2HtmlLabel19.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel19.Location = New System.Drawing.Point(615, 67)
        Me.Guna2HtmlLabel19.Name = "Guna2HtmlLabel19"
        Me.Guna2HtmlLabel19.Size = New System.Drawing.Size(24, 17)
        Me.Guna2HtmlLabel19.TabIndex = 0
        Me.Guna2HtmlLabel19.Text = "Age"
        '
        'Guna2HtmlLabel20
        '
        Me.Guna2HtmlLabel20.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel20.Location = New System.Drawing.Point(615, 91)
        Me.Guna2HtmlLabel20.Name = "Guna2HtmlLabel20"
        Me.Guna2HtmlLabel20.Size = New System.Drawing.Size(37, 17)
        Me.Guna2HtmlLabel20.TabIndex = 0
        Me.Guna2HtmlLabel20.Text = "Phone"
        '
        'Guna2HtmlLabel22
        '
        Me.Guna2HtmlLabel22.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel22.Location = New System.Drawing.Point(615, 127)
        Me.Guna2HtmlLabel22.Name = "Guna2HtmlLabel22"
        Me.Guna2HtmlLabel22.Size = New System.Drawing.Size(46, 17)
        Me.Guna2HtmlLabel22.TabIndex = 0
        Me.Guna2HtmlLabel22.Text = "Relation"
        '
        'Guna2HtmlLabel23
        '
        Me.Guna2HtmlLabel23.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel23.Location = New System.Drawing.Point(14, 122)
        Me.Guna2HtmlLabel23.Name = "Guna2HtmlLabel23"
        Me.Guna2HtmlLabel23.Size = New System.Drawing.Size(46, 17)
        Me.Guna2HtmlLabel23.TabIndex = 0
        Me.Guna2HtmlLabel23.Text = "ID Proof"
        '
        'Guna2HtmlLabel24
        '
        Me.Guna2HtmlLabel24.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel24.Location = New System.Drawing.Point(344, 98)
        Me.Guna2HtmlLabel24.Name = "Guna2HtmlLabel24"
        Me.Guna2HtmlLabel24.Size = New System.Drawing.Size(62, 17)
        Me.Guna2HtmlLabel24.TabIndex = 0
        Me.Guna2HtmlLabel24.Text = "Mobile No."
        '
        'Guna2HtmlLabel25
        '
        Me.Guna2HtmlLabel25.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel25.Location = New System.Drawing.Point(344, 68)
        Me.Guna2HtmlLabel25.Name = "Guna2HtmlLabel25"
        Me.Guna2HtmlLabel25.Size = New System.Drawing.Size(79, 17)
        Me.Guna2HtmlLabel25.TabIndex = 0
        Me.Guna2HtmlLabel25.Text = "Nominee DOB"
        '
        'Guna2HtmlLabel26
        '
        Me.Guna2HtmlLabel26.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel26.Location = New System.Drawing.Point(341, 37)
        Me.Guna2HtmlLabel26.Name = "Guna2HtmlLabel26"
        Me.Guna2HtmlLabel26.Size = New System.Drawing.Size(87, 17)
        Me.Guna2HtmlLabel26.TabIndex = 0
        Me.Guna2HtmlLabel26.Text = "Nominee Name"
        '
        'Guna2HtmlLabel27
        '
        Me.Guna2HtmlLabel27.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel27.Location = New System.Drawing.Point(345, 123)
        Me.Guna2HtmlLabel27.Name = "Guna2HtmlLabel27"
        Me.Guna2HtmlLabel27.Size = New System.Drawing.Size(36, 17)
        Me.Guna2HtmlLabel27.TabIndex = 0
        Me.Guna2HtmlLabel27.Text = "ID No."
        '
        'Guna2HtmlLabel28
        '
        Me.Guna2HtmlLabel28.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel28.Location = New System.Drawing.Point(12, 70)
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
        'Guna2HtmlLabel31
        '
        Me.Guna2HtmlLabel31.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel31.Location = New System.Drawing.Point(13, 39)
        Me.Guna2HtmlLabel31.Name = "Guna2HtmlLabel31"
        Me.Guna2HtmlLabel31.Size = New System.Drawing.Size(83, 17)
        Me.Guna2HtmlLabel31.TabIndex = 0
        Me.Guna2HtmlLabel31.Text = "Nominee Code"
        '
        'Guna2CustomGradientPanel5
        '
        Me.Guna2CustomGradientPanel5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel5.BorderRadius = 10
        Me.Guna2CustomGradientPanel5.BorderThickness = 2
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.email)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.maritial_status)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.category)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.mstate)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.pin_code)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.same_address)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.paddress)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.phone)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.mobile)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.age)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.dob)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.p_address)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.namePrefix)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.gurdian)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.gnamePrefix)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.mname)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel11)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel13)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel17)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel16)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel15)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel12)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel10)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel7)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel60)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel14)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel8)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel18)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Guna2HtmlLabel6)
        Me.Guna2CustomGradientPanel5.CustomizableEdges = CustomizableEdges43
        Me.Guna2CustomGradientPanel5.Location = New System.Drawing.Point(4, 95)
        Me.Guna2CustomGradientPanel5.Name = "Guna2CustomGradientPanel5"
        Me.Guna2CustomGradientPanel5.ShadowDecoration.CustomizableEdges = CustomizableEdges44
        Me.Guna2CustomGradientPanel5.Size = New System.Drawing.Size(824, 218)
        Me.Guna2CustomGradientPanel5.TabIndex = 6
        '
        'email
        '
        Me.email.CustomizableEdges = CustomizableEdges45
        Me.email.DefaultText = ""
        Me.email.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.email.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.email.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.email.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.email.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.email.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.email.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.email.Location = New System.Drawing.Point(428, 187)
        Me.email.Name = "email"
        Me.email.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.email.PlaceholderText = ""
        Me.email.SelectedText = ""
        Me.email.ShadowDecoration.CustomizableEdges = CustomizableEdges46
        Me.email.Size = New System.Drawing.Size(389, 21)
        Me.email.TabIndex = 17
        '
        'maritial_status
        '
        Me.maritial_status.BackColor = System.Drawing.Color.Transparent
        Me.maritial_status.CustomizableEdges = CustomizableEdges47
        Me.maritial_status.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.maritial_status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.maritial_status.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.maritial_status.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.maritial_status.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.maritial_status.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.maritial_status.ItemHeight = 20
        Me.maritial_status.Location = New System.Drawing.Point(680, 158)
        Me.maritial_status.Name = "maritial_status"
        Me.maritial_status.ShadowDecoration.CustomizableEdges = CustomizableEdges48
        Me.maritial_status.Size = New System.Drawing.Size(138, 26)
        Me.maritial_status.TabIndex = 15
        '
        'category
        '
        Me.category.BackColor = System.Drawing.Color.Transparent
        Me.category.CustomizableEdges = CustomizableEdges49
        Me.category.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.category.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.category.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.category.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.category.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.category.ItemHeight = 20
        Me.category.Location = New System.Drawing.Point(429, 154)
        Me.category.Name = "category"
        Me.category.ShadowDecoration.CustomizableEdges = CustomizableEdges50
        Me.category.Size = New System.Drawing.Size(147, 26)
        Me.category.TabIndex = 14
        '
        'mstate
        '
        Me.mstate.BackColor = System.Drawing.Color.Transparent
        Me.mstate.CustomizableEdges = CustomizableEdges51
        Me.mstate.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.mstate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.mstate.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mstate.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mstate.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.mstate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.mstate.ItemHeight = 20
        Me.mstate.Location = New System.Drawing.Point(429, 122)
        Me.mstate.Name = "mstate"
        Me.mstate.ShadowDecoration.CustomizableEdges = CustomizableEdges52
        Me.mstate.Size = New System.Drawing.Size(389, 26)
        Me.mstate.TabIndex = 13
        '
        'pin_code
        '
        Me.pin_code.CustomizableEdges = CustomizableEdges53
        Me.pin_code.DefaultText = ""
        Me.pin_code.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pin_code.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pin_code.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pin_code.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pin_code.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pin_code.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.pin_code.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pin_code.Location = New System.Drawing.Point(121, 156)
        Me.pin_code.Name = "pin_code"
        Me.pin_code.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.pin_code.PlaceholderText = ""
        Me.pin_code.SelectedText = ""
        Me.pin_code.ShadowDecoration.CustomizableEdges = CustomizableEdges54
        Me.pin_code.Size = New System.Drawing.Size(216, 23)
        Me.pin_code.TabIndex = 12
        '
        'same_address
        '
        Me.same_address.AutoSize = True
        Me.same_address.Location = New System.Drawing.Point(12, 124)
        Me.same_address.Name = "same_address"
        Me.same_address.Size = New System.Drawing.Size(90, 16)
        Me.same_address.TabIndex = 11
        Me.same_address.Text = "Same as above"
        Me.same_address.UseVisualStyleBackColor = True
        '
        'paddress
        '
        Me.paddress.Location = New System.Drawing.Point(121, 111)
        Me.paddress.Name = "paddress"
        Me.paddress.Size = New System.Drawing.Size(216, 39)
        Me.paddress.TabIndex = 10
        Me.paddress.Text = ""
        '
        'phone
        '
        Me.phone.CustomizableEdges = CustomizableEdges55
        Me.phone.DefaultText = ""
        Me.phone.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.phone.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.phone.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.phone.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.phone.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.phone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.phone.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.phone.Location = New System.Drawing.Point(680, 92)
        Me.phone.Name = "phone"
        Me.phone.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.phone.PlaceholderText = ""
        Me.phone.SelectedText = ""
        Me.phone.ShadowDecoration.CustomizableEdges = CustomizableEdges56
        Me.phone.Size = New System.Drawing.Size(138, 23)
        Me.phone.TabIndex = 9
        '
        'mobile
        '
        Me.mobile.CustomizableEdges = CustomizableEdges57
        Me.mobile.DefaultText = ""
        Me.mobile.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.mobile.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.mobile.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.mobile.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.mobile.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mobile.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.mobile.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mobile.Location = New System.Drawing.Point(429, 92)
        Me.mobile.Name = "mobile"
        Me.mobile.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.mobile.PlaceholderText = ""
        Me.mobile.SelectedText = ""
        Me.mobile.ShadowDecoration.CustomizableEdges = CustomizableEdges58
        Me.mobile.Size = New System.Drawing.Size(147, 24)
        Me.mobile.TabIndex = 8
        '
        'age
        '
        Me.age.CustomizableEdges = CustomizableEdges59
        Me.age.DefaultText = ""
        Me.age.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.age.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.age.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.age.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.age.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.age.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.age.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.age.Location = New System.Drawing.Point(680, 62)
        Me.age.Name = "age"
        Me.age.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.age.PlaceholderText = ""
        Me.age.SelectedText = ""
        Me.age.ShadowDecoration.CustomizableEdges = CustomizableEdges60
        Me.age.Size = New System.Drawing.Size(138, 24)
        Me.age.TabIndex = 7
        '
        'dob
        '
        Me.dob.Checked = True
        Me.dob.CustomizableEdges = CustomizableEdges61
        Me.dob.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.dob.Format = System.Windows.Forms.DateTimePickerFormat.[Long]
        Me.dob.Location = New System.Drawing.Point(440, 62)
        Me.dob.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.dob.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.dob.Name = "dob"
        Me.dob.ShadowDecoration.CustomizableEdges = CustomizableEdges62
        Me.dob.Size = New System.Drawing.Size(147, 24)
        Me.dob.TabIndex = 6
        Me.dob.Value = New Date(2023, 9, 9, 22, 19, 4, 120)
        '
        'p_address
        '
        Me.p_address.Location = New System.Drawing.Point(121, 62)
        Me.p_address.Name = "p_address"
        Me.p_address.Size = New System.Drawing.Size(216, 43)
        Me.p_address.TabIndex = 5
        Me.p_address.Text = ""
        '
        'namePrefix
        '
        Me.namePrefix.BackColor = System.Drawing.Color.Transparent
        Me.namePrefix.CustomizableEdges = CustomizableEdges63
        Me.namePrefix.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.namePrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.namePrefix.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.namePrefix.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.namePrefix.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.namePrefix.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.namePrefix.ItemHeight = 20
        Me.namePrefix.Location = New System.Drawing.Point(122, 30)
        Me.namePrefix.Name = "namePrefix"
        Me.namePrefix.ShadowDecoration.CustomizableEdges = CustomizableEdges64
        Me.namePrefix.Size = New System.Drawing.Size(106, 26)
        Me.namePrefix.TabIndex = 4
        '
        'gurdian
        '
        Me.gurdian.CustomizableEdges = CustomizableEdges65
        Me.gurdian.DefaultText = ""
        Me.gurdian.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gurdian.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.gurdian.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gurdian.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gurdian.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gurdian.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.gurdian.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gurdian.Location = New System.Drawing.Point(660, 30)
        Me.gurdian.Name = "gurdian"
        Me.gurdian.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.gurdian.PlaceholderText = ""
        Me.gurdian.SelectedText = ""
        Me.gurdian.ShadowDecoration.CustomizableEdges = CustomizableEdges66
        Me.gurdian.Size = New System.Drawing.Size(157, 26)
        Me.gurdian.TabIndex = 3
        '
        'gnamePrefix
        '
        Me.gnamePrefix.BackColor = System.Drawing.Color.Transparent
        Me.gnamePrefix.CustomizableEdges = CustomizableEdges67
        Me.gnamePrefix.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.gnamePrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.gnamePrefix.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gnamePrefix.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gnamePrefix.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.gnamePrefix.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.gnamePrefix.ItemHeight = 20
        Me.gnamePrefix.Location = New System.Drawing.Point(521, 28)
        Me.gnamePrefix.Name = "gnamePrefix"
        Me.gnamePrefix.ShadowDecoration.CustomizableEdges = CustomizableEdges68
        Me.gnamePrefix.Size = New System.Drawing.Size(132, 26)
        Me.gnamePrefix.TabIndex = 2
        '
        'mname
        '
        Me.mname.CustomizableEdges = CustomizableEdges69
        Me.mname.DefaultText = ""
        Me.mname.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.mname.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.mname.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.mname.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.mname.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mname.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.mname.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mname.Location = New System.Drawing.Point(244, 30)
        Me.mname.Name = "mname"
        Me.mname.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.mname.PlaceholderText = ""
        Me.mname.SelectedText = ""
        Me.mname.ShadowDecoration.CustomizableEdges = CustomizableEdges70
        Me.mname.Size = New System.Drawing.Size(185, 26)
        Me.mname.TabIndex = 1
        '
        'Guna2HtmlLabel11
        '
        Me.Guna2HtmlLabel11.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel11.Location = New System.Drawing.Point(605, 68)
        Me.Guna2HtmlLabel11.Name = "Guna2HtmlLabel11"
        Me.Guna2HtmlLabel11.Size = New System.Drawing.Size(24, 17)
        Me.Guna2HtmlLabel11.TabIndex = 0
        Me.Guna2HtmlLabel11.Text = "Age"
        '
        'Guna2HtmlLabel13
        '
        Me.Guna2HtmlLabel13.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel13.Location = New System.Drawing.Point(605, 98)
        Me.Guna2HtmlLabel13.Name = "Guna2HtmlLabel13"
        Me.Guna2HtmlLabel13.Size = New System.Drawing.Size(37, 17)
        Me.Guna2HtmlLabel13.TabIndex = 0
        Me.Guna2HtmlLabel13.Text = "Phone"
        '
        'Guna2HtmlLabel17
        '
        Me.Guna2HtmlLabel17.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel17.Location = New System.Drawing.Point(590, 164)
        Me.Guna2HtmlLabel17.Name = "Guna2HtmlLabel17"
        Me.Guna2HtmlLabel17.Size = New System.Drawing.Size(78, 17)
        Me.Guna2HtmlLabel17.TabIndex = 0
        Me.Guna2HtmlLabel17.Text = "Maritial Status"
        '
        'Guna2HtmlLabel16
        '
        Me.Guna2HtmlLabel16.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel16.Location = New System.Drawing.Point(353, 156)
        Me.Guna2HtmlLabel16.Name = "Guna2HtmlLabel16"
        Me.Guna2HtmlLabel16.Size = New System.Drawing.Size(51, 17)
        Me.Guna2HtmlLabel16.TabIndex = 0
        Me.Guna2HtmlLabel16.Text = "Category"
        '
        'Guna2HtmlLabel15
        '
        Me.Guna2HtmlLabel15.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel15.Location = New System.Drawing.Point(353, 124)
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
        Me.Guna2HtmlLabel10.Size = New System.Drawing.Size(36, 17)
        Me.Guna2HtmlLabel10.TabIndex = 0
        Me.Guna2HtmlLabel10.Text = "D.O.B."
        '
        'Guna2HtmlLabel7
        '
        Me.Guna2HtmlLabel7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel7.Location = New System.Drawing.Point(437, 37)
        Me.Guna2HtmlLabel7.Name = "Guna2HtmlLabel7"
        Me.Guna2HtmlLabel7.Size = New System.Drawing.Size(80, 17)
        Me.Guna2HtmlLabel7.TabIndex = 0
        Me.Guna2HtmlLabel7.Text = "Gurdian Name"
        '
        'Guna2HtmlLabel60
        '
        Me.Guna2HtmlLabel60.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel60.Location = New System.Drawing.Point(354, 191)
        Me.Guna2HtmlLabel60.Name = "Guna2HtmlLabel60"
        Me.Guna2HtmlLabel60.Size = New System.Drawing.Size(48, 17)
        Me.Guna2HtmlLabel60.TabIndex = 0
        Me.Guna2HtmlLabel60.Text = "Email Id."
        '
        'Guna2HtmlLabel14
        '
        Me.Guna2HtmlLabel14.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel14.Location = New System.Drawing.Point(10, 158)
        Me.Guna2HtmlLabel14.Name = "Guna2HtmlLabel14"
        Me.Guna2HtmlLabel14.Size = New System.Drawing.Size(51, 17)
        Me.Guna2HtmlLabel14.TabIndex = 0
        Me.Guna2HtmlLabel14.Text = "Pin Code"
        '
        'Guna2HtmlLabel8
        '
        Me.Guna2HtmlLabel8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel8.Location = New System.Drawing.Point(10, 80)
        Me.Guna2HtmlLabel8.Name = "Guna2HtmlLabel8"
        Me.Guna2HtmlLabel8.Size = New System.Drawing.Size(106, 17)
        Me.Guna2HtmlLabel8.TabIndex = 0
        Me.Guna2HtmlLabel8.Text = "Parmanent Address"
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
        Me.Guna2HtmlLabel6.Location = New System.Drawing.Point(13, 37)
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
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.form_no)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Guna2HtmlLabel2)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.join_date)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Guna2HtmlLabel5)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.office_name)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Guna2HtmlLabel3)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.member_code)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Guna2HtmlLabel4)
        Me.Guna2CustomGradientPanel4.CustomizableEdges = CustomizableEdges71
        Me.Guna2CustomGradientPanel4.Location = New System.Drawing.Point(4, 6)
        Me.Guna2CustomGradientPanel4.Name = "Guna2CustomGradientPanel4"
        Me.Guna2CustomGradientPanel4.ShadowDecoration.CustomizableEdges = CustomizableEdges72
        Me.Guna2CustomGradientPanel4.Size = New System.Drawing.Size(824, 86)
        Me.Guna2CustomGradientPanel4.TabIndex = 5
        '
        'form_no
        '
        Me.form_no.CustomizableEdges = CustomizableEdges73
        Me.form_no.DefaultText = ""
        Me.form_no.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.form_no.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.form_no.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.form_no.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.form_no.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.form_no.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.form_no.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.form_no.Location = New System.Drawing.Point(470, 54)
        Me.form_no.Name = "form_no"
        Me.form_no.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.form_no.PlaceholderText = ""
        Me.form_no.SelectedText = ""
        Me.form_no.ShadowDecoration.CustomizableEdges = CustomizableEdges74
        Me.form_no.Size = New System.Drawing.Size(200, 23)
        Me.form_no.TabIndex = 4
        '
        'Guna2HtmlLabel2
        '
        Me.Guna2HtmlLabel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel2.Location = New System.Drawing.Point(6, 16)
        Me.Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Me.Guna2HtmlLabel2.Size = New System.Drawing.Size(79, 17)
        Me.Guna2HtmlLabel2.TabIndex = 0
        Me.Guna2HtmlLabel2.Text = "Member Code"
        '
        'join_date
        '
        Me.join_date.Checked = True
        Me.join_date.CustomizableEdges = CustomizableEdges75
        Me.join_date.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.join_date.Format = System.Windows.Forms.DateTimePickerFormat.[Long]
        Me.join_date.Location = New System.Drawing.Point(96, 51)
        Me.join_date.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.join_date.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.join_date.Name = "join_date"
        Me.join_date.ShadowDecoration.CustomizableEdges = CustomizableEdges76
        Me.join_date.Size = New System.Drawing.Size(216, 26)
        Me.join_date.TabIndex = 3
        Me.join_date.Value = New Date(2023, 9, 9, 22, 7, 2, 876)
        '
        'Guna2HtmlLabel5
        '
        Me.Guna2HtmlLabel5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel5.Location = New System.Drawing.Point(392, 58)
        Me.Guna2HtmlLabel5.Name = "Guna2HtmlLabel5"
        Me.Guna2HtmlLabel5.Size = New System.Drawing.Size(53, 17)
        Me.Guna2HtmlLabel5.TabIndex = 0
        Me.Guna2HtmlLabel5.Text = "Form No."
        '
        'office_name
        '
        Me.office_name.BackColor = System.Drawing.Color.Transparent
        Me.office_name.CustomizableEdges = CustomizableEdges77
        Me.office_name.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.office_name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.office_name.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.office_name.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.office_name.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.office_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.office_name.ItemHeight = 20
        Me.office_name.Location = New System.Drawing.Point(470, 13)
        Me.office_name.Name = "office_name"
        Me.office_name.ShadowDecoration.CustomizableEdges = CustomizableEdges78
        Me.office_name.Size = New System.Drawing.Size(200, 26)
        Me.office_name.TabIndex = 2
        '
        'Guna2HtmlLabel3
        '
        Me.Guna2HtmlLabel3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel3.Location = New System.Drawing.Point(392, 20)
        Me.Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Me.Guna2HtmlLabel3.Size = New System.Drawing.Size(70, 17)
        Me.Guna2HtmlLabel3.TabIndex = 0
        Me.Guna2HtmlLabel3.Text = "Office Name"
        '
        'member_code
        '
        Me.member_code.CustomizableEdges = CustomizableEdges79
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
        Me.member_code.PlaceholderText = "It will be auto generated"
        Me.member_code.ReadOnly = True
        Me.member_code.SelectedText = ""
        Me.member_code.ShadowDecoration.CustomizableEdges = CustomizableEdges80
        Me.member_code.Size = New System.Drawing.Size(216, 26)
        Me.member_code.TabIndex = 1
        '
        'Guna2HtmlLabel4
        '
        Me.Guna2HtmlLabel4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel4.Location = New System.Drawing.Point(9, 55)
        Me.Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Me.Guna2HtmlLabel4.Size = New System.Drawing.Size(82, 17)
        Me.Guna2HtmlLabel4.TabIndex = 0
        Me.Guna2HtmlLabel4.Text = "Date of Joining"
        '
        'Guna2Button3
        '
        Me.Guna2Button3.CustomizableEdges = CustomizableEdges81
        Me.Guna2Button3.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button3.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button3.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button3.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button3.FillColor = System.Drawing.Color.Red
        Me.Guna2Button3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button3.ForeColor = System.Drawing.Color.White
        Me.Guna2Button3.Location = New System.Drawing.Point(13, 586)
        Me.Guna2Button3.Name = "Guna2Button3"
        Me.Guna2Button3.ShadowDecoration.CustomizableEdges = CustomizableEdges82
        Me.Guna2Button3.Size = New System.Drawing.Size(132, 27)
        Me.Guna2Button3.TabIndex = 15
        Me.Guna2Button3.Text = "Close"
        '
        'Guna2CustomGradientPanel2
        '
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges83
        Me.Guna2CustomGradientPanel2.FillColor = System.Drawing.Color.Green
        Me.Guna2CustomGradientPanel2.FillColor4 = System.Drawing.Color.Green
        Me.Guna2CustomGradientPanel2.Location = New System.Drawing.Point(3, 3)
        Me.Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Me.Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges84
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
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(90, 19)
        Me.Guna2HtmlLabel1.TabIndex = 0
        Me.Guna2HtmlLabel1.Text = "Member Entry"
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel1.BorderThickness = 2
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel10)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel6)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel3)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel2)
        Me.Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges85
        Me.Guna2CustomGradientPanel1.Location = New System.Drawing.Point(12, 12)
        Me.Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Me.Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges86
        Me.Guna2CustomGradientPanel1.Size = New System.Drawing.Size(1343, 726)
        Me.Guna2CustomGradientPanel1.TabIndex = 2
        '
        'Guna2CustomGradientPanel10
        '
        Me.Guna2CustomGradientPanel10.AutoScroll = True
        Me.Guna2CustomGradientPanel10.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel10.BorderRadius = 10
        Me.Guna2CustomGradientPanel10.BorderThickness = 2
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.remarks)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.mdoc2)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.mdoc1)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.msignature)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.mphoto)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2ContainerControl2)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.intro_name)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.intro_code)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2ContainerControl1)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.diposit_ac)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.pay_mode)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.share_no)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.gst_amount)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.gst)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.share_amount)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.reg_amount)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel49)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel51)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel50)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel58)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel48)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel59)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel57)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel56)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel55)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel54)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel53)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel47)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel52)
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Guna2HtmlLabel46)
        Me.Guna2CustomGradientPanel10.CustomizableEdges = CustomizableEdges87
        Me.Guna2CustomGradientPanel10.Location = New System.Drawing.Point(1038, 41)
        Me.Guna2CustomGradientPanel10.Name = "Guna2CustomGradientPanel10"
        Me.Guna2CustomGradientPanel10.ShadowDecoration.CustomizableEdges = CustomizableEdges88
        Me.Guna2CustomGradientPanel10.Size = New System.Drawing.Size(300, 735)
        Me.Guna2CustomGradientPanel10.TabIndex = 8
        '
        'remarks
        '
        Me.remarks.Location = New System.Drawing.Point(6, 664)
        Me.remarks.Name = "remarks"
        Me.remarks.Size = New System.Drawing.Size(268, 96)
        Me.remarks.TabIndex = 14
        Me.remarks.Text = ""
        '
        'mdoc2
        '
        Me.mdoc2.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.mdoc2.HoverState.ImageSize = New System.Drawing.Size(100, 100)
        Me.mdoc2.Image = CType(resources.GetObject("mdoc2.Image"), System.Drawing.Image)
        Me.mdoc2.ImageOffset = New System.Drawing.Point(0, 0)
        Me.mdoc2.ImageRotate = 0!
        Me.mdoc2.ImageSize = New System.Drawing.Size(100, 100)
        Me.mdoc2.Location = New System.Drawing.Point(164, 533)
        Me.mdoc2.Name = "mdoc2"
        Me.mdoc2.PressedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.mdoc2.ShadowDecoration.CustomizableEdges = CustomizableEdges89
        Me.mdoc2.Size = New System.Drawing.Size(88, 72)
        Me.mdoc2.TabIndex = 13
        '
        'mdoc1
        '
        Me.mdoc1.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.mdoc1.HoverState.ImageSize = New System.Drawing.Size(100, 100)
        Me.mdoc1.Image = CType(resources.GetObject("mdoc1.Image"), System.Drawing.Image)
        Me.mdoc1.ImageOffset = New System.Drawing.Point(0, 0)
        Me.mdoc1.ImageRotate = 0!
        Me.mdoc1.ImageSize = New System.Drawing.Size(100, 100)
        Me.mdoc1.Location = New System.Drawing.Point(11, 527)
        Me.mdoc1.Name = "mdoc1"
        Me.mdoc1.PressedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.mdoc1.ShadowDecoration.CustomizableEdges = CustomizableEdges90
        Me.mdoc1.Size = New System.Drawing.Size(86, 78)
        Me.mdoc1.TabIndex = 12
        '
        'msignature
        '
        Me.msignature.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.msignature.HoverState.ImageSize = New System.Drawing.Size(100, 100)
        Me.msignature.Image = CType(resources.GetObject("msignature.Image"), System.Drawing.Image)
        Me.msignature.ImageOffset = New System.Drawing.Point(0, 0)
        Me.msignature.ImageRotate = 0!
        Me.msignature.ImageSize = New System.Drawing.Size(100, 100)
        Me.msignature.Location = New System.Drawing.Point(164, 410)
        Me.msignature.Name = "msignature"
        Me.msignature.PressedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.msignature.ShadowDecoration.CustomizableEdges = CustomizableEdges91
        Me.msignature.Size = New System.Drawing.Size(88, 63)
        Me.msignature.TabIndex = 13
        '
        'mphoto
        '
        Me.mphoto.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.mphoto.HoverState.ImageSize = New System.Drawing.Size(100, 100)
        Me.mphoto.Image = CType(resources.GetObject("mphoto.Image"), System.Drawing.Image)
        Me.mphoto.ImageOffset = New System.Drawing.Point(0, 0)
        Me.mphoto.ImageRotate = 0!
        Me.mphoto.ImageSize = New System.Drawing.Size(100, 100)
        Me.mphoto.Location = New System.Drawing.Point(11, 404)
        Me.mphoto.Name = "mphoto"
        Me.mphoto.PressedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.mphoto.ShadowDecoration.CustomizableEdges = CustomizableEdges92
        Me.mphoto.Size = New System.Drawing.Size(86, 78)
        Me.mphoto.TabIndex = 12
        '
        'Guna2ContainerControl2
        '
        Me.Guna2ContainerControl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2ContainerControl2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2ContainerControl2.BorderThickness = 5
        Me.Guna2ContainerControl2.CustomizableEdges = CustomizableEdges93
        Me.Guna2ContainerControl2.Location = New System.Drawing.Point(24, 348)
        Me.Guna2ContainerControl2.Name = "Guna2ContainerControl2"
        Me.Guna2ContainerControl2.ShadowDecoration.CustomizableEdges = CustomizableEdges94
        Me.Guna2ContainerControl2.Size = New System.Drawing.Size(250, 10)
        Me.Guna2ContainerControl2.TabIndex = 10
        Me.Guna2ContainerControl2.Text = "Guna2ContainerControl2"
        '
        'intro_name
        '
        Me.intro_name.CustomizableEdges = CustomizableEdges95
        Me.intro_name.DefaultText = ""
        Me.intro_name.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.intro_name.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.intro_name.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.intro_name.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.intro_name.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.intro_name.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.intro_name.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.intro_name.Location = New System.Drawing.Point(93, 309)
        Me.intro_name.Name = "intro_name"
        Me.intro_name.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.intro_name.PlaceholderText = ""
        Me.intro_name.SelectedText = ""
        Me.intro_name.ShadowDecoration.CustomizableEdges = CustomizableEdges96
        Me.intro_name.Size = New System.Drawing.Size(181, 23)
        Me.intro_name.TabIndex = 11
        '
        'intro_code
        '
        Me.intro_code.CustomizableEdges = CustomizableEdges97
        Me.intro_code.DefaultText = ""
        Me.intro_code.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.intro_code.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.intro_code.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.intro_code.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.intro_code.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.intro_code.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.intro_code.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.intro_code.Location = New System.Drawing.Point(93, 274)
        Me.intro_code.Name = "intro_code"
        Me.intro_code.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.intro_code.PlaceholderText = ""
        Me.intro_code.SelectedText = ""
        Me.intro_code.ShadowDecoration.CustomizableEdges = CustomizableEdges98
        Me.intro_code.Size = New System.Drawing.Size(181, 23)
        Me.intro_code.TabIndex = 10
        '
        'Guna2ContainerControl1
        '
        Me.Guna2ContainerControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2ContainerControl1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2ContainerControl1.BorderThickness = 5
        Me.Guna2ContainerControl1.CustomizableEdges = CustomizableEdges99
        Me.Guna2ContainerControl1.Location = New System.Drawing.Point(24, 226)
        Me.Guna2ContainerControl1.Name = "Guna2ContainerControl1"
        Me.Guna2ContainerControl1.ShadowDecoration.CustomizableEdges = CustomizableEdges100
        Me.Guna2ContainerControl1.Size = New System.Drawing.Size(250, 10)
        Me.Guna2ContainerControl1.TabIndex = 9
        Me.Guna2ContainerControl1.Text = "Guna2ContainerControl1"
        '
        'diposit_ac
        '
        Me.diposit_ac.BackColor = System.Drawing.Color.Transparent
        Me.diposit_ac.CustomizableEdges = CustomizableEdges101
        Me.diposit_ac.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.diposit_ac.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.diposit_ac.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.diposit_ac.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.diposit_ac.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.diposit_ac.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.diposit_ac.ItemHeight = 15
        Me.diposit_ac.Location = New System.Drawing.Point(94, 187)
        Me.diposit_ac.Name = "diposit_ac"
        Me.diposit_ac.ShadowDecoration.CustomizableEdges = CustomizableEdges102
        Me.diposit_ac.Size = New System.Drawing.Size(180, 21)
        Me.diposit_ac.TabIndex = 8
        '
        'pay_mode
        '
        Me.pay_mode.BackColor = System.Drawing.Color.Transparent
        Me.pay_mode.CustomizableEdges = CustomizableEdges103
        Me.pay_mode.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.pay_mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.pay_mode.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pay_mode.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pay_mode.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.pay_mode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.pay_mode.ItemHeight = 15
        Me.pay_mode.Location = New System.Drawing.Point(95, 159)
        Me.pay_mode.Name = "pay_mode"
        Me.pay_mode.ShadowDecoration.CustomizableEdges = CustomizableEdges104
        Me.pay_mode.Size = New System.Drawing.Size(179, 21)
        Me.pay_mode.TabIndex = 7
        '
        'share_no
        '
        Me.share_no.CustomizableEdges = CustomizableEdges105
        Me.share_no.DefaultText = ""
        Me.share_no.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.share_no.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.share_no.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.share_no.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.share_no.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.share_no.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.share_no.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.share_no.Location = New System.Drawing.Point(93, 111)
        Me.share_no.Name = "share_no"
        Me.share_no.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.share_no.PlaceholderText = ""
        Me.share_no.SelectedText = ""
        Me.share_no.ShadowDecoration.CustomizableEdges = CustomizableEdges106
        Me.share_no.Size = New System.Drawing.Size(181, 22)
        Me.share_no.TabIndex = 6
        '
        'gst_amount
        '
        Me.gst_amount.CustomizableEdges = CustomizableEdges107
        Me.gst_amount.DefaultText = ""
        Me.gst_amount.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gst_amount.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.gst_amount.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gst_amount.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gst_amount.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gst_amount.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.gst_amount.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gst_amount.Location = New System.Drawing.Point(93, 83)
        Me.gst_amount.Name = "gst_amount"
        Me.gst_amount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.gst_amount.PlaceholderText = ""
        Me.gst_amount.SelectedText = ""
        Me.gst_amount.ShadowDecoration.CustomizableEdges = CustomizableEdges108
        Me.gst_amount.Size = New System.Drawing.Size(181, 22)
        Me.gst_amount.TabIndex = 6
        '
        'gst
        '
        Me.gst.AutoSize = True
        Me.gst.Location = New System.Drawing.Point(6, 90)
        Me.gst.Name = "gst"
        Me.gst.Size = New System.Drawing.Size(41, 16)
        Me.gst.TabIndex = 5
        Me.gst.Text = "GST"
        Me.gst.UseVisualStyleBackColor = True
        '
        'share_amount
        '
        Me.share_amount.CustomizableEdges = CustomizableEdges109
        Me.share_amount.DefaultText = ""
        Me.share_amount.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.share_amount.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.share_amount.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.share_amount.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.share_amount.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.share_amount.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.share_amount.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.share_amount.Location = New System.Drawing.Point(94, 55)
        Me.share_amount.Name = "share_amount"
        Me.share_amount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.share_amount.PlaceholderText = ""
        Me.share_amount.SelectedText = ""
        Me.share_amount.ShadowDecoration.CustomizableEdges = CustomizableEdges110
        Me.share_amount.Size = New System.Drawing.Size(180, 22)
        Me.share_amount.TabIndex = 4
        '
        'reg_amount
        '
        Me.reg_amount.CustomizableEdges = CustomizableEdges111
        Me.reg_amount.DefaultText = ""
        Me.reg_amount.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.reg_amount.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.reg_amount.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.reg_amount.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.reg_amount.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.reg_amount.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.reg_amount.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.reg_amount.Location = New System.Drawing.Point(94, 27)
        Me.reg_amount.Name = "reg_amount"
        Me.reg_amount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.reg_amount.PlaceholderText = ""
        Me.reg_amount.SelectedText = ""
        Me.reg_amount.ShadowDecoration.CustomizableEdges = CustomizableEdges112
        Me.reg_amount.Size = New System.Drawing.Size(180, 22)
        Me.reg_amount.TabIndex = 4
        '
        'Guna2HtmlLabel49
        '
        Me.Guna2HtmlLabel49.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel49.Location = New System.Drawing.Point(6, 116)
        Me.Guna2HtmlLabel49.Name = "Guna2HtmlLabel49"
        Me.Guna2HtmlLabel49.Size = New System.Drawing.Size(68, 17)
        Me.Guna2HtmlLabel49.TabIndex = 3
        Me.Guna2HtmlLabel49.Text = "No. of Share"
        '
        'Guna2HtmlLabel51
        '
        Me.Guna2HtmlLabel51.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel51.Location = New System.Drawing.Point(8, 191)
        Me.Guna2HtmlLabel51.Name = "Guna2HtmlLabel51"
        Me.Guna2HtmlLabel51.Size = New System.Drawing.Size(62, 17)
        Me.Guna2HtmlLabel51.TabIndex = 3
        Me.Guna2HtmlLabel51.Text = "Diposit A/c"
        '
        'Guna2HtmlLabel50
        '
        Me.Guna2HtmlLabel50.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel50.Location = New System.Drawing.Point(8, 164)
        Me.Guna2HtmlLabel50.Name = "Guna2HtmlLabel50"
        Me.Guna2HtmlLabel50.Size = New System.Drawing.Size(56, 17)
        Me.Guna2HtmlLabel50.TabIndex = 3
        Me.Guna2HtmlLabel50.Text = "Pay Mode"
        '
        'Guna2HtmlLabel58
        '
        Me.Guna2HtmlLabel58.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel58.Location = New System.Drawing.Point(164, 501)
        Me.Guna2HtmlLabel58.Name = "Guna2HtmlLabel58"
        Me.Guna2HtmlLabel58.Size = New System.Drawing.Size(33, 17)
        Me.Guna2HtmlLabel58.TabIndex = 3
        Me.Guna2HtmlLabel58.Text = "Doc 2"
        '
        'Guna2HtmlLabel48
        '
        Me.Guna2HtmlLabel48.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel48.Location = New System.Drawing.Point(7, 60)
        Me.Guna2HtmlLabel48.Name = "Guna2HtmlLabel48"
        Me.Guna2HtmlLabel48.Size = New System.Drawing.Size(79, 17)
        Me.Guna2HtmlLabel48.TabIndex = 3
        Me.Guna2HtmlLabel48.Text = "Share Amount"
        '
        'Guna2HtmlLabel59
        '
        Me.Guna2HtmlLabel59.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel59.Location = New System.Drawing.Point(11, 640)
        Me.Guna2HtmlLabel59.Name = "Guna2HtmlLabel59"
        Me.Guna2HtmlLabel59.Size = New System.Drawing.Size(48, 17)
        Me.Guna2HtmlLabel59.TabIndex = 3
        Me.Guna2HtmlLabel59.Text = "Remarks"
        '
        'Guna2HtmlLabel57
        '
        Me.Guna2HtmlLabel57.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel57.Location = New System.Drawing.Point(10, 501)
        Me.Guna2HtmlLabel57.Name = "Guna2HtmlLabel57"
        Me.Guna2HtmlLabel57.Size = New System.Drawing.Size(33, 17)
        Me.Guna2HtmlLabel57.TabIndex = 3
        Me.Guna2HtmlLabel57.Text = "Doc 1"
        '
        'Guna2HtmlLabel56
        '
        Me.Guna2HtmlLabel56.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel56.Location = New System.Drawing.Point(164, 378)
        Me.Guna2HtmlLabel56.Name = "Guna2HtmlLabel56"
        Me.Guna2HtmlLabel56.Size = New System.Drawing.Size(53, 17)
        Me.Guna2HtmlLabel56.TabIndex = 3
        Me.Guna2HtmlLabel56.Text = "Signature"
        '
        'Guna2HtmlLabel55
        '
        Me.Guna2HtmlLabel55.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel55.Location = New System.Drawing.Point(10, 378)
        Me.Guna2HtmlLabel55.Name = "Guna2HtmlLabel55"
        Me.Guna2HtmlLabel55.Size = New System.Drawing.Size(83, 17)
        Me.Guna2HtmlLabel55.TabIndex = 3
        Me.Guna2HtmlLabel55.Text = "Member Photo"
        '
        'Guna2HtmlLabel54
        '
        Me.Guna2HtmlLabel54.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel54.Location = New System.Drawing.Point(6, 314)
        Me.Guna2HtmlLabel54.Name = "Guna2HtmlLabel54"
        Me.Guna2HtmlLabel54.Size = New System.Drawing.Size(66, 17)
        Me.Guna2HtmlLabel54.TabIndex = 3
        Me.Guna2HtmlLabel54.Text = "Intro. Name"
        '
        'Guna2HtmlLabel53
        '
        Me.Guna2HtmlLabel53.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel53.Location = New System.Drawing.Point(6, 280)
        Me.Guna2HtmlLabel53.Name = "Guna2HtmlLabel53"
        Me.Guna2HtmlLabel53.Size = New System.Drawing.Size(62, 17)
        Me.Guna2HtmlLabel53.TabIndex = 3
        Me.Guna2HtmlLabel53.Text = "Intro. Code"
        '
        'Guna2HtmlLabel47
        '
        Me.Guna2HtmlLabel47.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel47.Location = New System.Drawing.Point(7, 35)
        Me.Guna2HtmlLabel47.Name = "Guna2HtmlLabel47"
        Me.Guna2HtmlLabel47.Size = New System.Drawing.Size(73, 17)
        Me.Guna2HtmlLabel47.TabIndex = 3
        Me.Guna2HtmlLabel47.Text = "Reg. Amount"
        '
        'Guna2HtmlLabel52
        '
        Me.Guna2HtmlLabel52.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel52.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel52.Location = New System.Drawing.Point(11, 246)
        Me.Guna2HtmlLabel52.Name = "Guna2HtmlLabel52"
        Me.Guna2HtmlLabel52.Size = New System.Drawing.Size(145, 19)
        Me.Guna2HtmlLabel52.TabIndex = 2
        Me.Guna2HtmlLabel52.Text = "Introducer Information"
        '
        'Guna2HtmlLabel46
        '
        Me.Guna2HtmlLabel46.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel46.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel46.Location = New System.Drawing.Point(12, 6)
        Me.Guna2HtmlLabel46.Name = "Guna2HtmlLabel46"
        Me.Guna2HtmlLabel46.Size = New System.Drawing.Size(156, 19)
        Me.Guna2HtmlLabel46.TabIndex = 2
        Me.Guna2HtmlLabel46.Text = "Registration Information"
        '
        'Guna2CustomGradientPanel6
        '
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Guna2Button7)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.saveBTN)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Guna2Button3)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.newBTN)
        Me.Guna2CustomGradientPanel6.CustomizableEdges = CustomizableEdges113
        Me.Guna2CustomGradientPanel6.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Guna2CustomGradientPanel6.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Guna2CustomGradientPanel6.Location = New System.Drawing.Point(4, 41)
        Me.Guna2CustomGradientPanel6.Name = "Guna2CustomGradientPanel6"
        Me.Guna2CustomGradientPanel6.ShadowDecoration.CustomizableEdges = CustomizableEdges114
        Me.Guna2CustomGradientPanel6.Size = New System.Drawing.Size(172, 682)
        Me.Guna2CustomGradientPanel6.TabIndex = 7
        '
        'Guna2Button7
        '
        Me.Guna2Button7.CustomizableEdges = CustomizableEdges115
        Me.Guna2Button7.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button7.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button7.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button7.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button7.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Guna2Button7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button7.ForeColor = System.Drawing.Color.White
        Me.Guna2Button7.Location = New System.Drawing.Point(14, 535)
        Me.Guna2Button7.Name = "Guna2Button7"
        Me.Guna2Button7.ShadowDecoration.CustomizableEdges = CustomizableEdges116
        Me.Guna2Button7.Size = New System.Drawing.Size(131, 32)
        Me.Guna2Button7.TabIndex = 16
        Me.Guna2Button7.Text = "Print Receipt"
        '
        'saveBTN
        '
        Me.saveBTN.CustomizableEdges = CustomizableEdges117
        Me.saveBTN.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.saveBTN.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.saveBTN.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.saveBTN.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.saveBTN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.saveBTN.ForeColor = System.Drawing.Color.White
        Me.saveBTN.Location = New System.Drawing.Point(13, 431)
        Me.saveBTN.Name = "saveBTN"
        Me.saveBTN.ShadowDecoration.CustomizableEdges = CustomizableEdges118
        Me.saveBTN.Size = New System.Drawing.Size(132, 32)
        Me.saveBTN.TabIndex = 4
        Me.saveBTN.Text = "Save [Ctrl+S]"
        '
        'newBTN
        '
        Me.newBTN.CustomizableEdges = CustomizableEdges119
        Me.newBTN.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.newBTN.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.newBTN.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.newBTN.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.newBTN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.newBTN.ForeColor = System.Drawing.Color.White
        Me.newBTN.Location = New System.Drawing.Point(14, 393)
        Me.newBTN.Name = "newBTN"
        Me.newBTN.ShadowDecoration.CustomizableEdges = CustomizableEdges120
        Me.newBTN.Size = New System.Drawing.Size(131, 32)
        Me.newBTN.TabIndex = 3
        Me.newBTN.Text = "New [Ctrl+N]"
        '
        'MemberEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSalmon
        Me.ClientSize = New System.Drawing.Size(1367, 750)
        Me.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MinimumSize = New System.Drawing.Size(1054, 581)
        Me.Name = "MemberEntry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MemberEntry"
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
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel10.ResumeLayout(False)
        Me.Guna2CustomGradientPanel10.PerformLayout()
        Me.Guna2CustomGradientPanel6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
