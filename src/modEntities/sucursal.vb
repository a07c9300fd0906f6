Namespace Global.modEntities

    ''' <summary>A row of the table sucursal.</summary>
    Public Class sucursal
        Inherits EntidadBase

    End Class

End Namespace
