Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A card coupon of a payment: importe in cuotas of a charge plan (the column pago_tarjeta_id
    ''' holds the tarjeta_cobro id), coupon number cupon of the posnet batch lote.
    ''' </summary>
    Public Class pago_tarjeta
        Inherits EntidadBase

        Public Property id As Integer
        Public Property pago_id As Integer
        Public Property pago_tarjeta_id As Integer
        Public Property importe As Decimal
        Public Property cupon As String = ""
        Public Property lote As Integer
        Public Property cuotas As Integer = 1
        Public Property conciliado As Boolean

        Public ReadOnly Property tarjeta_cobro_id As Integer
            Get
                Return pago_tarjeta_id
            End Get
        End Property

        Private _Tarjeta_Cobro As tarjeta_cobro
        Public ReadOnly Property Tarjeta_Cobro As tarjeta_cobro
            Get
                Return Referencia(_Tarjeta_Cobro, "tarjeta_cobro", tarjeta_cobro_id)
            End Get
        End Property

        Public ReadOnly Property v_TarjetaNombre As String
            Get
                Return Tarjeta_Cobro.Tarjeta.nombre
            End Get
        End Property

        ''' <summary>The charge plan's name.</summary>
        Public ReadOnly Property v_plan As String
            Get
                Return Tarjeta_Cobro.nombre
            End Get
        End Property

        ''' <summary>Batch and coupon as "lote/cupon".</summary>
        Public ReadOnly Property v_cuponLote As String
            Get
                Return lote & "/" & cupon
            End Get
        End Property

        Private _fecha As Date?
        ''' <summary>The date of the payment's process.</summary>
        Public ReadOnly Property fecha As Date
            Get
                If _fecha Is Nothing Then _fecha = CDate(If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT pr.fechahora FROM pago pg JOIN proceso pr ON pr.id = pg.proceso_id WHERE pg.id = @p0", pago_id), Date.MinValue))
                Return _fecha.Value
            End Get
        End Property

        Private _Lote_ As lote
        Public ReadOnly Property Lote_ As lote
            Get
                Return Referencia(_Lote_, "lote", lote)
            End Get
        End Property

        Private _lst_TarjetaCuponGastos As List(Of tarjeta_liquidacion_gasto)
        ''' <summary>The withholdings of this coupon.</summary>
        Public ReadOnly Property lst_TarjetaCuponGastos As List(Of tarjeta_liquidacion_gasto)
            Get
                Return Hijos(_lst_TarjetaCuponGastos, "tarjeta_liquidacion_gasto", "pago_tarjeta_id", id)
            End Get
        End Property

        Public Shared Function FillListByPagoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of pago_tarjeta)
            Return Consultar(Of pago_tarjeta)(Conn, "SELECT * FROM pago_tarjeta WHERE pago_id IN (@p0) ORDER BY id", Ids)
        End Function

        ''' <summary>
        ''' The coupons of the payments made desde..hasta (whole days), of a card (0: all) and a batch
        ''' (0: all); liquidados keeps those a settlement paid, pendientes those none paid; of the
        ''' session's branch, or of all branches (todasSucursales), or of a cash register (caja_id).
        ''' </summary>
        Public Shared Function FillListByParameters(ByVal Conn As MySqlConnection, ByVal desde As Date, ByVal hasta As Date, ByVal tarjeta_id As Integer, ByVal lote As Integer,
                                                    ByVal liquidados As Boolean, ByVal pendientes As Boolean, ByVal p7 As Boolean, ByVal p8 As Boolean, ByVal todasSucursales As Boolean,
                                                    ByVal caja_id As Integer, ByVal p11 As Boolean) As List(Of pago_tarjeta)
            Dim F As New Filtro
            F.Donde("p.fechahora>=" & F.P(desde.Date))
            F.Donde("p.fechahora<" & F.P(hasta.Date.AddDays(1)))
            If tarjeta_id > 0 Then F.Donde("tc.tarjeta_id=" & F.P(tarjeta_id))
            If lote > 0 Then F.Donde("pt.lote=" & F.P(lote))
            Dim Liquidado = "EXISTS (SELECT 1 FROM tarjeta_liquidacion_linea tll WHERE tll.pago_tarjeta_id=pt.id)"
            If liquidados AndAlso Not pendientes Then F.Donde(Liquidado)
            If pendientes AndAlso Not liquidados Then F.Donde("NOT " & Liquidado)
            If Not todasSucursales Then F.Donde("p.sucursal_id=" & F.P(factura.SucursalSesion()))
            If caja_id > 0 Then F.Donde("p.caja_operacion_id IN (SELECT id FROM caja_operacion WHERE caja_id=" & F.P(caja_id) & ")")
            Return F.Consultar(Of pago_tarjeta)("SELECT pt.* FROM pago_tarjeta pt JOIN pago pg ON pg.id=pt.pago_id JOIN proceso p ON p.id=pg.proceso_id LEFT JOIN tarjeta_cobro tc ON tc.id=pt.pago_tarjeta_id", "ORDER BY p.fechahora, pt.id", Conn)
        End Function

    End Class

End Namespace
