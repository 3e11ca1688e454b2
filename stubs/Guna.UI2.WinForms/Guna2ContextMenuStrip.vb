' Stand-in for the Guna UI controls, written from how src/ uses them (not the vendor's code).
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Text
Imports System.Windows.Forms

Namespace Global.Guna.UI2.WinForms
    ''' <summary>Guna2ContextMenuStrip.RenderStyle: the colours the menu is drawn in.</summary>
    Public Class ContextMenuRenderStyle
        Private ReadOnly owner As Guna2ContextMenuStrip
        Private _rounded As Boolean
        Friend Sub New(owner As Guna2ContextMenuStrip)
            Me.owner = owner
        End Sub
        Public Property ArrowColor As Color = Color.FromArgb(151, 143, 255)
        Public Property BorderColor As Color = Color.Gainsboro
        ''' <summary>Held only.</summary>
        Public Property ColorTable As ProfessionalColorTable
        Public Property RoundedEdges As Boolean
            Get
                Return _rounded
            End Get
            Set(value As Boolean)
                _rounded = value
                owner.MenuRenderer.RoundedEdges = value
            End Set
        End Property
        Public Property SelectionArrowColor As Color = Color.White
        Public Property SelectionBackColor As Color = Color.FromArgb(100, 88, 255)
        Public Property SelectionForeColor As Color = Color.White
        Public Property SeparatorColor As Color = Color.Gainsboro
        Public Property TextRenderingHint As TextRenderingHint = TextRenderingHint.SystemDefault
    End Class

    ''' <summary>A context menu drawn in its RenderStyle colours.</summary>
    Public Class Guna2ContextMenuStrip
        Inherits ContextMenuStrip

        Friend ReadOnly MenuRenderer As StyleRenderer

        Public Sub New()
            MenuRenderer = New StyleRenderer(Me)
            RenderStyle = New ContextMenuRenderStyle(Me)
            Renderer = MenuRenderer
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property RenderStyle As ContextMenuRenderStyle

        Friend Class StyleRenderer
            Inherits ToolStripProfessionalRenderer
            Private ReadOnly menu As Guna2ContextMenuStrip
            Public Sub New(menu As Guna2ContextMenuStrip)
                Me.menu = menu
            End Sub
            Private ReadOnly Property Style As ContextMenuRenderStyle
                Get
                    Return menu.RenderStyle
                End Get
            End Property

            Protected Overrides Sub OnRenderMenuItemBackground(e As ToolStripItemRenderEventArgs)
                If e.Item.Selected AndAlso e.Item.Enabled Then
                    Using b As New SolidBrush(Style.SelectionBackColor)
                        e.Graphics.FillRectangle(b, New Rectangle(2, 0, e.Item.Width - 4, e.Item.Height))
                    End Using
                Else
                    MyBase.OnRenderMenuItemBackground(e)
                End If
            End Sub

            Protected Overrides Sub OnRenderItemText(e As ToolStripItemTextRenderEventArgs)
                e.Graphics.TextRenderingHint = Style.TextRenderingHint
                If e.Item.Selected AndAlso e.Item.Enabled Then e.TextColor = Style.SelectionForeColor
                MyBase.OnRenderItemText(e)
            End Sub

            Protected Overrides Sub OnRenderArrow(e As ToolStripArrowRenderEventArgs)
                e.ArrowColor = If(e.Item IsNot Nothing AndAlso e.Item.Selected, Style.SelectionArrowColor, Style.ArrowColor)
                MyBase.OnRenderArrow(e)
            End Sub

            Protected Overrides Sub OnRenderSeparator(e As ToolStripSeparatorRenderEventArgs)
                Dim y = e.Item.Height \ 2
                Using p As New Pen(Style.SeparatorColor)
                    e.Graphics.DrawLine(p, 4, y, e.Item.Width - 4, y)
                End Using
            End Sub

            Protected Overrides Sub OnRenderToolStripBorder(e As ToolStripRenderEventArgs)
                Using p As New Pen(Style.BorderColor)
                    e.Graphics.DrawRectangle(p, 0, 0, e.ToolStrip.Width - 1, e.ToolStrip.Height - 1)
                End Using
            End Sub
        End Class
    End Class
End Namespace
