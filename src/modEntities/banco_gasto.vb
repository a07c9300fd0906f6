Namespace Global.modEntities

    ''' <summary>A row of the table banco_gasto.</summary>
    Public Class banco_gasto
        Inherits EntidadBase

    End Class

End Namespace
