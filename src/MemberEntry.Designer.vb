<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MemberEntry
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


    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2Button3 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel6 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2Button7 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents saveBTN As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents newBTN As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents form_no As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents join_date As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents office_name As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents member_code As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel4 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel5 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents mname As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel6 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents namePrefix As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents gurdian As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents gnamePrefix As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2HtmlLabel7 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents p_address As System.Windows.Forms.RichTextBox
    Friend WithEvents Guna2HtmlLabel10 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel8 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents dob As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Guna2HtmlLabel11 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents age As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents phone As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents mobile As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel13 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel12 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents same_address As System.Windows.Forms.CheckBox
    Friend WithEvents paddress As System.Windows.Forms.RichTextBox
    Friend WithEvents maritial_status As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents category As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents mstate As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents pin_code As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel17 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel16 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel15 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel14 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel18 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel7 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents nominee_relation As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents nominee_id_proof As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents nominee_id_no As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents nominee_phone As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents nominee_mobile As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents nominee_age As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents nominee_dob As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents nominee_address As System.Windows.Forms.RichTextBox
    Friend WithEvents nominee_name As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents nname_prefix As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents nominee_code As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel19 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel20 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel22 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel23 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel24 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel25 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel26 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel27 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel28 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel29 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel31 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel8 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel21 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel32 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents id_proof As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents gender As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents blood_group As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2HtmlLabel34 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel33 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents id_proof_no As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel36 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel35 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents address_proof_no As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents address_proof As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2HtmlLabel37 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents occupation As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents pan_no As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel39 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel38 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel10 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents gst_amount As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents gst As System.Windows.Forms.CheckBox
    Friend WithEvents reg_amount As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel47 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel46 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents share_no As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents share_amount As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel49 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel48 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents pay_mode As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2HtmlLabel50 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents diposit_ac As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2HtmlLabel51 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2ContainerControl1 As Guna.UI2.WinForms.Guna2ContainerControl
    Friend WithEvents Guna2HtmlLabel52 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents intro_code As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel53 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents intro_name As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel54 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2ContainerControl2 As Guna.UI2.WinForms.Guna2ContainerControl
    Friend WithEvents mphoto As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Guna2HtmlLabel55 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents mdoc2 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents mdoc1 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents msignature As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Guna2HtmlLabel58 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel57 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel56 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents remarks As System.Windows.Forms.RichTextBox
    Friend WithEvents Guna2HtmlLabel59 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2TextBox1 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel60 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents email As Guna.UI2.WinForms.Guna2TextBox
End Class
