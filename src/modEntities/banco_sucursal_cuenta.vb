Namespace Global.modEntities

    ''' <summary>A row of the table banco_sucursal_cuenta.</summary>
    Public Class banco_sucursal_cuenta
        Inherits EntidadBase

    End Class

End Namespace
