Namespace Global.modEntities

    ''' <summary>A row of the table moneda_historico.</summary>
    Public Class moneda_historico
        Inherits EntidadBase

    End Class

End Namespace
