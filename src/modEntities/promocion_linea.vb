Namespace Global.modEntities

    ''' <summary>A row of the table promocion_linea.</summary>
    Public Class promocion_linea
        Inherits EntidadBase

    End Class

End Namespace
