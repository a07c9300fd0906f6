Namespace Global.modEntities

    ''' <summary>A row of the table lista_precio.</summary>
    Public Class lista_precio
        Inherits EntidadBase

    End Class

End Namespace
