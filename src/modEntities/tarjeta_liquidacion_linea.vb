Namespace Global.modEntities

    ''' <summary>A row of the table tarjeta_liquidacion_linea.</summary>
    Public Class tarjeta_liquidacion_linea
        Inherits EntidadBase

    End Class

End Namespace
