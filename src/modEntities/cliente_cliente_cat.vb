Namespace Global.modEntities

    ''' <summary>A row of the table cliente_cliente_cat.</summary>
    Public Class cliente_cliente_cat
        Inherits EntidadBase

    End Class

End Namespace
