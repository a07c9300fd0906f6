Namespace Global.modEntities

    ''' <summary>A row of the table comision_lista_precio.</summary>
    Public Class comision_lista_precio
        Inherits EntidadBase

    End Class

End Namespace
