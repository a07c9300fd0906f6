Namespace Global.modEntities

    ''' <summary>A row of the table remito_linea.</summary>
    Public Class remito_linea
        Inherits EntidadBase

    End Class

End Namespace
