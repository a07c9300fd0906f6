Namespace Global.modEntities

    ''' <summary>A row of the table billete_movimiento.</summary>
    Public Class billete_movimiento
        Inherits EntidadBase

    End Class

End Namespace
