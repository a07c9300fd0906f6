Namespace Global.modEntities

    ''' <summary>A row of the table proveedor.</summary>
    Public Class proveedor
        Inherits EntidadBase

    End Class

End Namespace
