Namespace Global.modEntities

    ''' <summary>A row of the table cliente_categoria.</summary>
    Public Class cliente_categoria
        Inherits EntidadBase

    End Class

End Namespace
