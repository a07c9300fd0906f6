Namespace Global.modEntities

    ''' <summary>A row of the table trabajo.</summary>
    Public Class trabajo
        Inherits EntidadBase

    End Class

End Namespace
