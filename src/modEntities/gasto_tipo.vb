Namespace Global.modEntities

    ''' <summary>A row of the table gasto_tipo.</summary>
    Public Class gasto_tipo
        Inherits EntidadBase

    End Class

End Namespace
