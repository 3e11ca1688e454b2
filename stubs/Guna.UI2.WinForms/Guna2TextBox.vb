' Stand-in for the Guna UI controls, written from how src/ uses them (not the vendor's code).
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.Guna.UI2.WinForms
    ''' <summary>
    ''' A bordered box around a borderless TextBox. The box's text, keys, clicks and changes are
    ''' raised as this control's own events; a placeholder shows while it is empty and unfocused.
    ''' </summary>
    <DefaultEvent("TextChanged")>
    Public Class Guna2TextBox
        Inherits UserControl

        Private ReadOnly box As TextBox
        Private ReadOnly hint As PlaceholderView
        Private _borderColor As Color = Color.FromArgb(213, 218, 223)
        Private _borderRadius As Integer
        Private _placeholderForeColor As Color = Color.FromArgb(193, 200, 207)
        ''' <summary>
        ''' In this stub the fill is fixed at white and the border (Thickness below) at one pixel,
        ''' while Guna's Guna2TextBox sets both through its FillColor and BorderThickness
        ''' properties.
        ''' </summary>
        Private ReadOnly fill As Color = Color.White
        Private Const Thickness As Integer = 1
        Private hovering As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw, True)
            DisabledState = New TextBoxDisabledState(Me)
            FocusedState = New BorderState(Me)
            HoverState = New BorderState(Me)
            box = New TextBox() With {.BorderStyle = BorderStyle.None, .BackColor = fill}
            hint = New PlaceholderView() With {.BackColor = fill, .ForeColor = _placeholderForeColor, .Cursor = Cursors.IBeam, .Visible = False}
            AddHandler box.TextChanged, Sub(s, e)
                                            UpdateHint()
                                            OnTextChanged(e)
                                        End Sub
            AddHandler box.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler box.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler box.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler box.Click, Sub(s, e) OnClick(e)
            AddHandler box.GotFocus, Sub(s, e) StateChanged()
            AddHandler box.LostFocus, Sub(s, e) StateChanged()
            AddHandler box.MouseEnter, Sub(s, e) SetHover(True)
            AddHandler box.MouseLeave, Sub(s, e) SetHover(False)
            AddHandler hint.MouseEnter, Sub(s, e) SetHover(True)
            AddHandler hint.MouseLeave, Sub(s, e) SetHover(False)
            AddHandler hint.Click, Sub(s, e)
                                       box.Focus()
                                       OnClick(e)
                                   End Sub
            Controls.Add(hint)
            Controls.Add(box)
            hint.BringToFront()
            BackColor = Color.Transparent
            ForeColor = Color.DimGray
            Cursor = Cursors.IBeam
            Size = New Size(200, 36)
        End Sub

        ' ---- text ----
        <Browsable(True), EditorBrowsable(EditorBrowsableState.Always),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
        Public Overrides Property Text As String
            Get
                If box Is Nothing Then Return MyBase.Text
                Return box.Text
            End Get
            Set(value As String)
                If box Is Nothing Then
                    MyBase.Text = value
                Else
                    box.Text = value
                End If
            End Set
        End Property

        ''' <summary>The text the box starts with (the same text as Text).</summary>
        Public Property DefaultText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Property PlaceholderText As String
            Get
                Return hint.Text
            End Get
            Set(value As String)
                hint.Text = value
                UpdateHint()
            End Set
        End Property

        Public Property PlaceholderForeColor As Color
            Get
                Return _placeholderForeColor
            End Get
            Set(value As Color)
                _placeholderForeColor = value
                ApplyColors()
            End Set
        End Property

        Public Property PasswordChar As Char
            Get
                Return box.PasswordChar
            End Get
            Set(value As Char)
                box.PasswordChar = value
            End Set
        End Property

        Public Property UseSystemPasswordChar As Boolean
            Get
                Return box.UseSystemPasswordChar
            End Get
            Set(value As Boolean)
                box.UseSystemPasswordChar = value
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return box.ReadOnly
            End Get
            Set(value As Boolean)
                box.ReadOnly = value
                ApplyColors()
            End Set
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property SelectedText As String
            Get
                Return box.SelectedText
            End Get
            Set(value As String)
                box.SelectedText = value
            End Set
        End Property

        Public Sub Clear()
            box.Clear()
        End Sub

        ' ---- look ----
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
                PerformLayout()
                Invalidate()
            End Set
        End Property

        ''' <summary>Held only.</summary>
        Public Property Animated As Boolean

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property DisabledState As TextBoxDisabledState
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property FocusedState As BorderState
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property HoverState As BorderState
        Public Property CustomizableEdges As Suite.CustomizableEdges = New Suite.CustomizableEdges()
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration()

        Private Sub SetHover(value As Boolean)
            hovering = value
            Invalidate()
        End Sub

        Private Sub StateChanged()
            UpdateHint()
            Invalidate()
        End Sub

        Private Sub UpdateHint()
            If box Is Nothing Then Return
            hint.Visible = box.TextLength = 0 AndAlso Not box.Focused AndAlso hint.Text.Length > 0
        End Sub

        Private Function CurrentFill() As Color
            If Not Enabled Then Return Pick(DisabledState.FillColor, fill)
            Return fill
        End Function

        Private Function CurrentBorder() As Color
            If Not Enabled Then Return Pick(DisabledState.BorderColor, _borderColor)
            If box IsNot Nothing AndAlso box.Focused AndAlso Not FocusedState.BorderColor.IsEmpty Then Return FocusedState.BorderColor
            If hovering AndAlso Not HoverState.BorderColor.IsEmpty Then Return HoverState.BorderColor
            Return _borderColor
        End Function

        Private Sub ApplyColors()
            If box Is Nothing Then Return
            Dim f = CurrentFill()
            box.BackColor = f
            hint.BackColor = f
            box.ForeColor = If(Enabled, ForeColor, Pick(DisabledState.ForeColor, ForeColor))
            hint.ForeColor = If(Enabled, _placeholderForeColor, Pick(DisabledState.PlaceholderForeColor, _placeholderForeColor))
            Invalidate()
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            ApplyColors()
        End Sub

        Protected Overrides Sub OnForeColorChanged(e As EventArgs)
            MyBase.OnForeColorChanged(e)
            ApplyColors()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            If box Is Nothing Then Return
            box.Font = Font
            hint.Font = Font
            PerformLayout()
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            MyBase.OnMouseEnter(e)
            SetHover(True)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            SetHover(False)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If box IsNot Nothing Then box.Focus()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If box IsNot Nothing Then box.Focus()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If box Is Nothing Then Return
            Dim inset = Thickness + Math.Max(6, _borderRadius \ 2)
            Dim w = Math.Max(1, Width - 2 * inset)
            Dim y = Math.Max(Thickness, (Height - box.Height) \ 2)
            box.SetBounds(inset, y, w, box.Height)
            Dim hh = Math.Max(box.Height, Font.Height)
            hint.SetBounds(inset, Math.Max(0, (Height - hh) \ 2), w, Math.Min(hh, Math.Max(1, Height)))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using b As New SolidBrush(CurrentFill())
                PaintBox(e.Graphics, ClientRectangle, _borderRadius, CustomizableEdges, b, CurrentBorder(), Thickness)
            End Using
        End Sub

        ''' <summary>The placeholder, laid over the empty box; a click on it goes to the box.</summary>
        Private Class PlaceholderView
            Inherits Control
            Public Sub New()
                SetStyle(ControlStyles.Selectable, False)
                SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                         ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            End Sub
            Protected Overrides Sub OnTextChanged(e As EventArgs)
                MyBase.OnTextChanged(e)
                Invalidate()
            End Sub
            Protected Overrides Sub OnPaint(e As PaintEventArgs)
                MyBase.OnPaint(e)
                TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, BackColor,
                                      TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or
                                      TextFormatFlags.NoPadding Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
            End Sub
        End Class
    End Class
End Namespace
