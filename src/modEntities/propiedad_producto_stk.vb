Namespace Global.modEntities

    ''' <summary>A row of the table propiedad_producto_stk.</summary>
    Public Class propiedad_producto_stk
        Inherits EntidadBase

    End Class

End Namespace
