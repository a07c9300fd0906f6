Namespace Global.modEntities

    ''' <summary>A row of the table forma_pago.</summary>
    Public Class forma_pago
        Inherits EntidadBase

    End Class

End Namespace
