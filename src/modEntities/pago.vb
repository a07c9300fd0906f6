Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A payment of an invoice (factura_id) or a receipt (recibo_id) in a payment form: importe in its
    ''' currency with a surcharge of recargo percent; vuelto marks the change given back. A card,
    ''' current-account or cheque payment has its details in pago_tarjeta, pago_ctacte, cheque_movimiento.
    ''' </summary>
    Public Class pago
        Inherits EntidadBase

        Public Property id As Integer
        Public Property proceso_id As Integer
        Public Property factura_id As Integer
        Public Property recibo_id As Integer
        Public Property forma_pago_id As Integer
        Public Property moneda_id As Integer = 1
        Public Property importe As Decimal
        Public Property recargo As Decimal
        Public Property vuelto As Boolean
        ''' <summary>Whether the cash was deposited in a bank account.</summary>
        Public Property deposito As Boolean

        Private _Forma_pago As forma_pago
        Public Property Forma_pago As forma_pago
            Get
                Return Referencia(_Forma_pago, "forma_pago", forma_pago_id)
            End Get
            Set(value As forma_pago)
                _Forma_pago = value
            End Set
        End Property

        Private _Moneda As moneda
        Public ReadOnly Property Moneda As moneda
            Get
                Return Referencia(_Moneda, "moneda", moneda_id)
            End Get
        End Property

        Private _PagoTarjeta As pago_tarjeta
        ''' <summary>The card coupon of the payment (empty when none).</summary>
        Public ReadOnly Property PagoTarjeta As pago_tarjeta
            Get
                If _PagoTarjeta Is Nothing Then _PagoTarjeta = If(ConsultarUno(Of pago_tarjeta)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM pago_tarjeta WHERE pago_id=@p0 ORDER BY id", id), New pago_tarjeta)
                Return _PagoTarjeta
            End Get
        End Property

        Private _PagoCtaCte As pago_ctacte
        ''' <summary>The instalments of a current-account payment (empty when none).</summary>
        Public Property PagoCtaCte As pago_ctacte
            Get
                If _PagoCtaCte Is Nothing Then _PagoCtaCte = If(ConsultarUno(Of pago_ctacte)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM pago_ctacte WHERE pago_id=@p0 ORDER BY id", id), New pago_ctacte)
                Return _PagoCtaCte
            End Get
            Set(value As pago_ctacte)
                _PagoCtaCte = value
            End Set
        End Property

        Private _ChequeMovimiento As cheque_movimiento
        ''' <summary>The cheque of the payment (empty when none).</summary>
        Public ReadOnly Property ChequeMovimiento As cheque_movimiento
            Get
                If _ChequeMovimiento Is Nothing Then _ChequeMovimiento = If(ConsultarUno(Of cheque_movimiento)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM cheque_movimiento WHERE pago_id=@p0 ORDER BY id", id), New cheque_movimiento)
                Return _ChequeMovimiento
            End Get
        End Property

        Private _PagoRetencion As pago_retencion
        ''' <summary>The withholding suffered in the payment (empty when none).</summary>
        Public ReadOnly Property PagoRetencion As pago_retencion
            Get
                If _PagoRetencion Is Nothing Then _PagoRetencion = If(ConsultarUno(Of pago_retencion)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM pago_retencion WHERE pago_id=@p0 ORDER BY id", id), New pago_retencion)
                Return _PagoRetencion
            End Get
        End Property

        ''' <summary>The payment's detail: the card and coupon, the cheque, or the payment form's name.</summary>
        Public ReadOnly Property vFormaPago As String
            Get
                If PagoTarjeta.id > 0 Then Return PagoTarjeta.Tarjeta_Cobro.Tarjeta.nombre & " Cp:" & PagoTarjeta.cupon
                If ChequeMovimiento.id > 0 Then Return ChequeMovimiento.Cheque.vDetalle
                Return Forma_pago.nombre
            End Get
        End Property

        Public ReadOnly Property NombreFormaPago As String
            Get
                Return Forma_pago.nombre
            End Get
        End Property

        Public ReadOnly Property ImportePesos As Decimal
            Get
                Return Moneda.Cotizar(importe)
            End Get
        End Property

        ''' <summary>The amount in pesos.</summary>
        Public ReadOnly Property Monto As Decimal
            Get
                Return ImportePesos
            End Get
        End Property

        ''' <summary>The amount with its surcharge.</summary>
        Public ReadOnly Property v_total As Decimal
            Get
                Return importe * (1 + recargo / 100)
            End Get
        End Property

        ''' <summary>The coupon number of a card payment.</summary>
        Public ReadOnly Property nro_cupon As String
            Get
                Return PagoTarjeta.cupon
            End Get
        End Property

        ''' <summary>An instalment in pesos.</summary>
        Public ReadOnly Property v_importe_cuota As Decimal
            Get
                Return Moneda.Cotizar(PagoCtaCte.importe_cuota)
            End Get
        End Property

        ''' <summary>An instalment in the payment's currency.</summary>
        Public ReadOnly Property vImporteCuotaMoneda As Decimal
            Get
                Return PagoCtaCte.importe_cuota
            End Get
        End Property

        Public ReadOnly Property v_PrimerVencimiento As Date
            Get
                Return PagoCtaCte.primer_vencimiento
            End Get
        End Property

        Public Shared Function FillListByReciboIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of pago)
            Return Consultar(Of pago)(Conn, "SELECT * FROM pago WHERE recibo_id IN (@p0) ORDER BY id", Ids)
        End Function

        Public Shared Function FillListByFacturaIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of pago)
            Return Consultar(Of pago)(Conn, "SELECT * FROM pago WHERE factura_id IN (@p0) ORDER BY id", Ids)
        End Function

        Public Shared Function FillListByProcesoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of pago)
            Return Consultar(Of pago)(Conn, "SELECT * FROM pago WHERE proceso_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
