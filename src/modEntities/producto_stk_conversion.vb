Namespace Global.modEntities

    ''' <summary>A row of the table producto_stk_conversion.</summary>
    Public Class producto_stk_conversion
        Inherits EntidadBase

    End Class

End Namespace
