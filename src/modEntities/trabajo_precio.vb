Namespace Global.modEntities

    ''' <summary>A row of the table trabajo_precio.</summary>
    Public Class trabajo_precio
        Inherits EntidadBase

    End Class

End Namespace
