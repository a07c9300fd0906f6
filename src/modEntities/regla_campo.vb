Namespace Global.modEntities

    ''' <summary>A row of the table regla_campo.</summary>
    Public Class regla_campo
        Inherits EntidadBase

    End Class

End Namespace
