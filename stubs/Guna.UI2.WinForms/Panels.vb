' Stand-in for the Guna UI controls, written from how src/ uses them (not the vendor's code).
' The panel-like controls: gradient panel, shadow panel, plain panel, bordered container.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace Global.Guna.UI2.WinForms
    ''' <summary>
    ''' A panel filled with a four-corner gradient (FillColor top-left, FillColor2 top-right,
    ''' FillColor3 bottom-left, FillColor4 bottom-right) inside an optionally rounded border.
    ''' </summary>
    Public Class Guna2CustomGradientPanel
        Inherits Panel

        Private ReadOnly fills As Color() = {Color.White, Color.White, Color.White, Color.White}
        Private _borderColor As Color = Color.Black
        Private _borderRadius As Integer
        Private _borderThickness As Integer

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.UserPaint, True)
        End Sub

        Public Property FillColor As Color
            Get
                Return fills(0)
            End Get
            Set(value As Color)
                fills(0) = value : Invalidate()
            End Set
        End Property
        Public Property FillColor2 As Color
            Get
                Return fills(1)
            End Get
            Set(value As Color)
                fills(1) = value : Invalidate()
            End Set
        End Property
        Public Property FillColor3 As Color
            Get
                Return fills(2)
            End Get
            Set(value As Color)
                fills(2) = value : Invalidate()
            End Set
        End Property
        Public Property FillColor4 As Color
            Get
                Return fills(3)
            End Get
            Set(value As Color)
                fills(3) = value : Invalidate()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value : Invalidate()
            End Set
        End Property
        Public Property BorderRadius As Integer
            Get
                Return _borderRadius
            End Get
            Set(value As Integer)
                _borderRadius = value : Invalidate()
            End Set
        End Property
        Public Property BorderThickness As Integer
            Get
                Return _borderThickness
            End Get
            Set(value As Integer)
                _borderThickness = value : Invalidate()
            End Set
        End Property

        Public Property CustomizableEdges As Suite.CustomizableEdges = New Suite.CustomizableEdges()
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration()

        Private gradient As Bitmap
        Private gradientKey As String

        Private Shared Function Mix(a As Color, b As Color, t As Single) As Color
            Return Color.FromArgb(CInt(a.A + (CInt(b.A) - a.A) * t), CInt(a.R + (CInt(b.R) - a.R) * t),
                                  CInt(a.G + (CInt(b.G) - a.G) * t), CInt(a.B + (CInt(b.B) - a.B) * t))
        End Function

        ''' <summary>The fill: one colour, or the four corners blended across the panel (kept until size or colours change).</summary>
        Private Function MakeFill(r As Rectangle) As Brush
            If fills(0) = fills(1) AndAlso fills(0) = fills(2) AndAlso fills(0) = fills(3) Then Return New SolidBrush(fills(0))
            Dim key = String.Join(",", r.Width, r.Height, fills(0).ToArgb(), fills(1).ToArgb(), fills(2).ToArgb(), fills(3).ToArgb())
            If gradient Is Nothing OrElse key <> gradientKey Then
                If gradient IsNot Nothing Then gradient.Dispose()
                gradient = New Bitmap(r.Width, r.Height)
                gradientKey = key
                Using g = Graphics.FromImage(gradient)
                    For y = 0 To r.Height - 1
                        Dim t = If(r.Height > 1, y / CSng(r.Height - 1), 0.0F)
                        Dim left = Mix(fills(0), fills(2), t)
                        Dim right = Mix(fills(1), fills(3), t)
                        If left = right Then
                            Using b As New SolidBrush(left)
                                g.FillRectangle(b, 0, y, r.Width, 1)
                            End Using
                        Else
                            Using b As New LinearGradientBrush(New Rectangle(-1, y, r.Width + 2, 1), left, right, LinearGradientMode.Horizontal)
                                g.FillRectangle(b, 0, y, r.Width, 1)
                            End Using
                        End If
                    Next
                End Using
            End If
            Dim tb As New TextureBrush(gradient, WrapMode.Clamp)
            tb.TranslateTransform(r.X, r.Y)
            Return tb
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso gradient IsNot Nothing Then gradient.Dispose() : gradient = Nothing
            MyBase.Dispose(disposing)
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Dim r = ClientRectangle
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            Using b = MakeFill(r)
                PaintBox(e.Graphics, r, _borderRadius, CustomizableEdges, b, _borderColor, _borderThickness)
            End Using
        End Sub
    End Class

    ''' <summary>A panel drawn as a FillColor card with a soft ShadowColor shadow at its edges.</summary>
    Public Class Guna2ShadowPanel
        Inherits Panel

        ''' <summary>
        ''' ShadowColor is drawn here as four flat layers at alpha 18, each offset one more pixel,
        ''' under a square card. Guna's Guna2ShadowPanel also has Radius and ShadowDepth settings,
        ''' which this stub lacks.
        ''' </summary>
        Private Const Depth As Integer = 4
        Private _fill As Color = Color.White
        Private _shadow As Color = Color.Black

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.UserPaint, True)
            BackColor = Color.Transparent
        End Sub

        Public Property FillColor As Color
            Get
                Return _fill
            End Get
            Set(value As Color)
                _fill = value : Invalidate()
            End Set
        End Property

        Public Property ShadowColor As Color
            Get
                Return _shadow
            End Get
            Set(value As Color)
                _shadow = value : Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Dim r = ClientRectangle
            If r.Width <= 2 * Depth OrElse r.Height <= 2 * Depth Then Return
            ' Drop shadow: layers offset towards the bottom right, card on top.
            For i = 1 To Depth
                Using b As New SolidBrush(Color.FromArgb(18, _shadow))
                    e.Graphics.FillRectangle(b, New Rectangle(r.X + i, r.Y + i, r.Width - Depth, r.Height - Depth))
                End Using
            Next
            Using b As New SolidBrush(_fill)
                e.Graphics.FillRectangle(b, New Rectangle(r.X, r.Y, r.Width - Depth, r.Height - Depth))
            End Using
        End Sub
    End Class

    ''' <summary>A plain panel (transparent by default).</summary>
    Public Class Guna2Panel
        Inherits Panel

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        ''' <summary>
        ''' Guna2Panel here paints as a plain transparent Panel, and nothing reads these two
        ''' settings. Guna's Guna2Panel draws its own fill, border and rounded edges.
        ''' </summary>
        Public Property CustomizableEdges As Suite.CustomizableEdges = New Suite.CustomizableEdges()
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration()
    End Class

    ''' <summary>A container control painted in its BackColor with a (rounded) border.</summary>
    Public Class Guna2ContainerControl
        Inherits ContainerControl

        Private _borderColor As Color = Color.Black
        Private _borderRadius As Integer
        Private _borderThickness As Integer

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.UserPaint, True)
        End Sub

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value : Invalidate()
            End Set
        End Property
        Public Property BorderRadius As Integer
            Get
                Return _borderRadius
            End Get
            Set(value As Integer)
                _borderRadius = value : Invalidate()
            End Set
        End Property
        Public Property BorderThickness As Integer
            Get
                Return _borderThickness
            End Get
            Set(value As Integer)
                _borderThickness = value : Invalidate()
            End Set
        End Property

        Public Property CustomizableEdges As Suite.CustomizableEdges = New Suite.CustomizableEdges()
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration()

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            PaintBox(e.Graphics, ClientRectangle, _borderRadius, CustomizableEdges, Nothing, _borderColor, _borderThickness)
        End Sub
    End Class
End Namespace
