' Stand-in for the Guna UI controls, written from how src/ uses them (not the vendor's code).
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.Guna.UI2.WinForms
    ''' <summary>Rounds the corners of TargetControl (a form, here) by clipping it to a rounded region.</summary>
    Public Class Guna2Elipse
        Inherits Component

        Private _target As Control
        Private _radius As Integer = 10

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property BorderRadius As Integer
            Get
                Return _radius
            End Get
            Set(value As Integer)
                _radius = value
                Apply()
            End Set
        End Property

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                If _target IsNot Nothing Then
                    RemoveHandler _target.SizeChanged, AddressOf TargetChanged
                    RemoveHandler _target.HandleCreated, AddressOf TargetChanged
                End If
                _target = value
                If _target IsNot Nothing Then
                    AddHandler _target.SizeChanged, AddressOf TargetChanged
                    AddHandler _target.HandleCreated, AddressOf TargetChanged
                End If
                Apply()
            End Set
        End Property

        Private Sub TargetChanged(sender As Object, e As EventArgs)
            Apply()
        End Sub

        Private Sub Apply()
            If _target Is Nothing OrElse _target.Width <= 0 OrElse _target.Height <= 0 Then Return
            Try
                Using path = RoundRect(New RectangleF(0, 0, _target.Width, _target.Height), _radius, Nothing)
                    Dim old = _target.Region
                    _target.Region = New Region(path)
                    If old IsNot Nothing Then old.Dispose()
                End Using
            Catch
                ' A platform that cannot shape the window keeps it square.
            End Try
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then TargetControl = Nothing
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
