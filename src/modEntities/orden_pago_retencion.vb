Namespace Global.modEntities

    ''' <summary>A row of the table orden_pago_retencion.</summary>
    Public Class orden_pago_retencion
        Inherits EntidadBase

    End Class

End Namespace
