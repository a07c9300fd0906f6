Namespace Global.modEntities

    ''' <summary>A row of the table inventario_diferencia.</summary>
    Public Class inventario_diferencia
        Inherits EntidadBase

    End Class

End Namespace
