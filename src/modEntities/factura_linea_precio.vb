Namespace Global.modEntities

    ''' <summary>A row of the table factura_linea_precio.</summary>
    Public Class factura_linea_precio
        Inherits EntidadBase

    End Class

End Namespace
