Namespace Global.modEntities

    ''' <summary>A row of the table propiedad_valor.</summary>
    Public Class propiedad_valor
        Inherits EntidadBase

    End Class

End Namespace
