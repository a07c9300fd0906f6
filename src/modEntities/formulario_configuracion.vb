Namespace Global.modEntities

    ''' <summary>A row of the table formulario_configuracion.</summary>
    Public Class formulario_configuracion
        Inherits EntidadBase

    End Class

End Namespace
