Namespace Global.modEntities

    ''' <summary>A row of the table producto.</summary>
    Public Class producto
        Inherits EntidadBase

    End Class

End Namespace
