' Builds the data source for a client's account-movement crosstab (ctbTodo). CargarCrossTab first
' adds synthetic opening and later-balance rows through AgregarSaldo. It then joins
' current-account entries with their processes, invoices and receipts into flat rows, appends
' credit-in-favour and deposit rows of the same shape, and binds the list. The shared
' getSaldoAcumulado functions keep running totals in shared fields that reset whenever the entity
' id changes. Option Compare Text makes string comparisons in this file case-insensitive.
Option Compare Text
Imports modEntities
Partial Public Class rptMovimientosCtaCte
    Inherits Telerik.Reporting.Report

    Private Class Booleano
        Public Property id As Boolean
        Public Property valor As String

        Sub New(ByVal i As Boolean, val As String)
            id = i
            valor = val
        End Sub
    End Class

    Private Sub CargarCrossTab()
        Dim presentarSigno As Boolean
        ' Rows with proceso_id 0 are the synthetic balance rows AgregarSaldo creates, so removing
        ' them first stops a repeated load from stacking duplicate balances.
        lstLibroDiarioCC.RemoveAll(Function(x As libro_diario) x.proceso_id = 0)
        ' Fetches entries bounded above by the day before desde; AgregarSaldo sums them per base
        ' currency into the opening balance.
        Dim saldoAnterior As List(Of libro_diario) = libro_diario.FillEstCtaCliFechaOperacion(cliente.id, Nothing, desde.AddDays(-1), True, True, lstSucIds, Nothing, conciliado, True)

        AgregarSaldo(lstLibroDiarioCC, saldoAnterior)
        ' Same fetch bounded below by the day after hasta, giving the balance after the period.
        Dim saldoPosterior As List(Of libro_diario) = libro_diario.FillEstCtaCliFechaOperacion(cliente.id, hasta.AddDays(1), Nothing, True, True, lstSucIds, Nothing, conciliado, True)

        AgregarSaldo(lstLibroDiarioCC, saldoPosterior, True)
        ' presentarSigno is true only when there are entries and a later balance exists; it
        ' becomes filaTotal on the current-account rows only. In the join, rows with proceso_id 0
        ' get the "Saldo al" detail, and those dated after hasta get posterior = True.
        presentarSigno = lstLibroDiarioCC.Count > 0 And saldoPosterior.Count > 0
        ' An invoice or receipt matches on its own proceso or on the proceso it annulled. marcado
        ' needs no receipt plus a debt entry with the same comprobante, cuota, cuenta and
        ' sucursal (marca1). marca2 also needs vencimiento before today.
        Dim lstJoin = (From a In (From ld In lstLibroDiarioCC
                                  Join p In lstProcesos On ld.proceso_id Equals p.id
                                  Let f = lstFacturas.Find(Function(x As factura) x.proceso_id = ld.proceso_id Or x.anulado = ld.proceso_id)
                                  Let r = lstRecibos.Find(Function(x As recibo) x.proceso_id = ld.proceso_id Or x.anulado = ld.proceso_id)
                                  Select New With {ld, p, .f = If(f Is Nothing, New factura, f), .r = If(r Is Nothing, New recibo, r), .marcado = r Is Nothing And lstDeudaCC.Exists(Function(x As libro_diario) x.comprobante = ld.comprobante And x.cuota = ld.cuota And x.cuenta_id = ld.cuenta_id And x.sucursal_id = ld.sucursal_id)})
                       Select New With {a.ld.id, a.ld.proceso_id, a.ld.debe, a.ld.haber, a.ld.vDebePeso, a.ld.vHaberPeso, .moneda_base_id = a.ld.Moneda.v_Base_o_Moneda.id, .vMonedaBase = a.ld.Moneda.v_Base_o_Moneda.nombre, .moneda_orden = a.ld.Moneda.v_Base_o_Moneda.orden, a.ld.vencimiento, a.ld.cuota, a.ld.cuotas, a.ld.cuota_cuotas, a.ld.comprobante, a.ld.sucursal_id, .vDetalle = If(a.ld.proceso_id = 0, "Saldo al " & desde.ToShortDateString, If(a.f.id > 0, a.f.v_PrefijoTipoNro, If(a.r.id > 0, a.r.v_PrefijoTipoNro, (a.p.v_CategoriaNombre & " " & a.ld.comprobante)))), .fecha_operacion = If(a.ld.proceso_id = 0, a.ld.vencimiento, If(a.f.id > 0, a.f.fecha, If(a.r.id > 0, a.r.fechahora, a.p.fechahora))), .anulado = If(a.f.anulado > 0 Or a.r.anulado > 0, "A", ""), desde, .fHasta = hasta, a.ld.Cuenta_Descripcion, .marca1 = a.marcado, .marca2 = a.marcado And a.ld.vencimiento < ClsMain.FechaHoy, .posterior = (a.ld.proceso_id = 0 And a.ld.vencimiento.Date > hasta.Date), .filaTotal = presentarSigno, .tipo = "CTA CTE", cliente.entidad_id}).ToList
        ' This projection must list the same property names, types and order as the
        ' current-account query, so both belong to one anonymous type and AddRange compiles.
        ' Changing a property in one projection means changing it in all three.
        lstJoin.AddRange(lstLibroDiarioCF.Select(Function(ld) New With {ld.id, ld.proceso_id, ld.debe, ld.haber, ld.vDebePeso, ld.vHaberPeso, .moneda_base_id = ld.Moneda.v_Base_o_Moneda.id, .vMonedaBase = ld.Moneda.v_Base_o_Moneda.nombre, .moneda_orden = ld.Moneda.v_Base_o_Moneda.orden, ld.vencimiento, ld.cuota, ld.cuotas, ld.cuota_cuotas, ld.comprobante, ld.sucursal_id, .vDetalle = "CREDITO A FAVOR", .fecha_operacion = ld.vencimiento, .anulado = "", desde, .fHasta = hasta, ld.Cuenta_Descripcion, .marca1 = False, .marca2 = False, .posterior = False, .filaTotal = False, .tipo = "CREDITO A FAVOR", cliente.entidad_id}).ToList)
        lstJoin.AddRange(lstLibroDiarioSenia.Select(Function(ld) New With {ld.id, ld.proceso_id, ld.debe, ld.haber, ld.vDebePeso, ld.vHaberPeso, .moneda_base_id = ld.Moneda.v_Base_o_Moneda.id, .vMonedaBase = ld.Moneda.v_Base_o_Moneda.nombre, .moneda_orden = ld.Moneda.v_Base_o_Moneda.orden, ld.vencimiento, ld.cuota, ld.cuotas, ld.cuota_cuotas, ld.comprobante, ld.sucursal_id, .vDetalle = "SEÑAS", .fecha_operacion = ld.vencimiento, .anulado = "", desde, .fHasta = hasta, ld.Cuenta_Descripcion, .marca1 = False, .marca2 = False, .posterior = False, .filaTotal = False, .tipo = "SENIA", cliente.entidad_id}).ToList)
        ctbTodo.DataSource = lstJoin
    End Sub

    ''' <summary>
    ''' Adds one balance row per base currency to lstLD. A negative sum goes to haber with its sign
    ''' flipped. For example, a group summing to -150 gives haber 150 and debe 0, and a zero sum
    ''' gives 0 on both sides.
    ''' </summary>
    Private Sub AgregarSaldo(ByVal lstLD As List(Of libro_diario), ByVal lstSaldo As List(Of libro_diario), Optional ByVal posterior As Boolean = False)
        ' The join in CargarCrossTab matches proceso_id to proceso ids, so without a proceso with
        ' id 0 the synthetic balance rows would be dropped.
        If Not lstProcesos.Exists(Function(x As proceso) x.id = 0) Then lstProcesos.Add(New proceso)
        For Each saldo In (From l In lstSaldo
                           Group By l.Moneda.v_Base_o_Moneda.id Into Group
                           Select New With {.First = Group.First, .v_Importe = Group.Sum(Function(x As libro_diario) x.v_Importe)}).ToList

            Dim ld As New libro_diario
            With ld
                .id = 0 : .proceso_id = 0
                .sucursal_id = saldo.First.sucursal_id
                .moneda_id = saldo.First.Moneda.v_Base_o_Moneda.id
                If saldo.v_Importe > 0 Then
                    .debe = saldo.v_Importe
                    .haber = 0
                Else
                    .haber = saldo.v_Importe * -1
                    .debe = 0
                End If
                ' The later-balance row is dated hasta + 1 so the join's vencimiento > hasta test
                ' marks it posterior; the opening row is dated desde - 1.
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
    ''' Clears all three running totals together, so switching client restarts every column.
    ''' </summary>
    Private Shared Sub ResetearVariablesGlobales()
        _acumulado = Nothing
        _acumuladoCF = Nothing
        _acumuladoSenia = Nothing
    End Sub
    ''' <summary>
    ''' Adds saldo to the running total and returns it. A new entity_id first resets all totals, so
    ''' for an entity not seen before, calls (100, 5) then (-30, 5) return 100 and 70.
    ''' </summary>
    Public Shared Function getSaldoAcumulado(saldo As Double, entidad_id As Integer) As Decimal
        If entidad_id <> _cliente_id Then
            ResetearVariablesGlobales()
            _cliente_id = entidad_id
        End If
        _acumulado = _acumulado + saldo
        Return _acumulado
    End Function
    ''' <summary>
    ''' Shares _cliente_id with the other two accumulators, so an entity change seen here also
    ''' resets the current-account and deposit totals.
    ''' </summary>
    Public Shared Function getSaldoAcumuladoCF(saldo As Double, entidad_id As Integer) As Decimal
        If entidad_id <> _cliente_id Then
            ResetearVariablesGlobales()
            _cliente_id = entidad_id
        End If
        _acumuladoCF = _acumuladoCF + saldo
        Return _acumuladoCF
    End Function
    ''' <summary>
    ''' Deposit total, with the same reset rule as the other two accumulators.
    ''' </summary>
    Public Shared Function getSaldoAcumuladoSenia(saldo As Double, entidad_id As Integer) As Decimal
        If entidad_id <> _cliente_id Then
            ResetearVariablesGlobales()
            _cliente_id = entidad_id
        End If
        _acumuladoSenia = _acumuladoSenia + saldo
        Return _acumuladoSenia
    End Function

End Class
