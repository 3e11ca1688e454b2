' Stand-in for the Guna UI controls, written from how src/ uses them (not the vendor's code).
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.Guna.UI2.WinForms
    ''' <summary>A button drawn as a filled (optionally rounded, bordered) shape with centred text.</summary>
    Public Class Guna2Button
        Inherits Button

        Private _fill As Color = Color.FromArgb(94, 148, 255)
        Private _borderColor As Color = Color.DarkGray
        Private _borderRadius As Integer
        Private _borderThickness As Integer

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or
                     ControlStyles.SupportsTransparentBackColor, True)
            DisabledState = New ButtonDisabledState(Me)
            BackColor = Color.Transparent
            ForeColor = Color.White
            Size = New Size(180, 45)
        End Sub

        Public Property FillColor As Color
            Get
                Return _fill
            End Get
            Set(value As Color)
                _fill = value
                Invalidate()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                Invalidate()
            End Set
        End Property

        Public Property BorderRadius As Integer
            Get
                Return _borderRadius
            End Get
            Set(value As Integer)
                _borderRadius = value
                Invalidate()
            End Set
        End Property

        Public Property BorderThickness As Integer
            Get
                Return _borderThickness
            End Get
            Set(value As Integer)
                _borderThickness = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Held only.</summary>
        Public Property Animated As Boolean

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property DisabledState As ButtonDisabledState
        Public Property CustomizableEdges As Suite.CustomizableEdges = New Suite.CustomizableEdges()
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration()

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Dim fill = If(Enabled, _fill, Pick(DisabledState.FillColor, Color.FromArgb(169, 169, 169)))
            Dim border = If(Enabled, _borderColor, Pick(DisabledState.BorderColor, _borderColor))
            Dim fore = If(Enabled, ForeColor, Pick(DisabledState.ForeColor, Color.FromArgb(141, 141, 141)))
            Using b As New SolidBrush(fill)
                PaintBox(e.Graphics, ClientRectangle, _borderRadius, CustomizableEdges, b, border, _borderThickness)
            End Using
            ' Only the text is drawn in this stub, while Guna's Guna2Button can also draw an Image
            ' beside its text.
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, fore,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or
                                  TextFormatFlags.WordBreak Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class
End Namespace
