Namespace Global.modEntities

    ''' <summary>A row of the table orden_entrega_linea.</summary>
    Public Class orden_entrega_linea
        Inherits EntidadBase

    End Class

End Namespace
