Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A payment of a payment order in a payment form, booked under proceso_id: by cheque
    ''' (cheque_movimiento), by a ledger line (libro_diario_id: an advance, a current-account line),
    ''' to a supplier's bank account (pago_prov_cuenta) or with a card (pago_prov_tarjeta).
    ''' </summary>
    Public Class pago_prov
        Inherits EntidadBase

        Public Property id As Integer
        Public Property orden_pago_id As Integer
        Public Property proceso_id As Integer
        ''' <summary>
        ''' The ledger line this payment settles. LibroDiario and libroD both resolve it from this
        ''' key.
        ''' </summary>
        Public Property libro_diario_id As Integer
        Public Property forma_pago_id As Integer
        Public Property fecha As Date
        Public Property importe As Decimal
        ''' <summary>
        ''' Starts as "" rather than Nothing, so v_Detalle's blank test drops it cleanly when unset.
        ''' </summary>
        Public Property detalle As String = ""

        ''' <summary>
        ''' Reads the session connection on every use. Inside the shared Fill methods, the parameter
        ''' named Conn shadows this property, so those queries run on the caller's connection
        ''' instead.
        ''' </summary>
        Private Shared ReadOnly Property Conn As MySqlConnection
            Get
                Return ClsVariablesSesion.Instancia.getConn
            End Get
        End Property

        Private _Forma_pago As forma_pago
        Public ReadOnly Property Forma_pago As forma_pago
            Get
                Return Referencia(_Forma_pago, "forma_pago", forma_pago_id)
            End Get
        End Property

        Private _Orden_pago As orden_pago
        Public ReadOnly Property Orden_pago As orden_pago
            Get
                Return Referencia(_Orden_pago, "orden_pago", orden_pago_id)
            End Get
        End Property

        ''' <summary>
        ''' Reaching the number resolves the whole payment order through Orden_pago first.
        ''' </summary>
        Public ReadOnly Property NroOrden As Integer
            Get
                Return Orden_pago.nro_orden
            End Get
        End Property

        Private _Proceso As proceso
        Public ReadOnly Property Proceso As proceso
            Get
                Return Referencia(_Proceso, "proceso", proceso_id)
            End Get
        End Property

        Private _LibroDiario As libro_diario
        Public ReadOnly Property LibroDiario As libro_diario
            Get
                Return Referencia(_LibroDiario, "libro_diario", libro_diario_id)
            End Get
        End Property

        ''' <summary>
        ''' Alias of LibroDiario that shares its backing field, so both names return the same
        ''' reference.
        ''' </summary>
        Public ReadOnly Property libroD As libro_diario
            Get
                Return LibroDiario
            End Get
        End Property

        Private _ChequeMovimiento As cheque_movimiento
        Public ReadOnly Property ChequeMovimiento As cheque_movimiento
            Get
                ' With no cheque row, an empty cheque_movimiento is stored instead of Nothing. Its
                ' id stays 0, so callers can test id > 0, and the query does not run again for
                ' this instance.
                If _ChequeMovimiento Is Nothing Then _ChequeMovimiento = If(ConsultarUno(Of cheque_movimiento)(Conn, "SELECT * FROM cheque_movimiento WHERE pago_prov_id=@p0 ORDER BY id", id), New cheque_movimiento)
                Return _ChequeMovimiento
            End Get
        End Property

        Private _Pago_prov_cuenta As pago_prov_cuenta
        Public ReadOnly Property Pago_prov_cuenta As pago_prov_cuenta
            Get
                ' Same pattern as ChequeMovimiento: with no transfer row, an empty
                ' pago_prov_cuenta is kept, whose blank banco and cbu give an empty v_Descripcion.
                If _Pago_prov_cuenta Is Nothing Then _Pago_prov_cuenta = If(ConsultarUno(Of pago_prov_cuenta)(Conn, "SELECT * FROM pago_prov_cuenta WHERE pago_prov_id=@p0 ORDER BY id", id), New pago_prov_cuenta)
                Return _Pago_prov_cuenta
            End Get
        End Property

        Private _PagoProvTarjeta As pago_prov_tarjeta
        Public ReadOnly Property PagoProvTarjeta As pago_prov_tarjeta
            Get
                ' Same pattern for the card row. An empty pago_prov_tarjeta with id 0 stands for
                ' "not paid by card".
                If _PagoProvTarjeta Is Nothing Then _PagoProvTarjeta = If(ConsultarUno(Of pago_prov_tarjeta)(Conn, "SELECT * FROM pago_prov_tarjeta WHERE pago_prov_id=@p0 ORDER BY id", id), New pago_prov_tarjeta)
                Return _PagoProvTarjeta
            End Get
        End Property

        Private _lst_PagoProvProceso As List(Of pago_prov_proceso)
        Public ReadOnly Property lst_PagoProvProceso As List(Of pago_prov_proceso)
            Get
                ' Passes Hijos the child table, its foreign-key column pago_prov_id and this
                ' payment's id, so the list holds the operations this payment covered.
                Return Hijos(_lst_PagoProvProceso, "pago_prov_proceso", "pago_prov_id", id)
            End Get
        End Property

        ''' <summary>The transfer's detail: the supplier's bank account, and the payment's note.</summary>
        Public ReadOnly Property v_Detalle As String
            Get
                ' Joins only the non-blank parts. For example, description "A 123" with detalle
                ' "anticipo" gives "A 123 anticipo", while an empty description gives just
                ' "anticipo" with no leading space.
                Return String.Join(" ", {Pago_prov_cuenta.v_Descripcion, detalle}.Where(Function(x) Not String.IsNullOrWhiteSpace(x)))
            End Get
        End Property

        ''' <summary>
        ''' Looks payments up by their own ids, ordered by id.
        ''' </summary>
        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of pago_prov)
            Return Consultar(Of pago_prov)(Conn, "SELECT * FROM pago_prov WHERE id IN (@p0) ORDER BY id", Ids)
        End Function

        ''' <summary>
        ''' Loads every payment booked under the given processes.
        ''' </summary>
        Public Shared Function FillListByProcesoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of pago_prov)
            Return Consultar(Of pago_prov)(Conn, "SELECT * FROM pago_prov WHERE proceso_id IN (@p0) ORDER BY id", Ids)
        End Function

        ''' <summary>
        ''' Loads the payments of the given payment orders, ordered by id rather than by fecha.
        ''' </summary>
        Public Shared Function FillListByOrdenPagoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of pago_prov)
            Return Consultar(Of pago_prov)(Conn, "SELECT * FROM pago_prov WHERE orden_pago_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
