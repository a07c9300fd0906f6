Namespace Global.modEntities

    ''' <summary>A row of the table afip_tablas.</summary>
    Public Class afip_tablas
        Inherits EntidadBase

    End Class

End Namespace
