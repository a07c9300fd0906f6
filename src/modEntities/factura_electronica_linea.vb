Namespace Global.modEntities

    ''' <summary>A row of the table factura_electronica_linea.</summary>
    Public Class factura_electronica_linea
        Inherits EntidadBase

    End Class

End Namespace
