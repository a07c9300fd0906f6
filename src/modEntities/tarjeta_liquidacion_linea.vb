Namespace Global.modEntities

    ''' <summary>A coupon (pago_tarjeta_id) paid by a card settlement.</summary>
    Public Class tarjeta_liquidacion_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property tarjeta_liquidacion_id As Integer
        Public Property pago_tarjeta_id As Integer
        Public Property importe As Decimal

        Private _Pago_tarjeta As pago_tarjeta
        Public ReadOnly Property Pago_tarjeta As pago_tarjeta
            Get
                ' The coupon this line pays, from pago_tarjeta_id; tarjeta_liquidacion takes its
                ' withholdings from this coupon's lst_TarjetaCuponGastos, while v_Total sums the
                ' line's own importe.
                Return Referencia(_Pago_tarjeta, "pago_tarjeta", pago_tarjeta_id)
            End Get
        End Property

    End Class

End Namespace
