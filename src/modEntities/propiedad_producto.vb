Namespace Global.modEntities

    ''' <summary>A row of the table propiedad_producto.</summary>
    Public Class propiedad_producto
        Inherits EntidadBase

    End Class

End Namespace
