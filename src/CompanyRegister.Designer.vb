<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CompanyRegister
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CompanyRegister))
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
        Me.Guna2ContainerControl1 = New Guna.UI2.WinForms.Guna2ContainerControl()
        Me.Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.base64 = New System.Windows.Forms.RichTextBox()
        Me.Guna2ContainerControl2 = New Guna.UI2.WinForms.Guna2ContainerControl()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        Me.clogo = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Guna2HtmlLabel13 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2Button2 = New Guna.UI2.WinForms.Guna2Button()
        Me.updateCompany = New Guna.UI2.WinForms.Guna2Button()
        Me.cwebsite = New Guna.UI2.WinForms.Guna2TextBox()
        Me.cemail = New Guna.UI2.WinForms.Guna2TextBox()
        Me.cstate = New Guna.UI2.WinForms.Guna2TextBox()
        Me.caddress = New Guna.UI2.WinForms.Guna2TextBox()
        Me.cphone = New Guna.UI2.WinForms.Guna2TextBox()
        Me.cregdate = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.cgst = New Guna.UI2.WinForms.Guna2TextBox()
        Me.ctan = New Guna.UI2.WinForms.Guna2TextBox()
        Me.cpan = New Guna.UI2.WinForms.Guna2TextBox()
        Me.ccin = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel12 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel11 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel10 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel9 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel8 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel7 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel6 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel5 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.cname = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2ContainerControl1.SuspendLayout()
        Me.Guna2CustomGradientPanel3.SuspendLayout()
        Me.Guna2CustomGradientPanel2.SuspendLayout()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2ContainerControl1
        '
        Me.Guna2ContainerControl1.BackColor = System.Drawing.Color.White
        Me.Guna2ContainerControl1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2ContainerControl1.BorderThickness = 5
        Me.Guna2ContainerControl1.Controls.Add(Me.Guna2CustomGradientPanel3)
        Me.Guna2ContainerControl1.Controls.Add(Me.Guna2CustomGradientPanel2)
        Me.Guna2ContainerControl1.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.Guna2ContainerControl1.CustomizableEdges = CustomizableEdges1
        Me.Guna2ContainerControl1.Location = New System.Drawing.Point(12, 12)
        Me.Guna2ContainerControl1.Name = "Guna2ContainerControl1"
        Me.Guna2ContainerControl1.ShadowDecoration.CustomizableEdges = CustomizableEdges2
        Me.Guna2ContainerControl1.Size = New System.Drawing.Size(1023, 552)
        Me.Guna2ContainerControl1.TabIndex = 2
        Me.Guna2ContainerControl1.Text = "Guna2ContainerControl1"
        '
        'Guna2CustomGradientPanel3
        '
        Me.Guna2CustomGradientPanel3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2CustomGradientPanel3.BorderRadius = 10
        Me.Guna2CustomGradientPanel3.BorderThickness = 2
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.base64)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2ContainerControl2)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Label4)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Label3)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Label2)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Label1)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.LinkLabel2)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.LinkLabel1)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2Button1)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.clogo)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2HtmlLabel13)
        Me.Guna2CustomGradientPanel3.CustomizableEdges = CustomizableEdges3
        Me.Guna2CustomGradientPanel3.Location = New System.Drawing.Point(721, 63)
        Me.Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Me.Guna2CustomGradientPanel3.ShadowDecoration.CustomizableEdges = CustomizableEdges4
        Me.Guna2CustomGradientPanel3.Size = New System.Drawing.Size(293, 472)
        Me.Guna2CustomGradientPanel3.TabIndex = 2
        '
        'base64
        '
        Me.base64.Location = New System.Drawing.Point(209, 115)
        Me.base64.Name = "base64"
        Me.base64.Size = New System.Drawing.Size(100, 96)
        Me.base64.TabIndex = 14
        Me.base64.Text = ""
        '
        'Guna2ContainerControl2
        '
        Me.Guna2ContainerControl2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ContainerControl2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2ContainerControl2.BorderRadius = 5
        Me.Guna2ContainerControl2.BorderThickness = 5
        Me.Guna2ContainerControl2.CustomizableEdges = CustomizableEdges5
        Me.Guna2ContainerControl2.Location = New System.Drawing.Point(21, 287)
        Me.Guna2ContainerControl2.Name = "Guna2ContainerControl2"
        Me.Guna2ContainerControl2.ShadowDecoration.CustomizableEdges = CustomizableEdges6
        Me.Guna2ContainerControl2.Size = New System.Drawing.Size(252, 10)
        Me.Guna2ContainerControl2.TabIndex = 13
        Me.Guna2ContainerControl2.Text = "Guna2ContainerControl2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(99, 384)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 12)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = " and your customers"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(21, 362)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(252, 12)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Remember your wrong information may harmful to you"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 338)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(240, 12)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Complete your Company Register first to use software"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(33, 312)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(209, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "This information may show in your application"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.LinkLabel2.Location = New System.Drawing.Point(191, 435)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(79, 15)
        Me.LinkLabel2.TabIndex = 8
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Submit Ticket"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.LinkLabel1.Location = New System.Drawing.Point(23, 435)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(71, 15)
        Me.LinkLabel1.TabIndex = 7
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Ask Support"
        '
        'Guna2Button1
        '
        Me.Guna2Button1.BorderRadius = 10
        Me.Guna2Button1.CustomizableEdges = CustomizableEdges7
        Me.Guna2Button1.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button1.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button1.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button1.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button1.ForeColor = System.Drawing.Color.White
        Me.Guna2Button1.Location = New System.Drawing.Point(55, 228)
        Me.Guna2Button1.Name = "Guna2Button1"
        Me.Guna2Button1.ShadowDecoration.CustomizableEdges = CustomizableEdges8
        Me.Guna2Button1.Size = New System.Drawing.Size(180, 45)
        Me.Guna2Button1.TabIndex = 6
        Me.Guna2Button1.Text = "Update Logo"
        '
        'clogo
        '
        Me.clogo.BackColor = System.Drawing.Color.Transparent
        Me.clogo.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.clogo.HoverState.ImageSize = New System.Drawing.Size(140, 140)
        Me.clogo.Image = CType(resources.GetObject("clogo.Image"), System.Drawing.Image)
        Me.clogo.ImageOffset = New System.Drawing.Point(0, 0)
        Me.clogo.ImageRotate = 0!
        Me.clogo.ImageSize = New System.Drawing.Size(140, 140)
        Me.clogo.Location = New System.Drawing.Point(47, 68)
        Me.clogo.Name = "clogo"
        Me.clogo.PressedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.clogo.ShadowDecoration.CustomizableEdges = CustomizableEdges9
        Me.clogo.Size = New System.Drawing.Size(188, 154)
        Me.clogo.TabIndex = 5
        '
        'Guna2HtmlLabel13
        '
        Me.Guna2HtmlLabel13.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel13.Location = New System.Drawing.Point(21, 30)
        Me.Guna2HtmlLabel13.Name = "Guna2HtmlLabel13"
        Me.Guna2HtmlLabel13.Size = New System.Drawing.Size(84, 17)
        Me.Guna2HtmlLabel13.TabIndex = 4
        Me.Guna2HtmlLabel13.Text = "Company Logo"
        '
        'Guna2CustomGradientPanel2
        '
        Me.Guna2CustomGradientPanel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel2.BorderColor = System.Drawing.Color.Black
        Me.Guna2CustomGradientPanel2.BorderRadius = 10
        Me.Guna2CustomGradientPanel2.BorderThickness = 2
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2Button2)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.updateCompany)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.cwebsite)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.cemail)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.cstate)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.caddress)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.cphone)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.cregdate)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.cgst)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.ctan)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.cpan)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.ccin)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel12)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel11)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel10)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel9)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel8)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel7)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel6)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel5)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel4)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel3)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.cname)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel2)
        Me.Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges10
        Me.Guna2CustomGradientPanel2.Location = New System.Drawing.Point(13, 60)
        Me.Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Me.Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges11
        Me.Guna2CustomGradientPanel2.Size = New System.Drawing.Size(702, 478)
        Me.Guna2CustomGradientPanel2.TabIndex = 1
        '
        'Guna2Button2
        '
        Me.Guna2Button2.BorderRadius = 10
        Me.Guna2Button2.CustomizableEdges = CustomizableEdges12
        Me.Guna2Button2.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button2.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button2.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button2.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button2.ForeColor = System.Drawing.Color.White
        Me.Guna2Button2.Location = New System.Drawing.Point(400, 387)
        Me.Guna2Button2.Name = "Guna2Button2"
        Me.Guna2Button2.ShadowDecoration.CustomizableEdges = CustomizableEdges13
        Me.Guna2Button2.Size = New System.Drawing.Size(180, 45)
        Me.Guna2Button2.TabIndex = 26
        Me.Guna2Button2.Text = "Close"
        '
        'updateCompany
        '
        Me.updateCompany.BorderRadius = 10
        Me.updateCompany.CustomizableEdges = CustomizableEdges14
        Me.updateCompany.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.updateCompany.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.updateCompany.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.updateCompany.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.updateCompany.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.updateCompany.ForeColor = System.Drawing.Color.White
        Me.updateCompany.Location = New System.Drawing.Point(189, 387)
        Me.updateCompany.Name = "updateCompany"
        Me.updateCompany.ShadowDecoration.CustomizableEdges = CustomizableEdges15
        Me.updateCompany.Size = New System.Drawing.Size(180, 45)
        Me.updateCompany.TabIndex = 25
        Me.updateCompany.Text = "Update Info"
        '
        'cwebsite
        '
        Me.cwebsite.BorderRadius = 10
        Me.cwebsite.CustomizableEdges = CustomizableEdges16
        Me.cwebsite.DefaultText = ""
        Me.cwebsite.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.cwebsite.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.cwebsite.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.cwebsite.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.cwebsite.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cwebsite.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.cwebsite.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cwebsite.Location = New System.Drawing.Point(120, 306)
        Me.cwebsite.Name = "cwebsite"
        Me.cwebsite.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.cwebsite.PlaceholderText = ""
        Me.cwebsite.SelectedText = ""
        Me.cwebsite.ShadowDecoration.CustomizableEdges = CustomizableEdges17
        Me.cwebsite.Size = New System.Drawing.Size(200, 36)
        Me.cwebsite.TabIndex = 24
        '
        'cemail
        '
        Me.cemail.BorderRadius = 10
        Me.cemail.CustomizableEdges = CustomizableEdges18
        Me.cemail.DefaultText = ""
        Me.cemail.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.cemail.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.cemail.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.cemail.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.cemail.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cemail.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.cemail.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cemail.Location = New System.Drawing.Point(468, 261)
        Me.cemail.Name = "cemail"
        Me.cemail.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.cemail.PlaceholderText = ""
        Me.cemail.SelectedText = ""
        Me.cemail.ShadowDecoration.CustomizableEdges = CustomizableEdges19
        Me.cemail.Size = New System.Drawing.Size(200, 36)
        Me.cemail.TabIndex = 23
        '
        'cstate
        '
        Me.cstate.BorderRadius = 10
        Me.cstate.CustomizableEdges = CustomizableEdges20
        Me.cstate.DefaultText = ""
        Me.cstate.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.cstate.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.cstate.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.cstate.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.cstate.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cstate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.cstate.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cstate.Location = New System.Drawing.Point(120, 261)
        Me.cstate.Name = "cstate"
        Me.cstate.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.cstate.PlaceholderText = ""
        Me.cstate.SelectedText = ""
        Me.cstate.ShadowDecoration.CustomizableEdges = CustomizableEdges21
        Me.cstate.Size = New System.Drawing.Size(200, 36)
        Me.cstate.TabIndex = 22
        '
        'caddress
        '
        Me.caddress.BorderRadius = 10
        Me.caddress.CustomizableEdges = CustomizableEdges22
        Me.caddress.DefaultText = ""
        Me.caddress.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.caddress.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.caddress.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.caddress.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.caddress.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.caddress.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.caddress.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.caddress.Location = New System.Drawing.Point(120, 216)
        Me.caddress.Name = "caddress"
        Me.caddress.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.caddress.PlaceholderText = ""
        Me.caddress.SelectedText = ""
        Me.caddress.ShadowDecoration.CustomizableEdges = CustomizableEdges23
        Me.caddress.Size = New System.Drawing.Size(548, 36)
        Me.caddress.TabIndex = 21
        '
        'cphone
        '
        Me.cphone.BorderRadius = 10
        Me.cphone.CustomizableEdges = CustomizableEdges24
        Me.cphone.DefaultText = ""
        Me.cphone.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.cphone.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.cphone.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.cphone.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.cphone.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cphone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.cphone.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cphone.Location = New System.Drawing.Point(468, 170)
        Me.cphone.Name = "cphone"
        Me.cphone.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.cphone.PlaceholderText = ""
        Me.cphone.SelectedText = ""
        Me.cphone.ShadowDecoration.CustomizableEdges = CustomizableEdges25
        Me.cphone.Size = New System.Drawing.Size(200, 36)
        Me.cphone.TabIndex = 20
        '
        'cregdate
        '
        Me.cregdate.BorderRadius = 10
        Me.cregdate.Checked = True
        Me.cregdate.CustomizableEdges = CustomizableEdges26
        Me.cregdate.FillColor = System.Drawing.Color.White
        Me.cregdate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.cregdate.Format = System.Windows.Forms.DateTimePickerFormat.[Long]
        Me.cregdate.Location = New System.Drawing.Point(120, 170)
        Me.cregdate.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.cregdate.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.cregdate.Name = "cregdate"
        Me.cregdate.ShadowDecoration.CustomizableEdges = CustomizableEdges27
        Me.cregdate.Size = New System.Drawing.Size(200, 36)
        Me.cregdate.TabIndex = 19
        Me.cregdate.Value = New Date(2023, 9, 9, 9, 17, 17, 157)
        '
        'cgst
        '
        Me.cgst.BorderRadius = 10
        Me.cgst.CustomizableEdges = CustomizableEdges28
        Me.cgst.DefaultText = ""
        Me.cgst.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.cgst.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.cgst.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.cgst.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.cgst.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cgst.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.cgst.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cgst.Location = New System.Drawing.Point(468, 122)
        Me.cgst.Name = "cgst"
        Me.cgst.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.cgst.PlaceholderText = ""
        Me.cgst.SelectedText = ""
        Me.cgst.ShadowDecoration.CustomizableEdges = CustomizableEdges29
        Me.cgst.Size = New System.Drawing.Size(200, 36)
        Me.cgst.TabIndex = 18
        '
        'ctan
        '
        Me.ctan.BorderRadius = 10
        Me.ctan.CustomizableEdges = CustomizableEdges30
        Me.ctan.DefaultText = ""
        Me.ctan.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ctan.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ctan.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.ctan.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.ctan.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ctan.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ctan.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ctan.Location = New System.Drawing.Point(120, 118)
        Me.ctan.Name = "ctan"
        Me.ctan.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctan.PlaceholderText = ""
        Me.ctan.SelectedText = ""
        Me.ctan.ShadowDecoration.CustomizableEdges = CustomizableEdges31
        Me.ctan.Size = New System.Drawing.Size(200, 36)
        Me.ctan.TabIndex = 17
        '
        'cpan
        '
        Me.cpan.BorderRadius = 10
        Me.cpan.CustomizableEdges = CustomizableEdges32
        Me.cpan.DefaultText = ""
        Me.cpan.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.cpan.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.cpan.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.cpan.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.cpan.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cpan.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.cpan.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cpan.Location = New System.Drawing.Point(468, 71)
        Me.cpan.Name = "cpan"
        Me.cpan.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.cpan.PlaceholderText = ""
        Me.cpan.SelectedText = ""
        Me.cpan.ShadowDecoration.CustomizableEdges = CustomizableEdges33
        Me.cpan.Size = New System.Drawing.Size(200, 36)
        Me.cpan.TabIndex = 16
        '
        'ccin
        '
        Me.ccin.BorderRadius = 10
        Me.ccin.CustomizableEdges = CustomizableEdges34
        Me.ccin.DefaultText = ""
        Me.ccin.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ccin.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ccin.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.ccin.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.ccin.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ccin.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ccin.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ccin.Location = New System.Drawing.Point(120, 67)
        Me.ccin.Name = "ccin"
        Me.ccin.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ccin.PlaceholderText = ""
        Me.ccin.SelectedText = ""
        Me.ccin.ShadowDecoration.CustomizableEdges = CustomizableEdges35
        Me.ccin.Size = New System.Drawing.Size(200, 36)
        Me.ccin.TabIndex = 15
        '
        'Guna2HtmlLabel12
        '
        Me.Guna2HtmlLabel12.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel12.Location = New System.Drawing.Point(24, 315)
        Me.Guna2HtmlLabel12.Name = "Guna2HtmlLabel12"
        Me.Guna2HtmlLabel12.Size = New System.Drawing.Size(49, 17)
        Me.Guna2HtmlLabel12.TabIndex = 14
        Me.Guna2HtmlLabel12.Text = "Website"
        '
        'Guna2HtmlLabel11
        '
        Me.Guna2HtmlLabel11.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel11.Location = New System.Drawing.Point(405, 275)
        Me.Guna2HtmlLabel11.Name = "Guna2HtmlLabel11"
        Me.Guna2HtmlLabel11.Size = New System.Drawing.Size(48, 17)
        Me.Guna2HtmlLabel11.TabIndex = 13
        Me.Guna2HtmlLabel11.Text = "Email ID"
        '
        'Guna2HtmlLabel10
        '
        Me.Guna2HtmlLabel10.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel10.Location = New System.Drawing.Point(24, 271)
        Me.Guna2HtmlLabel10.Name = "Guna2HtmlLabel10"
        Me.Guna2HtmlLabel10.Size = New System.Drawing.Size(61, 17)
        Me.Guna2HtmlLabel10.TabIndex = 12
        Me.Guna2HtmlLabel10.Text = "Reg. State"
        '
        'Guna2HtmlLabel9
        '
        Me.Guna2HtmlLabel9.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel9.Location = New System.Drawing.Point(15, 226)
        Me.Guna2HtmlLabel9.Name = "Guna2HtmlLabel9"
        Me.Guna2HtmlLabel9.Size = New System.Drawing.Size(101, 17)
        Me.Guna2HtmlLabel9.TabIndex = 11
        Me.Guna2HtmlLabel9.Text = "Company Address"
        '
        'Guna2HtmlLabel8
        '
        Me.Guna2HtmlLabel8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel8.Location = New System.Drawing.Point(392, 180)
        Me.Guna2HtmlLabel8.Name = "Guna2HtmlLabel8"
        Me.Guna2HtmlLabel8.Size = New System.Drawing.Size(68, 17)
        Me.Guna2HtmlLabel8.TabIndex = 10
        Me.Guna2HtmlLabel8.Text = "Contact No."
        '
        'Guna2HtmlLabel7
        '
        Me.Guna2HtmlLabel7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel7.Location = New System.Drawing.Point(24, 180)
        Me.Guna2HtmlLabel7.Name = "Guna2HtmlLabel7"
        Me.Guna2HtmlLabel7.Size = New System.Drawing.Size(58, 17)
        Me.Guna2HtmlLabel7.TabIndex = 9
        Me.Guna2HtmlLabel7.Text = "Reg. Date"
        '
        'Guna2HtmlLabel6
        '
        Me.Guna2HtmlLabel6.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel6.Location = New System.Drawing.Point(405, 137)
        Me.Guna2HtmlLabel6.Name = "Guna2HtmlLabel6"
        Me.Guna2HtmlLabel6.Size = New System.Drawing.Size(57, 17)
        Me.Guna2HtmlLabel6.TabIndex = 8
        Me.Guna2HtmlLabel6.Text = "GSTN No."
        '
        'Guna2HtmlLabel5
        '
        Me.Guna2HtmlLabel5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel5.Location = New System.Drawing.Point(24, 130)
        Me.Guna2HtmlLabel5.Name = "Guna2HtmlLabel5"
        Me.Guna2HtmlLabel5.Size = New System.Drawing.Size(49, 17)
        Me.Guna2HtmlLabel5.TabIndex = 7
        Me.Guna2HtmlLabel5.Text = "TAN No."
        '
        'Guna2HtmlLabel4
        '
        Me.Guna2HtmlLabel4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel4.Location = New System.Drawing.Point(401, 81)
        Me.Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Me.Guna2HtmlLabel4.Size = New System.Drawing.Size(49, 17)
        Me.Guna2HtmlLabel4.TabIndex = 6
        Me.Guna2HtmlLabel4.Text = "PAN No."
        '
        'Guna2HtmlLabel3
        '
        Me.Guna2HtmlLabel3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel3.Location = New System.Drawing.Point(23, 81)
        Me.Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Me.Guna2HtmlLabel3.Size = New System.Drawing.Size(45, 17)
        Me.Guna2HtmlLabel3.TabIndex = 5
        Me.Guna2HtmlLabel3.Text = "CIN No."
        '
        'cname
        '
        Me.cname.BorderRadius = 10
        Me.cname.CustomizableEdges = CustomizableEdges36
        Me.cname.DefaultText = ""
        Me.cname.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.cname.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.cname.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.cname.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.cname.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cname.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.cname.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cname.Location = New System.Drawing.Point(120, 25)
        Me.cname.Name = "cname"
        Me.cname.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.cname.PlaceholderText = ""
        Me.cname.SelectedText = ""
        Me.cname.ShadowDecoration.CustomizableEdges = CustomizableEdges37
        Me.cname.Size = New System.Drawing.Size(548, 36)
        Me.cname.TabIndex = 4
        '
        'Guna2HtmlLabel2
        '
        Me.Guna2HtmlLabel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel2.Location = New System.Drawing.Point(23, 33)
        Me.Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Me.Guna2HtmlLabel2.Size = New System.Drawing.Size(90, 17)
        Me.Guna2HtmlLabel2.TabIndex = 3
        Me.Guna2HtmlLabel2.Text = "Company Name"
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.BorderColor = System.Drawing.Color.Black
        Me.Guna2CustomGradientPanel1.BorderThickness = 2
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges38
        Me.Guna2CustomGradientPanel1.FillColor = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel1.FillColor4 = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel1.Location = New System.Drawing.Point(3, 3)
        Me.Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Me.Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges39
        Me.Guna2CustomGradientPanel1.Size = New System.Drawing.Size(1017, 50)
        Me.Guna2CustomGradientPanel1.TabIndex = 0
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(381, 7)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(222, 32)
        Me.Guna2HtmlLabel1.TabIndex = 0
        Me.Guna2HtmlLabel1.Text = "Company Registration"
        '
        'CompanyRegister
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSalmon
        Me.ClientSize = New System.Drawing.Size(1054, 581)
        Me.Controls.Add(Me.Guna2ContainerControl1)
        Me.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximumSize = New System.Drawing.Size(1054, 581)
        Me.MinimumSize = New System.Drawing.Size(1054, 581)
        Me.Name = "CompanyRegister"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Company Register"
        Me.Guna2ContainerControl1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel3.ResumeLayout(False)
        Me.Guna2CustomGradientPanel3.PerformLayout()
        Me.Guna2CustomGradientPanel2.ResumeLayout(False)
        Me.Guna2CustomGradientPanel2.PerformLayout()
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Guna2ContainerControl1 As Guna.UI2.WinForms.Guna2ContainerControl
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents cname As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel12 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel11 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel10 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel9 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel8 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel7 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel6 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents cwebsite As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents cemail As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents cstate As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents caddress As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents cphone As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents cregdate As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents cgst As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents ctan As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents cpan As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents ccin As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents updateCompany As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents clogo As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Guna2HtmlLabel13 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2ContainerControl2 As Guna.UI2.WinForms.Guna2ContainerControl
    Friend WithEvents Label4 As Label
    Friend WithEvents Guna2Button2 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents base64 As RichTextBox
End Class
