Namespace Global.modEntities

    ''' <summary>A row of the table orden_pago.</summary>
    Public Class orden_pago
        Inherits EntidadBase

    End Class

End Namespace
