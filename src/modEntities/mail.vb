Namespace Global.modEntities

    ''' <summary>A row of the table mail.</summary>
    Public Class mail
        Inherits EntidadBase

    End Class

End Namespace
