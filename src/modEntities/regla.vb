Namespace Global.modEntities

    ''' <summary>A row of the table regla.</summary>
    Public Class regla
        Inherits EntidadBase

    End Class

End Namespace
