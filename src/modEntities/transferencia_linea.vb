Namespace Global.modEntities

    ''' <summary>A value of a transfer (table transferencia_linea): cash of an account, a cheque, a card or voucher payment, or a bank payment.</summary>
    Public Class transferencia_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property transferencia_id As Integer
        Public Property cuenta_id As Integer
        Public Property cheque_id As Integer
        Public Property pago_tarjeta_id As Integer
        Public Property pago_vale_id As Integer
        Public Property pago_cuenta_id As Integer
        Public Property importe As Decimal
        Public Property CajaFormaPago As caja_forma_pago

        Private _Transferencia As transferencia
        Public Property Transferencia As transferencia
            Get
                Return Referencia(_Transferencia, "transferencia", transferencia_id)
            End Get
            Set(value As transferencia)
                _Transferencia = value
            End Set
        End Property

        Private _Pago_Cuenta As pago_cuenta
        Public Property Pago_Cuenta As pago_cuenta
            Get
                Return Referencia(_Pago_Cuenta, "pago_cuenta", pago_cuenta_id)
            End Get
            Set(value As pago_cuenta)
                _Pago_Cuenta = value
            End Set
        End Property

    End Class

End Namespace
