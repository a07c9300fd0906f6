Namespace Global.modEntities

    ''' <summary>A row of the table pago_prov_proceso.</summary>
    Public Class pago_prov_proceso
        Inherits EntidadBase

    End Class

End Namespace
