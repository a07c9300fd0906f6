Namespace Global.modEntities

    ''' <summary>A row of the table proveedor_categoria.</summary>
    Public Class proveedor_categoria
        Inherits EntidadBase

    End Class

End Namespace
