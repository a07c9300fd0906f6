Namespace Global.modEntities

    ''' <summary>A row of the table comision_devengada.</summary>
    Public Class comision_devengada
        Inherits EntidadBase

    End Class

End Namespace
