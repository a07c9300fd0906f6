Namespace Global.modEntities

    ''' <summary>A row of the table caja_forma_pago.</summary>
    Public Class caja_forma_pago
        Inherits EntidadBase

    End Class

End Namespace
