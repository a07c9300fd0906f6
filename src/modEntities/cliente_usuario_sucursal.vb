Namespace Global.modEntities

    ''' <summary>A row of the table cliente_usuario_sucursal.</summary>
    Public Class cliente_usuario_sucursal
        Inherits EntidadBase

    End Class

End Namespace
