' Builds the pending-payments and advances data for a supplier account-statement report, using the
' date range, supplier, reconciled and real-record filters held on the report. BuscarDatosPend
' loads pending process rows, their payments, payment orders and retentions, plus an opening
' balance, then SetearSaldosPend turns them into per-order, per-currency running-balance rows.
' getOrdenPago resolves each row to its payment order through the shared lists, reusing the last
' result for consecutive calls with the same row id. BuscarDatosAntic loads advance ledger entries
' and appends their payments and orders to the same shared lists. It then passes on to
' SetearSaldosAntic.
Option Compare Text

Imports System.Math
Imports modEntities
Imports modEntities.ClsEnumerados
Imports modEntities.ClsVariablesSesion
Imports modFunciones
Imports MySql.Data.MySqlClient

Partial Public Class rptEstadoCuentaProveedor
    Inherits Telerik.Reporting.Report

    Private Sub BuscarDatosPend()

        lstPend = pago_prov_proceso.FillListByFilter(ClsVariablesSesion.Instancia.getConn, desde, hasta, proveedor.id,
                                                     conciliados, reg_real)
        lstPagProv = pago_prov.FillListByIds(lstPend.Select(Function(x) x.pago_prov_id).ToList, ClsVariablesSesion.Instancia.getConn)
        lstOPR = orden_pago_retencion.FillListByOrdenPagoIds(lstPend.Select(Function(x) x.orden_pago_id).ToList, ClsVariablesSesion.Instancia.getConn)
        ' Keeps only retentions whose order id matches a pending row's order id.
        lstOPR = lstOPR.FindAll(Function(x) lstPend.Exists(Function(xx) xx.orden_pago_id = x.orden_pago_id))

        Dim lstOrdPagIds As New List(Of Integer)
        ' Order ids come from both the payments and the pending rows, and Distinct removes
        ' overlaps before a single load.
        If lstPagProv.Count > 0 Then lstOrdPagIds = lstPagProv.Select(Function(x) x.orden_pago_id).ToList
        lstOrdPagIds.AddRange(lstPend.Select(Function(x) x.orden_pago_id).ToList)
        lstOrdPag = orden_pago.FillListByIds(lstOrdPagIds.Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

        lstSalPIni = pago_prov_proceso.FillListSaldoAnterior(ClsVariablesSesion.Instancia.getConn, desde,
                                proveedor.id, conciliados, reg_real)

        SetearSaldosPend()

    End Sub

    Private Sub SetearSaldosPend()
        ' Opening-balance rows go first, so they come before period rows in the grouping below.
        lstPend.InsertRange(0, lstSalPIni)
        ' One currency object per distinct apagar_moneda_id, taken from the first row in that
        ' group.
        lstMonedas = lstPend.GroupBy(Function(p) p.apagar_moneda_id,
                                    Function(apagar_moneda_id, a) New With {apagar_moneda_id, .Group = a}
                                     ).Select(Function(a) a.Group.First.APagarMoneda).ToList

        ' Rows whose order cannot be resolved all get id 0 from getOrdenPago and fall into one
        ' group.
        For Each g In lstPend.GroupBy(Function(ppp) getOrdenPago(ppp).id,
                                      Function(id, a) New With {id, .Group = a}
                                     ).ToList
            For Each mon In lstMonedas
                Dim p As New pago_prov_proceso
                p.orden_pago_id = g.id
                p.pago_prov_id = g.Group.First.pago_prov_id
                p.apagar_moneda_id = mon.id
                ' The balance is the negated sum of apagar for this order and currency, e.g. rows
                ' of 60 and 40 give -100.
                p.v_saldo = g.Group.ToList.FindAll(Function(x) x.APagarMoneda.id = mon.id).Sum(Function(x) x.apagar) * (-1)
                p.id = g.Group.First.id
                Dim sf = lstSaldoFinal.Find(Function(x) x.moneda_id = mon.id)
                If sf IsNot Nothing Then
                    ' lstSaldoFinal gets only this group's own amount, added before the running
                    ' total, so it ends up as the per-currency sum of all groups.
                    sf.saldo += p.v_saldo
                Else
                    sf = New libro_diario
                    sf.moneda_id = mon.id
                    sf.saldo = p.v_saldo
                    lstSaldoFinal.Add(sf)
                End If
                ' Running balance: adds the previous synthetic row of the same currency, e.g. -100
                ' then -50 gives -150.
                Dim lastSaldo = lstSaldosP.FindLast(Function(x) x.apagar_moneda_id = mon.id)
                If lastSaldo IsNot Nothing Then
                    p.v_saldo += lastSaldo.v_saldo
                End If
                lstSaldosP.Add(p)
            Next
        Next

        lstPend.AddRange(lstSaldosP)
    End Sub

    Private Function getOrdenPago(p As pago_prov_proceso) As orden_pago
        ' Consecutive calls for the same row id return the cached order, so pppAux must hold an
        ' instance before the first call.
        If p.id = pppAux.id Then
            Return opAux
        Else
            pppAux = p
            opAux = New orden_pago

            ' A row linked to a payment uses the payment's order; otherwise it uses its own
            ' orden_pago_id.
            Dim aux = lstPagProv.Find(Function(x) x.id = p.pago_prov_id)

            If aux IsNot Nothing Then
                Dim aux2 = lstOrdPag.Find(Function(x) x.id = aux.orden_pago_id)
                If aux2 IsNot Nothing Then opAux = aux2
            Else
                Dim aux2 = lstOrdPag.Find(Function(x) x.id = p.orden_pago_id)
                If aux2 IsNot Nothing Then opAux = aux2
            End If
            ' An unresolved order gets a date the day before desde and number 0.
            If opAux.id = 0 Then
                opAux.fechahora = desde.AddDays(-1).Date
                opAux.nro_orden = 0
            End If
            Return opAux
        End If
    End Function

    Private Sub BuscarDatosAntic()

        ' Under Option Compare Text the tipo comparison ignores case, but Contains is a
        ' case-sensitive substring check.
        Dim antic_formas As List(Of forma_pago) = ClsEnumerados.Instancia.Formas_Pago.FindAll(
            Function(x) x.aplicable.Contains("PROVEEDOR") And x.tipo = "ANTICIPO")

        ' Advances are searched under the parent accounts of the advance payment forms' accounts.
        Dim lst_ids_plan As List(Of Integer) = antic_formas.Select(Function(x) x.Cuenta.madre_id).Distinct.ToList
        Dim lst_ids_plan_s As String = FuncUtiles.ListaToString(lst_ids_plan)

        lstAntic = libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn, lst_ids_plan, desde, hasta, proveedor.entidad_id, 0,
                                                 conciliados, reg_real, True, True, False, False, Nothing, "", False, False, False, Nothing)

        If lstAntic.Count > 0 Then lstProcAntic = proceso.FillListByProcesoIds(lstAntic.Select(Function(x) x.proceso_id).ToList, ClsVariablesSesion.Instancia.getConn)
        Dim proc_ids_ant = lstProcAntic.Select(Function(x) x.id).Distinct.ToList
        Dim x2 = pago_prov.FillListByProcesoIds(proc_ids_ant, ClsVariablesSesion.Instancia.getConn)

        Dim lstPagAntic As List(Of pago_prov) = x2
        If lstPagAntic.Count > 0 Then
            ' Adding these payments and orders to the shared lists lets getOrdenPago resolve
            ' advance rows.
            lstPagProv.AddRange(lstPagAntic)
            Dim lstOrdPagAntic = orden_pago.FillListByIds(lstPagAntic.Select(Function(x) x.orden_pago_id).ToList, ClsVariablesSesion.Instancia.getConn)
            If lstOrdPagAntic.Count > 0 Then lstOrdPag.AddRange(lstOrdPagAntic)
        End If

        ' The opening balance for advances is read up to the day before desde.
        lstSalAnticIni = libro_diario.FillListByVarios(Nothing, desde.AddDays(-1), lst_ids_plan_s, proveedor.entidad_id, True, False, True,
                                                       conciliados, reg_real, False, False)

        SetearSaldosAntic()

    End Sub
End Class
