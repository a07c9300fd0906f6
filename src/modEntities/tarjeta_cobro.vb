Namespace Global.modEntities

    ''' <summary>A row of the table tarjeta_cobro.</summary>
    Public Class tarjeta_cobro
        Inherits EntidadBase

    End Class

End Namespace
