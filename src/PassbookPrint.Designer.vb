<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PassbookPrint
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
        Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2ContainerControl1 = New Guna.UI2.WinForms.Guna2ContainerControl()
        Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2CustomGradientPanel6 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        DataGridView1 = New DataGridView()
        tdate = New DataGridViewTextBoxColumn()
        particulars = New DataGridViewTextBoxColumn()
        diposit = New DataGridViewTextBoxColumn()
        withdraw = New DataGridViewTextBoxColumn()
        branch = New DataGridViewTextBoxColumn()
        Guna2CustomGradientPanel4 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2HtmlLabel13 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        GroupBox3 = New GroupBox()
        Guna2TextBox8 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2HtmlLabel12 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2TextBox7 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2HtmlLabel11 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        GroupBox2 = New GroupBox()
        Guna2DateTimePicker2 = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2DateTimePicker1 = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Guna2HtmlLabel9 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2Button2 = New Guna.UI2.WinForms.Guna2Button()
        acc_no = New Guna.UI2.WinForms.Guna2TextBox()
        GroupBox1 = New GroupBox()
        Guna2TextBox6 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2HtmlLabel10 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2TextBox5 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2HtmlLabel8 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2TextBox4 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2HtmlLabel7 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2TextBox3 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2HtmlLabel6 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2TextBox1 = New Guna.UI2.WinForms.Guna2TextBox()
        Guna2HtmlLabel5 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        Guna2CustomGradientPanel5 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Guna2Button4 = New Guna.UI2.WinForms.Guna2Button()
        Guna2Button3 = New Guna.UI2.WinForms.Guna2Button()
        close = New Guna.UI2.WinForms.Guna2Button()
        updateCompany = New Guna.UI2.WinForms.Guna2Button()
        Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Guna2ContextMenuStrip1 = New Guna.UI2.WinForms.Guna2ContextMenuStrip()
        Guna2ContainerControl1.SuspendLayout()
        Guna2CustomGradientPanel3.SuspendLayout()
        Guna2CustomGradientPanel6.SuspendLayout()
        CType(DataGridView1, ComponentModel.ISupportInitialize).BeginInit()
        Guna2CustomGradientPanel4.SuspendLayout()
        Guna2CustomGradientPanel2.SuspendLayout()
        GroupBox3.SuspendLayout()
        GroupBox2.SuspendLayout()
        GroupBox1.SuspendLayout()
        Guna2CustomGradientPanel5.SuspendLayout()
        Guna2CustomGradientPanel1.SuspendLayout()
        SuspendLayout()
        ' 
        ' Guna2HtmlLabel1
        ' 
        Guna2HtmlLabel1.BackColor = Color.Transparent
        Guna2HtmlLabel1.Font = New Font("Segoe UI", 14F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel1.ForeColor = Color.White
        Guna2HtmlLabel1.Location = New Point(589, 3)
        Guna2HtmlLabel1.Margin = New Padding(1, 2, 1, 2)
        Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Guna2HtmlLabel1.Size = New Size(137, 27)
        Guna2HtmlLabel1.TabIndex = 0
        Guna2HtmlLabel1.Text = "Passbook Print"
        ' 
        ' Guna2ContainerControl1
        ' 
        Guna2ContainerControl1.BackColor = Color.White
        Guna2ContainerControl1.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2ContainerControl1.BorderThickness = 3
        Guna2ContainerControl1.Controls.Add(Guna2CustomGradientPanel3)
        Guna2ContainerControl1.Controls.Add(Guna2CustomGradientPanel2)
        Guna2ContainerControl1.Controls.Add(Guna2CustomGradientPanel1)
        Guna2ContainerControl1.CustomizableEdges = CustomizableEdges1
        Guna2ContainerControl1.Location = New Point(10, 11)
        Guna2ContainerControl1.Margin = New Padding(1, 2, 1, 2)
        Guna2ContainerControl1.Name = "Guna2ContainerControl1"
        Guna2ContainerControl1.ShadowDecoration.CustomizableEdges = CustomizableEdges2
        Guna2ContainerControl1.Size = New Size(1344, 714)
        Guna2ContainerControl1.TabIndex = 8
        Guna2ContainerControl1.Text = "Guna2ContainerControl1"
        ' 
        ' Guna2CustomGradientPanel3
        ' 
        Guna2CustomGradientPanel3.BorderColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Guna2CustomGradientPanel3.BorderThickness = 2
        Guna2CustomGradientPanel3.Controls.Add(Guna2CustomGradientPanel6)
        Guna2CustomGradientPanel3.Controls.Add(Guna2CustomGradientPanel4)
        Guna2CustomGradientPanel3.CustomizableEdges = CustomizableEdges3
        Guna2CustomGradientPanel3.Location = New Point(419, 35)
        Guna2CustomGradientPanel3.Margin = New Padding(1, 2, 1, 2)
        Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Guna2CustomGradientPanel3.ShadowDecoration.CustomizableEdges = CustomizableEdges4
        Guna2CustomGradientPanel3.Size = New Size(917, 666)
        Guna2CustomGradientPanel3.TabIndex = 2
        ' 
        ' Guna2CustomGradientPanel6
        ' 
        Guna2CustomGradientPanel6.Controls.Add(DataGridView1)
        Guna2CustomGradientPanel6.CustomizableEdges = CustomizableEdges5
        Guna2CustomGradientPanel6.Location = New Point(1, 40)
        Guna2CustomGradientPanel6.Margin = New Padding(1, 2, 1, 2)
        Guna2CustomGradientPanel6.Name = "Guna2CustomGradientPanel6"
        Guna2CustomGradientPanel6.ShadowDecoration.CustomizableEdges = CustomizableEdges6
        Guna2CustomGradientPanel6.Size = New Size(915, 624)
        Guna2CustomGradientPanel6.TabIndex = 6
        ' 
        ' DataGridView1
        ' 
        DataGridView1.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView1.Columns.AddRange(New DataGridViewColumn() {tdate, particulars, diposit, withdraw, branch})
        DataGridView1.Dock = DockStyle.Fill
        DataGridView1.Location = New Point(0, 0)
        DataGridView1.Margin = New Padding(1, 2, 1, 2)
        DataGridView1.Name = "DataGridView1"
        DataGridView1.RowTemplate.Height = 25
        DataGridView1.Size = New Size(915, 624)
        DataGridView1.TabIndex = 1
        ' 
        ' tdate
        ' 
        tdate.HeaderText = "Date"
        tdate.Name = "tdate"
        ' 
        ' particulars
        ' 
        particulars.HeaderText = "Particulars"
        particulars.Name = "particulars"
        ' 
        ' diposit
        ' 
        diposit.HeaderText = "Diposit"
        diposit.Name = "diposit"
        ' 
        ' withdraw
        ' 
        withdraw.HeaderText = "Withdrawl"
        withdraw.Name = "withdraw"
        ' 
        ' branch
        ' 
        branch.HeaderText = "Branch"
        branch.Name = "branch"
        ' 
        ' Guna2CustomGradientPanel4
        ' 
        Guna2CustomGradientPanel4.BackColor = Color.Transparent
        Guna2CustomGradientPanel4.BorderColor = Color.Transparent
        Guna2CustomGradientPanel4.Controls.Add(Guna2HtmlLabel13)
        Guna2CustomGradientPanel4.CustomizableEdges = CustomizableEdges7
        Guna2CustomGradientPanel4.FillColor = Color.Green
        Guna2CustomGradientPanel4.FillColor4 = Color.Green
        Guna2CustomGradientPanel4.Location = New Point(0, 3)
        Guna2CustomGradientPanel4.Margin = New Padding(1, 2, 1, 2)
        Guna2CustomGradientPanel4.Name = "Guna2CustomGradientPanel4"
        Guna2CustomGradientPanel4.ShadowDecoration.CustomizableEdges = CustomizableEdges8
        Guna2CustomGradientPanel4.Size = New Size(917, 33)
        Guna2CustomGradientPanel4.TabIndex = 5
        ' 
        ' Guna2HtmlLabel13
        ' 
        Guna2HtmlLabel13.BackColor = Color.Transparent
        Guna2HtmlLabel13.Font = New Font("Segoe UI", 10F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel13.ForeColor = Color.White
        Guna2HtmlLabel13.Location = New Point(364, 7)
        Guna2HtmlLabel13.Margin = New Padding(1, 2, 1, 2)
        Guna2HtmlLabel13.Name = "Guna2HtmlLabel13"
        Guna2HtmlLabel13.Size = New Size(124, 19)
        Guna2HtmlLabel13.TabIndex = 4
        Guna2HtmlLabel13.Text = "Transaction History"
        ' 
        ' Guna2CustomGradientPanel2
        ' 
        Guna2CustomGradientPanel2.BackColor = Color.Transparent
        Guna2CustomGradientPanel2.BorderColor = Color.Black
        Guna2CustomGradientPanel2.BorderThickness = 2
        Guna2CustomGradientPanel2.Controls.Add(GroupBox3)
        Guna2CustomGradientPanel2.Controls.Add(GroupBox2)
        Guna2CustomGradientPanel2.Controls.Add(GroupBox1)
        Guna2CustomGradientPanel2.Controls.Add(Guna2Button1)
        Guna2CustomGradientPanel2.Controls.Add(Guna2CustomGradientPanel5)
        Guna2CustomGradientPanel2.Controls.Add(Guna2Button4)
        Guna2CustomGradientPanel2.Controls.Add(Guna2Button3)
        Guna2CustomGradientPanel2.Controls.Add(close)
        Guna2CustomGradientPanel2.Controls.Add(updateCompany)
        Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges9
        Guna2CustomGradientPanel2.Location = New Point(10, 35)
        Guna2CustomGradientPanel2.Margin = New Padding(1, 2, 1, 2)
        Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges10
        Guna2CustomGradientPanel2.Size = New Size(407, 666)
        Guna2CustomGradientPanel2.TabIndex = 1
        ' 
        ' GroupBox3
        ' 
        GroupBox3.Controls.Add(Guna2TextBox8)
        GroupBox3.Controls.Add(Guna2HtmlLabel12)
        GroupBox3.Controls.Add(Guna2TextBox7)
        GroupBox3.Controls.Add(Guna2HtmlLabel11)
        GroupBox3.Location = New Point(11, 409)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New Size(379, 106)
        GroupBox3.TabIndex = 47
        GroupBox3.TabStop = False
        GroupBox3.Text = "Print"
        ' 
        ' Guna2TextBox8
        ' 
        Guna2TextBox8.CustomizableEdges = CustomizableEdges11
        Guna2TextBox8.DefaultText = ""
        Guna2TextBox8.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox8.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox8.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox8.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox8.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox8.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox8.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox8.Location = New Point(112, 65)
        Guna2TextBox8.Name = "Guna2TextBox8"
        Guna2TextBox8.PasswordChar = ControlChars.NullChar
        Guna2TextBox8.PlaceholderText = ""
        Guna2TextBox8.SelectedText = ""
        Guna2TextBox8.ShadowDecoration.CustomizableEdges = CustomizableEdges12
        Guna2TextBox8.Size = New Size(259, 26)
        Guna2TextBox8.TabIndex = 15
        ' 
        ' Guna2HtmlLabel12
        ' 
        Guna2HtmlLabel12.BackColor = Color.Transparent
        Guna2HtmlLabel12.Font = New Font("Segoe UI", 7F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel12.Location = New Point(20, 72)
        Guna2HtmlLabel12.Margin = New Padding(1, 2, 1, 2)
        Guna2HtmlLabel12.Name = "Guna2HtmlLabel12"
        Guna2HtmlLabel12.Size = New Size(61, 14)
        Guna2HtmlLabel12.TabIndex = 5
        Guna2HtmlLabel12.Text = "Reprint From"
        ' 
        ' Guna2TextBox7
        ' 
        Guna2TextBox7.CustomizableEdges = CustomizableEdges13
        Guna2TextBox7.DefaultText = ""
        Guna2TextBox7.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox7.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox7.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox7.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox7.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox7.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox7.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox7.Location = New Point(112, 19)
        Guna2TextBox7.Name = "Guna2TextBox7"
        Guna2TextBox7.PasswordChar = ControlChars.NullChar
        Guna2TextBox7.PlaceholderText = ""
        Guna2TextBox7.SelectedText = ""
        Guna2TextBox7.ShadowDecoration.CustomizableEdges = CustomizableEdges14
        Guna2TextBox7.Size = New Size(259, 26)
        Guna2TextBox7.TabIndex = 15
        ' 
        ' Guna2HtmlLabel11
        ' 
        Guna2HtmlLabel11.BackColor = Color.Transparent
        Guna2HtmlLabel11.Font = New Font("Segoe UI", 7F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel11.Location = New Point(20, 26)
        Guna2HtmlLabel11.Margin = New Padding(1, 2, 1, 2)
        Guna2HtmlLabel11.Name = "Guna2HtmlLabel11"
        Guna2HtmlLabel11.Size = New Size(56, 14)
        Guna2HtmlLabel11.TabIndex = 5
        Guna2HtmlLabel11.Text = "Last Printed"
        ' 
        ' GroupBox2
        ' 
        GroupBox2.Controls.Add(Guna2DateTimePicker2)
        GroupBox2.Controls.Add(Guna2HtmlLabel3)
        GroupBox2.Controls.Add(Guna2HtmlLabel4)
        GroupBox2.Controls.Add(Guna2DateTimePicker1)
        GroupBox2.Controls.Add(Guna2HtmlLabel9)
        GroupBox2.Controls.Add(Guna2Button2)
        GroupBox2.Controls.Add(acc_no)
        GroupBox2.Location = New Point(11, 41)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New Size(379, 160)
        GroupBox2.TabIndex = 46
        GroupBox2.TabStop = False
        GroupBox2.Text = "Search Account"
        ' 
        ' Guna2DateTimePicker2
        ' 
        Guna2DateTimePicker2.Checked = True
        Guna2DateTimePicker2.CustomizableEdges = CustomizableEdges15
        Guna2DateTimePicker2.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2DateTimePicker2.Format = DateTimePickerFormat.Long
        Guna2DateTimePicker2.Location = New Point(114, 100)
        Guna2DateTimePicker2.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Guna2DateTimePicker2.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Guna2DateTimePicker2.Name = "Guna2DateTimePicker2"
        Guna2DateTimePicker2.ShadowDecoration.CustomizableEdges = CustomizableEdges16
        Guna2DateTimePicker2.Size = New Size(257, 30)
        Guna2DateTimePicker2.TabIndex = 44
        Guna2DateTimePicker2.Value = New Date(2023, 9, 12, 21, 39, 39, 680)
        ' 
        ' Guna2HtmlLabel3
        ' 
        Guna2HtmlLabel3.BackColor = Color.Transparent
        Guna2HtmlLabel3.Font = New Font("Segoe UI", 7F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel3.Location = New Point(22, 30)
        Guna2HtmlLabel3.Margin = New Padding(1, 2, 1, 2)
        Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Guna2HtmlLabel3.Size = New Size(56, 14)
        Guna2HtmlLabel3.TabIndex = 5
        Guna2HtmlLabel3.Text = "A/C Number"
        ' 
        ' Guna2HtmlLabel4
        ' 
        Guna2HtmlLabel4.BackColor = Color.Transparent
        Guna2HtmlLabel4.Font = New Font("Segoe UI", 7F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel4.Location = New Point(22, 70)
        Guna2HtmlLabel4.Margin = New Padding(1, 2, 1, 2)
        Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Guna2HtmlLabel4.Size = New Size(49, 14)
        Guna2HtmlLabel4.TabIndex = 6
        Guna2HtmlLabel4.Text = "Date From"
        ' 
        ' Guna2DateTimePicker1
        ' 
        Guna2DateTimePicker1.Checked = True
        Guna2DateTimePicker1.CustomizableEdges = CustomizableEdges17
        Guna2DateTimePicker1.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2DateTimePicker1.Format = DateTimePickerFormat.Long
        Guna2DateTimePicker1.Location = New Point(114, 58)
        Guna2DateTimePicker1.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Guna2DateTimePicker1.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Guna2DateTimePicker1.Name = "Guna2DateTimePicker1"
        Guna2DateTimePicker1.ShadowDecoration.CustomizableEdges = CustomizableEdges18
        Guna2DateTimePicker1.Size = New Size(257, 30)
        Guna2DateTimePicker1.TabIndex = 43
        Guna2DateTimePicker1.Value = New Date(2023, 9, 12, 21, 39, 27, 446)
        ' 
        ' Guna2HtmlLabel9
        ' 
        Guna2HtmlLabel9.BackColor = Color.Transparent
        Guna2HtmlLabel9.Font = New Font("Segoe UI", 7F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel9.Location = New Point(22, 111)
        Guna2HtmlLabel9.Margin = New Padding(1, 2, 1, 2)
        Guna2HtmlLabel9.Name = "Guna2HtmlLabel9"
        Guna2HtmlLabel9.Size = New Size(37, 14)
        Guna2HtmlLabel9.TabIndex = 6
        Guna2HtmlLabel9.Text = "Date To"
        ' 
        ' Guna2Button2
        ' 
        Guna2Button2.CustomizableEdges = CustomizableEdges19
        Guna2Button2.DisabledState.BorderColor = Color.DarkGray
        Guna2Button2.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button2.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button2.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button2.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button2.ForeColor = Color.White
        Guna2Button2.Location = New Point(278, 24)
        Guna2Button2.Name = "Guna2Button2"
        Guna2Button2.ShadowDecoration.CustomizableEdges = CustomizableEdges20
        Guna2Button2.Size = New Size(93, 26)
        Guna2Button2.TabIndex = 42
        Guna2Button2.Text = "Search"
        ' 
        ' acc_no
        ' 
        acc_no.CustomizableEdges = CustomizableEdges21
        acc_no.DefaultText = ""
        acc_no.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        acc_no.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        acc_no.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        acc_no.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        acc_no.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        acc_no.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        acc_no.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        acc_no.Location = New Point(114, 24)
        acc_no.Name = "acc_no"
        acc_no.PasswordChar = ControlChars.NullChar
        acc_no.PlaceholderText = ""
        acc_no.SelectedText = ""
        acc_no.ShadowDecoration.CustomizableEdges = CustomizableEdges22
        acc_no.Size = New Size(154, 26)
        acc_no.TabIndex = 15
        ' 
        ' GroupBox1
        ' 
        GroupBox1.Controls.Add(Guna2TextBox6)
        GroupBox1.Controls.Add(Guna2HtmlLabel10)
        GroupBox1.Controls.Add(Guna2TextBox5)
        GroupBox1.Controls.Add(Guna2HtmlLabel8)
        GroupBox1.Controls.Add(Guna2TextBox4)
        GroupBox1.Controls.Add(Guna2HtmlLabel7)
        GroupBox1.Controls.Add(Guna2TextBox3)
        GroupBox1.Controls.Add(Guna2HtmlLabel6)
        GroupBox1.Controls.Add(Guna2TextBox1)
        GroupBox1.Controls.Add(Guna2HtmlLabel5)
        GroupBox1.Location = New Point(11, 207)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(379, 188)
        GroupBox1.TabIndex = 45
        GroupBox1.TabStop = False
        GroupBox1.Text = "Account Information"
        ' 
        ' Guna2TextBox6
        ' 
        Guna2TextBox6.CustomizableEdges = CustomizableEdges23
        Guna2TextBox6.DefaultText = ""
        Guna2TextBox6.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox6.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox6.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox6.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox6.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox6.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox6.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox6.Location = New Point(114, 147)
        Guna2TextBox6.Name = "Guna2TextBox6"
        Guna2TextBox6.PasswordChar = ControlChars.NullChar
        Guna2TextBox6.PlaceholderText = ""
        Guna2TextBox6.SelectedText = ""
        Guna2TextBox6.ShadowDecoration.CustomizableEdges = CustomizableEdges24
        Guna2TextBox6.Size = New Size(259, 26)
        Guna2TextBox6.TabIndex = 15
        ' 
        ' Guna2HtmlLabel10
        ' 
        Guna2HtmlLabel10.BackColor = Color.Transparent
        Guna2HtmlLabel10.Font = New Font("Segoe UI", 7F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel10.Location = New Point(22, 154)
        Guna2HtmlLabel10.Margin = New Padding(1, 2, 1, 2)
        Guna2HtmlLabel10.Name = "Guna2HtmlLabel10"
        Guna2HtmlLabel10.Size = New Size(40, 14)
        Guna2HtmlLabel10.TabIndex = 5
        Guna2HtmlLabel10.Text = "Relation"
        ' 
        ' Guna2TextBox5
        ' 
        Guna2TextBox5.CustomizableEdges = CustomizableEdges25
        Guna2TextBox5.DefaultText = ""
        Guna2TextBox5.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox5.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox5.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox5.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox5.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox5.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox5.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox5.Location = New Point(114, 115)
        Guna2TextBox5.Name = "Guna2TextBox5"
        Guna2TextBox5.PasswordChar = ControlChars.NullChar
        Guna2TextBox5.PlaceholderText = ""
        Guna2TextBox5.SelectedText = ""
        Guna2TextBox5.ShadowDecoration.CustomizableEdges = CustomizableEdges26
        Guna2TextBox5.Size = New Size(259, 26)
        Guna2TextBox5.TabIndex = 15
        ' 
        ' Guna2HtmlLabel8
        ' 
        Guna2HtmlLabel8.BackColor = Color.Transparent
        Guna2HtmlLabel8.Font = New Font("Segoe UI", 7F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel8.Location = New Point(22, 122)
        Guna2HtmlLabel8.Margin = New Padding(1, 2, 1, 2)
        Guna2HtmlLabel8.Name = "Guna2HtmlLabel8"
        Guna2HtmlLabel8.Size = New Size(69, 14)
        Guna2HtmlLabel8.TabIndex = 5
        Guna2HtmlLabel8.Text = "Nominee Name"
        ' 
        ' Guna2TextBox4
        ' 
        Guna2TextBox4.CustomizableEdges = CustomizableEdges27
        Guna2TextBox4.DefaultText = ""
        Guna2TextBox4.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox4.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox4.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox4.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox4.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox4.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox4.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox4.Location = New Point(114, 83)
        Guna2TextBox4.Name = "Guna2TextBox4"
        Guna2TextBox4.PasswordChar = ControlChars.NullChar
        Guna2TextBox4.PlaceholderText = ""
        Guna2TextBox4.SelectedText = ""
        Guna2TextBox4.ShadowDecoration.CustomizableEdges = CustomizableEdges28
        Guna2TextBox4.Size = New Size(259, 26)
        Guna2TextBox4.TabIndex = 15
        ' 
        ' Guna2HtmlLabel7
        ' 
        Guna2HtmlLabel7.BackColor = Color.Transparent
        Guna2HtmlLabel7.Font = New Font("Segoe UI", 7F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel7.Location = New Point(22, 90)
        Guna2HtmlLabel7.Margin = New Padding(1, 2, 1, 2)
        Guna2HtmlLabel7.Name = "Guna2HtmlLabel7"
        Guna2HtmlLabel7.Size = New Size(62, 14)
        Guna2HtmlLabel7.TabIndex = 5
        Guna2HtmlLabel7.Text = "Opening date"
        ' 
        ' Guna2TextBox3
        ' 
        Guna2TextBox3.CustomizableEdges = CustomizableEdges29
        Guna2TextBox3.DefaultText = ""
        Guna2TextBox3.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox3.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox3.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox3.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox3.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox3.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox3.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox3.Location = New Point(114, 51)
        Guna2TextBox3.Name = "Guna2TextBox3"
        Guna2TextBox3.PasswordChar = ControlChars.NullChar
        Guna2TextBox3.PlaceholderText = ""
        Guna2TextBox3.SelectedText = ""
        Guna2TextBox3.ShadowDecoration.CustomizableEdges = CustomizableEdges30
        Guna2TextBox3.Size = New Size(259, 26)
        Guna2TextBox3.TabIndex = 15
        ' 
        ' Guna2HtmlLabel6
        ' 
        Guna2HtmlLabel6.BackColor = Color.Transparent
        Guna2HtmlLabel6.Font = New Font("Segoe UI", 7F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel6.Location = New Point(22, 58)
        Guna2HtmlLabel6.Margin = New Padding(1, 2, 1, 2)
        Guna2HtmlLabel6.Name = "Guna2HtmlLabel6"
        Guna2HtmlLabel6.Size = New Size(72, 14)
        Guna2HtmlLabel6.TabIndex = 5
        Guna2HtmlLabel6.Text = "Applicant Name"
        ' 
        ' Guna2TextBox1
        ' 
        Guna2TextBox1.CustomizableEdges = CustomizableEdges31
        Guna2TextBox1.DefaultText = ""
        Guna2TextBox1.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        Guna2TextBox1.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        Guna2TextBox1.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox1.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        Guna2TextBox1.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox1.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2TextBox1.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        Guna2TextBox1.Location = New Point(114, 19)
        Guna2TextBox1.Name = "Guna2TextBox1"
        Guna2TextBox1.PasswordChar = ControlChars.NullChar
        Guna2TextBox1.PlaceholderText = ""
        Guna2TextBox1.SelectedText = ""
        Guna2TextBox1.ShadowDecoration.CustomizableEdges = CustomizableEdges32
        Guna2TextBox1.Size = New Size(259, 26)
        Guna2TextBox1.TabIndex = 15
        ' 
        ' Guna2HtmlLabel5
        ' 
        Guna2HtmlLabel5.BackColor = Color.Transparent
        Guna2HtmlLabel5.Font = New Font("Segoe UI", 7F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel5.Location = New Point(22, 26)
        Guna2HtmlLabel5.Margin = New Padding(1, 2, 1, 2)
        Guna2HtmlLabel5.Name = "Guna2HtmlLabel5"
        Guna2HtmlLabel5.Size = New Size(56, 14)
        Guna2HtmlLabel5.TabIndex = 5
        Guna2HtmlLabel5.Text = "A/C Number"
        ' 
        ' Guna2Button1
        ' 
        Guna2Button1.CustomizableEdges = CustomizableEdges33
        Guna2Button1.DisabledState.BorderColor = Color.DarkGray
        Guna2Button1.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button1.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button1.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button1.FillColor = Color.Red
        Guna2Button1.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button1.ForeColor = Color.White
        Guna2Button1.Location = New Point(289, 577)
        Guna2Button1.Margin = New Padding(1, 2, 1, 2)
        Guna2Button1.Name = "Guna2Button1"
        Guna2Button1.ShadowDecoration.CustomizableEdges = CustomizableEdges34
        Guna2Button1.Size = New Size(101, 28)
        Guna2Button1.TabIndex = 37
        Guna2Button1.Text = "Close"
        ' 
        ' Guna2CustomGradientPanel5
        ' 
        Guna2CustomGradientPanel5.BackColor = Color.Transparent
        Guna2CustomGradientPanel5.BorderColor = Color.Transparent
        Guna2CustomGradientPanel5.Controls.Add(Guna2HtmlLabel2)
        Guna2CustomGradientPanel5.CustomizableEdges = CustomizableEdges35
        Guna2CustomGradientPanel5.FillColor = Color.Green
        Guna2CustomGradientPanel5.FillColor4 = Color.Green
        Guna2CustomGradientPanel5.Location = New Point(1, 3)
        Guna2CustomGradientPanel5.Margin = New Padding(1, 2, 1, 2)
        Guna2CustomGradientPanel5.Name = "Guna2CustomGradientPanel5"
        Guna2CustomGradientPanel5.ShadowDecoration.CustomizableEdges = CustomizableEdges36
        Guna2CustomGradientPanel5.Size = New Size(405, 33)
        Guna2CustomGradientPanel5.TabIndex = 30
        ' 
        ' Guna2HtmlLabel2
        ' 
        Guna2HtmlLabel2.BackColor = Color.Transparent
        Guna2HtmlLabel2.Font = New Font("Segoe UI", 12F, FontStyle.Bold, GraphicsUnit.Point)
        Guna2HtmlLabel2.ForeColor = Color.White
        Guna2HtmlLabel2.Location = New Point(134, 4)
        Guna2HtmlLabel2.Margin = New Padding(1, 2, 1, 2)
        Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Guna2HtmlLabel2.Size = New Size(102, 22)
        Guna2HtmlLabel2.TabIndex = 4
        Guna2HtmlLabel2.Text = "Search By A/C"
        ' 
        ' Guna2Button4
        ' 
        Guna2Button4.CustomizableEdges = CustomizableEdges37
        Guna2Button4.DisabledState.BorderColor = Color.DarkGray
        Guna2Button4.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button4.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button4.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button4.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button4.ForeColor = Color.White
        Guna2Button4.Location = New Point(42, 577)
        Guna2Button4.Margin = New Padding(1, 2, 1, 2)
        Guna2Button4.Name = "Guna2Button4"
        Guna2Button4.ShadowDecoration.CustomizableEdges = CustomizableEdges38
        Guna2Button4.Size = New Size(112, 28)
        Guna2Button4.TabIndex = 27
        Guna2Button4.Text = "Print Header"
        ' 
        ' Guna2Button3
        ' 
        Guna2Button3.CustomizableEdges = CustomizableEdges39
        Guna2Button3.DisabledState.BorderColor = Color.DarkGray
        Guna2Button3.DisabledState.CustomBorderColor = Color.DarkGray
        Guna2Button3.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        Guna2Button3.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        Guna2Button3.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        Guna2Button3.ForeColor = Color.White
        Guna2Button3.Location = New Point(289, 532)
        Guna2Button3.Margin = New Padding(1, 2, 1, 2)
        Guna2Button3.Name = "Guna2Button3"
        Guna2Button3.ShadowDecoration.CustomizableEdges = CustomizableEdges40
        Guna2Button3.Size = New Size(101, 28)
        Guna2Button3.TabIndex = 27
        Guna2Button3.Text = "Re-Print"
        ' 
        ' close
        ' 
        close.CustomizableEdges = CustomizableEdges41
        close.DisabledState.BorderColor = Color.DarkGray
        close.DisabledState.CustomBorderColor = Color.DarkGray
        close.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        close.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        close.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        close.ForeColor = Color.White
        close.Location = New Point(167, 532)
        close.Margin = New Padding(1, 2, 1, 2)
        close.Name = "close"
        close.ShadowDecoration.CustomizableEdges = CustomizableEdges42
        close.Size = New Size(112, 28)
        close.TabIndex = 27
        close.Text = "Print Passbook"
        ' 
        ' updateCompany
        ' 
        updateCompany.CustomizableEdges = CustomizableEdges43
        updateCompany.DisabledState.BorderColor = Color.DarkGray
        updateCompany.DisabledState.CustomBorderColor = Color.DarkGray
        updateCompany.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        updateCompany.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        updateCompany.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point)
        updateCompany.ForeColor = Color.White
        updateCompany.Location = New Point(42, 531)
        updateCompany.Margin = New Padding(1, 2, 1, 2)
        updateCompany.Name = "updateCompany"
        updateCompany.ShadowDecoration.CustomizableEdges = CustomizableEdges44
        updateCompany.Size = New Size(112, 29)
        updateCompany.TabIndex = 25
        updateCompany.Text = "Cover Print"
        ' 
        ' Guna2CustomGradientPanel1
        ' 
        Guna2CustomGradientPanel1.BorderColor = Color.Black
        Guna2CustomGradientPanel1.BorderThickness = 3
        Guna2CustomGradientPanel1.Controls.Add(Guna2HtmlLabel1)
        Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges45
        Guna2CustomGradientPanel1.FillColor = Color.Green
        Guna2CustomGradientPanel1.FillColor4 = Color.Green
        Guna2CustomGradientPanel1.Location = New Point(10, 2)
        Guna2CustomGradientPanel1.Margin = New Padding(1, 2, 1, 2)
        Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges46
        Guna2CustomGradientPanel1.Size = New Size(1333, 36)
        Guna2CustomGradientPanel1.TabIndex = 0
        ' 
        ' Guna2ContextMenuStrip1
        ' 
        Guna2ContextMenuStrip1.Name = "Guna2ContextMenuStrip1"
        Guna2ContextMenuStrip1.RenderStyle.ArrowColor = Color.FromArgb(CByte(151), CByte(143), CByte(255))
        Guna2ContextMenuStrip1.RenderStyle.BorderColor = Color.Gainsboro
        Guna2ContextMenuStrip1.RenderStyle.ColorTable = Nothing
        Guna2ContextMenuStrip1.RenderStyle.RoundedEdges = True
        Guna2ContextMenuStrip1.RenderStyle.SelectionArrowColor = Color.White
        Guna2ContextMenuStrip1.RenderStyle.SelectionBackColor = Color.FromArgb(CByte(100), CByte(88), CByte(255))
        Guna2ContextMenuStrip1.RenderStyle.SelectionForeColor = Color.White
        Guna2ContextMenuStrip1.RenderStyle.SeparatorColor = Color.Gainsboro
        Guna2ContextMenuStrip1.RenderStyle.TextRenderingHint = Drawing.Text.TextRenderingHint.SystemDefault
        Guna2ContextMenuStrip1.Size = New Size(61, 4)
        ' 
        ' PassbookPrint
        ' 
        AutoScaleDimensions = New SizeF(5F, 12F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.DarkSalmon
        ClientSize = New Size(1364, 736)
        Controls.Add(Guna2ContainerControl1)
        Font = New Font("Segoe UI", 7F, FontStyle.Regular, GraphicsUnit.Point)
        FormBorderStyle = FormBorderStyle.None
        Margin = New Padding(2)
        MinimumSize = New Size(1364, 736)
        Name = "PassbookPrint"
        StartPosition = FormStartPosition.CenterScreen
        Text = "PassbookPrint"
        Guna2ContainerControl1.ResumeLayout(False)
        Guna2CustomGradientPanel3.ResumeLayout(False)
        Guna2CustomGradientPanel6.ResumeLayout(False)
        CType(DataGridView1, ComponentModel.ISupportInitialize).EndInit()
        Guna2CustomGradientPanel4.ResumeLayout(False)
        Guna2CustomGradientPanel4.PerformLayout()
        Guna2CustomGradientPanel2.ResumeLayout(False)
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        Guna2CustomGradientPanel5.ResumeLayout(False)
        Guna2CustomGradientPanel5.PerformLayout()
        Guna2CustomGradientPanel1.ResumeLayout(False)
        Guna2CustomGradientPanel1.PerformLayout()
        ResumeLayout(False)
    End Sub

    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2ContainerControl1 As Guna.UI2.WinForms.Guna2ContainerControl
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel6 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel4 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel13 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CustomGradientPanel5 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents close As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents updateCompany As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents acc_no As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel9 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2ContextMenuStrip1 As Guna.UI2.WinForms.Guna2ContextMenuStrip
    Friend WithEvents Guna2Button2 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Guna2TextBox1 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2DateTimePicker2 As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Guna2DateTimePicker1 As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Guna2TextBox6 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel10 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2TextBox5 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel8 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2TextBox4 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel7 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2TextBox3 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel6 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Guna2TextBox8 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel12 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2TextBox7 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel11 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Button4 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button3 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents tdate As DataGridViewTextBoxColumn
    Friend WithEvents particulars As DataGridViewTextBoxColumn
    Friend WithEvents diposit As DataGridViewTextBoxColumn
    Friend WithEvents withdraw As DataGridViewTextBoxColumn
    Friend WithEvents branch As DataGridViewTextBoxColumn
End Class
