Namespace Global.modEntities

    ''' <summary>A row of the table pais.</summary>
    Public Class pais
        Inherits EntidadBase

    End Class

End Namespace
