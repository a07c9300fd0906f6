Namespace Global.modEntities

    ''' <summary>A row of the table fiscal_lote.</summary>
    Public Class fiscal_lote
        Inherits EntidadBase

    End Class

End Namespace
