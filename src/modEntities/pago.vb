Namespace Global.modEntities

    ''' <summary>A row of the table pago.</summary>
    Public Class pago
        Inherits EntidadBase

    End Class

End Namespace
