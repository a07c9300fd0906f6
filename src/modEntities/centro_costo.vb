Namespace Global.modEntities

    ''' <summary>A row of the table centro_costo.</summary>
    Public Class centro_costo
        Inherits EntidadBase

    End Class

End Namespace
