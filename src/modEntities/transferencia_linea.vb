Namespace Global.modEntities

    ''' <summary>A row of the table transferencia_linea.</summary>
    Public Class transferencia_linea
        Inherits EntidadBase

    End Class

End Namespace
