Namespace Global.modEntities

    ''' <summary>A row of the table localidad.</summary>
    Public Class localidad
        Inherits EntidadBase

    End Class

End Namespace
