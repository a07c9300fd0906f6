Namespace Global.modEntities

    ''' <summary>A row of the table gasto_linea.</summary>
    Public Class gasto_linea
        Inherits EntidadBase

    End Class

End Namespace
