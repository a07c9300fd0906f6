Namespace Global.modEntities

    ''' <summary>A row of the table error_stock.</summary>
    Public Class error_stock
        Inherits EntidadBase

    End Class

End Namespace
