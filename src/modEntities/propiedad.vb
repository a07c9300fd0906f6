Namespace Global.modEntities

    ''' <summary>A row of the table propiedad.</summary>
    Public Class propiedad
        Inherits EntidadBase

    End Class

End Namespace
