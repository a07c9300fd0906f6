Namespace Global.modEntities

    ''' <summary>A row of the table factura.</summary>
    Public Class factura
        Inherits EntidadBase

    End Class

End Namespace
