Namespace Global.modEntities

    ''' <summary>A row of the table remito.</summary>
    Public Class remito
        Inherits EntidadBase

    End Class

End Namespace
