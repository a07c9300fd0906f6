Namespace Global.modEntities

    ''' <summary>A row of the table factura_servicio.</summary>
    Public Class factura_servicio
        Inherits EntidadBase

    End Class

End Namespace
