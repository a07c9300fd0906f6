Namespace Global.modEntities

    ''' <summary>
    ''' An amount of a payment form in a cash session, by tipo: APERTURA, ARQUEO, CIERRE or
    ''' TRANSFERENCIA (through transferencia_linea_id; adicional "cierre" 1 marks the transfers of
    ''' the closing).
    ''' </summary>
    Public Class caja_forma_pago
        Inherits EntidadBase

        Public Property id As Integer
        Public Property caja_operacion_id As Integer
        Public Property forma_pago_id As Integer
        Public Property transferencia_linea_id As Integer
        Public Property tipo As String = ""
        Public Property importe As Decimal
        Public Property denominaciones As String = ""

        Private _CajaOperacion As caja_operacion
        Public ReadOnly Property CajaOperacion As caja_operacion
            Get
                Return Referencia(_CajaOperacion, "caja_operacion", caja_operacion_id)
            End Get
        End Property

        Private _FormaPago As forma_pago
        Public ReadOnly Property FormaPago As forma_pago
            Get
                If _FormaPago Is Nothing OrElse _FormaPago.id <> forma_pago_id Then _FormaPago = Nothing
                Return Referencia(_FormaPago, "forma_pago", forma_pago_id)
            End Get
        End Property

        Private _TransferenciaLinea As transferencia_linea
        ''' <summary>The transfer line (an empty one when there is none).</summary>
        Public ReadOnly Property TransferenciaLinea As transferencia_linea
            Get
                Return Referencia(_TransferenciaLinea, "transferencia_linea", transferencia_linea_id)
            End Get
        End Property

        ''' <summary>The denominations of the given amounts, those that have any, joined.</summary>
        Public Shared Function UnirDenominaciones(ByVal lst As List(Of caja_forma_pago)) As String
            Return String.Join(", ", lst.Where(Function(x) x IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(x.denominaciones)).Select(Function(x) x.denominaciones))
        End Function

        Public ReadOnly Property vEsTransferenciaDeCierre As Boolean
            Get
                Return hasAdicional("cierre", "1")
            End Get
        End Property

        ''' <summary>Whether the transfer of the line has not been received yet.</summary>
        Public ReadOnly Property vPendiente As Boolean
            Get
                If transferencia_linea_id = 0 Then Return False
                Dim Recibido = Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT COALESCE(t.proceso_recibido_id,0) FROM transferencia_linea tl JOIN transferencia t ON t.id=tl.transferencia_id WHERE tl.id=@p0", transferencia_linea_id)
                Return Recibido IsNot Nothing AndAlso CInt(Recibido) = 0
            End Get
        End Property

    End Class

End Namespace
