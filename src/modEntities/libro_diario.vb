Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A journal entry line: an amount in debe or haber of an account (cuenta_id) for an operation
    ''' (proceso_id), an entity, a branch and a currency, due on vencimiento. conciliado marks lines
    ''' reconciled, reg_real lines of the real books. Instalments carry cuota of cuotas under the
    ''' same comprobante. adicionales holds extra ids as a JSON object.
    ''' </summary>
    Public Class libro_diario
        Inherits EntidadBase

        ''' <summary>The columns the queries select, with the table alias l.</summary>
        Public Const CAMPOS As String = "l.id, l.proceso_id, l.cuenta_id, l.entidad_id, l.sucursal_id, l.moneda_id, l.debe, l.haber, l.vencimiento, l.comprobante, l.cuota, l.cuotas, l.conciliado, l.reg_real, l.referencia, l.adicionales"

        Private Const DESDE_LD As String = " FROM libro_diario l JOIN proceso p ON p.id=l.proceso_id JOIN cuenta c ON c.id=l.cuenta_id"
        Private Const SELECT_LD As String = "SELECT " & CAMPOS & ", l.debe-l.haber AS saldo, p.fechahora, c.madre_id" & DESDE_LD
        Private Const SELECT_SALDO As String = "SELECT 0 AS id, 0 AS proceso_id, l.cuenta_id, l.entidad_id, MIN(l.sucursal_id) AS sucursal_id, l.moneda_id, SUM(l.debe) AS debe, SUM(l.haber) AS haber, SUM(l.debe)-SUM(l.haber) AS saldo, MAX(l.vencimiento) AS vencimiento, MAX(p.fechahora) AS fechahora, c.madre_id" & DESDE_LD
        Private Const GROUP_SALDO As String = "GROUP BY l.cuenta_id, l.entidad_id, l.moneda_id"

        Public Property id As Integer
        Public Property proceso_id As Integer
        Public Property cuenta_id As Integer
        Public Property entidad_id As Integer
        Public Property sucursal_id As Integer
        Public Property moneda_id As Integer = 1
        Public Property debe As Decimal
        Public Property haber As Decimal
        Public Property vencimiento As Date
        Public Property comprobante As String = ""
        Public Property cuota As Integer = 1
        Public Property cuotas As Integer = 1
        Public Property conciliado As Boolean = True
        Public Property reg_real As Boolean = True
        Public Property referencia As String = ""
        Public Property adicionales As String = ""
        ''' <summary>debe minus haber of the row, or of the group in the balance queries; callers may overwrite it.</summary>
        Public Property saldo As Decimal
        ''' <summary>The operation's date and time, as the queries select it.</summary>
        Public Property fechahora As Date
        Public Property v_imputa As Decimal
        Public Property vComprobante As String = ""
        Public Property vImputaAsiento As String = ""

        ''' <summary>The id of its process's invoice (0 when it has none).</summary>
        Public ReadOnly Property comprobante_id As Integer
            Get
                Return CInt(If(Escalar(Conn, "SELECT MIN(id) FROM factura WHERE proceso_id = @p0", proceso_id), 0))
            End Get
        End Property

        Protected _group_concat_id As String = ""
        ''' <summary>The ids of the lines grouped into this one, comma separated.</summary>
        Public Property group_concat_id As String
            Get
                Return _group_concat_id
            End Get
            Set(value As String)
                _group_concat_id = value
            End Set
        End Property

        Private Shared ReadOnly Property Conn As MySqlConnection
            Get
                Return ClsVariablesSesion.Instancia.getConn
            End Get
        End Property

#Region "Navegación"
        Private _Cuenta As cuenta
        Public Property Cuenta As cuenta
            Get
                If _Cuenta Is Nothing Then _Cuenta = If(PorId(Of cuenta)(Conn, "cuenta", cuenta_id), New cuenta)
                Return _Cuenta
            End Get
            Set(value As cuenta)
                _Cuenta = value
            End Set
        End Property

        Private _Sucursal As sucursal
        Public ReadOnly Property Sucursal As sucursal
            Get
                Return Mapeo.Referencia(_Sucursal, "sucursal", sucursal_id)
            End Get
        End Property

        Private _Proceso As proceso
        Public Property Proceso As proceso
            Get
                If _Proceso Is Nothing Then _Proceso = If(PorId(Of proceso)(Conn, "proceso", proceso_id), New proceso)
                Return _Proceso
            End Get
            Set(value As proceso)
                _Proceso = value
            End Set
        End Property

        Private _Moneda As moneda
        Public Property Moneda As moneda
            Get
                If _Moneda Is Nothing Then _Moneda = If(PorId(Of moneda)(Conn, "moneda", moneda_id), New moneda With {.id = moneda_id})
                Return _Moneda
            End Get
            Set(value As moneda)
                _Moneda = value
            End Set
        End Property

        Private _Entidad As entidad
        Public Property Entidad As entidad
            Get
                If _Entidad Is Nothing Then _Entidad = If(PorId(Of entidad)(Conn, "entidad", entidad_id), New entidad)
                Return _Entidad
            End Get
            Set(value As entidad)
                _Entidad = value
            End Set
        End Property

        Private _Banco_Conciliacion As banco_conciliacion
        ''' <summary>The line's bank reconciliation (an unreconciled one when there is none).</summary>
        Public ReadOnly Property Banco_Conciliacion As banco_conciliacion
            Get
                If _Banco_Conciliacion Is Nothing Then _Banco_Conciliacion = If(ConsultarUno(Of banco_conciliacion)(Conn, "SELECT * FROM banco_conciliacion WHERE libro_diario_id=@p0", id), New banco_conciliacion With {.libro_diario_id = id})
                Return _Banco_Conciliacion
            End Get
        End Property

        Private _Libro_Iva_Linea As libro_iva_linea
        Public Property Libro_Iva_Linea As libro_iva_linea
            Get
                If _Libro_Iva_Linea Is Nothing Then _Libro_Iva_Linea = If(ConsultarUno(Of libro_iva_linea)(Conn, "SELECT * FROM libro_iva_linea WHERE libro_diario_id=@p0", id), New libro_iva_linea)
                Return _Libro_Iva_Linea
            End Get
            Set(value As libro_iva_linea)
                _Libro_Iva_Linea = value
            End Set
        End Property

        ''' <summary>The payment form whose account is this line's account or its parent (Nothing when none).</summary>
        Public ReadOnly Property forma_pago As forma_pago
            Get
                Return ConsultarUno(Of forma_pago)(Conn, "SELECT * FROM forma_pago WHERE cuenta_id IN (@p0, @p1) AND cuenta_id<>0 ORDER BY cuenta_id=@p0 DESC, id", cuenta_id, Cuenta.madre_id)
            End Get
        End Property

        Public ReadOnly Property forma_pago_id As Integer?
            Get
                Dim Fp = forma_pago
                Return If(Fp Is Nothing, CType(Nothing, Integer?), Fp.id)
            End Get
        End Property
#End Region

#Region "Derivados"
        ''' <summary>debe minus haber.</summary>
        Public ReadOnly Property v_Importe As Decimal
            Get
                Return debe - haber
            End Get
        End Property

        ''' <summary>haber minus debe.</summary>
        Public ReadOnly Property v_ImporteAcreedor As Decimal
            Get
                Return haber - debe
            End Get
        End Property

        Public ReadOnly Property vDebePeso As Decimal
            Get
                Return Moneda.Cotizar(debe)
            End Get
        End Property

        Public ReadOnly Property vHaberPeso As Decimal
            Get
                Return Moneda.Cotizar(haber)
            End Get
        End Property

        ''' <summary>The amount in pesos (debe minus haber).</summary>
        Public ReadOnly Property v_relacion As Decimal
            Get
                Return Moneda.Cotizar(v_Importe)
            End Get
        End Property

        Public ReadOnly Property importe As Decimal
            Get
                Return v_Importe
            End Get
        End Property

        Public ReadOnly Property v_CuentaContableId As Integer
            Get
                Return cuenta_id
            End Get
        End Property

        Public ReadOnly Property ent_id As Integer
            Get
                Return entidad_id
            End Get
        End Property

        ''' <summary>The invoice the line refers to (adicional factura_id), 0 when none.</summary>
        Public ReadOnly Property factura_id As Integer
            Get
                Return Adicional("factura_id")
            End Get
        End Property

        Private _CuentaMadre As cuenta
        ''' <summary>The description of the account's parent account.</summary>
        Public ReadOnly Property vCuentaMadre As String
            Get
                Return Mapeo.Referencia(_CuentaMadre, "cuenta", Cuenta.madre_id).descripcion
            End Get
        End Property

        ''' <summary>The account of a tax line (the key of its impuesto).</summary>
        Public ReadOnly Property impid As Integer
            Get
                Return cuenta_id
            End Get
        End Property

        Public ReadOnly Property vEntidadAyN As String
            Get
                Return Entidad.ApeyNom
            End Get
        End Property

        ''' <summary>The kind of voucher: the operation's category.</summary>
        Public ReadOnly Property descripcion As String
            Get
                Return Proceso.v_CategoriaNombre
            End Get
        End Property

        Public ReadOnly Property comprobante_codigo As String
            Get
                Return comprobante
            End Get
        End Property

        Public ReadOnly Property cuota_cuotas As String
            Get
                Return If(cuotas > 1, cuota & "/" & cuotas, "")
            End Get
        End Property

        Public ReadOnly Property Cuenta_Descripcion As String
            Get
                Return Cuenta.descripcion
            End Get
        End Property

        Public ReadOnly Property fecha As Date
            Get
                Return If(fechahora = Date.MinValue, vencimiento, fechahora)
            End Get
        End Property

        Public ReadOnly Property nro_comprobante As String
            Get
                Return comprobante
            End Get
        End Property

        Public ReadOnly Property vAdiFacturaLineaID As Integer
            Get
                Return Adicional("factura_linea_id")
            End Get
        End Property

        Public ReadOnly Property vAdiOrdenTrabajoID As Integer
            Get
                Return Adicional("orden_trabajo_id")
            End Get
        End Property

        Public ReadOnly Property vAdiOrdenProdStkID As Integer
            Get
                Return Adicional("orden_producto_stk_id")
            End Get
        End Property

        Public ReadOnly Property vAdiOrdenMaterialID As Integer
            Get
                Return Adicional("orden_material_id")
            End Get
        End Property

        Public ReadOnly Property v_adi_FormaPagoID As Integer
            Get
                Return Adicional("forma_pago_id")
            End Get
        End Property

        Public ReadOnly Property v_adi_PlanFinanciacionId As Integer
            Get
                Return Adicional("plan_financiacion_id")
            End Get
        End Property

        ''' <summary>An integer value of adicionales (a JSON object), 0 when absent.</summary>
        Private Function Adicional(ByVal Clave As String) As Integer
            If String.IsNullOrWhiteSpace(adicionales) Then Return 0
            Try
                Dim V = Newtonsoft.Json.Linq.JObject.Parse(adicionales).GetValue(Clave, StringComparison.OrdinalIgnoreCase)
                Return If(V Is Nothing, 0, CInt(V))
            Catch ex As Newtonsoft.Json.JsonException
                Return 0
            End Try
        End Function
#End Region

        Public Function Clone() As libro_diario
            Return DirectCast(MemberwiseClone(), libro_diario)
        End Function

#Region "Filtros"
        Private Shared Function SinFecha(ByVal Fecha As Date) As Boolean
            Return Fecha = Date.MinValue
        End Function

        ''' <summary>Whole days from desde to hasta, both included; a missing end leaves that side open.</summary>
        Private Shared Sub Fechas(ByVal F As Filtro, ByVal Columna As String, ByVal desde As Date, ByVal hasta As Date)
            If Not SinFecha(desde) Then F.Donde(Columna & ">=" & F.P(desde.Date))
            If Not SinFecha(hasta) Then F.Donde(Columna & "<" & F.P(hasta.Date.AddDays(1)))
        End Sub

        ''' <summary>The accounts given, and with incluirHijas their child accounts too.</summary>
        Private Shared Sub Cuentas(ByVal F As Filtro, ByVal Ids As IEnumerable(Of Integer), ByVal incluirHijas As Boolean)
            If Ids Is Nothing Then Return
            Dim Lista = Ids.ToList
            If incluirHijas Then
                Dim P = F.P(Lista)
                F.Donde("(l.cuenta_id IN (" & P & ") OR c.madre_id IN (" & P & "))")
            Else
                F.Donde("l.cuenta_id IN (" & F.P(Lista) & ")")
            End If
        End Sub

        Private Shared Function Ids(ByVal Texto As String) As List(Of Integer)
            Return (If(Texto, "")).Split(","c).Where(Function(x) IsNumeric(x)).Select(Function(x) CInt(x)).ToList
        End Function

        Private Shared Sub Comunes(ByVal F As Filtro, ByVal entidad_id As Integer, ByVal sucursal_id As Integer, ByVal conciliados As Boolean?, ByVal reg_real As Boolean?, Optional ByVal lstSucIds As List(Of Integer) = Nothing)
            If entidad_id > 0 Then F.Donde("l.entidad_id=" & F.P(entidad_id))
            If sucursal_id > 0 Then
                F.Donde("l.sucursal_id=" & F.P(sucursal_id))
            ElseIf lstSucIds IsNot Nothing AndAlso lstSucIds.Count > 0 Then
                F.Donde("l.sucursal_id IN (" & F.P(lstSucIds) & ")")
            End If
            If conciliados IsNot Nothing Then F.Donde("l.conciliado=" & F.P(conciliados.Value))
            If reg_real IsNot Nothing Then F.Donde("l.reg_real=" & F.P(reg_real.Value))
        End Sub

        ''' <summary>The accounts of the payment forms of a type that apply to CLIENTE or PROVEEDOR, and their children.</summary>
        Private Shared Sub CuentasFormaPago(ByVal F As Filtro, ByVal tipo As String, ByVal aplicable As String)
            Dim SqlCuentas = "SELECT cuenta_id FROM forma_pago WHERE tipo=" & F.P(tipo) & " AND aplicable LIKE " & F.P("%" & aplicable & "%")
            F.Donde("(l.cuenta_id IN (" & SqlCuentas & ") OR c.madre_id IN (" & SqlCuentas & "))")
        End Sub
