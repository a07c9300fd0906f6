' Builds per-currency running balances for a supplier account statement from pending payment items
' and from advance-payment ledger entries. Both paths put opening balances in front, group the
' rows, emit one cumulative row per group and currency, and add to the shared per-currency closing
' totals in lstSaldoFinal. BuscarDatosAntic loads the advance data and then calls
' SetearSaldosAntic. SetearSaldosPend groups through getOrdenPago, which caches its last result in
' pppAux and opPendAux. Option Compare Text makes the = test against "ANTICIPO" case-insensitive.
Option Compare Text
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting
Imports modEntities
Imports modFunciones

Partial Public Class rptEstCtaProvGarsania
  Inherits Telerik.Reporting.Report

  ''' <summary>
  ''' For each payment-order group and each currency, adds a row holding the negated sum of apagar
  ''' plus the previous row of that currency. For example, orders of 100 and then 50 in one currency
  ''' give rows of -100 and -150. A group with no items in a currency still gets a row that carries
  ''' the prior balance forward.
  ''' </summary>
  Private Sub SetearSaldosPend()
    lstPend.InsertRange(0, lstSalPIni)
    ' Currencies come in order of first appearance, each taken from the first item of its group.
    lstMonedas = lstPend.GroupBy(Function(p) p.apagar_moneda_id, Function(apagar_moneda_id, a) New With {.apagar_moneda_id = apagar_moneda_id, .gr = a}).Select(Function(a) a.gr.First.APagarMoneda).ToList
    ' Items that resolve to no payment order share the placeholder id and fall into one group.
    For Each x In lstPend.GroupBy(Function(ppp) getOrdenPago(ppp).id, Function(id, a) New With {.id = id, .gr = a}).ToList
      For Each m In lstMonedas
        Dim pppagar_m As New pago_prov_proceso With {
          .orden_pago_id = x.id, .pago_prov_id = x.gr.First.pago_prov_id,
          .apagar_moneda_id = m.id,
          .v_saldo = x.gr.ToList.FindAll(Function(xx) xx.apagar_moneda_id = m.id).Sum(Function(xx) xx.apagar) * -1}
        pppagar_m.id = x.gr.First.id 'necesario para el SetLstReg del DetLabel
        Dim saldoF = lstSaldoFinal.Find(Function(a) a.moneda_id = m.id)
        If Not saldoF Is Nothing Then
          saldoF.saldo += pppagar_m.v_saldo
        Else
          saldoF = New libro_diario
          saldoF.moneda_id = m.id
          saldoF.saldo = pppagar_m.v_saldo
          lstSaldoFinal.Add(saldoF)
        End If
        ' Rows are appended in group order, so FindLast returns the running balance so far for
        ' that currency.
        Dim ult_ppm = lstSaldosP.FindLast(Function(p) p.apagar_moneda_id = m.id)
        If Not ult_ppm Is Nothing Then
          pppagar_m.v_saldo += ult_ppm.v_saldo
        End If
        lstSaldosP.Add(pppagar_m)
      Next
    Next
    lstPend.AddRange(lstSaldosP)
  End Sub
  ''' <summary>
  ''' Consecutive calls for the same item id return the cached order without searching again. pppAux
  ''' must already hold an instance, because its id is read first.
  ''' </summary>
  Private Function getOrdenPago(p As pago_prov_proceso) As orden_pago
    If p.id = pppAux.id Then
      Return opPendAux
    Else
      pppAux = p
      opPendAux = New orden_pago
      ' Looks up the order through the item's supplier payment first. If no payment matches, it
      ' falls back to an order whose pago_prov_saldo_id equals the item id.
      Dim pp = lstPagProv.Find(Function(pg) pg.id = p.pago_prov_id)
      If Not pp Is Nothing Then
        Dim orpg = lstOrdPag.Find(Function(o) o.id = pp.orden_pago_id)
        If Not orpg Is Nothing Then
          opPendAux = orpg
        End If
      Else
        Dim orp = lstOrdPag.Find(Function(o) o.pago_prov_saldo_id = p.id)
        If Not orp Is Nothing Then
          opPendAux = orp
        End If
      End If
      ' An unmatched order is dated the day before the period, so it reads as an opening balance.
      If opPendAux.id = 0 Then
        opPendAux.fechahora = desde.AddDays(-1).Date
        opPendAux.nro_orden = 0
      End If
      Return opPendAux
    End If
  End Function
  Private Sub BuscarDatosAntic()
    ' Collects the distinct parent accounts of the payment forms that apply to suppliers and have
    ' type ANTICIPO.
    Dim fp = modEntities.ClsEnumerados.Instancia.Formas_Pago.FindAll(Function(x) x.aplicable.Contains("PROVEEDOR") And
                                          x.tipo = "ANTICIPO").Select(Function(x) x.Cuenta.madre_id).Distinct.ToList
    Dim faplic = FuncUtiles.ListaToString(fp)
    lstAntic = libro_diario.FillListGenerico(modEntities.ClsVariablesSesion.Instancia.getConn,
                                                                    fp,
                                                                    desde,
                                                                    hasta,
                                                                    proveedor.entidad_id, 0, conciliados, reg_real,
                                                                    True, True, False, True, Nothing, "", False, True, False, Nothing)
    If lstAntic.Count > 0 Then lstProcAntic = proceso.FillListByProcesoIds(lstAntic.Select(Function(x) x.proceso_id).ToList,
                                    modEntities.ClsVariablesSesion.Instancia.getConn)
    Dim lstPpAntic = pago_prov.FillListByProcesoIds(lstProcAntic.Select(Function(x) x.id).Distinct.ToList, modEntities.ClsVariablesSesion.Instancia.getConn)
    If lstPpAntic.Count > 0 Then
      lstPagProv.AddRange(lstPpAntic)
      Dim lstORPA = orden_pago.FillListByIds(lstPpAntic.Select(Function(x) x.orden_pago_id).ToList, modEntities.ClsVariablesSesion.Instancia.getConn)
      If lstORPA.Count > 0 Then lstOrdPag.AddRange(lstORPA)
    End If
    ' Opening entries cover everything up to the day before the period starts, filtered by the
    ' same accounts passed as text.
    lstSalAnticIni = libro_diario.FillListByVarios(Date.MinValue, desde.AddDays(-1), faplic, proveedor.entidad_id, True, False,
                                                     True, conciliados, reg_real, False, False)
    SetearSaldosAntic()
  End Sub
  Private Sub SetearSaldosAntic()
    ' Giving every opening entry proceso_id 0 and the same date puts them in one group that sorts
    ' first.
    For Each l In lstSalAnticIni
      l.vencimiento = desde.AddDays(-1)
      l.comprobante = ""
      l.proceso_id = 0
    Next
    lstAntic.InsertRange(0, lstSalAnticIni)
    Dim procSalIniAntic As New proceso
    procSalIniAntic.comprobante = "Saldo inicial al " & desde.ToShortDateString
    ' An unsaved process labels group 0 as the opening balance in the report.
    lstProcAntic.Add(procSalIniAntic)
    lstMonedas = lstAntic.GroupBy(Function(l) l.moneda_id, Function(moneda_id, a) New With {.moneda_id = moneda_id, .gr = a}).Select(Function(a) a.gr.First.Moneda).ToList
    For Each x In lstAntic.GroupBy(Function(ld) ld.proceso_id, Function(proceso_id, a) New With {.proceso_id = proceso_id, .gr = a}).OrderBy(Function(a) a.gr.First.vencimiento).ThenBy(Function(a) a.gr.First.comprobante).ThenBy(Function(a) a.gr.First.proceso_id).ToList
      For Each m In lstMonedas
        Dim saldo_lD_proceso_moneda = New libro_diario
        saldo_lD_proceso_moneda.proceso_id = x.proceso_id
        saldo_lD_proceso_moneda.comprobante = x.gr.First.comprobante
        saldo_lD_proceso_moneda.vencimiento = x.gr.First.vencimiento
        saldo_lD_proceso_moneda.moneda_id = m.id
        Dim ldm = x.gr.ToList.FindAll(Function(xx) xx.moneda_id = m.id)
        If Not ldm Is Nothing Then
          ' Credits minus debits. For example, haber 300 and debe 100 give a balance of 200.
          saldo_lD_proceso_moneda.saldo = ldm.Sum(Function(xx) xx.haber - xx.debe)
          ' Collapses the opening group into one net entry. With a balance of 200, the first entry
          ' becomes haber 200 and debe 0, and all the others are set to zero.
          If x.proceso_id = 0 AndAlso ldm.Count > 0 Then
            For Each ld In ldm
              ld.debe = 0 : ld.haber = 0
            Next
            ldm.First.debe = IIf(saldo_lD_proceso_moneda.saldo < 0, saldo_lD_proceso_moneda.saldo * -1, 0)
            ldm.First.haber = IIf(saldo_lD_proceso_moneda.saldo > 0, saldo_lD_proceso_moneda.saldo, 0)
          End If
        End If
        Dim saldoF = lstSaldoFinal.Find(Function(a) a.moneda_id = m.id)
        If Not saldoF Is Nothing Then
          saldoF.saldo += saldo_lD_proceso_moneda.saldo
        Else
          saldoF = New libro_diario
          saldoF.moneda_id = m.id
          saldoF.saldo = saldo_lD_proceso_moneda.saldo
          lstSaldoFinal.Add(saldoF)
        End If
        ' Balance rows are appended here, so each new row builds on the last row of the same
        ' currency.
        Dim ult_ldref = lstSalAnticIni.FindLast(Function(p) p.moneda_id = m.id)
        If Not ult_ldref Is Nothing Then
          saldo_lD_proceso_moneda.saldo += ult_ldref.saldo
        End If
        lstSalAnticIni.Add(saldo_lD_proceso_moneda)
      Next
    Next
  End Sub
  Private Sub AplicarReglas()
    ClsRegl.SetReglaAplica("Estado Cuenta Proveedor", "")
    ClsRegl.CrearParReglas(Me)
    ' The field is added only when an applicable rule exists and is not marked as removed.
    If ClsReglas.ReglaAplica.id > 0 And ClsReglas.ReglaAplica.baja = False Then
      AgregarCampos()
    End If
  End Sub
  Private Sub AgregarCampos()
    ClsRegl.AgregarCampo("pagoAnulado", "Logico", "Si el pago esta o no anulado.")
    ' Clears the rule's cached field and rule lists after the new field has been registered.
    ClsReglas.ReglaAplica.lstReglaCampo = Nothing : ClsReglas.ReglaAplica.lstRegla = Nothing
  End Sub

  Private Class Dato
    Public Property id As Boolean
    Public Property valor As String
    Public Sub New(i As Boolean, val As String)
      id = i
      valor = val
    End Sub
  End Class
End Class
