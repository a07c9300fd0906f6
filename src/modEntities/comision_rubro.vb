Namespace Global.modEntities

    ''' <summary>A row of the table comision_rubro.</summary>
    Public Class comision_rubro
        Inherits EntidadBase

    End Class

End Namespace
