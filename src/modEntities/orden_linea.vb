Namespace Global.modEntities

    ''' <summary>A row of the table orden_linea.</summary>
    Public Class orden_linea
        Inherits EntidadBase

    End Class

End Namespace
