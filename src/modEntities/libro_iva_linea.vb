Namespace Global.modEntities

    ''' <summary>A row of the table libro_iva_linea.</summary>
    Public Class libro_iva_linea
        Inherits EntidadBase

    End Class

End Namespace
