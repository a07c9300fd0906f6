Namespace Global.modEntities

    ''' <summary>A row of the table condicion_iva.</summary>
    Public Class condicion_iva
        Inherits EntidadBase

    End Class

End Namespace
