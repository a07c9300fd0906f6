Namespace Global.modEntities

    ''' <summary>A row of the table nota_contenido.</summary>
    Public Class nota_contenido
        Inherits EntidadBase

    End Class

End Namespace
