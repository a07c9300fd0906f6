Namespace Global.modEntities

    ''' <summary>A row of the table factura_impuesto.</summary>
    Public Class factura_impuesto
        Inherits EntidadBase

    End Class

End Namespace
