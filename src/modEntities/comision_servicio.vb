Namespace Global.modEntities

    ''' <summary>A row of the table comision_servicio.</summary>
    Public Class comision_servicio
        Inherits EntidadBase

    End Class

End Namespace
