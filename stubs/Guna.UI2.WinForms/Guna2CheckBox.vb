' Stand-in for the Guna UI controls, written from how src/ uses them (not the vendor's code).
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace Global.Guna.UI2.WinForms
    ''' <summary>A check box whose square is drawn in the CheckedState / UncheckedState colours.</summary>
    Public Class Guna2CheckBox
        Inherits CheckBox

        Private Const BoxSize As Integer = 15

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or
                     ControlStyles.SupportsTransparentBackColor, True)
            CheckedState = New CheckBoxState(Me, Color.FromArgb(94, 148, 255), Color.FromArgb(94, 148, 255))
            UncheckedState = New CheckBoxState(Me, Color.FromArgb(125, 137, 149), Color.FromArgb(125, 137, 149))
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property CheckedState As CheckBoxState
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property UncheckedState As CheckBoxState

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Dim g = e.Graphics
            Dim st = If(CheckState = CheckState.Unchecked, UncheckedState, CheckedState)
            Dim r As New Rectangle(0, (Height - BoxSize) \ 2, BoxSize, BoxSize)
            Dim fill = If(Enabled, st.FillColor, Color.FromArgb(200, 200, 200))
            Using b As New SolidBrush(fill)
                PaintBox(g, r, st.BorderRadius, Nothing, b, If(Enabled, st.BorderColor, Color.DarkGray), st.BorderThickness)
            End Using
            If CheckState = CheckState.Checked Then
                Dim old = g.SmoothingMode
                g.SmoothingMode = SmoothingMode.AntiAlias
                Using p As New Pen(Color.White, 2)
                    g.DrawLines(p, {New PointF(r.X + 3.5F, r.Y + 7.5F), New PointF(r.X + 6.5F, r.Y + 10.5F), New PointF(r.X + 11.5F, r.Y + 4.5F)})
                End Using
                g.SmoothingMode = old
            ElseIf CheckState = CheckState.Indeterminate Then
                Using b As New SolidBrush(Color.White)
                    g.FillRectangle(b, r.X + 4, r.Y + 6, BoxSize - 8, 3)
                End Using
            End If
            Dim textRect As New Rectangle(BoxSize + 4, 0, Math.Max(0, Width - BoxSize - 4), Height)
            TextRenderer.DrawText(g, Text, Font, textRect, If(Enabled, ForeColor, SystemColors.GrayText),
                                  TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class
End Namespace
