Namespace Global.modEntities

    ''' <summary>A row of the table regla_aplica.</summary>
    Public Class regla_aplica
        Inherits EntidadBase

    End Class

End Namespace
