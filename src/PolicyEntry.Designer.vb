<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PolicyEntry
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.titleLBL = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Label1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.member_code = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.mname = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.address = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.mobile = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label5 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Phone = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label6 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.nominee_name = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label7 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.relation = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label8 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.nominee_address = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label9 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.nominee_id_proof = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label10 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.nominee_id_proof_no = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label11 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.agent_code = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label12 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.agent_name = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label13 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.agent_rank = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label14 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.policy = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Label15 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.collection_type = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Label16 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.maturity_duration = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Label17 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.installment_amt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label18 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.opening_amt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label19 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.interest = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label20 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.ac_no = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label21 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.installment_total = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label22 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.maturity_amt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.saveBTN = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Button3 = New Guna.UI2.WinForms.Guna2Button()
        Me.SuspendLayout()
        '
        'titleLBL
        '
        Me.titleLBL.BackColor = System.Drawing.Color.Transparent
        Me.titleLBL.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.titleLBL.Location = New System.Drawing.Point(16, 12)
        Me.titleLBL.Name = "titleLBL"
        Me.titleLBL.Size = New System.Drawing.Size(300, 24)
        Me.titleLBL.Text = "Add New Policy"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(16, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 17)
        Me.Label1.Text = "Member Code"
        '
        'member_code
        '
        Me.member_code.Location = New System.Drawing.Point(140, 52)
        Me.member_code.Name = "member_code"
        Me.member_code.Size = New System.Drawing.Size(180, 36)
        Me.member_code.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(16, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 17)
        Me.Label2.Text = "Member Name"
        '
        'mname
        '
        Me.mname.ReadOnly = True
        Me.mname.Location = New System.Drawing.Point(140, 98)
        Me.mname.Name = "mname"
        Me.mname.Size = New System.Drawing.Size(180, 36)
        Me.mname.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(16, 153)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 17)
        Me.Label3.Text = "Address"
        '
        'address
        '
        Me.address.ReadOnly = True
        Me.address.Location = New System.Drawing.Point(140, 144)
        Me.address.Name = "address"
        Me.address.Size = New System.Drawing.Size(180, 36)
        Me.address.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(16, 199)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 17)
        Me.Label4.Text = "Mobile"
        '
        'mobile
        '
        Me.mobile.ReadOnly = True
        Me.mobile.Location = New System.Drawing.Point(140, 190)
        Me.mobile.Name = "mobile"
        Me.mobile.Size = New System.Drawing.Size(180, 36)
        Me.mobile.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(16, 245)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 17)
        Me.Label5.Text = "Phone"
        '
        'Phone
        '
        Me.Phone.ReadOnly = True
        Me.Phone.Location = New System.Drawing.Point(140, 236)
        Me.Phone.Name = "Phone"
        Me.Phone.Size = New System.Drawing.Size(180, 36)
        Me.Phone.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(16, 291)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 17)
        Me.Label6.Text = "Nominee Name"
        '
        'nominee_name
        '
        Me.nominee_name.ReadOnly = True
        Me.nominee_name.Location = New System.Drawing.Point(140, 282)
        Me.nominee_name.Name = "nominee_name"
        Me.nominee_name.Size = New System.Drawing.Size(180, 36)
        Me.nominee_name.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(16, 337)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 17)
        Me.Label7.Text = "Nominee Relation"
        '
        'relation
        '
        Me.relation.ReadOnly = True
        Me.relation.Location = New System.Drawing.Point(140, 328)
        Me.relation.Name = "relation"
        Me.relation.Size = New System.Drawing.Size(180, 36)
        Me.relation.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(16, 383)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 17)
        Me.Label8.Text = "Nominee Address"
        '
        'nominee_address
        '
        Me.nominee_address.ReadOnly = True
        Me.nominee_address.Location = New System.Drawing.Point(140, 374)
        Me.nominee_address.Name = "nominee_address"
        Me.nominee_address.Size = New System.Drawing.Size(180, 36)
        Me.nominee_address.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(16, 429)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 17)
        Me.Label9.Text = "Nominee ID Proof"
        '
        'nominee_id_proof
        '
        Me.nominee_id_proof.ReadOnly = True
        Me.nominee_id_proof.Location = New System.Drawing.Point(140, 420)
        Me.nominee_id_proof.Name = "nominee_id_proof"
        Me.nominee_id_proof.Size = New System.Drawing.Size(180, 36)
        Me.nominee_id_proof.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(16, 475)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 17)
        Me.Label10.Text = "Nominee ID Proof No"
        '
        'nominee_id_proof_no
        '
        Me.nominee_id_proof_no.ReadOnly = True
        Me.nominee_id_proof_no.Location = New System.Drawing.Point(140, 466)
        Me.nominee_id_proof_no.Name = "nominee_id_proof_no"
        Me.nominee_id_proof_no.Size = New System.Drawing.Size(180, 36)
        Me.nominee_id_proof_no.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(336, 61)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 17)
        Me.Label11.Text = "Agent Code"
        '
        'agent_code
        '
        Me.agent_code.Location = New System.Drawing.Point(460, 52)
        Me.agent_code.Name = "agent_code"
        Me.agent_code.Size = New System.Drawing.Size(180, 36)
        Me.agent_code.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(336, 107)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 17)
        Me.Label12.Text = "Agent Name"
        '
        'agent_name
        '
        Me.agent_name.ReadOnly = True
        Me.agent_name.Location = New System.Drawing.Point(460, 98)
        Me.agent_name.Name = "agent_name"
        Me.agent_name.Size = New System.Drawing.Size(180, 36)
        Me.agent_name.TabIndex = 11
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(336, 153)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 17)
        Me.Label13.Text = "Agent Rank"
        '
        'agent_rank
        '
        Me.agent_rank.ReadOnly = True
        Me.agent_rank.Location = New System.Drawing.Point(460, 144)
        Me.agent_rank.Name = "agent_rank"
        Me.agent_rank.Size = New System.Drawing.Size(180, 36)
        Me.agent_rank.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(336, 199)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 17)
        Me.Label14.Text = "Plan"
        '
        'policy
        '
        Me.policy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.policy.Location = New System.Drawing.Point(460, 190)
        Me.policy.Name = "policy"
        Me.policy.Size = New System.Drawing.Size(180, 36)
        Me.policy.TabIndex = 13
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(336, 245)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 17)
        Me.Label15.Text = "Collection Type"
        '
        'collection_type
        '
        Me.collection_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.collection_type.Location = New System.Drawing.Point(460, 236)
        Me.collection_type.Name = "collection_type"
        Me.collection_type.Size = New System.Drawing.Size(180, 36)
        Me.collection_type.TabIndex = 14
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(336, 291)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 17)
        Me.Label16.Text = "Duration"
        '
        'maturity_duration
        '
        Me.maturity_duration.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.maturity_duration.Location = New System.Drawing.Point(460, 282)
        Me.maturity_duration.Name = "maturity_duration"
        Me.maturity_duration.Size = New System.Drawing.Size(180, 36)
        Me.maturity_duration.TabIndex = 15
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(336, 337)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 17)
        Me.Label17.Text = "Installment Amount"
        '
        'installment_amt
        '
        Me.installment_amt.Location = New System.Drawing.Point(460, 328)
        Me.installment_amt.Name = "installment_amt"
        Me.installment_amt.Size = New System.Drawing.Size(180, 36)
        Me.installment_amt.TabIndex = 16
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(336, 383)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 17)
        Me.Label18.Text = "Opening Amount"
        '
        'opening_amt
        '
        Me.opening_amt.Location = New System.Drawing.Point(460, 374)
        Me.opening_amt.Name = "opening_amt"
        Me.opening_amt.Size = New System.Drawing.Size(180, 36)
        Me.opening_amt.TabIndex = 17
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(336, 429)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 17)
        Me.Label19.Text = "Interest %"
        '
        'interest
        '
        Me.interest.Location = New System.Drawing.Point(460, 420)
        Me.interest.Name = "interest"
        Me.interest.Size = New System.Drawing.Size(180, 36)
        Me.interest.TabIndex = 18
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(336, 475)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 17)
        Me.Label20.Text = "Savings A/c No"
        '
        'ac_no
        '
        Me.ac_no.Location = New System.Drawing.Point(460, 466)
        Me.ac_no.Name = "ac_no"
        Me.ac_no.Size = New System.Drawing.Size(180, 36)
        Me.ac_no.TabIndex = 19
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(656, 61)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 17)
        Me.Label21.Text = "Installments"
        '
        'installment_total
        '
        Me.installment_total.ReadOnly = True
        Me.installment_total.Location = New System.Drawing.Point(780, 52)
        Me.installment_total.Name = "installment_total"
        Me.installment_total.Size = New System.Drawing.Size(180, 36)
        Me.installment_total.TabIndex = 20
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(656, 107)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(120, 17)
        Me.Label22.Text = "Maturity Amount"
        '
        'maturity_amt
        '
        Me.maturity_amt.ReadOnly = True
        Me.maturity_amt.Location = New System.Drawing.Point(780, 98)
        Me.maturity_amt.Name = "maturity_amt"
        Me.maturity_amt.Size = New System.Drawing.Size(180, 36)
        Me.maturity_amt.TabIndex = 21
        '
        'saveBTN
        '
        Me.saveBTN.FillColor = System.Drawing.Color.FromArgb(CByte(0), CByte(192), CByte(0))
        Me.saveBTN.ForeColor = System.Drawing.Color.White
        Me.saveBTN.Location = New System.Drawing.Point(780, 190)
        Me.saveBTN.Name = "saveBTN"
        Me.saveBTN.Size = New System.Drawing.Size(180, 36)
        Me.saveBTN.TabIndex = 22
        Me.saveBTN.Text = "Save"
        '
        'Guna2Button3
        '
        Me.Guna2Button3.FillColor = System.Drawing.Color.Gray
        Me.Guna2Button3.ForeColor = System.Drawing.Color.White
        Me.Guna2Button3.Location = New System.Drawing.Point(780, 236)
        Me.Guna2Button3.Name = "Guna2Button3"
        Me.Guna2Button3.Size = New System.Drawing.Size(180, 36)
        Me.Guna2Button3.TabIndex = 23
        Me.Guna2Button3.Text = "Close"
        '
        'PolicyEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 520)
        Me.Controls.Add(Me.titleLBL)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.member_code)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.mname)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.address)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.mobile)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Phone)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.nominee_name)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.relation)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.nominee_address)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.nominee_id_proof)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.nominee_id_proof_no)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.agent_code)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.agent_name)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.agent_rank)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.policy)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.collection_type)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.maturity_duration)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.installment_amt)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.opening_amt)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.interest)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.ac_no)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.installment_total)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.maturity_amt)
        Me.Controls.Add(Me.saveBTN)
        Me.Controls.Add(Me.Guna2Button3)
        Me.Name = "PolicyEntry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add New Policy"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents titleLBL As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents member_code As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents mname As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents address As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents mobile As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Phone As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label6 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents nominee_name As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label7 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents relation As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label8 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents nominee_address As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label9 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents nominee_id_proof As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label10 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents nominee_id_proof_no As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label11 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents agent_code As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label12 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents agent_name As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label13 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents agent_rank As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label14 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents policy As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Label15 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents collection_type As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Label16 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents maturity_duration As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Label17 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents installment_amt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label18 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents opening_amt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label19 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents interest As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label20 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents ac_no As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label21 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents installment_total As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label22 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents maturity_amt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents saveBTN As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button3 As Guna.UI2.WinForms.Guna2Button
End Class
