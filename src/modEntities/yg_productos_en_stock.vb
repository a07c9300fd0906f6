Namespace Global.modEntities

    ''' <summary>A row of the table yg_productos_en_stock.</summary>
    Public Class yg_productos_en_stock
        Inherits EntidadBase

    End Class

End Namespace
