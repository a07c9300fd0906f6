Namespace Global.modEntities

    ''' <summary>A row of the table receta_producto.</summary>
    Public Class receta_producto
        Inherits EntidadBase

    End Class

End Namespace
