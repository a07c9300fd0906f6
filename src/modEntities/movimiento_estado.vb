Namespace Global.modEntities

    ''' <summary>A kind of stock movement (table movimiento_estado): its name and its effect (INGRESO, EGRESO, NEUTRO).</summary>
    Public Class movimiento_estado
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property efecto As String = ""

    End Class

End Namespace
