Namespace Global.modEntities

    ''' <summary>A row of the table servicio.</summary>
    Public Class servicio
        Inherits EntidadBase

    End Class

End Namespace
