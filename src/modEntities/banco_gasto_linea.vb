Namespace Global.modEntities

    ''' <summary>A row of the table banco_gasto_linea.</summary>
    Public Class banco_gasto_linea
        Inherits EntidadBase

    End Class

End Namespace
