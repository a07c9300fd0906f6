Namespace Global.modEntities

    ''' <summary>A row of the table orden_pago_linea.</summary>
    Public Class orden_pago_linea
        Inherits EntidadBase

    End Class

End Namespace
