Namespace Global.modEntities

    ''' <summary>A row of the table producto_stk.</summary>
    Public Class producto_stk
        Inherits EntidadBase

    End Class

End Namespace
