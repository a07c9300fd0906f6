Namespace Global.modEntities

    ''' <summary>A row of the table pedido.</summary>
    Public Class pedido
        Inherits EntidadBase

    End Class

End Namespace
