''' <summary>
''' Exposes a read-only EditorSW property that always returns False.
''' </summary>
Public Class Dock_06
    Public ReadOnly Property EditorSW() As Boolean
        Get
            Return False
        End Get
    End Property
End Class
