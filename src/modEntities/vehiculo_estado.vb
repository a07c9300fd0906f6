Namespace Global.modEntities

    ''' <summary>A row of the table vehiculo_estado.</summary>
    Public Class vehiculo_estado
        Inherits EntidadBase

    End Class

End Namespace
