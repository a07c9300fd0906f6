' Builds per-currency balances for a supplier account statement from two sources: pending payables
' and advance-payment journal entries. BuscarDatosAntic loads the advance entries plus their
' processes, supplier payments and payment orders into the report's lists. getOrdenPago later
' reads the payments and orders to resolve each pending item's payment order. SetearSaldosPend and
' SetearSaldosAntic each put opening balances first, rebuild lstMonedas from their own rows, and
' add each group's own amount into the shared per-currency totals in lstSaldoFinal.
Option Compare Text

Imports System.Linq
Imports modFunciones
Imports modEntidad
Imports modEntities
Imports modRecursos

Partial Public Class rptEstCtaProveedor
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Puts the opening pending balances at the front of lstPend, so they form the first groups. It
    ''' then adds one summary row per payment order and currency, and appends those summaries to
    ''' lstPend.
    ''' </summary>
    Private Sub SetearSaldosPend()
        lstPend.InsertRange(0, lstSalPIni)
        ' Keeps one currency per distinct apagar_moneda_id, taken from the first row with that id.
        lstMonedas = lstPend.GroupBy(Function(p) p.apagar_moneda_id, Function(apagar_moneda_id, a) New With {apagar_moneda_id, .Group = a}).Select(Function(a) a.Group.First.APagarMoneda).ToList

        ' Groups keep the order in which each key first appears. Rows with no payment order all
        ' resolve to id 0 and share one group.
        For Each g In lstPend.GroupBy(Function(ppp) getOrdenPago(ppp).id, Function(id, a) New With {id, .Group = a}).ToList

            For Each m In Me.lstMonedas


                Dim ppp As New pago_prov_proceso With {.orden_pago_id = g.id, .pago_prov_id = g.Group.First.pago_prov_id, .apagar_moneda_id = m.id}

                ' Amounts are negated. For example, rows of 100 and 50 in one currency give -150.
                ppp.v_saldo = g.Group.ToList.FindAll(Function(x) x.apagar_moneda_id = m.id).Sum(Function(x) x.apagar) * -1


                ppp.id = g.Group.First.id
                Dim ldcc = lstSaldoFinal.Find(Function(l) l.moneda_id = m.id)


                ' lstSaldoFinal gets the group's own amount before the running total is added, so
                ' earlier groups are not counted twice.
                If Not ldcc Is Nothing Then
                    ldcc.saldo += ppp.v_saldo
                Else
                    ldcc = New libro_diario()
                    ldcc.moneda_id = m.id
                    ldcc.saldo = ppp.v_saldo
                    lstSaldoFinal.Add(ldcc)
                End If
                ' sumar el saldo al saldo del proveedor
                Dim sa As pago_prov_proceso = lstSaldosP.FindLast(Function(p) p.apagar_moneda_id = m.id)
                ' Turns v_saldo into a running balance. If the last summary in that currency holds
                ' -200, the -150 above becomes -350.
                If Not sa Is Nothing Then
                    ppp.v_saldo += sa.v_saldo


                End If



                lstSaldosP.Add(ppp)
            Next
        Next
        ' Summaries are appended only after every group has been processed, so they never feed
        ' back into the grouping.
        lstPend.AddRange(lstSaldosP)

    End Sub
    ''' <summary>
    ''' Caches the last row. A repeat call for the same id returns the same order without another
    ''' lookup.
    ''' </summary>
    Private Function getOrdenPago(p As pago_prov_proceso) As orden_pago
        If p.id = pppAux.id Then Return opPendAux
        pppAux = p
        opPendAux = New orden_pago
        ' Tries the supplier payment's order first. When the row has no matching payment, it falls
        ' back to the row's own orden_pago_id.
        Dim r = lstPagProv.Find(Function(p2) p2.id = p.pago_prov_id)
        If Not r Is Nothing Then
            Dim o = lstOrdPag.Find(Function(x) x.id = r.orden_pago_id)
            If Not o Is Nothing Then
                opPendAux = o
            End If
        Else

            Dim o = lstOrdPag.Find(Function(p3) p3.id = p.orden_pago_id)
            If Not o Is Nothing Then
                opPendAux = o
            End If
        End If
        ' When no order is found, it dates the result the day before the period start with number
        ' 0, matching the opening-balance rows.
        If opPendAux.id = 0 Then
            opPendAux.fechahora = desde.AddDays(-1).Date
            opPendAux.nro_orden = 0
        End If
        Return opPendAux


    End Function
    Private Sub BuscarDatosAntic()
        ' Under Option Compare Text, the tipo test ignores case.
        Dim lstF = modEntities.ClsEnumerados.Instancia.Formas_Pago.FindAll(Function(x) x.aplicable.Contains("PROVEEDOR") And x.tipo = "ANTICIPO")
        Dim listaCuentas = lstF.Select(Function(x) x.Cuenta.madre_id).Distinct().ToList()
        Dim listcue As String = FuncUtiles.ListaToString(listaCuentas)
        ' Loads the supplier's entries in the period for the parent accounts of the advance
        ' payment forms.
        lstAntic = modEntities.libro_diario.FillListGenerico(modEntities.ClsVariablesSesion.Instancia.getConn, listaCuentas, desde, hasta, proveedor.entidad_id, 0, conciliados, reg_real, True, True, False, True, Nothing, "", False, True, False, Nothing)
        If lstAntic.Count > 0 Then

            lstProcAntic = modEntities.proceso.FillListByProcesoIds(lstAntic.Select(Function(x) x.proceso_id).ToList(), modEntities.ClsVariablesSesion.Instancia.getConn)
        End If
        ' Payments and orders found here are added to the lists that getOrdenPago searches.
        Dim lstpagprovId As List(Of pago_prov) = modEntities.pago_prov.FillListByProcesoIds(lstProcAntic.Select(Function(x) x.id).Distinct().ToList(), modEntities.ClsVariablesSesion.Instancia.getConn)
        If lstpagprovId.Count > 0 Then
            lstPagProv.AddRange(lstpagprovId)
            Dim lstOord As List(Of orden_pago) = modEntities.orden_pago.FillListByIds(lstpagprovId.Select(Function(x) x.orden_pago_id).ToList(), modEntities.ClsVariablesSesion.Instancia.getConn)
            If lstOord.Count > 0 Then
                lstOrdPag.AddRange(lstOord)
            End If
        End If


        ' Loads balances up to the day before the period start, for the same accounts passed as a
        ' string.
        lstSalAnticIni = modEntities.libro_diario.FillListByVarios(Nothing, desde.AddDays(-1), listcue, proveedor.entidad_id, True, False, True, conciliados, reg_real, False, False)

    End Sub
    Private Sub SetearSaldosAntic()
        ' Gives the opening rows one shared process 0 and an earlier date than any period row, so
        ' they group together and sort first.
        For Each ld In lstSalAnticIni
            ld.vencimiento = desde.AddDays(-1)
            ld.comprobante = ""
            ld.proceso_id = 0
        Next
        lstAntic.InsertRange(0, lstSalAnticIni)
        Dim p As New proceso
        p.comprobante = "Saldo inicial al " & desde.ToShortDateString
        lstProcAntic.Add(p)
        ' Replaces the currency list built for pending items with the advance currencies.
        lstMonedas = lstAntic.GroupBy(Function(l) l.moneda_id, Function(moneda_id, a) New With {moneda_id, .Group = a}).Select(Function(a) a.Group.First.Moneda).ToList
        Dim lstSaldosA As New List(Of libro_diario)

        ' Groups are processed in order of date, voucher and process id.
        For Each g In lstAntic.GroupBy(Function(ld) ld.proceso_id, Function(proceso_id, a) New With {proceso_id, .Group = a}).OrderBy(Function(a) a.Group.First.vencimiento).ThenBy(Function(a) a.Group.First.comprobante).ThenBy(Function(a) a.Group.First.proceso_id).ToList
            For Each m In lstMonedas
                Dim ld As New libro_diario
                ld.proceso_id = g.proceso_id
                ld.comprobante = g.Group.First.comprobante
                ld.vencimiento = g.Group.First.vencimiento
                ld.moneda_id = m.id

                Dim ldetas = g.Group.ToList.FindAll(Function(x) x.moneda_id = m.id)
                If Not ldetas Is Nothing Then


                    ' A positive saldo means credits exceed debits.
                    ld.saldo = ldetas.Sum(Function(x) x.haber - x.debe)
                    ' pongo los dos cuando solo tiene saldo
                    If g.proceso_id = 0 AndAlso ldetas.Count > 0 Then
                        For Each l In ldetas
                            l.debe = 0.0
                            l.haber = 0.0
                        Next
                        ' For example, haber 500 and debe 200 collapse to haber 300 and debe 0 on
                        ' the first row.
                        ldetas.First.debe = IIf(ld.saldo < 0, ld.saldo * -1, 0)
                        ldetas.First.haber = IIf(ld.saldo > 0, ld.saldo, 0)
                    End If
                End If


                Dim ldcc = lstSaldoFinal.Find(Function(l) l.moneda_id = m.id)


                If Not ldcc Is Nothing Then
                    ldcc.saldo += ld.saldo
                Else
                    ldcc = New libro_diario()
                    ldcc.moneda_id = m.id
                    ldcc.saldo = ld.saldo
                    lstSaldoFinal.Add(ldcc)
                End If
                ' sumar el saldo al saldo del proveedor
                Dim sa As libro_diario = lstSaldosA.FindLast(Function(x) x.moneda_id = m.id)
                ' Adds the previous group's balance in the same currency, giving a running total
                ' per currency.
                If Not sa Is Nothing Then
                    ld.saldo += sa.saldo


                End If

                lstSaldosA.Add(ld)


            Next
        Next

    End Sub

End Class
