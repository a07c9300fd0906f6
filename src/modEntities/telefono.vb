Namespace Global.modEntities

    ''' <summary>A row of the table telefono.</summary>
    Public Class telefono
        Inherits EntidadBase

    End Class

End Namespace
