Namespace Global.modEntities

    ''' <summary>A service billed on an invoice (table factura_servicio), with the VAT condition it was billed under.</summary>
    Public Class factura_servicio
        Inherits EntidadBase

        Public Property id As Integer
        Public Property factura_id As Integer
        Public Property servicio_id As Integer
        Public Property condicion_iva_id As Integer
        Public Property importe As Decimal

        Public Shared Function GetAll() As List(Of factura_servicio)
            Return Todos(Of factura_servicio)("factura_servicio")
        End Function

    End Class

End Namespace
