Namespace Global.modEntities

    ''' <summary>A row of the table vehiculo.</summary>
    Public Class vehiculo
        Inherits EntidadBase

    End Class

End Namespace
