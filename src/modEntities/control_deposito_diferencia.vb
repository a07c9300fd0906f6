Namespace Global.modEntities

    ''' <summary>A row of the table control_deposito_diferencia.</summary>
    Public Class control_deposito_diferencia
        Inherits EntidadBase

    End Class

End Namespace
