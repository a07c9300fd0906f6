Namespace Global.modEntities

    ''' <summary>A row of the table entidad.</summary>
    Public Class entidad
        Inherits EntidadBase

    End Class

End Namespace
