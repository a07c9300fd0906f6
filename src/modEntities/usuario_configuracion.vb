Namespace Global.modEntities

    ''' <summary>A row of the table usuario_configuracion.</summary>
    Public Class usuario_configuracion
        Inherits EntidadBase

    End Class

End Namespace
