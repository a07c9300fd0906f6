Namespace Global.modEntities

    ''' <summary>A row of the table forma_pago_sucursal.</summary>
    Public Class forma_pago_sucursal
        Inherits EntidadBase

    End Class

End Namespace
