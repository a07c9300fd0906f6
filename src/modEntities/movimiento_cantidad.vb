Namespace Global.modEntities

    ''' <summary>A row of the table movimiento_cantidad.</summary>
    Public Class movimiento_cantidad
        Inherits EntidadBase

    End Class

End Namespace
