Namespace Global.modEntities

    ''' <summary>A row of the table factura_electronica.</summary>
    Public Class factura_electronica
        Inherits EntidadBase

    End Class

End Namespace
