Namespace Global.modEntities

    ''' <summary>A row of the table pago_retencion.</summary>
    Public Class pago_retencion
        Inherits EntidadBase

    End Class

End Namespace
