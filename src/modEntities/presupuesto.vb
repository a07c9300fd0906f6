Namespace Global.modEntities

    ''' <summary>A row of the table presupuesto.</summary>
    Public Class presupuesto
        Inherits EntidadBase

    End Class

End Namespace
