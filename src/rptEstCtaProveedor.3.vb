' Builds the rows of a supplier account statement. The previous balance is merged with the
' period's ledger entries, the entries are grouped by document and date, and each group gets one
' running-balance row per currency. Helper getters derive each entry's document label, date,
' crediting date and quantity from invoices, expenses, payments and payment orders held in lists.
' Each getter first calls CargarObjetosAux, which fills the shared fAux, gAux, ppAux, oprAux and
' opAux fields for the entry's process. BuscarDatosPend loads the pending-payment data and then
' hands off to SetearSaldosPend.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Drawing.Printing
Imports modFunciones
Imports Telerik.ReportViewer.WinForms
Imports modEntities
Partial Public Class rptEstCtaProveedor
    Inherits Telerik.Reporting.Report

#Region "Estado de Cuenta"

    ''' <summary>
    ''' Opening-balance entries are dated the day before desde, with no process and no document, so
    ''' they sort first and getComprobante labels them as the initial balance.
    ''' </summary>
    Private Sub SetearSaldosEstCta()
        For Each c As libro_diario In lstSalECIni
            c.vencimiento = desde.AddDays(-1)
            c.comprobante = ""
            c.proceso_id = 0
        Next
        lstLD.AddRange(lstSalECIni)

        lstMonedas = (From ld In lstLD Group By ld.moneda_id Into a = Group Select a.First.Moneda).ToList

        ' Entries that share getId and due date form one group. Groups are ordered by due date,
        ' then document date, then document label, and this order fixes the order of the running
        ' balance.
        For Each m In (From ld In lstLD Select id1 = getId(ld), ld Group By id1, [Date] = ld.vencimiento.Date Into Group Order By Group.First.ld.vencimiento, getFechaCompro(Group.First.ld), getComprobante(Group.First.ld)).ToList
            ' A balance row is emitted for every currency in every group, even one with no entries
            ' in that currency, so each currency's running balance carries across all groups.
            For Each mon In lstMonedas
                Dim reg As New libro_diario
                reg.proceso_id = m.Group.First.ld.proceso_id
                reg.comprobante = m.Group.First.ld.comprobante
                reg.vencimiento = m.Date
                reg.moneda_id = mon.id
                Dim fltLD = m.Group.ToList.FindAll(Function(x) x.ld.moneda_id = mon.id).Select(Function(x) x.ld).ToList
                If fltLD IsNot Nothing Then
                    ' Net movement is credit minus debit, so haber 100 and debe 30 give 70.
                    reg.saldo = fltLD.Sum(Function(x) x.haber - x.debe)
                    ' Entries before desde are collapsed onto the first entry as one net amount,
                    ' so a saldo of -150 becomes debe 150 and haber 0. If any of these entries has
                    ' a process, saldo is zeroed and both collapsed amounts become zero.
                    If m.Date < desde AndAlso fltLD.Count > 0 Then
                        For Each l In fltLD
                            l.debe = 0
                            l.haber = 0
                            If (l.proceso_id > 0) Then reg.saldo = 0
                        Next
                        fltLD.First.debe = IIf(reg.saldo < 0, reg.saldo * -1, 0)
                        fltLD.First.haber = IIf(reg.saldo > 0, reg.saldo, 0)
                    End If
                End If

                ' lstSaldoFinal sums only the net movements, taken before the previous running
                ' balance is added below.
                Dim saldoF = lstSaldoFinal.Find(Function(x) x.moneda_id = mon.id)
                If saldoF IsNot Nothing Then
                    saldoF.saldo += reg.saldo
                Else
                    saldoF = New libro_diario
                    saldoF.moneda_id = mon.id
                    saldoF.saldo = reg.saldo
                    lstSaldoFinal.Add(saldoF)
                End If

                ' Adds the last row stored for this currency. For example, 100 followed by a group
                ' with -40 gives 60.
                Dim salAnt = lstSaldosEC.FindLast(Function(x) x.moneda_id = mon.id)
                If salAnt IsNot Nothing Then reg.saldo += salAnt.saldo

                lstSaldosEC.Add(reg)
            Next
        Next
        ' Balance rows are appended only after the loop, so they take no part in the grouping.
        lstLD.AddRange(lstSaldosEC)
    End Sub

    Private Function getComprobante(l As libro_diario) As Object
        CargarObjetosAux(l)

        If l.vencimiento < desde Then Return "Saldo Inicial al " & desde.Date
        Dim resp As String = "Fc"
        If fAux IsNot Nothing Then
            ' Option Compare Text makes these comparisons case-insensitive. Invoices default to
            ' "Fc" unless they are credit or debit notes, and expenses always use "Fc".
            If fAux.tipo_factura = "NC COMPRA" Then
                resp = "NC"
            ElseIf fAux.tipo_factura = "ND COMPRA" Then
                resp = "ND"
            End If
            Return resp & " " & fAux.tipo & " " & fAux.nro_factura
        ElseIf gAux IsNot Nothing Then
            Return resp & " " & gAux.tipo & " " & gAux.comprobante
        ElseIf opAux IsNot Nothing Then
            ' The order number is left-padded with zeros to eight characters.
            Return "O.Pago " & FuncUtiles.CerosAIzq(opAux.nro_orden, 8, "0", True)
        End If

        Return l.comprobante
    End Function

    ''' <summary>
    ''' Each cached object is looked up again only when it is missing or belongs to another process.
    ''' opAux comes from the payment, is overridden by the retention's order, and is searched by the
    ''' entry's own process only when neither exists.
    ''' </summary>
    Private Sub CargarObjetosAux(l As libro_diario)
        If fAux Is Nothing OrElse fAux.proceso_id <> l.proceso_id Then
            fAux = lstFac.Find(Function(x) x.proceso_id = l.proceso_id)
        End If
        If gAux Is Nothing OrElse gAux.proceso_id <> l.proceso_id Then
            gAux = lstGas.Find(Function(x) x.proceso_id = l.proceso_id)
        End If
        If ppAux Is Nothing OrElse ppAux.proceso_id <> l.proceso_id Then
            ppAux = lstPagProv.Find(Function(x) x.proceso_id = l.proceso_id)
        End If
        If ppAux IsNot Nothing Then opAux = lstOrdPag.Find(Function(x) x.id = ppAux.orden_pago_id)
        If oprAux Is Nothing OrElse oprAux.proceso_id <> l.proceso_id Then
            oprAux = lstOrdPagRet.Find(Function(x) x.proceso_id = l.proceso_id)
        End If
        If oprAux IsNot Nothing Then opAux = lstOrdPag.Find(Function(x) x.id = oprAux.orden_pago_id)
        If ppAux Is Nothing And oprAux Is Nothing Then
            opAux = lstOrdPag.Find(Function(x) x.proceso_id = l.proceso_id)
        End If
    End Sub

    ''' <summary>
    ''' Sums the line quantities of the entry's invoice or expense, and returns zero for opening
    ''' balances.
    ''' </summary>
    Private Function getCantidad(l As libro_diario) As Object
        CargarObjetosAux(l)
        If l.vencimiento < desde Then
            Return 0
        ElseIf fAux IsNot Nothing Then
            Dim lstLF = lstLinFac.FindAll(Function(x) x.factura_id = fAux.id)
            Return lstLF.Sum(Function(x) x.cantidad)
        ElseIf gAux IsNot Nothing Then
            Dim lstLG = lstLinGas.FindAll(Function(x) x.gasto_id = gAux.id)
            Return lstLG.Sum(Function(x) x.cantidad)
        End If
        Return 0
    End Function

    Private Function getFechaCompro(l As libro_diario) As Object
        CargarObjetosAux(l)

        If l.vencimiento < desde Then
            Return desde.AddDays(-1)
        ElseIf fAux IsNot Nothing Then
            Return fAux.fecha
        ElseIf gAux IsNot Nothing Then
            Return gAux.fecha
        ElseIf opAux IsNot Nothing Then
            Return opAux.fechahora
        Else
            Return l.Proceso.fechahora.Date
        End If
    End Function

    ''' <summary>
    ''' Payments and retentions are credited on the process date, and other entries use their due
    ''' date.
    ''' </summary>
    Private Function getFechaAcreditacion(l As libro_diario) As Object
        CargarObjetosAux(l)

        If l.vencimiento < desde Then
            Return desde.AddDays(-1)
        ElseIf ppAux IsNot Nothing Or oprAux IsNot Nothing Then
            Return l.Proceso.fechahora.Date
        End If

        Return l.vencimiento
    End Function

    ''' <summary>
    ''' Loads the supplier's pending payment processes between desde and hasta, then the payments,
    ''' retentions and orders they reference, plus the balance before desde. SetearSaldosPend runs
    ''' last, after all these lists are filled.
    ''' </summary>
    Private Sub BuscarDatosPend()
        lstPend = pago_prov_proceso.FillListByFilter(ClsVariablesSesion.Instancia.getConn, desde, hasta, proveedor.id, conciliados, reg_real)

        lstPagProv.AddRange(pago_prov.FillListByIds((From x In lstPend Select x.pago_prov_id).ToList, ClsVariablesSesion.Instancia.getConn))

        Dim lstOPR = orden_pago_retencion.FillListByOrdenPagoIds((From x In lstPend Select x.orden_pago_id).ToList, ClsVariablesSesion.Instancia.getConn)
        ' Only retentions referenced by a pending row are kept.
        lstOrdPagRet.AddRange(lstOPR.FindAll(Function(x) lstPend.Exists(Function(x1) x1.orden_pago_retencion_id = x.id)))

        '*************** ORDENES DE PAGO **********************************************
        Dim lstOPId As New List(Of Integer)
        If lstPagProv.Count > 0 Then lstOPId = (From x In lstPagProv Select x.orden_pago_id).ToList
        lstOPId.AddRange((From x In lstPend Select x.orden_pago_id).ToList)
        ' Order ids from payments and pending rows are merged and deduplicated before a single
        ' load.
        lstOrdPag.AddRange(orden_pago.FillListByIds(lstOPId.Distinct.ToList, ClsVariablesSesion.Instancia.getConn))
        '******************************************************************************

        lstSalPIni = pago_prov_proceso.FillListSaldoAnterior(ClsVariablesSesion.Instancia.getConn, desde, proveedor.id, conciliados, reg_real)

        SetearSaldosPend()
    End Sub

#End Region

End Class
