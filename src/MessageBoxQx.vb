''' <summary>
''' Holds one process-wide flag, set through a write-only shared property.
''' </summary>
Public Class MessageBoxQx

    Private Shared _EnableGlass As Boolean

    Public Shared WriteOnly Property EnableGlass As Boolean
        Set(ByVal value As Boolean)
            _EnableGlass = value
        End Set
    End Property

End Class
