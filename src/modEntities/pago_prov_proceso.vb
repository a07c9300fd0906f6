Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' What a payment order pays of an operation (proc_id, a supplier invoice or expense): apagar in the
    ''' currency apagar_moneda_id, monto_pagado of it through the payment pago_prov_id.
    ''' conciliado and reg_real mark it as the ledger lines.
    ''' </summary>
    Public Class pago_prov_proceso
        Inherits EntidadBase

        Public Property id As Integer
        Public Property pago_prov_id As Integer
        Public Property orden_pago_id As Integer
        Public Property proc_id As Integer
        Public Property orden_pago_retencion_id As Integer
        Public Property moneda_id As Integer = 1
        Public Property apagar_moneda_id As Integer = 1
        Public Property apagar As Decimal
        Public Property monto_pagado As Decimal
        Public Property conciliado As Boolean = True
        Public Property reg_real As Boolean = True
        ''' <summary>apagar less monto_pagado, as the queries select it; callers may overwrite it.</summary>
        Public Property v_saldo As Decimal

        ''' <summary>The voucher, date and supplier of the paid operation, as the pending-payments report fills them.</summary>
        Public Property v_Comprobante As String = ""
        Public Property v_fecha As Date
        Public Property v_Proveedor As proveedor

        ''' <summary>What the payment paid of the operation, in its own currency (moneda_id).</summary>
        Public ReadOnly Property importe As Decimal
            Get
                Return monto_pagado
            End Get
        End Property

        Public ReadOnly Property v_Detalle As String
            Get
                Return pago_prov.v_Detalle
            End Get
        End Property

        ''' <summary>The retention of the order's retention row that this row pays (0: none).</summary>
        Public ReadOnly Property retencion_id As Integer
            Get
                If orden_pago_retencion_id = 0 Then Return 0
                Return CInt(If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT retencion_id FROM orden_pago_retencion WHERE id = @p0", orden_pago_retencion_id), 0))
            End Get
        End Property

        ''' <summary>The paid operation.</summary>
        Public ReadOnly Property proceso_id As Integer
            Get
                Return proc_id
            End Get
        End Property

        Private _pago_prov As pago_prov
        Public ReadOnly Property pago_prov As pago_prov
            Get
                Return Referencia(_pago_prov, "pago_prov", pago_prov_id)
            End Get
        End Property

        Private _Proceso As proceso
        Public ReadOnly Property Proceso As proceso
            Get
                Return Referencia(_Proceso, "proceso", proc_id)
            End Get
        End Property

        Private _APagarMoneda As moneda
        Public ReadOnly Property APagarMoneda As moneda
            Get
                If _APagarMoneda Is Nothing OrElse _APagarMoneda.id <> apagar_moneda_id Then _APagarMoneda = Nothing
                Return Referencia(_APagarMoneda, "moneda", apagar_moneda_id)
            End Get
        End Property

        Public ReadOnly Property v_APagarPeso As Decimal
            Get
                Return APagarMoneda.Cotizar(apagar)
            End Get
        End Property

        Private Const SELECT_PPP As String = "SELECT ppp.*, ppp.apagar-ppp.monto_pagado AS v_saldo FROM pago_prov_proceso ppp JOIN orden_pago op ON op.id=ppp.orden_pago_id"

        Private Shared Sub Comunes(ByVal F As Filtro, ByVal proveedor_id As Integer, ByVal conciliados As Boolean?, ByVal reg_real As Boolean?)
            If proveedor_id > 0 Then F.Donde("op.entidad_id IN (SELECT entidad_id FROM proveedor WHERE id=" & F.P(proveedor_id) & ")")
            If conciliados IsNot Nothing Then F.Donde("ppp.conciliado=" & F.P(conciliados.Value))
            If reg_real IsNot Nothing Then F.Donde("ppp.reg_real=" & F.P(reg_real.Value))
        End Sub

        ''' <summary>The rows of the orders dated desde..hasta (whole days; an unset end is open) of a supplier (0: all), reconciled or not and real or not (Nothing: both).</summary>
        Public Shared Function FillListByFilter(ByVal Conn As MySqlConnection, ByVal desde As Date, ByVal hasta As Date, ByVal proveedor_id As Integer, ByVal conciliados As Boolean?, ByVal reg_real As Boolean?) As List(Of pago_prov_proceso)
            Dim F As New Filtro
            If desde <> Date.MinValue Then F.Donde("op.fechahora>=" & F.P(desde.Date))
            If hasta <> Date.MinValue Then F.Donde("op.fechahora<" & F.P(hasta.Date.AddDays(1)))
            Comunes(F, proveedor_id, conciliados, reg_real)
            Return F.Consultar(Of pago_prov_proceso)(SELECT_PPP, "ORDER BY op.fechahora, ppp.id", Conn)
        End Function

        ''' <summary>The opening balance before desde: one row per currency to pay (id 0) summing apagar and monto_pagado of the supplier's earlier orders.</summary>
        Public Shared Function FillListSaldoAnterior(ByVal Conn As MySqlConnection, ByVal desde As Date, ByVal proveedor_id As Integer, ByVal conciliados As Boolean?, ByVal reg_real As Boolean?) As List(Of pago_prov_proceso)
            Dim F As New Filtro
            F.Donde("op.fechahora<" & F.P(desde.Date))
            Comunes(F, proveedor_id, conciliados, reg_real)
            Return F.Consultar(Of pago_prov_proceso)("SELECT 0 AS id, ppp.apagar_moneda_id, MIN(ppp.moneda_id) AS moneda_id, SUM(ppp.apagar) AS apagar, SUM(ppp.monto_pagado) AS monto_pagado, SUM(ppp.apagar-ppp.monto_pagado) AS v_saldo FROM pago_prov_proceso ppp JOIN orden_pago op ON op.id=ppp.orden_pago_id",
                                                     "GROUP BY ppp.apagar_moneda_id", Conn)
        End Function

        Public Shared Function FillListByPagoProvIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of pago_prov_proceso)
            Return Consultar(Of pago_prov_proceso)(Conn, "SELECT *, apagar-monto_pagado AS v_saldo FROM pago_prov_proceso WHERE pago_prov_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
