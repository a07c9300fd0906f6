Namespace Global.modEntities

    ''' <summary>A row of the table fiscal_lote_linea.</summary>
    Public Class fiscal_lote_linea
        Inherits EntidadBase

    End Class

End Namespace
