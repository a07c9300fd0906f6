Namespace Global.modEntities

    ''' <summary>A row of the table proceso_cat.</summary>
    Public Class proceso_cat
        Inherits EntidadBase

    End Class

End Namespace
