' Stand-in for the Guna UI controls, written from how src/ uses them (not the vendor's code).
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.Guna.UI2.WinForms
    ''' <summary>A label that sizes itself to its text (plain text; src/ sets no markup).</summary>
    Public Class Guna2HtmlLabel
        Inherits Label

        Public Sub New()
            AutoSize = True
            BackColor = Color.Transparent
        End Sub

        ''' <summary>Where the text sits in the label (the label's TextAlign).</summary>
        Public Property TextAlignment As ContentAlignment
            Get
                Return TextAlign
            End Get
            Set(value As ContentAlignment)
                TextAlign = value
            End Set
        End Property

        ''' <summary>Held only.</summary>
        Public Property IsSelectionEnabled As Boolean = True
        ''' <summary>Held only.</summary>
        Public Property IsContextMenuEnabled As Boolean = True
    End Class
End Namespace
