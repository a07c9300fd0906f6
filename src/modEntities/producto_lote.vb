Namespace Global.modEntities

    ''' <summary>A row of the table producto_lote.</summary>
    Public Class producto_lote
        Inherits EntidadBase

    End Class

End Namespace
