Namespace Global.modEntities

    ''' <summary>A row of the table relacion.</summary>
    Public Class relacion
        Inherits EntidadBase

    End Class

End Namespace
