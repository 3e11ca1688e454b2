' Stand-in for the Guna UI controls, written from how src/ uses them (not the vendor's code).
' Shared pieces: the edge settings, the shadow decoration, the state objects the designers fill in,
' and the rounded-rectangle drawing the controls use.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace Global.Guna.UI2.WinForms.Suite
    ''' <summary>Which corners of a control are rounded (all by default).</summary>
    Public Class CustomizableEdges
        Public Property TopLeft As Boolean = True
        Public Property TopRight As Boolean = True
        Public Property BottomLeft As Boolean = True
        Public Property BottomRight As Boolean = True
    End Class
End Namespace

Namespace Global.Guna.UI2.WinForms
    ''' <summary>Held only: designers give it its own edge settings.</summary>
    Public Class ShadowDecoration
        ''' <summary>
        ''' No control here draws a shadow from this object. Guna's ShadowDecoration draws one when
        ''' its Enabled setting is on, and this stub has no such member.
        ''' </summary>
        Public Property CustomizableEdges As Suite.CustomizableEdges = New Suite.CustomizableEdges()
    End Class

    ''' <summary>Base of the state objects: a change repaints the owning control.</summary>
    Public MustInherit Class ControlState
        Private ReadOnly owner As Control
        Friend Sub New(owner As Control)
            Me.owner = owner
        End Sub
        Protected Sub Changed()
            If owner IsNot Nothing Then owner.Invalidate()
        End Sub
    End Class

    ''' <summary>Guna2Button.DisabledState.</summary>
    Public Class ButtonDisabledState
        Inherits ControlState
        Private _border, _customBorder, _fill, _fore As Color
        Friend Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
        Public Property BorderColor As Color
            Get
                Return _border
            End Get
            Set(value As Color)
                _border = value : Changed()
            End Set
        End Property
        Public Property CustomBorderColor As Color
            Get
                Return _customBorder
            End Get
            Set(value As Color)
                _customBorder = value : Changed()
            End Set
        End Property
        Public Property FillColor As Color
            Get
                Return _fill
            End Get
            Set(value As Color)
                _fill = value : Changed()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value : Changed()
            End Set
        End Property
    End Class

    ''' <summary>Guna2TextBox.DisabledState.</summary>
    Public Class TextBoxDisabledState
        Inherits ControlState
        Private _border, _fill, _fore, _placeholder As Color
        Friend Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
        Public Property BorderColor As Color
            Get
                Return _border
            End Get
            Set(value As Color)
                _border = value : Changed()
            End Set
        End Property
        Public Property FillColor As Color
            Get
                Return _fill
            End Get
            Set(value As Color)
                _fill = value : Changed()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value : Changed()
            End Set
        End Property
        Public Property PlaceholderForeColor As Color
            Get
                Return _placeholder
            End Get
            Set(value As Color)
                _placeholder = value : Changed()
            End Set
        End Property
    End Class

    ''' <summary>FocusedState / HoverState of the text and combo boxes: a border colour.</summary>
    Public Class BorderState
        Inherits ControlState
        Private _border As Color
        Friend Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
        Public Property BorderColor As Color
            Get
                Return _border
            End Get
            Set(value As Color)
                _border = value : Changed()
            End Set
        End Property
    End Class

    ''' <summary>Guna2CheckBox.CheckedState / UncheckedState: how the box is drawn.</summary>
    Public Class CheckBoxState
        Inherits ControlState
        Private _border, _fill As Color
        Private _radius As Integer
        Private _thickness As Integer = 1
        Friend Sub New(owner As Control, fill As Color, border As Color)
            MyBase.New(owner)
            _fill = fill : _border = border
        End Sub
        Public Property BorderColor As Color
            Get
                Return _border
            End Get
            Set(value As Color)
                _border = value : Changed()
            End Set
        End Property
        Public Property BorderRadius As Integer
            Get
                Return _radius
            End Get
            Set(value As Integer)
                _radius = value : Changed()
            End Set
        End Property
        Public Property BorderThickness As Integer
            Get
                Return _thickness
            End Get
            Set(value As Integer)
                _thickness = value : Changed()
            End Set
        End Property
        Public Property FillColor As Color
            Get
                Return _fill
            End Get
            Set(value As Color)
                _fill = value : Changed()
            End Set
        End Property
    End Class

    ''' <summary>Guna2ImageButton.HoverState / PressedState / CheckedState: image and its size.</summary>
    Public Class ImageState
        Inherits ControlState
        Private _image As Image
        Private _size As Size
        Friend Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value : Changed()
            End Set
        End Property
        Public Property ImageSize As Size
            Get
                Return _size
            End Get
            Set(value As Size)
                _size = value : Changed()
            End Set
        End Property
    End Class

    Friend Module Shapes
        ''' <summary>A rectangle whose corners (those the edges allow) are rounded by radius.</summary>
        Friend Function RoundRect(r As RectangleF, radius As Integer, edges As Suite.CustomizableEdges) As GraphicsPath
            Dim path As New GraphicsPath()
            Dim d As Single = Math.Min(radius * 2.0F, Math.Min(r.Width, r.Height))
            If radius <= 0 OrElse d < 1 Then
                path.AddRectangle(r)
                Return path
            End If
            Dim tl = edges Is Nothing OrElse edges.TopLeft
            Dim tr = edges Is Nothing OrElse edges.TopRight
            Dim br = edges Is Nothing OrElse edges.BottomRight
            Dim bl = edges Is Nothing OrElse edges.BottomLeft
            If tl Then path.AddArc(r.X, r.Y, d, d, 180, 90) Else path.AddLine(r.X, r.Y, r.X, r.Y)
            If tr Then path.AddArc(r.Right - d, r.Y, d, d, 270, 90) Else path.AddLine(r.Right, r.Y, r.Right, r.Y)
            If br Then path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90) Else path.AddLine(r.Right, r.Bottom, r.Right, r.Bottom)
            If bl Then path.AddArc(r.X, r.Bottom - d, d, d, 90, 90) Else path.AddLine(r.X, r.Bottom, r.X, r.Bottom)
            path.CloseFigure()
            Return path
        End Function

        ''' <summary>Fills the shape with fill, then draws its border (if thickness and colour allow).</summary>
        Friend Sub PaintBox(g As Graphics, bounds As Rectangle, radius As Integer, edges As Suite.CustomizableEdges,
                            fill As Brush, border As Color, thickness As Integer)
            Dim old = g.SmoothingMode
            g.SmoothingMode = If(radius > 0, SmoothingMode.AntiAlias, SmoothingMode.None)
            Dim r As RectangleF = bounds
            If thickness > 0 Then
                Dim half As Single = thickness / 2.0F
                r = New RectangleF(bounds.X + half, bounds.Y + half, bounds.Width - thickness, bounds.Height - thickness)
            End If
            If r.Width > 0 AndAlso r.Height > 0 Then
                Using path = RoundRect(r, radius, edges)
                    If fill IsNot Nothing Then g.FillPath(fill, path)
                    If thickness > 0 AndAlso border.A > 0 Then
                        Using p As New Pen(border, thickness)
                            g.DrawPath(p, path)
                        End Using
                    End If
                End Using
            End If
            g.SmoothingMode = old
        End Sub

        Friend Function Pick(c As Color, fallback As Color) As Color
            Return If(c.IsEmpty, fallback, c)
        End Function
    End Module
End Namespace
