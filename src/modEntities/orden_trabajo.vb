Namespace Global.modEntities

    ''' <summary>A row of the table orden_trabajo.</summary>
    Public Class orden_trabajo
        Inherits EntidadBase

    End Class

End Namespace
