Namespace Global.modEntities

    ''' <summary>A line of a payment order: an amount of a supplier invoice (factura_id), an expense (gasto_id) or a description.</summary>
    Public Class orden_pago_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property orden_pago_id As Integer
        Public Property factura_id As Integer
        Public Property gasto_id As Integer
        Public Property descripcion As String = ""
        Public Property importe As Decimal

        Private _Factura As factura
        Public ReadOnly Property Factura As factura
            Get
                Return Referencia(_Factura, "factura", factura_id)
            End Get
        End Property

        Private _Orden_pago As orden_pago
        Public ReadOnly Property Orden_pago As orden_pago
            Get
                Return Referencia(_Orden_pago, "orden_pago", orden_pago_id)
            End Get
        End Property

        ''' <summary>The invoice's number, else the description.</summary>
        Public ReadOnly Property nroComprobante As String
            Get
                Return If(factura_id > 0, Factura.v_PrefijoTipoNro, descripcion)
            End Get
        End Property

    End Class

End Namespace
