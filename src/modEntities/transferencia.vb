Namespace Global.modEntities

    ''' <summary>A row of the table transferencia.</summary>
    Public Class transferencia
        Inherits EntidadBase

    End Class

End Namespace
