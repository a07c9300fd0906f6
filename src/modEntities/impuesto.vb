Namespace Global.modEntities

    ''' <summary>A row of the table impuesto.</summary>
    Public Class impuesto
        Inherits EntidadBase

    End Class

End Namespace
