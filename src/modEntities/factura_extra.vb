Namespace Global.modEntities

    ''' <summary>A row of the table factura_extra.</summary>
    Public Class factura_extra
        Inherits EntidadBase

    End Class

End Namespace
