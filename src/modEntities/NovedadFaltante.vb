Namespace Global.modEntities

    ''' <summary>A news or shortage line of a delivery, printed under the invoice of rptFacturaRemito.</summary>
    Public Class NovedadFaltante
        Public Property Tipo As String = ""
        Public Property Descripcion As String = ""
        Public Property Cantidad As Decimal
        Public Property PrecioUnitario As Decimal
        Public Property Total As Decimal
    End Class

End Namespace
