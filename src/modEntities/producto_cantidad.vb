Namespace Global.modEntities

    ''' <summary>A row of the table producto_cantidad.</summary>
    Public Class producto_cantidad
        Inherits EntidadBase

    End Class

End Namespace
