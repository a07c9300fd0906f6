Namespace Global.modEntities

    ''' <summary>A row of the table libro_iva.</summary>
    Public Class libro_iva
        Inherits EntidadBase

    End Class

End Namespace
