' Designer-side half of a Windows Forms form that collects account-opening input through Guna text
' boxes, combo boxes, a date picker, gradient panels and labels. The constructor builds the
' controls through InitializeComponent. Dispose releases the designer's component container before
' the base form tears down.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BankAccountOpening
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls through Handles clauses, and Friend lets
    ''' other code in the same assembly read and fill them.
    ''' </summary>
    Friend WithEvents Guna2HtmlLabel18 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel6 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel4 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents form_no As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents branch As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents member_code As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents remarks As RichTextBox
    Friend WithEvents Guna2CustomGradientPanel8 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel38 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents account_type As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2HtmlLabel16 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents access_type As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2HtmlLabel17 As Guna.UI2.WinForms.Guna2HtmlLabel
    ''' <summary>
    ''' The dob and nominee_dob fields are plain text boxes, so their values are free text. Only
    ''' open_date uses a date picker.
    ''' </summary>
    Friend WithEvents dob As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents mstate As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents nominee_relation As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents nominee_dob As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents nominee_id_proof As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents open_date As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents frc As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel21 As Guna.UI2.WinForms.Guna2HtmlLabel

    ''' <summary>
    ''' With no As clause, this field is typed Object when Option Strict is off. Being Shared, one
    ''' value is seen by every instance of the form.
    ''' </summary>
    Private Shared _uid

    ''' <summary>
    ''' InitializeComponent must run first so that every control field is set before any other code
    ''' touches it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, the call comes from finalization, so managed components are
            ' left alone. A Nothing container means there is nothing to release.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
