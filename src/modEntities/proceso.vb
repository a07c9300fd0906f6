Namespace Global.modEntities

    ''' <summary>A row of the table proceso.</summary>
    Public Class proceso
        Inherits EntidadBase

    End Class

End Namespace
