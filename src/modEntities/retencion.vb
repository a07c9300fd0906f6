Namespace Global.modEntities

    ''' <summary>A row of the table retencion.</summary>
    Public Class retencion
        Inherits EntidadBase

    End Class

End Namespace
