Namespace Global.modEntities

    ''' <summary>A row of the table proveedor_proveedor_categoria.</summary>
    Public Class proveedor_proveedor_categoria
        Inherits EntidadBase

    End Class

End Namespace
