Namespace Global.modEntities

    ''' <summary>A row of the table pedido_linea.</summary>
    Public Class pedido_linea
        Inherits EntidadBase

    End Class

End Namespace
