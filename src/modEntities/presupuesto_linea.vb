Namespace Global.modEntities

    ''' <summary>A row of the table presupuesto_linea.</summary>
    Public Class presupuesto_linea
        Inherits EntidadBase

    End Class

End Namespace
