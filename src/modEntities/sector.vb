Namespace Global.modEntities

    ''' <summary>A row of the table sector.</summary>
    Public Class sector
        Inherits EntidadBase

    End Class

End Namespace
