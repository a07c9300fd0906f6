Namespace Global.modEntities

    ''' <summary>A row of the table movimiento.</summary>
    Public Class movimiento
        Inherits EntidadBase

    End Class

End Namespace
