Namespace Global.modEntities

    ''' <summary>A row of the table zona.</summary>
    Public Class zona
        Inherits EntidadBase

    End Class

End Namespace
