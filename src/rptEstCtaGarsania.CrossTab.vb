' Builds the rows for the cross-tab of a customer account statement. Stored opening-balance rows
' are dropped from the current-account ledger entries, and AgregarSaldo adds one recomputed
' opening row per base currency. The entries are then joined to their process and matched to an
' invoice or receipt to derive the detail text, operation date and marks. Credit-in-favour and
' deposit entries follow with fixed labels, and three shared accumulators keep separate running
' totals.
Option Compare Text
Imports modEntities
Imports modFunciones
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rptEstCtaGarsania
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The removal must run before AgregarSaldo; otherwise the stored opening rows and the
    ''' recomputed ones would both reach the report and the earlier balance would be counted twice.
    ''' </summary>
    Private Sub CargarCrossTab()
        lstLibroDiarioCC.RemoveAll(Function(x) x.proceso_id = 0)       'Me aseguro que no haya saldos anteriores en la info a mostrar
        ' Querying from Date.MinValue to the day before desde gathers every movement before the
        ' period, so its sum per currency is the opening balance.
        Dim lstSaldo = libro_diario.FillEstCtaCliFechaOperacion(cliente.id, Date.MinValue, desde.AddDays(-1), True, True, lstSucIds, Nothing, conciliado, True)     'Los lleno con fecha de operacion
        ' With posterior False, each added row is dated the day before desde, and the query below
        ' shows it as "Saldo al" desde.
        AgregarSaldo(lstLibroDiarioCC, lstSaldo, False)

        ' Inner join: entries whose proceso is not in lstProcesos are dropped, so the
        ' opening-balance rows survive only through the proceso that AgregarSaldo adds for id 0.
        ' Entries are kept to the chosen branches, or all with none chosen, as the balance query does.
        Dim items = (From ld In lstLibroDiarioCC Where lstSucIds.Count = 0 OrElse lstSucIds.Contains(ld.sucursal_id)
                Join p In lstProcesos On ld.proceso_id Equals p.id
                Select ld, p, f = lstFacturas.Find(Function(x) ld.proceso_id <> 0 AndAlso (x.proceso_id = ld.proceso_id Or x.anulado = ld.proceso_id)), r = lstRecibos.Find(Function(x) ld.proceso_id <> 0 AndAlso (x.proceso_id = ld.proceso_id Or x.anulado = ld.proceso_id))
                ).Select(Function(a) New With {a.ld, a.p, .f = If(a.f Is Nothing, New factura, a.f), .r = If(a.r Is Nothing, New recibo, a.r), .vObservaciones = If(a.f Is Nothing, If(a.r Is Nothing, "", a.r.observaciones), a.f.observacion), .marcado = a.r Is Nothing And lstDeudaCC.Exists(Function(x) x.comprobante = a.ld.comprobante And x.cuota = a.ld.cuota And x.cuenta_id = a.ld.cuenta_id And x.sucursal_id = a.ld.sucursal_id)}
                ).Select(Function(a) New With {a.ld.id, a.ld.proceso_id, a.ld.debe, a.ld.haber, a.ld.vDebePeso, a.ld.vHaberPeso, .moneda_base_id = a.ld.Moneda.v_Base_o_Moneda.id, .vMonedaBase = a.ld.Moneda.v_Base_o_Moneda.nombre, .moneda_orden = a.ld.Moneda.v_Base_o_Moneda.orden, a.ld.vencimiento, a.ld.cuota, a.ld.cuotas, a.ld.cuota_cuotas, a.ld.comprobante, a.ld.sucursal_id, .vDetalle = If(a.ld.proceso_id = 0, "Saldo al " + desde.ToShortDateString, If(a.f.id > 0, If(String.IsNullOrWhiteSpace(cfg_Configuracion.Param_PREFIJO_FACTURA), a.f.v_PrefijoTipoNro, cfg_Configuracion.Param_PREFIJO_FACTURA & " " & a.f.nro_factura), If(a.r.id > 0, a.r.v_PrefijoTipoNro, a.p.v_CategoriaNombre & " " & a.ld.comprobante))), .fecha_operacion = If(a.ld.proceso_id = 0, a.ld.vencimiento, If(a.f.id > 0, a.f.fecha, If(a.r.id > 0, a.r.fechahora, a.p.fechahora))), .anulado = If(a.f.anulado > 0 Or a.r.anulado > 0, "A", ""), desde, .fHasta = hasta, a.ld.Cuenta_Descripcion, .marca1 = a.marcado, .marca2 = a.marcado And a.ld.vencimiento < ClsMain.FechaHoy, .posterior = a.ld.proceso_id = 0 And (a.ld.vencimiento.Date > hasta.Date), .resaltado = False, .tipo = "CTA CTE", a.vObservaciones, .mostrarObs = mostrarObservaciones, .mostrarCuenta = mostrarColumCuenta}
                ).ToList
        'Credito a favor (de Facturas pagadas sin recibo)
        items.AddRange((From ld In lstLibroDiarioCF
                Select New With {ld.id, ld.proceso_id, ld.debe, ld.haber, ld.vDebePeso, ld.vHaberPeso, .moneda_base_id = ld.Moneda.v_Base_o_Moneda.id, .vMonedaBase = ld.Moneda.v_Base_o_Moneda.nombre, .moneda_orden = ld.Moneda.v_Base_o_Moneda.orden, ld.vencimiento, ld.cuota, ld.cuotas, ld.cuota_cuotas, ld.comprobante, ld.sucursal_id, .vDetalle = "CREDITO A FAVOR", .fecha_operacion = ld.vencimiento, .anulado = "", desde, .fHasta = hasta, ld.Cuenta_Descripcion, .marca1 = False, .marca2 = False, .posterior = False, .resaltado = False, .tipo = "CREDITO A FAVOR", .vObservaciones = "", .mostrarObs = mostrarObservaciones, .mostrarCuenta = mostrarColumCuenta}).ToList)
        'Senia entregada al fabricante o al servicio
        items.AddRange((From ld In lstLibroDiarioSenia
                        Select New With {ld.id, ld.proceso_id, ld.debe, ld.haber, ld.vDebePeso, ld.vHaberPeso, .moneda_base_id = ld.Moneda.v_Base_o_Moneda.id, .vMonedaBase = ld.Moneda.v_Base_o_Moneda.nombre, .moneda_orden = ld.Moneda.v_Base_o_Moneda.orden, ld.vencimiento, ld.cuota, ld.cuotas, ld.cuota_cuotas, ld.comprobante, ld.sucursal_id, .vDetalle = "SEÑAS", .fecha_operacion = ld.vencimiento, .anulado = "", desde, .fHasta = hasta, ld.Cuenta_Descripcion, .marca1 = False, .marca2 = False, .posterior = False, .resaltado = False, .tipo = "SENIA", .vObservaciones = "", .mostrarObs = mostrarObservaciones, .mostrarCuenta = mostrarColumCuenta}).ToList)

        ' The three projections declare the same property names, types and order, so VB infers one
        ' anonymous type and AddRange accepts them; a change to one must be copied to the others.
        ' marca1 is set when no receipt matched and an outstanding debt has the same comprobante,
        ' cuota, cuenta and branch. marca2 also needs the due date to be before today.
        ctbTodo.DataSource = items
    End Sub

    ''' <summary>
    ''' Adds one balance row per base currency to lstLD; an empty lstSaldo adds none.
    ''' </summary>
    Private Sub AgregarSaldo(lstLD As List(Of libro_diario), lstSaldo As List(Of libro_diario), posterior As Boolean)
        'Agrego otros saldos
        If Not lstProcesos.Exists(Function(x) x.id = 0) Then lstProcesos.Add(New proceso)
        ' Grouping by base-currency id sums v_Importe per currency and keeps the group's first
        ' entry to supply the branch, so entries from several branches yield only the first one's
        ' id.
        Dim listaFiltrada = (From l In lstSaldo Group By id = l.Moneda.v_Base_o_Moneda.id Into Group Select First = Group.First, v_Importe = Group.Sum(Function(x) x.v_Importe)).ToList
        For Each item In listaFiltrada
            Dim ld As New libro_diario
            With ld
                .id = 0
                .proceso_id = 0
                .sucursal_id = item.First.sucursal_id
                .moneda_id = item.First.Moneda.v_Base_o_Moneda.id
                ' Positive totals go to debe and the rest to haber as a positive amount: -250
                ' gives haber 250, and exactly 0 leaves both sides at 0.
                If item.v_Importe > 0 Then
                    .debe = item.v_Importe
                    .haber = 0
                Else
                    .haber = item.v_Importe * -1
                    .debe = 0
                End If
                If posterior Then
                    .vencimiento = hasta.Date.AddDays(1)
                    .comprobante = " Posterior"
                Else
                    .vencimiento = desde.Date.AddDays(-1)
                    .comprobante = " Saldo Anterior"
                End If
            End With
            lstLD.Add(ld)
        Next
    End Sub

    ''' <summary>
    ''' Adds saldo to a Shared total and returns the new total, so calls with 100 then -30 return
    ''' 100 and 70. The total persists across calls, so results depend on call order.
    ''' </summary>
    Public Shared Function getSaldoAcumulado(ByVal saldo As Double) As Decimal
        _acumulado += saldo
        Return _acumulado
    End Function
    ''' <summary>
    ''' Uses the same running-total scheme with its own total, _acumuladoCF; getSaldoAcumuladoSenia
    ''' below does likewise with _acumuladoSenia.
    ''' </summary>
    Public Shared Function getSaldoAcumuladoCF(ByVal saldo As Double) As Decimal
        _acumuladoCF += saldo
        Return _acumuladoCF
    End Function
    Public Shared Function getSaldoAcumuladoSenia(ByVal saldo As Double) As Decimal
        _acumuladoSenia += saldo
        Return _acumuladoSenia
    End Function

    ''' <summary>
    ''' Pairs a Boolean with a text label, both set through the constructor.
    ''' </summary>
    Private Class Booleano
        Public Property id As Boolean
        Public Property valor As String

        Public Sub New(ByVal i As Boolean, ByVal val As String)
            id = i
            valor = val
        End Sub
    End Class

End Class
