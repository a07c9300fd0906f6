Namespace Global.modEntities

    ''' <summary>A row of the table tarjeta_liquidacion.</summary>
    Public Class tarjeta_liquidacion
        Inherits EntidadBase

    End Class

End Namespace
