Namespace Global.modEntities

    ''' <summary>A row of the table orden.</summary>
    Public Class orden
        Inherits EntidadBase

    End Class

End Namespace
