Namespace Global.modEntities

    ''' <summary>A row of the table usuario_sucursal.</summary>
    Public Class usuario_sucursal
        Inherits EntidadBase

    End Class

End Namespace
