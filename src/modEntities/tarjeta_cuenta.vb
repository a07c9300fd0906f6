Namespace Global.modEntities

    ''' <summary>A row of the table tarjeta_cuenta.</summary>
    Public Class tarjeta_cuenta
        Inherits EntidadBase

    End Class

End Namespace
