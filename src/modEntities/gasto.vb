Namespace Global.modEntities

    ''' <summary>A row of the table gasto.</summary>
    Public Class gasto
        Inherits EntidadBase

    End Class

End Namespace
