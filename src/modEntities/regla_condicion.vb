Namespace Global.modEntities

    ''' <summary>A row of the table regla_condicion.</summary>
    Public Class regla_condicion
        Inherits EntidadBase

    End Class

End Namespace
