<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CapitalManagement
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
        Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        saveCapital = New Guna.UI2.WinForms.Guna2Button()
        updateCompany = New Guna.UI2.WinForms.Guna2Button()
        Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        isMandatory = New CheckBox()
        Guna2CustomGradientPanel5 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        LinkLabel2 = New LinkLabel()
        uid = New LinkLabel()
        close = New Guna.UI2.WinForms.Guna2Button()
        pdate = New Guna.UI2.WinForms.Guna2DateTimePicker()
        paidup = New Guna.UI2.WinForms.Guna2TextBox()
        authority = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2HtmlLabel8 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel7 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel13 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2ContainerControl1 = New Guna.UI2.WinForms.Guna2ContainerControl()
        Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2CustomGradientPanel6 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        capitalLists = New DataGridView()
        Guna2CustomGradientPanel4 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2CustomGradientPanel1.SuspendLayout()
        Guna2CustomGradientPanel2.SuspendLayout()
        Guna2CustomGradientPanel5.SuspendLayout()
        Guna2ContainerControl1.SuspendLayout()
        Guna2CustomGradientPanel3.SuspendLayout()
        Guna2CustomGradientPanel6.SuspendLayout()
        CType(capitalLists, ComponentModel.ISupportInitialize).BeginInit()
        Guna2CustomGradientPanel4.SuspendLayout()
        SuspendLayout()
        ' 
        ' Guna2HtmlLabel1
        ' 
        Guna2HtmlLabel1.BackColor = Color.Transparent
        Guna2HtmlLabel1.Font = New Font("Segoe UI", 16F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel1.Location = New Point(392, 3)
        Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Guna2HtmlLabel1.Size = New Size(207, 32)
        Guna2HtmlLabel1.TabIndex = 0
        Guna2HtmlLabel1.Text = "Capital Management"
        ' 
        ' Guna2CustomGradientPanel1
        ' 
        Guna2CustomGradientPanel1.Controls.Add(Guna2HtmlLabel1)
        Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges1
        Guna2CustomGradientPanel1.FillColor = Color.DarkSalmon
        Guna2CustomGradientPanel1.FillColor4 = Color.DarkSalmon
        Guna2CustomGradientPanel1.Location = New Point(3, 3)
        Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges2
        Guna2CustomGradientPanel1.Size = New Size(1017, 50)
        Guna2CustomGradientPanel1.TabIndex = 0
        ' 
        ' saveCapital
        ' 
        saveCapital.BorderRadius = 10
        saveCapital.CustomizableEdges = CustomizableEdges3
        saveCapital.DisabledState.BorderColor = Color.DarkGray
        saveCapital.DisabledState.CustomBorderColor = Color.DarkGray
        saveCapital.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        saveCapital.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        saveCapital.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        saveCapital.ForeColor = Color.White
        saveCapital.Location = New Point(246, 290)
        saveCapital.Name = "saveCapital"
        saveCapital.ShadowDecoration.CustomizableEdges = CustomizableEdges4
        saveCapital.Size = New Size(180, 45)
        saveCapital.TabIndex = 26
        saveCapital.Text = "Save"
        ' 
        ' updateCompany
        ' 
        updateCompany.BorderRadius = 10
        updateCompany.CustomizableEdges = CustomizableEdges5
        updateCompany.DisabledState.BorderColor = Color.DarkGray
        updateCompany.DisabledState.CustomBorderColor = Color.DarkGray
        updateCompany.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        updateCompany.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        updateCompany.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        updateCompany.ForeColor = Color.White
        updateCompany.Location = New Point(40, 290)
        updateCompany.Name = "updateCompany"
        updateCompany.ShadowDecoration.CustomizableEdges = CustomizableEdges6
        updateCompany.Size = New Size(180, 45)
        updateCompany.TabIndex = 25
        updateCompany.Text = "New"
        ' 
        ' Guna2CustomGradientPanel2
        ' 
        Guna2CustomGradientPanel2.BackColor = Color.Transparent
        Guna2CustomGradientPanel2.BorderColor = Color.Black
        Guna2CustomGradientPanel2.BorderRadius = 10
        Guna2CustomGradientPanel2.BorderThickness = 2
        Guna2CustomGradientPanel2.Controls.Add(isMandatory)
        Guna2CustomGradientPanel2.Controls.Add(Guna2CustomGradientPanel5)
        Guna2CustomGradientPanel2.Controls.Add(LinkLabel2)
        Guna2CustomGradientPanel2.Controls.Add(uid)
        Guna2CustomGradientPanel2.Controls.Add(close)
        Guna2CustomGradientPanel2.Controls.Add(saveCapital)
        Guna2CustomGradientPanel2.Controls.Add(updateCompany)
        Guna2CustomGradientPanel2.Controls.Add(pdate)
        Guna2CustomGradientPanel2.Controls.Add(paidup)
        Guna2CustomGradientPanel2.Controls.Add(authority)
        Guna2CustomGradientPanel2.Controls.Add(Guna2HtmlLabel8)
        Guna2CustomGradientPanel2.Controls.Add(Guna2HtmlLabel7)
        Guna2CustomGradientPanel2.Controls.Add(Guna2HtmlLabel4)
        Guna2CustomGradientPanel2.Controls.Add(Guna2HtmlLabel3)
        Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges7
        Guna2CustomGradientPanel2.Location = New Point(13, 60)
        Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges8
        Guna2CustomGradientPanel2.Size = New Size(479, 478)
        Guna2CustomGradientPanel2.TabIndex = 1
        ' 
        ' isMandatory
        ' 
        isMandatory.AutoSize = True
        isMandatory.Location = New Point(153, 226)
        isMandatory.Name = "isMandatory"
        isMandatory.Size = New Size(43, 19)
        isMandatory.TabIndex = 31
        isMandatory.Text = "Yes"
        isMandatory.UseVisualStyleBackColor = True
        ' 
        ' Guna2CustomGradientPanel5
        ' 
        Guna2CustomGradientPanel5.BackColor = Color.Transparent
        Guna2CustomGradientPanel5.BorderRadius = 10
        Guna2CustomGradientPanel5.Controls.Add(Guna2HtmlLabel2)
        Guna2CustomGradientPanel5.CustomizableEdges = CustomizableEdges9
        Guna2CustomGradientPanel5.FillColor = Color.DarkSalmon
        Guna2CustomGradientPanel5.FillColor4 = Color.DarkSalmon
        Guna2CustomGradientPanel5.Location = New Point(6, 7)
        Guna2CustomGradientPanel5.Name = "Guna2CustomGradientPanel5"
        Guna2CustomGradientPanel5.ShadowDecoration.CustomizableEdges = CustomizableEdges10
        Guna2CustomGradientPanel5.Size = New Size(464, 34)
        Guna2CustomGradientPanel5.TabIndex = 30
        ' 
        ' Guna2HtmlLabel2
        ' 
        Guna2HtmlLabel2.BackColor = Color.Transparent
        Guna2HtmlLabel2.Font = New Font("Segoe UI", 12F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel2.Location = New Point(185, 4)
        Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Guna2HtmlLabel2.Size = New Size(101, 23)
        Guna2HtmlLabel2.TabIndex = 4
        Guna2HtmlLabel2.Text = "Capital Entry"
        ' 
        ' LinkLabel2
        ' 
        LinkLabel2.AutoSize = True
        LinkLabel2.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        LinkLabel2.Location = New Point(347, 438)
        LinkLabel2.Name = "LinkLabel2"
        LinkLabel2.Size = New Size(79, 15)
        LinkLabel2.TabIndex = 8
        LinkLabel2.TabStop = True
        LinkLabel2.Text = "Submit Ticket"
        ' 
        ' uid
        ' 
        uid.AutoSize = True
        uid.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        uid.Location = New Point(29, 438)
        uid.Name = "uid"
        uid.Size = New Size(71, 15)
        uid.TabIndex = 7
        uid.TabStop = True
        uid.Text = "Ask Support"
        ' 
        ' close
        ' 
        close.BorderRadius = 10
        close.CustomizableEdges = CustomizableEdges11
        close.DisabledState.BorderColor = Color.DarkGray
        close.DisabledState.CustomBorderColor = Color.DarkGray
        close.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        close.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        close.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        close.ForeColor = Color.White
        close.Location = New Point(145, 387)
        close.Name = "close"
        close.ShadowDecoration.CustomizableEdges = CustomizableEdges12
        close.Size = New Size(180, 45)
        close.TabIndex = 27
        close.Text = "Close"
        ' 
        ' pdate
        ' 
        pdate.BorderRadius = 10
        pdate.Checked = True
        pdate.CustomizableEdges = CustomizableEdges13
        pdate.FillColor = Color.White
        pdate.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        pdate.Format = DateTimePickerFormat.Long
        pdate.Location = New Point(145, 171)
        pdate.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        pdate.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        pdate.Name = "pdate"
        pdate.ShadowDecoration.CustomizableEdges = CustomizableEdges14
        pdate.Size = New Size(281, 36)
        pdate.TabIndex = 19
        pdate.Value = New Date(2023, 9, 9, 9, 17, 17, 157)
        ' 
        ' paidup
        ' 
        paidup.BorderRadius = 10
        paidup.CustomizableEdges = CustomizableEdges15
        paidup.DefaultText = ""
        paidup.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        paidup.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        paidup.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        paidup.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        paidup.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        paidup.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        paidup.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        paidup.Location = New Point(145, 119)
        paidup.Name = "paidup"
        paidup.PasswordChar = Chr(0)
        paidup.PlaceholderText = ""
        paidup.SelectedText = ""
        paidup.ShadowDecoration.CustomizableEdges = CustomizableEdges16
        paidup.Size = New Size(281, 36)
        paidup.TabIndex = 16
        ' 
        ' authority
        ' 
        authority.BorderRadius = 10
        authority.CustomizableEdges = CustomizableEdges17
        authority.DefaultText = ""
        authority.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        authority.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        authority.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        authority.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        authority.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        authority.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        authority.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        authority.Location = New Point(145, 71)
        authority.Name = "authority"
        authority.PasswordChar = Chr(0)
        authority.PlaceholderText = ""
        authority.SelectedText = ""
        authority.ShadowDecoration.CustomizableEdges = CustomizableEdges18
        authority.Size = New Size(281, 36)
        authority.TabIndex = 15
        ' 
        ' Guna2HtmlLabel8
        ' 
        Guna2HtmlLabel8.BackColor = Color.Transparent
        Guna2HtmlLabel8.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel8.Location = New Point(38, 226)
        Guna2HtmlLabel8.Name = "Guna2HtmlLabel8"
        Guna2HtmlLabel8.Size = New Size(68, 17)
        Guna2HtmlLabel8.TabIndex = 10
        Guna2HtmlLabel8.Text = "Mandatory?"
        ' 
        ' Guna2HtmlLabel7
        ' 
        Guna2HtmlLabel7.BackColor = Color.Transparent
        Guna2HtmlLabel7.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel7.Location = New Point(38, 185)
        Guna2HtmlLabel7.Name = "Guna2HtmlLabel7"
        Guna2HtmlLabel7.Size = New Size(62, 17)
        Guna2HtmlLabel7.TabIndex = 9
        Guna2HtmlLabel7.Text = "Entry Date"
        ' 
        ' Guna2HtmlLabel4
        ' 
        Guna2HtmlLabel4.BackColor = Color.Transparent
        Guna2HtmlLabel4.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel4.Location = New Point(38, 133)
        Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Guna2HtmlLabel4.Size = New Size(85, 17)
        Guna2HtmlLabel4.TabIndex = 6
        Guna2HtmlLabel4.Text = "Paid Up Capital"
        ' 
        ' Guna2HtmlLabel3
        ' 
        Guna2HtmlLabel3.BackColor = Color.Transparent
        Guna2HtmlLabel3.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel3.Location = New Point(38, 85)
        Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Guna2HtmlLabel3.Size = New Size(96, 17)
        Guna2HtmlLabel3.TabIndex = 5
        Guna2HtmlLabel3.Text = "Authority Capital"
        ' 
        ' Guna2HtmlLabel13
        ' 
        Guna2HtmlLabel13.BackColor = Color.Transparent
        Guna2HtmlLabel13.Font = New Font("Segoe UI", 12F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel13.Location = New Point(223, 4)
        Guna2HtmlLabel13.Name = "Guna2HtmlLabel13"
        Guna2HtmlLabel13.Size = New Size(87, 23)
        Guna2HtmlLabel13.TabIndex = 4
        Guna2HtmlLabel13.Text = "Capital List"
        ' 
        ' Guna2ContainerControl1
        ' 
        Guna2ContainerControl1.BackColor = Color.White
        Guna2ContainerControl1.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2ContainerControl1.BorderThickness = 5
        Guna2ContainerControl1.Controls.Add(Guna2CustomGradientPanel3)
        Guna2ContainerControl1.Controls.Add(Guna2CustomGradientPanel2)
        Guna2ContainerControl1.Controls.Add(Guna2CustomGradientPanel1)
        Guna2ContainerControl1.CustomizableEdges = CustomizableEdges19
        Guna2ContainerControl1.Location = New Point(17, 14)
        Guna2ContainerControl1.Name = "Guna2ContainerControl1"
        Guna2ContainerControl1.ShadowDecoration.CustomizableEdges = CustomizableEdges20
        Guna2ContainerControl1.Size = New Size(1023, 552)
        Guna2ContainerControl1.TabIndex = 3
        Guna2ContainerControl1.Text = "Guna2ContainerControl1"
        ' 
        ' Guna2CustomGradientPanel3
        ' 
        Guna2CustomGradientPanel3.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2CustomGradientPanel3.BorderRadius = 10
        Guna2CustomGradientPanel3.BorderThickness = 2
        Guna2CustomGradientPanel3.Controls.Add(Guna2CustomGradientPanel6)
        Guna2CustomGradientPanel3.Controls.Add(Guna2CustomGradientPanel4)
        Guna2CustomGradientPanel3.CustomizableEdges = CustomizableEdges21
        Guna2CustomGradientPanel3.Location = New Point(498, 63)
        Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Guna2CustomGradientPanel3.ShadowDecoration.CustomizableEdges = CustomizableEdges22
        Guna2CustomGradientPanel3.Size = New Size(516, 472)
        Guna2CustomGradientPanel3.TabIndex = 2
        ' 
        ' Guna2CustomGradientPanel6
        ' 
        Guna2CustomGradientPanel6.Controls.Add(capitalLists)
        Guna2CustomGradientPanel6.CustomizableEdges = CustomizableEdges23
        Guna2CustomGradientPanel6.Location = New Point(9, 47)
        Guna2CustomGradientPanel6.Name = "Guna2CustomGradientPanel6"
        Guna2CustomGradientPanel6.ShadowDecoration.CustomizableEdges = CustomizableEdges24
        Guna2CustomGradientPanel6.Size = New Size(499, 422)
        Guna2CustomGradientPanel6.TabIndex = 6
        ' 
        ' capitalLists
        ' 
        capitalLists.AllowUserToOrderColumns = True
        capitalLists.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        capitalLists.Dock = DockStyle.Fill
        capitalLists.Location = New Point(0, 0)
        capitalLists.Name = "capitalLists"
        capitalLists.RowTemplate.Height = 25
        capitalLists.Size = New Size(499, 422)
        capitalLists.TabIndex = 0
        ' 
        ' Guna2CustomGradientPanel4
        ' 
        Guna2CustomGradientPanel4.BackColor = Color.Transparent
        Guna2CustomGradientPanel4.BorderRadius = 10
        Guna2CustomGradientPanel4.Controls.Add(Guna2HtmlLabel13)
        Guna2CustomGradientPanel4.CustomizableEdges = CustomizableEdges25
        Guna2CustomGradientPanel4.FillColor = Color.DarkSalmon
        Guna2CustomGradientPanel4.FillColor4 = Color.DarkSalmon
        Guna2CustomGradientPanel4.Location = New Point(9, 5)
        Guna2CustomGradientPanel4.Name = "Guna2CustomGradientPanel4"
        Guna2CustomGradientPanel4.ShadowDecoration.CustomizableEdges = CustomizableEdges26
        Guna2CustomGradientPanel4.Size = New Size(499, 34)
        Guna2CustomGradientPanel4.TabIndex = 5
        ' 
        ' CapitalManagement
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.DarkSalmon
        ClientSize = New Size(1054, 581)
        Controls.Add(Guna2ContainerControl1)
        FormBorderStyle = FormBorderStyle.None
        MinimumSize = New Size(1054, 581)
        Name = "CapitalManagement"
        StartPosition = FormStartPosition.CenterScreen
        Text = "CapitalManagement"
        Guna2CustomGradientPanel1.ResumeLayout(False)
        Guna2CustomGradientPanel1.PerformLayout()
        Guna2CustomGradientPanel2.ResumeLayout(False)
        Guna2CustomGradientPanel2.PerformLayout()
        Guna2CustomGradientPanel5.ResumeLayout(False)
        Guna2CustomGradientPanel5.PerformLayout()
        Guna2ContainerControl1.ResumeLayout(False)
        Guna2CustomGradientPanel3.ResumeLayout(False)
        Guna2CustomGradientPanel6.ResumeLayout(False)
        CType(capitalLists, ComponentModel.ISupportInitialize).EndInit()
        Guna2CustomGradientPanel4.ResumeLayout(False)
        Guna2CustomGradientPanel4.PerformLayout()
        ResumeLayout(False)
    End Sub

    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents saveCapital As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents updateCompany As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents pdate As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents paidup As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents authority As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel8 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel7 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel13 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2ContainerControl1 As Guna.UI2.WinForms.Guna2ContainerControl
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents uid As LinkLabel
    Friend WithEvents close As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CustomGradientPanel4 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel5 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel6 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents capitalLists As DataGridView
    Friend WithEvents isMandatory As System.Windows.Forms.CheckBox
End Class
