Namespace Global.modEntities

    ''' <summary>A row of the table libro_diario.</summary>
    Public Class libro_diario
        Inherits EntidadBase

    End Class

End Namespace
