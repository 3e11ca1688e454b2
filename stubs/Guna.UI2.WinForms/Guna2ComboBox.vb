' Stand-in for the Guna UI controls, written from how src/ uses them (not the vendor's code).
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.Guna.UI2.WinForms
    ''' <summary>
    ''' A ComboBox (all list behaviour is the framework's) that draws its own items: the highlighted
    ''' item in FocusedColor with white text, the rest in the box's colours.
    ''' </summary>
    Public Class Guna2ComboBox
        Inherits ComboBox

        Private _outerBackColor As Color = Color.Transparent

        Public Sub New()
            DrawMode = DrawMode.OwnerDrawFixed
            DropDownStyle = ComboBoxStyle.DropDownList
            MyBase.BackColor = Color.White
            ForeColor = Color.FromArgb(68, 88, 112)
            FocusedState = New BorderState(Me)
        End Sub

        ''' <summary>
        ''' The colour around the box. Held only: the box itself stays white, since a ComboBox
        ''' cannot take the Transparent the designers set here.
        ''' </summary>
        Public Shadows Property BackColor As Color
            Get
                Return _outerBackColor
            End Get
            Set(value As Color)
                _outerBackColor = value
            End Set
        End Property

        Public Property FocusedColor As Color = Color.FromArgb(94, 148, 255)
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property FocusedState As BorderState
        Public Property CustomizableEdges As Suite.CustomizableEdges = New Suite.CustomizableEdges()
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration()

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            Dim selected = (e.State And DrawItemState.Selected) = DrawItemState.Selected AndAlso
                           (e.State And DrawItemState.ComboBoxEdit) <> DrawItemState.ComboBoxEdit
            Dim back = If(selected, FocusedColor, MyBase.BackColor)
            Dim fore = If(selected, Color.White, If(Enabled, ForeColor, SystemColors.GrayText))
            Using b As New SolidBrush(back)
                e.Graphics.FillRectangle(b, e.Bounds)
            End Using
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                Dim r = e.Bounds
                r.X += 3
                r.Width -= 3
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, r, fore,
                                      TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
            End If
            MyBase.OnDrawItem(e)
        End Sub
    End Class
End Namespace
