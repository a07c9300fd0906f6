Namespace Global.modEntities

    ''' <summary>A row of the table orden_producto_stk.</summary>
    Public Class orden_producto_stk
        Inherits EntidadBase

    End Class

End Namespace
