Namespace Global.modEntities

    ''' <summary>A row of the table orden_produccion.</summary>
    Public Class orden_produccion
        Inherits EntidadBase

    End Class

End Namespace
