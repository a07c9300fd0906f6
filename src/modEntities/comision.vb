Namespace Global.modEntities

    ''' <summary>A row of the table comision.</summary>
    Public Class comision
        Inherits EntidadBase

    End Class

End Namespace
