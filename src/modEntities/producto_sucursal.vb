Namespace Global.modEntities

    ''' <summary>A row of the table producto_sucursal.</summary>
    Public Class producto_sucursal
        Inherits EntidadBase

    End Class

End Namespace
