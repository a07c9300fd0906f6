Namespace Global.modEntities

    ''' <summary>A withholding (tarjeta_percepcion_id) deducted by a card settlement, or by one coupon when pago_tarjeta_id is set.</summary>
    Public Class tarjeta_liquidacion_gasto
        Inherits EntidadBase

        Public Property id As Integer
        Public Property tarjeta_liquidacion_id As Integer
        Public Property pago_tarjeta_id As Integer
        Public Property tarjeta_percepcion_id As Integer
        Public Property importe As Decimal

        Private _Tarjeta_percepcion As tarjeta_percepcion
        Public ReadOnly Property Tarjeta_percepcion As tarjeta_percepcion
            Get
                Return Referencia(_Tarjeta_percepcion, "tarjeta_percepcion", tarjeta_percepcion_id)
            End Get
        End Property

    End Class

End Namespace
