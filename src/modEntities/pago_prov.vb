Namespace Global.modEntities

    ''' <summary>A row of the table pago_prov.</summary>
    Public Class pago_prov
        Inherits EntidadBase

    End Class

End Namespace
