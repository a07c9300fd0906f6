Namespace Global.modEntities

    ''' <summary>A row of the table pago_ctacte.</summary>
    Public Class pago_ctacte
        Inherits EntidadBase

    End Class

End Namespace
