Namespace Global.modEntities

    ''' <summary>A row of the table producto_calculo.</summary>
    Public Class producto_calculo
        Inherits EntidadBase

    End Class

End Namespace
