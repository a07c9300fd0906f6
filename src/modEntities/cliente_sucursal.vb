Namespace Global.modEntities

    ''' <summary>A row of the table cliente_sucursal.</summary>
    Public Class cliente_sucursal
        Inherits EntidadBase

    End Class

End Namespace