#End Region

#Region "Consultas"
        Public Shared Function FillListByProcesoIds(ByVal ProcesoIds As List(Of Integer), ByVal Conn As MySqlConnection, Optional ByVal conciliado As Boolean? = Nothing) As List(Of libro_diario)
            Dim F As New Filtro
            F.Donde("l.proceso_id IN (" & F.P(ProcesoIds) & ")")
            If conciliado IsNot Nothing Then F.Donde("l.conciliado=" & F.P(conciliado.Value))
            Return F.Consultar(Of libro_diario)(SELECT_LD, "ORDER BY l.proceso_id, l.id", Conn)
        End Function

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of libro_diario)
            Dim F As New Filtro
            F.Donde("l.id IN (" & F.P(Ids) & ")")
            Return F.Consultar(Of libro_diario)(SELECT_LD, "ORDER BY l.id", Conn)
        End Function

        ''' <summary>
        ''' Lines of the given accounts (with incluirHijas, also of their child accounts) dated by
        ''' vencimiento (porVencimiento) or by the operation date, within desde..hasta (either end may be
        ''' open), of an entity, a branch or a list of branches, reconciled or not, real or not.
        ''' soloPesos keeps moneda 1, soloConEntidad lines with an entity, lstEntidadIds a list of
        ''' entities, comprobante one voucher; agruparPorProceso sums per operation and account,
        ''' agruparPorEntidad per entity, account and currency; ordenarPorVencimiento orders by due date.
        ''' </summary>
        Public Shared Function FillListGenerico(ByVal Conn As MySqlConnection, ByVal lstCuentaIds As List(Of Integer), ByVal desde As Date, ByVal hasta As Date,
                                                ByVal entidad_id As Integer, ByVal sucursal_id As Integer, ByVal conciliados As Boolean?, ByVal reg_real As Boolean?,
                                                Optional ByVal porVencimiento As Boolean = True, Optional ByVal incluirHijas As Boolean = False, Optional ByVal soloPesos As Boolean = False,
                                                Optional ByVal soloConEntidad As Boolean = False, Optional ByVal lstEntidadIds As List(Of Integer) = Nothing, Optional ByVal comprobante As String = "",
                                                Optional ByVal agruparPorProceso As Boolean = False, Optional ByVal ordenarPorVencimiento As Boolean = False, Optional ByVal agruparPorEntidad As Boolean = False,
                                                Optional ByVal lstSucIds As List(Of Integer) = Nothing) As List(Of libro_diario)
            Dim F As New Filtro
            Cuentas(F, lstCuentaIds, incluirHijas)
            Fechas(F, If(porVencimiento, "l.vencimiento", "p.fecha_operacion"), desde, hasta)
            Comunes(F, entidad_id, sucursal_id, conciliados, reg_real, lstSucIds)
            If soloPesos Then F.Donde("l.moneda_id=1")
            If soloConEntidad Then F.Donde("l.entidad_id>0")
            If lstEntidadIds IsNot Nothing AndAlso lstEntidadIds.Count > 0 Then F.Donde("l.entidad_id IN (" & F.P(lstEntidadIds) & ")")
            If Not String.IsNullOrWhiteSpace(comprobante) Then F.Donde("l.comprobante=" & F.P(comprobante))
            Dim Orden = If(ordenarPorVencimiento, "ORDER BY l.vencimiento, l.id", "ORDER BY p.fecha_operacion, l.id")
            If agruparPorProceso Then
                Return F.Consultar(Of libro_diario)(SELECT_SALDO.Replace("0 AS proceso_id", "l.proceso_id").Replace("0 AS id", "MIN(l.id) AS id"), "GROUP BY l.proceso_id, l.cuenta_id, l.moneda_id ORDER BY MIN(l.vencimiento)", Conn)
            ElseIf agruparPorEntidad Then
                Return F.Consultar(Of libro_diario)(SELECT_SALDO, GROUP_SALDO, Conn)
            End If
            Return F.Consultar(Of libro_diario)(SELECT_LD, Orden, Conn)
        End Function

        ''' <summary>
        ''' A client's current-account lines (CTA CTE payment forms for clients) by operation date
        ''' within desde..hasta. agruparSaldo returns one balance row per account and currency
        ''' (proceso_id 0) instead of the lines; porVencimiento dates the lines by vencimiento instead.
        ''' </summary>
        Public Shared Function FillEstCtaCliFechaOperacion(ByVal cliente_id As Integer, ByVal desde As Date, ByVal hasta As Date,
                                                           Optional ByVal agruparSaldo As Boolean = False, Optional ByVal porVencimiento As Boolean = False,
                                                           Optional ByVal lstSucIds As List(Of Integer) = Nothing, Optional ByVal lstCuentaIds As List(Of Integer) = Nothing,
                                                           Optional ByVal conciliados As Boolean? = Nothing, Optional ByVal soloCtaCte As Boolean = True) As List(Of libro_diario)
            Dim F As New Filtro
            F.Donde("l.entidad_id=" & F.P(cliente_id))
            If lstCuentaIds IsNot Nothing AndAlso lstCuentaIds.Count > 0 Then
                Cuentas(F, lstCuentaIds, True)
            ElseIf soloCtaCte Then
                CuentasFormaPago(F, "CTA CTE", "CLIENTE")
            End If
            Fechas(F, If(porVencimiento, "l.vencimiento", "p.fecha_operacion"), desde, hasta)
            Comunes(F, 0, 0, conciliados, Nothing, lstSucIds)
            If agruparSaldo Then Return F.Consultar(Of libro_diario)(SELECT_SALDO, GROUP_SALDO)
            Return F.Consultar(Of libro_diario)(SELECT_LD, "ORDER BY p.fecha_operacion, l.id")
        End Function

        ''' <summary>A client's current-account lines due within desde..hasta.</summary>
        Public Shared Function FillEstadoCuentaCli(ByVal desde As Date, ByVal hasta As Date, ByVal cliente_id As Integer) As List(Of libro_diario)
            Return FillEstCtaCliFechaOperacion(cliente_id, desde, hasta, False, True)
        End Function

        ''' <summary>
        ''' The open instalments of the clients' current accounts: one row per entity, voucher, instalment
        ''' and account with the sum of debe and haber and the ids of its lines in group_concat_id.
        ''' Instalments paid off are left out unless incluirSaldadas.
        ''' </summary>
        Public Shared Function FillListByCuotasCliente(ByVal Conn As MySqlConnection, ByVal entidad_id As Integer, Optional ByVal desde As Date = Nothing,
                                                       Optional ByVal soloVencidas As Boolean = False, Optional ByVal comprobante As String = "",
                                                       Optional ByVal lstSucursales As List(Of sucursal) = Nothing, Optional ByVal conciliados As Boolean? = Nothing,
                                                       Optional ByVal vencimiento As Date? = Nothing, Optional ByVal lstEntidadIds As List(Of Integer) = Nothing,
                                                       Optional ByVal cuenta_id As Integer = 0, Optional ByVal incluirSaldadas As Boolean = False,
                                                       Optional ByVal soloCtaCte As Boolean = True) As List(Of libro_diario)
            Dim F As New Filtro
            If cuenta_id > 0 Then
                Cuentas(F, {cuenta_id}, True)
            ElseIf soloCtaCte Then
                CuentasFormaPago(F, "CTA CTE", "CLIENTE")
            End If
            If entidad_id > 0 Then F.Donde("l.entidad_id=" & F.P(entidad_id))
            If lstEntidadIds IsNot Nothing AndAlso lstEntidadIds.Count > 0 Then F.Donde("l.entidad_id IN (" & F.P(lstEntidadIds) & ")")
            If lstSucursales IsNot Nothing AndAlso lstSucursales.Count > 0 Then F.Donde("l.sucursal_id IN (" & F.P(lstSucursales.Select(Function(s) s.id).ToList) & ")")
            If conciliados IsNot Nothing Then F.Donde("l.conciliado=" & F.P(conciliados.Value))
            If Not String.IsNullOrWhiteSpace(comprobante) Then F.Donde("l.comprobante=" & F.P(comprobante))
            Fechas(F, "l.vencimiento", desde, If(vencimiento, Date.MinValue))
            If soloVencidas Then F.Donde("l.vencimiento<" & F.P(Today))
            Dim Sql = "SELECT MIN(l.id) AS id, MIN(l.proceso_id) AS proceso_id, l.cuenta_id, l.entidad_id, MIN(l.sucursal_id) AS sucursal_id, l.moneda_id, SUM(l.debe) AS debe, SUM(l.haber) AS haber, SUM(l.debe)-SUM(l.haber) AS saldo," &
                      " MIN(l.vencimiento) AS vencimiento, l.comprobante, l.cuota, MAX(l.cuotas) AS cuotas, MIN(p.fechahora) AS fechahora, c.madre_id, CAST(GROUP_CONCAT(l.id) AS CHAR) AS group_concat_id" & DESDE_LD
            Return F.Consultar(Of libro_diario)(Sql, "GROUP BY l.entidad_id, l.comprobante, l.cuota, l.cuenta_id, l.moneda_id" &
                                                If(incluirSaldadas, "", " HAVING ROUND(SUM(l.debe)-SUM(l.haber), 2)<>0") & " ORDER BY MIN(l.vencimiento), l.comprobante, l.cuota", Conn)
        End Function

        ''' <summary>
        ''' Lines of the accounts listed in strCuentas (ids, comma separated) of an entity within
        ''' desde..hasta; agruparPorProceso and agruparPorCuenta sum the lines per operation or per account.
        ''' </summary>
        Public Shared Function FillListByVarios(ByVal desde As Date, ByVal hasta As Date, ByVal strCuentas As String, ByVal entidad_id As Integer,
                                                Optional ByVal porVencimiento As Boolean = True, Optional ByVal soloPesos As Boolean = False, Optional ByVal incluirHijas As Boolean = False,
                                                Optional ByVal conciliados As Boolean? = Nothing, Optional ByVal reg_real As Boolean? = Nothing,
                                                Optional ByVal agruparPorProceso As Boolean = False, Optional ByVal agruparPorCuenta As Boolean = False) As List(Of libro_diario)
            Return FillListGenerico(Conn, Ids(strCuentas), desde, hasta, entidad_id, 0, conciliados, reg_real, porVencimiento, incluirHijas, soloPesos, False, Nothing, "",
                                    agruparPorProceso, True, agruparPorCuenta)
        End Function

        ''' <summary>
        ''' A supplier's lines on the given (parent) accounts and their children within desde..hasta;
        ''' agruparSaldo gives one balance row per account and currency, soloHaber only credit lines.
        ''' </summary>
        Public Shared Function FillListCuentaProveedor(ByVal Conn As MySqlConnection, ByVal lstCuentaIds As List(Of Integer), ByVal desde As Date, ByVal hasta As Date,
                                                       ByVal entidad_id As Integer, ByVal sucursal_id As Integer, ByVal conciliados As Boolean?, ByVal reg_real As Boolean?,
                                                       Optional ByVal agruparSaldo As Boolean = False, Optional ByVal soloHaber As Boolean = False) As List(Of libro_diario)
            Dim F As New Filtro
            Cuentas(F, lstCuentaIds, True)
            Fechas(F, "l.vencimiento", desde, hasta)
            Comunes(F, entidad_id, sucursal_id, conciliados, reg_real)
            If soloHaber Then F.Donde("l.haber<>0")
            If agruparSaldo Then Return F.Consultar(Of libro_diario)(SELECT_SALDO, GROUP_SALDO, Conn)
            Return F.Consultar(Of libro_diario)(SELECT_LD, "ORDER BY l.vencimiento, l.id", Conn)
        End Function

        ''' <summary>The advances to a supplier applied (credited) up to hasta on the given parent accounts.</summary>
        Public Shared Function FillListAnticiposUsadosProveedor(ByVal Conn As MySqlConnection, ByVal lstCuentaIds As List(Of Integer), ByVal hasta As Date,
                                                                ByVal entidad_id As Integer, ByVal sucursal_id As Integer, ByVal conciliados As Boolean?, ByVal reg_real As Boolean?) As List(Of libro_diario)
            Return FillListCuentaProveedor(Conn, lstCuentaIds, Nothing, hasta, entidad_id, sucursal_id, conciliados, reg_real, True, True)
        End Function

        ''' <summary>
        ''' A supplier's lines on the supplier current-account forms (CTA CTE for PROVEEDOR) within
        ''' desde..hasta; soloPesos keeps moneda 1, agruparSaldo gives balances, anulados keeps the lines
        ''' of annulled invoices (else they are left out).
        ''' </summary>
        Public Shared Function FillListCuentaProvGarsania(ByVal Conn As MySqlConnection, ByVal desde As Date, ByVal hasta As Date, ByVal entidad_id As Integer,
                                                          ByVal sucursal_id As Integer, ByVal conciliados As Boolean?, ByVal reg_real As Boolean?,
                                                          Optional ByVal soloPesos As Boolean = False, Optional ByVal agruparSaldo As Boolean = False, Optional ByVal anulados As Boolean = True) As List(Of libro_diario)
            Dim F As New Filtro
            CuentasFormaPago(F, "CTA CTE", "PROVEEDOR")
            Fechas(F, "l.vencimiento", desde, hasta)
            Comunes(F, entidad_id, sucursal_id, conciliados, reg_real)
            If soloPesos Then F.Donde("l.moneda_id=1")
            If Not anulados Then F.Donde("NOT EXISTS (SELECT 1 FROM factura fa WHERE fa.anulado=l.proceso_id OR (fa.proceso_id=l.proceso_id AND fa.anulado>0))")
            If agruparSaldo Then Return F.Consultar(Of libro_diario)(SELECT_SALDO, GROUP_SALDO, Conn)
            Return F.Consultar(Of libro_diario)(SELECT_LD, "ORDER BY l.vencimiento, l.id", Conn)
        End Function

        ''' <summary>A supplier's lines on an account (0: the supplier current-account forms) due within desde..hasta.</summary>
        Public Shared Function FillListByCuentaProveedor(ByVal proveedor_id As Integer, ByVal desde As Date, ByVal hasta As Date, ByVal conciliados As Boolean?,
                                                         ByVal reg_real As Boolean?, Optional ByVal cuenta_id As Integer = 0) As List(Of libro_diario)
            Dim F As New Filtro
            If cuenta_id > 0 Then Cuentas(F, {cuenta_id}, True) Else CuentasFormaPago(F, "CTA CTE", "PROVEEDOR")
            F.Donde("l.entidad_id IN (SELECT entidad_id FROM proveedor WHERE id=" & F.P(proveedor_id) & ")")
            Fechas(F, "l.vencimiento", desde, hasta)
            Comunes(F, 0, 0, conciliados, reg_real)
            Return F.Consultar(Of libro_diario)(SELECT_LD, "ORDER BY l.vencimiento, l.id")
        End Function

        ''' <summary>An entity's balance on an account and its children, due before desde: one row per account and currency.</summary>
        Public Shared Function FillListSaldoAnterior(ByVal desde As Date, ByVal cuenta_id As Integer, ByVal entidad_id As Integer, ByVal conciliados As Boolean?, ByVal reg_real As Boolean?) As List(Of libro_diario)
            Dim F As New Filtro
            Cuentas(F, {cuenta_id}, True)
            F.Donde("l.vencimiento<" & F.P(desde.Date))
            Comunes(F, entidad_id, 0, conciliados, reg_real)
            Return F.Consultar(Of libro_diario)(SELECT_SALDO, GROUP_SALDO)
        End Function

        ''' <summary>The lines of the supplier current accounts (CTA CTE for PROVEEDOR) of entities whose balance is not zero.</summary>
        Public Shared Function FillListDeudaProveedores(ByVal conciliados As Boolean?, ByVal reg_real As Boolean?) As List(Of libro_diario)
            Dim F As New Filtro
            CuentasFormaPago(F, "CTA CTE", "PROVEEDOR")
            Comunes(F, 0, 0, conciliados, reg_real)
            F.Donde("l.entidad_id>0")
            Dim Lineas = F.Consultar(Of libro_diario)(SELECT_LD, "ORDER BY l.entidad_id, l.vencimiento, l.id")
            Return Lineas.GroupBy(Function(l) l.entidad_id).Where(Function(g) Math.Round(g.Sum(Function(l) l.Moneda.Cotizar(l.v_Importe)), 2) <> 0).SelectMany(Function(g) g).ToList
        End Function

        ''' <summary>An account's balance (debe minus haber) up to fecha, for a client (0: all).</summary>
        Public Shared Function getSaldoAFecha(ByVal Conn As MySqlConnection, ByVal cuenta_id As Integer, ByVal fecha As Date, Optional ByVal sucursal_id As Integer = 0, Optional ByVal cliente_id As Integer = 0) As Decimal
            Dim F As New Filtro
            F.Donde("l.cuenta_id=" & F.P(cuenta_id))
            F.Donde("l.vencimiento<" & F.P(fecha.Date.AddDays(1)))
            If sucursal_id > 0 Then F.Donde("l.sucursal_id=" & F.P(sucursal_id))
            If cliente_id > 0 Then F.Donde("l.entidad_id=" & F.P(cliente_id))
            Dim R = Escalar(Conn, F.Texto("SELECT SUM(l.debe)-SUM(l.haber)" & DESDE_LD), F.Valores.ToArray)
            Return If(R Is Nothing, 0D, CDec(R))
        End Function

        ''' <summary>
        ''' The lines of the sale invoices (factura) of the given tipo_factura values (a list of
        ''' quoted names, as 'VENTA','NOTA DE CREDITO') dated desde..hasta, of a salesperson (usuario_id),
        ''' on the accounts of strCuentas (when given), of the given branches; anuladas takes the
        ''' annulments of those invoices instead.
        ''' </summary>
        Public Shared Function FillListByVentas(ByVal desde As Date, ByVal hasta As Date, ByVal strCuentas As String, ByVal vendedor_id As Integer,
                                                ByVal lstCuentaIds As List(Of Integer), ByVal tiposFactura As String, ByVal conciliados As Boolean?,
                                                Optional ByVal anuladas As Boolean = False, Optional ByVal lstSucIds As List(Of Integer) = Nothing) As List(Of libro_diario)
            Dim F As New Filtro
            Dim Tipos = (If(tiposFactura, "")).Split(","c).Select(Function(t) t.Trim.Trim("'"c)).Where(Function(t) t <> "").ToList
            Dim Cond = If(anuladas, "f.anulado=l.proceso_id", "f.proceso_id=l.proceso_id") & " AND f.fecha>=" & F.P(desde.Date) & " AND f.fecha<" & F.P(hasta.Date.AddDays(1))
            If Tipos.Count > 0 Then Cond &= " AND f.tipo_factura IN (" & F.P(Tipos) & ")"
            If vendedor_id > 0 Then Cond &= " AND f.usuario_id=" & F.P(vendedor_id)
            F.Donde("EXISTS (SELECT 1 FROM factura f WHERE " & Cond & ")")
            Dim Ctas = Ids(strCuentas)
            If lstCuentaIds IsNot Nothing Then Ctas.AddRange(lstCuentaIds)
            If Ctas.Count > 0 Then Cuentas(F, Ctas, True)
            Comunes(F, 0, 0, conciliados, Nothing, lstSucIds)
            Return F.Consultar(Of libro_diario)(SELECT_LD, "ORDER BY l.proceso_id, l.id")
        End Function

        ''' <summary>The lines of the receipts (recibo) dated desde..hasta on the accounts of strCuentas, of a user (usuario_id) and branches.</summary>
        Public Shared Function FillListByCobranzas(ByVal desde As Date, ByVal hasta As Date, ByVal strCuentas As String, ByVal vendedor_id As Integer,
                                                   ByVal conciliados As Boolean?, Optional ByVal anulados As Boolean = False, Optional ByVal lstSucIds As List(Of Integer) = Nothing) As List(Of libro_diario)
            Dim F As New Filtro
            Dim Cond = If(anulados, "r.anulado=l.proceso_id", "r.proceso_id=l.proceso_id") & " AND r.fechahora>=" & F.P(desde.Date) & " AND r.fechahora<" & F.P(hasta.Date.AddDays(1))
            If vendedor_id > 0 Then Cond &= " AND r.usuario_id=" & F.P(vendedor_id)
            F.Donde("EXISTS (SELECT 1 FROM recibo r WHERE " & Cond & ")")
            Cuentas(F, Ids(strCuentas), True)
            Comunes(F, 0, 0, conciliados, Nothing, lstSucIds)
            Return F.Consultar(Of libro_diario)(SELECT_LD, "ORDER BY l.proceso_id, l.id")
        End Function

        ''' <summary>
        ''' The cash lines of a cash session: lines of the given accounts (and children) of a branch
        ''' whose operation is from apertura to cierre (cierre Nothing: still open); with porCaja only
        ''' the operations of the sessions of caja_id.
        ''' </summary>
        Public Shared Function FillListPlanillaCaja(ByVal Conn As MySqlConnection, ByVal lstCuentaIds As List(Of Integer), ByVal apertura As Date, ByVal cierre As Date,
                                                    ByVal sucursal_id As Integer, Optional ByVal conciliados As Boolean? = Nothing, Optional ByVal soloPesos As Boolean = False,
                                                    Optional ByVal porCaja As Boolean = False, Optional ByVal caja_id As Integer = 0) As List(Of libro_diario)
            Dim F As New Filtro
            Cuentas(F, lstCuentaIds, True)
            F.Donde("p.fechahora>=" & F.P(apertura))
            If Not SinFecha(cierre) Then F.Donde("p.fechahora<=" & F.P(cierre))
            Comunes(F, 0, sucursal_id, conciliados, Nothing)
            If soloPesos Then F.Donde("l.moneda_id=1")
            If porCaja AndAlso caja_id > 0 Then F.Donde("(p.caja_operacion_id=0 OR p.caja_operacion_id IN (SELECT id FROM caja_operacion WHERE caja_id=" & F.P(caja_id) & "))")
            Return F.Consultar(Of libro_diario)(SELECT_LD, "ORDER BY p.fechahora, l.id", Conn)
        End Function

        ''' <summary>
        ''' The lines of the bank accounts (banco_sucursal_cuenta) due within desde..hasta, reconciled with
        ''' the bank (banco_conciliacion) or not; agruparSaldo gives one balance row per account and currency.
        ''' </summary>
        Public Shared Function FillListBancos(ByVal Conn As MySqlConnection, ByVal desde As Date, ByVal hasta As Date, ByVal conciliados As Boolean?, Optional ByVal agruparSaldo As Boolean = False) As List(Of libro_diario)
            Dim F As New Filtro
            F.Donde("(l.cuenta_id IN (SELECT cuenta_id FROM banco_sucursal_cuenta) OR c.madre_id IN (SELECT cuenta_id FROM banco_sucursal_cuenta))")
            If conciliados.HasValue Then F.Donde("l.id " & If(conciliados.Value, "", "NOT ") & "IN (SELECT libro_diario_id FROM banco_conciliacion)")
            If agruparSaldo Then
                F.Donde("l.vencimiento<" & F.P(hasta.Date))
                Return F.Consultar(Of libro_diario)(SELECT_SALDO, GROUP_SALDO, Conn)
            End If
            Fechas(F, "l.vencimiento", desde, hasta)
            Return F.Consultar(Of libro_diario)(SELECT_LD, "ORDER BY l.vencimiento, l.id", Conn)
        End Function

        ''' <summary>The lines of the cash and bank payment forms (all but CTA CTE and VALE) due within desde..hasta, of a branch.</summary>
        Public Shared Function FillListFlujoFondos(ByVal desde As Date, ByVal hasta As Date, Optional ByVal sucursal_id As Integer = 0, Optional ByVal conciliados As Boolean? = Nothing, Optional ByVal reg_real As Boolean? = Nothing) As List(Of libro_diario)
            Dim F As New Filtro
            Dim SqlCuentas = "SELECT cuenta_id FROM forma_pago WHERE tipo NOT IN ('CTA CTE','VALE')"
            F.Donde("(l.cuenta_id IN (" & SqlCuentas & ") OR c.madre_id IN (" & SqlCuentas & "))")
            Fechas(F, "l.vencimiento", desde, hasta)
            Comunes(F, 0, sucursal_id, conciliados, reg_real)
            Return F.Consultar(Of libro_diario)(SELECT_LD, "ORDER BY l.vencimiento, l.id")
        End Function

        ''' <summary>The net (non-tax) lines of the purchase operations given; detallado keeps one row per line, else one per operation and account.</summary>
        Public Shared Function FillListNetoLibroCompras(ByVal Conn As MySqlConnection, ByVal ProcesoIds As List(Of Integer), Optional ByVal detallado As Boolean = False) As List(Of libro_diario)
            Dim F As New Filtro
            F.Donde("l.proceso_id IN (" & F.P(ProcesoIds) & ")")
            F.Donde("l.cuenta_id IN (SELECT cuenta_id FROM gasto_tipo)")
            If detallado Then Return F.Consultar(Of libro_diario)(SELECT_LD, "ORDER BY l.proceso_id, l.id", Conn)
            Return F.Consultar(Of libro_diario)(SELECT_SALDO.Replace("0 AS proceso_id", "l.proceso_id").Replace("0 AS id", "MIN(l.id) AS id"), "GROUP BY l.proceso_id, l.cuenta_id, l.moneda_id", Conn)
        End Function

        ''' <summary>
        ''' The card coupons of the clients (TARJETA forms for CLIENTE) due within desde..hasta that no
        ''' bank reconciliation has collected; liquidados True keeps only the coupons already settled, False only the
        ''' unsettled ones, Nothing both.
        ''' </summary>
        Public Shared Function FillCuponesNoCobrados(ByVal desde As Date, ByVal hasta As Date, Optional ByVal liquidados As Boolean? = Nothing, Optional ByVal soloPesos As Boolean = False,
                                                     Optional ByVal soloConEntidad As Boolean = False, Optional ByVal ordenarPorVencimiento As Boolean = False, Optional ByVal lstSucIds As List(Of Integer) = Nothing) As List(Of libro_diario)
            Dim F As New Filtro
            CuentasFormaPago(F, "TARJETA", "CLIENTE")
            Fechas(F, "l.vencimiento", desde, hasta)
            F.Donde("l.debe>0")
            F.Donde("l.id NOT IN (SELECT libro_diario_id FROM banco_conciliacion)")
            If liquidados.HasValue Then F.Donde(If(liquidados.Value, "", "NOT ") & "EXISTS (SELECT 1 FROM pago pg JOIN pago_tarjeta pt ON pt.pago_id=pg.id JOIN tarjeta_liquidacion_linea tll ON tll.pago_tarjeta_id=pt.id WHERE pg.proceso_id=l.proceso_id)")
            If soloPesos Then F.Donde("l.moneda_id=1")
            If soloConEntidad Then F.Donde("l.entidad_id>0")
            Comunes(F, 0, 0, Nothing, Nothing, lstSucIds)
            Return F.Consultar(Of libro_diario)(SELECT_LD, If(ordenarPorVencimiento, "ORDER BY l.vencimiento, l.id", "ORDER BY p.fechahora, l.id"))
        End Function
#End Region

        ''' <summary>Inserts the lines of a journal entry.</summary>
        Public Shared Sub AsientoContable(ByVal Lineas As List(Of libro_diario), ByVal Conn As MySqlConnection, Optional ByVal Trn As MySqlTransaction = Nothing)
            For Each L In Lineas
                L.Insert(Conn, Trn)
            Next
        End Sub

        Public Function Insert(ByVal Conn As MySqlConnection, Optional ByVal Trn As MySqlTransaction = Nothing) As Integer
            id = CInt(Ejecutar(Conn, "INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, moneda_id, debe, haber, vencimiento, comprobante, cuota, cuotas, conciliado, reg_real, referencia, adicionales)" &
                               " VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14)",
                               proceso_id, cuenta_id, entidad_id, sucursal_id, moneda_id, debe, haber, If(vencimiento = Date.MinValue, CObj(Nothing), vencimiento),
                               comprobante, cuota, cuotas, conciliado, reg_real, referencia, adicionales))
            Return id
        End Function

    End Class

End Namespace
