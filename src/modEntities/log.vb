Namespace Global.modEntities

    ''' <summary>A row of the table log.</summary>
    Public Class log
        Inherits EntidadBase

    End Class

End Namespace
