''' <summary>
''' The busy indicator shown around every request: a small borderless window that never takes
''' the focus or blocks input.
''' </summary>
Public Class CircularProgressBar
    Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
        Get
            Return True
        End Get
    End Property
End Class
