Namespace Global.modEntities

    ''' <summary>A row of the table ordencompra_linea.</summary>
    Public Class ordencompra_linea
        Inherits EntidadBase

    End Class

End Namespace
