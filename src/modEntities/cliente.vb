Namespace Global.modEntities

    ''' <summary>A row of the table cliente.</summary>
    Public Class cliente
        Inherits EntidadBase

    End Class

End Namespace
