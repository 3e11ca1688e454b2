' Stand-in for the Guna UI controls, written from how src/ uses them (not the vendor's code).
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Windows.Forms

Namespace Global.Guna.UI2.WinForms
    ''' <summary>
    ''' A clickable image: Image drawn at ImageSize, centred (plus ImageOffset, turned by
    ''' ImageRotate degrees); while hovered it shows HoverState.Image / ImageSize, while pressed
    ''' PressedState.ImageSize; faded when disabled.
    ''' </summary>
    <DefaultEvent("Click")>
    Public Class Guna2ImageButton
        Inherits Control

        Private _image As Image
        Private _imageSize As New Size(64, 64)
        Private _imageOffset As Point
        Private _imageRotate As Single
        Private hovering, pressed As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.UserPaint, True)
            SetStyle(ControlStyles.Selectable, False)
            HoverState = New ImageState(Me)
            PressedState = New ImageState(Me)
            CheckedState = New ImageState(Me)
            BackColor = Color.Transparent
            Size = New Size(100, 100)
        End Sub

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value : Invalidate()
            End Set
        End Property
        Public Property ImageSize As Size
            Get
                Return _imageSize
            End Get
            Set(value As Size)
                _imageSize = value : Invalidate()
            End Set
        End Property
        Public Property ImageOffset As Point
            Get
                Return _imageOffset
            End Get
            Set(value As Point)
                _imageOffset = value : Invalidate()
            End Set
        End Property
        Public Property ImageRotate As Single
            Get
                Return _imageRotate
            End Get
            Set(value As Single)
                _imageRotate = value : Invalidate()
            End Set
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property HoverState As ImageState
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property PressedState As ImageState
        ''' <summary>Held only (the button is never checked).</summary>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property CheckedState As ImageState
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration()

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            MyBase.OnMouseEnter(e)
            hovering = True : Invalidate()
        End Sub
        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            hovering = False : pressed = False : Invalidate()
        End Sub
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button = MouseButtons.Left Then pressed = True : Invalidate()
        End Sub
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            pressed = False : Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim img = _image
            Dim sz = _imageSize
            If Enabled AndAlso hovering Then
                If HoverState.Image IsNot Nothing Then img = HoverState.Image
                If Not HoverState.ImageSize.IsEmpty Then sz = HoverState.ImageSize
            End If
            If Enabled AndAlso pressed AndAlso Not PressedState.ImageSize.IsEmpty Then sz = PressedState.ImageSize
            If img Is Nothing OrElse sz.Width <= 0 OrElse sz.Height <= 0 Then Return
            Dim g = e.Graphics
            Dim state = g.Save()
            g.TranslateTransform(Width / 2.0F + _imageOffset.X, Height / 2.0F + _imageOffset.Y)
            If _imageRotate <> 0 Then g.RotateTransform(_imageRotate)
            Dim dest As New Rectangle(-sz.Width \ 2, -sz.Height \ 2, sz.Width, sz.Height)
            If Enabled Then
                g.DrawImage(img, dest)
            Else
                Using attrs As New ImageAttributes()
                    attrs.SetColorMatrix(New ColorMatrix() With {.Matrix33 = 0.4F})
                    g.DrawImage(img, dest, 0, 0, img.Width, img.Height, GraphicsUnit.Pixel, attrs)
                End Using
            End If
            g.Restore(state)
        End Sub
    End Class
End Namespace
