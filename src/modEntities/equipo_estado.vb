Namespace Global.modEntities

    ''' <summary>A row of the table equipo_estado.</summary>
    Public Class equipo_estado
        Inherits EntidadBase

    End Class

End Namespace
