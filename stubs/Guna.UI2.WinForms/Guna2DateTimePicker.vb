' Stand-in for the Guna UI controls, written from how src/ uses them (not the vendor's code).
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.Guna.UI2.WinForms
    ''' <summary>
    ''' A DateTimePicker: Value, Format, CustomFormat, Text, Checked and ValueChanged are the
    ''' framework's own (Format Long by default, so Text reads as the long date).
    ''' </summary>
    Public Class Guna2DateTimePicker
        Inherits DateTimePicker

        Private _fill As Color = Color.White

        Public Sub New()
            Format = DateTimePickerFormat.Long
        End Sub

        ''' <summary>
        ''' The shown date. Mono leaves Text empty until the window exists (the framework does not),
        ''' so until then it is the Value in the picker's format.
        ''' </summary>
        Public Overrides Property Text As String
            Get
                If IsHandleCreated Then Return MyBase.Text
                Dim f = Globalization.CultureInfo.CurrentCulture.DateTimeFormat
                Select Case Format
                    Case DateTimePickerFormat.Long : Return Value.ToString(f.LongDatePattern)
                    Case DateTimePickerFormat.Short : Return Value.ToString(f.ShortDatePattern)
                    Case DateTimePickerFormat.Time : Return Value.ToString(f.LongTimePattern)
                    Case Else : Return Value.ToString(If(String.IsNullOrEmpty(CustomFormat), f.LongDatePattern, CustomFormat))
                End Select
            End Get
            Set(value As String)
                ' As the framework's picker: a date text sets the Value (Mono's only keeps the text).
                If String.IsNullOrEmpty(value) Then
                    MyBase.Text = value
                Else
                    Me.Value = Date.Parse(value, Globalization.CultureInfo.CurrentCulture)
                End If
            End Set
        End Property

        ''' <summary>The picker's background (its BackColor).</summary>
        Public Property FillColor As Color
            Get
                Return _fill
            End Get
            Set(value As Color)
                _fill = value
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property

        ''' <summary>Held only.</summary>
        Public Property BorderRadius As Integer
        Public Property CustomizableEdges As Suite.CustomizableEdges = New Suite.CustomizableEdges()
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration()
    End Class
End Namespace
