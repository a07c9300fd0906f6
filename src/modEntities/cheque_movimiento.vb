Namespace Global.modEntities

    ''' <summary>A row of the table cheque_movimiento.</summary>
    Public Class cheque_movimiento
        Inherits EntidadBase

    End Class

End Namespace
