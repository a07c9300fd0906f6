Namespace Global.modEntities

    ''' <summary>A row of the table factura_linea.</summary>
    Public Class factura_linea
        Inherits EntidadBase

    End Class

End Namespace
