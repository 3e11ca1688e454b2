' Declares the controls of a Windows Forms form and its construction and disposal. The controls
' are Guna labels, text boxes and gradient panels, plus one rich text box and one standard check
' box. Each control is held in a Friend WithEvents field, so procedures with Handles clauses bind
' to its events and other code in the assembly can read or set its values. The constructor runs
' InitializeComponent to create and lay out the controls. Dispose releases the component container
' before letting the base form tear down.
Imports System.Net.NetworkInformation
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports Guna.UI2.WinForms
Imports Newtonsoft.Json

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MemberEdit
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These label fields hold static captions; because they are WithEvents, assigning a new
    ''' instance to one moves any Handles-bound handlers to that instance.
    ''' </summary>
    Friend WithEvents Guna2HtmlLabel23 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel24 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel25 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel26 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel27 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel28 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel29 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel31 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel5 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    ''' <summary>
    ''' The Guna text box fields that follow carry the form's editable values as strings, so any
    ''' numeric or date meaning must be parsed by the code that reads them.
    ''' </summary>
    Friend WithEvents email As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents pin_code As Guna.UI2.WinForms.Guna2TextBox
    ''' <summary>
    ''' This is the only standard WinForms check box on the form, so its events come from the
    ''' framework control rather than Guna.
    ''' </summary>
    Friend WithEvents same_address As CheckBox
    Friend WithEvents phone As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents mobile As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents age As Guna.UI2.WinForms.Guna2TextBox
    ''' <summary>
    ''' A RichTextBox rather than a Guna text box, so this one field accepts multi-line text.
    ''' </summary>
    Friend WithEvents p_address As RichTextBox
    Friend WithEvents gurdian As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents mname As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel11 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel13 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel17 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel16 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel15 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel12 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel10 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel7 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel60 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel14 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel8 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel18 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel6 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel4 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents form_no As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents member_code As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents office_name As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents namePrefix As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents join_date As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents dob As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents gnamePrefix As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents nname_prefix As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents nominee_id_proof As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents mstate As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents category As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents maritial_status As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents nominee_relation As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents nominee_dob As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents address_proof As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents blood_group As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents gender As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents id_proof As Guna.UI2.WinForms.Guna2TextBox

    ''' <summary>
    ''' InitializeComponent must run first, because every control field stays Nothing until it
    ''' creates the control, and any earlier access would throw a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally ensures the base form is still disposed even if releasing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed objects such
            ' as the container must not be touched. The container is also Nothing when nothing was
            ' registered in it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form disposes its child controls and releases the window handle, so it runs
            ' last, after the container.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
