Namespace Global.modEntities

    ''' <summary>A row of the table log_categoria.</summary>
    Public Class log_categoria
        Inherits EntidadBase

    End Class

End Namespace
