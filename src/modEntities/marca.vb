Namespace Global.modEntities

    ''' <summary>A row of the table marca.</summary>
    Public Class marca
        Inherits EntidadBase

    End Class

End Namespace
