Namespace Global.modEntities

    ''' <summary>A row of the table hoja_ruta_comprobante.</summary>
    Public Class hoja_ruta_comprobante
        Inherits EntidadBase

    End Class

End Namespace
