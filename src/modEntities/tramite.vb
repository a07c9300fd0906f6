Namespace Global.modEntities

    ''' <summary>A row of the table tramite.</summary>
    Public Class tramite
        Inherits EntidadBase

    End Class

End Namespace
