Namespace Global.modEntities

    ''' <summary>A row of the table pago_tarjeta.</summary>
    Public Class pago_tarjeta
        Inherits EntidadBase

    End Class

End Namespace
