Namespace Global.modEntities

    ''' <summary>A row of the table entidad_caracteristica.</summary>
    Public Class entidad_caracteristica
        Inherits EntidadBase

    End Class

End Namespace
