Namespace Global.modEntities

    ''' <summary>A row of the table prefactura_pago.</summary>
    Public Class prefactura_pago
        Inherits EntidadBase

    End Class

End Namespace
