Namespace Global.modEntities

    ''' <summary>A row of the table lista_precio_producto.</summary>
    Public Class lista_precio_producto
        Inherits EntidadBase

    End Class

End Namespace
