Namespace Global.modEntities

    ''' <summary>
    ''' A value moved by a transfer (table transferencia_linea): cash of an account, or the cheque, card
    ''' coupon, voucher or account payment it names, for importe in the account's currency.
    ''' </summary>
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

        ''' <summary>Whether the line moves cash: no cheque, card, voucher or bank payment.</summary>
        Public ReadOnly Property vEsEfectivo As Boolean
            Get
                ' cuenta_id takes no part: a line is cash only when all four document ids are 0,
                ' so cheque_id 12 with the rest 0 gives False.
                Return cheque_id = 0 AndAlso pago_tarjeta_id = 0 AndAlso pago_vale_id = 0 AndAlso pago_cuenta_id = 0
            End Get
        End Property

        Private _CajaFormaPago As caja_forma_pago
        ''' <summary>The cash-session amount that moved this line (empty when there is none).</summary>
        Public Property CajaFormaPago As caja_forma_pago
            Get
                ' A line not yet saved (id 0) is not queried, and a saved line with no matching
                ' caja_forma_pago row also gets an empty one, so the field is never Nothing after
                ' the first read and the query runs at most once; the setter replaces the value.
                If _CajaFormaPago Is Nothing Then _CajaFormaPago = If(If(id > 0, ConsultarUno(Of caja_forma_pago)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM caja_forma_pago WHERE transferencia_linea_id = @p0", id), Nothing), New caja_forma_pago)
                Return _CajaFormaPago
            End Get
            Set(value As caja_forma_pago)
                _CajaFormaPago = value
            End Set
        End Property

        Private _Transferencia As transferencia
        Public Property Transferencia As transferencia
            Get
                ' The parent transfer from transferencia_id; the setter fills only the backing
                ' field and leaves transferencia_id unchanged.
                Return Referencia(_Transferencia, "transferencia", transferencia_id)
            End Get
            Set(value As transferencia)
                _Transferencia = value
            End Set
        End Property

        Private _Pago_Cuenta As pago_cuenta
        Public Property Pago_Cuenta As pago_cuenta
            Get
                ' The account payment from pago_cuenta_id; vEsEfectivo is False whenever this id
                ' is not 0.
                Return Referencia(_Pago_Cuenta, "pago_cuenta", pago_cuenta_id)
            End Get
            Set(value As pago_cuenta)
                _Pago_Cuenta = value
            End Set
        End Property

        ''' <summary>
        ''' Plain text kept on the line; vComprobante and v_comprobante both return it unchanged.
        ''' </summary>
        Public Property comprobante As String = ""

        Private _Cuenta As cuenta
        Public ReadOnly Property Cuenta As cuenta
            Get
                Return Referencia(_Cuenta, "cuenta", cuenta_id)
            End Get
        End Property

        Public ReadOnly Property vComprobante As String
            Get
                Return comprobante
            End Get
        End Property

        Public ReadOnly Property v_comprobante As String
            Get
                Return vComprobante
            End Get
        End Property

        Public ReadOnly Property v_importePeso As Decimal
            Get
                ' Passes importe to Cotizar of the account's currency, so the result follows
                ' cuenta_id and that currency.
                Return Cuenta.Moneda.Cotizar(importe)
            End Get
        End Property

        Public ReadOnly Property v_cuentaDescripcion As String
            Get
                ' The description of the account named by cuenta_id.
                Return Cuenta.descripcion
            End Get
        End Property
    End Class

End Namespace
