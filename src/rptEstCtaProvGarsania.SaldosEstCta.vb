' Builds the data rows for a supplier account statement report. SetearSaldosEstCta merges the
' opening balances into the ledger list, sorts the entries by due date, document date, document
' label and process, and appends one running-balance row for each entry and currency. The get*
' helpers work out each row's date, label, quantity and cancelled state from the invoice, expense,
' supplier-payment and payment-order lists. They share the fAux, gAux, ppAux, oprAux and opAux
' fields, which CargarObjetosAux refreshes and each helper reads right after calling it. Option
' Compare Text makes the tipo_factura string comparisons ignore case.
Option Compare Text

Imports System.Drawing
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Imports MySql.Data.MySqlClient
Imports modEntities
Imports modFunciones

Partial Public Class rptEstCtaProvGarsania
    Inherits Telerik.Reporting.Report

#Region "VARIABLES DE CLASE"

#End Region

    Private Sub SetearSaldosEstCta()
        'Agrego saldo inicial de c/cuenta junto con el de cada proveedor
        '--------------------------------------------------------------- 
        For Each ld As libro_diario In lstSalECIni
            ' Giving every opening entry the day before desde and id 0 puts them in one id group
            ' that sorts ahead of the period entries. The helpers below also treat that date as
            ' the "prior balance" case.
            ld.vencimiento = desde.AddDays(-1)
            ld.comprobante = ""
            ld.proceso_id = 0
            ld.id = 0
        Next
        lstLD.AddRange(lstSalECIni)
        'Lista de monedas que están en la cuenta corriente incluyendo al saldo inicial
        lstMonedas = (From l In lstLD Group By moneda_id = l.moneda_id Into Group Select Group.First.Moneda).ToList
        'Busco el saldo por cada vencimiento en cada una de las monedas
        For Each agrpCompro In (From ld In lstLD Group By id = ld.id Into Group).OrderBy(Function(a) a.Group.First.vencimiento).ThenBy(Function(a) getFechaCompro(a.Group.First)).ThenBy(Function(a) getComprobante(a.Group.First)).ThenBy(Function(a) a.Group.First.proceso_id).ToList
            ' Every entry group gets one row per currency, even with no movement in that currency.
            ' Its net is then 0, so the row simply repeats the previous running balance.
            For Each mone In lstMonedas
                'Creo un nuevo libro_diario por cada comprobante/vencimiento/moneda para asignarle el saldo
                Dim nld As New libro_diario With {.id = agrpCompro.Group.First.id,
                                                  .proceso_id = agrpCompro.Group.First.proceso_id,
                                                  .comprobante = agrpCompro.Group.First.comprobante,
                                                  .vencimiento = agrpCompro.Group.First.vencimiento,
                                                  .moneda_id = mone.id
                                                  }
                'Identifico los libros_diario del comprobante por moneda del for Each
                Dim lstConsld = agrpCompro.Group.ToList.FindAll(Function(x) x.moneda_id = mone.id).ToList
                If Not lstConsld Is Nothing Then
                    nld.saldo = lstConsld.Sum(Function(x) x.haber - x.debe)
                    ' Entries dated before desde are folded into a single line. Their amounts are
                    ' zeroed and the net goes back on the first entry, as debe when negative or
                    ' haber when positive; for example, a net of -50 gives debe 50 and haber 0. If
                    ' any of these entries has proceso_id above 0, the net is forced to 0.
                    If agrpCompro.Group.First.vencimiento < Me.desde AndAlso lstConsld.Count > 0 Then
                        For Each ld As libro_diario In lstConsld
                            ld.debe = 0
                            ld.haber = 0
                            If ld.proceso_id > 0 Then
                                nld.saldo = 0
                            End If
                        Next
                        'Si el saldo es negativo lo pongo en el debe, si es positivo lo pongo en el haber
                        lstConsld.First.debe = IIf(nld.saldo < 0, nld.saldo * (-1), 0)
                        lstConsld.First.haber = IIf(nld.saldo > 0, nld.saldo, 0)
                    End If
                End If
                'Lista de saldos por moneda en el vencimiento presente y acumulados via lstSaldoFinal
                Dim lsf = lstSaldoFinal.Find(Function(x) x.moneda_id = mone.id)
                If Not lsf Is Nothing Then
                    lsf.saldo += nld.saldo
                Else
                    lsf = New libro_diario With {.moneda_id = mone.id, .saldo = nld.saldo}
                    lstSaldoFinal.Add(lsf)
                End If
                ' Adding the last balance row of the same currency makes the balance cumulative.
                ' For example, a previous 100 followed by an entry with debe 30 gives 70.
                Dim ud = lstSaldosEC.FindLast(Function(x) x.moneda_id = mone.id)
                If Not ud Is Nothing Then
                    nld.saldo += ud.saldo
                End If
                lstSaldosEC.Add(nld)
            Next
        Next
        ' The balance rows are added only after the loop, so they never feed back into the
        ' grouping above.
        lstLD.AddRange(lstSaldosEC)
    End Sub

    Private Function getComprobante(ByVal l As libro_diario) As Object
        ' Folded pre-period entries get a fixed label with the start date. They skip the document
        ' lookups.
        If l.vencimiento < Me.desde Then
            Return "Saldo Inicial al " & Me.desde.Date
        End If
        CargarObjetosAux(l)
        Dim strComprobante = "Fc"
        If Not fAux Is Nothing Then
            ' Invoices start with the "Fc" prefix and switch to "NC" or "ND" for credit or debit
            ' notes. Expenses always keep "Fc".
            If fAux.tipo_factura = "NC COMPRA" Then
                strComprobante = "NC"
            ElseIf fAux.tipo_factura = "ND COMPRA" Then
                strComprobante = "ND"
            End If
            Return strComprobante & " " & fAux.tipo & " " & fAux.nro_factura
        ElseIf Not gAux Is Nothing Then
            Return strComprobante & " " & gAux.tipo & " " & gAux.comprobante
        ElseIf Not (opAux Is Nothing) Then
            ' The order number is passed to CerosAIzq with 8 and "0" to build its label.
            Return "O.Pago " & FuncUtiles.CerosAIzq(CStr(opAux.nro_orden), 8, "0", True)
        End If
        ' This is the fallback when no invoice, expense or payment order matches the process.
        Return l.comprobante
    End Function

    Private Function getPagoAnulado(ByVal l As libro_diario) As Boolean
        If l.vencimiento < Me.desde Then
            Return False
        End If
        CargarObjetosAux(l)
        If Not opAux Is Nothing Then
            ' A payment also counts as cancelled when the order referenced by its own
            ' orden_pago_id is cancelled. That order can differ from opAux when the payment points
            ' to an earlier ledger entry.
            If Not ppAux Is Nothing Then
                Dim opAntAnul = lstOrdPag.Find(Function(x) x.id = ppAux.orden_pago_id)
                Return opAux.anulado > 0 Or (Not opAntAnul Is Nothing AndAlso opAntAnul.anulado > 0)
            Else
                Return opAux.anulado > 0
            End If
        End If
        Return False
    End Function

    Private Sub CargarObjetosAux(ByVal l As libro_diario)
        ' Each cached object is looked up again only when it is empty or belongs to another
        ' process. A failed lookup leaves it Nothing, so the next call searches again.
        If Me.fAux Is Nothing OrElse Me.fAux.proceso_id <> l.proceso_id Then
            Me.fAux = Me.lstFac.Find(Function(x) x.proceso_id = l.proceso_id)
        End If
        If Me.gAux Is Nothing OrElse Me.gAux.proceso_id <> l.proceso_id Then
            Me.gAux = Me.lstGas.Find(Function(x) x.proceso_id = l.proceso_id)
        End If
        If Me.ppAux Is Nothing OrElse Me.ppAux.proceso_id <> l.proceso_id Then
            Me.ppAux = Me.lstPagProv.Find(Function(x) x.proceso_id = l.proceso_id)
        End If
        If Not Me.ppAux Is Nothing Then
            ' When the payment is linked to a ledger entry, the order is taken from the payment
            ' recorded under that entry's process, not from this payment.
            If Me.ppAux.libro_diario_id > 0 Then
                Dim ppAnt = Me.lstPagProv.Find(Function(x) x.proceso_id = ppAux.LibroDiario.proceso_id)
                If Not ppAnt Is Nothing Then
                    Me.opAux = Me.lstOrdPag.Find(Function(x) x.id = ppAnt.orden_pago_id)
                Else
                    Me.opAux = Nothing
                End If
            Else
                Me.opAux = Me.lstOrdPag.Find(Function(x) x.id = ppAux.orden_pago_id)
            End If
        End If
        If Me.oprAux Is Nothing OrElse Me.oprAux.proceso_id <> l.proceso_id Then
            Me.oprAux = Me.lstOrdPagRet.Find(Function(x) x.proceso_id = l.proceso_id)
        End If
        ' A retention matching the process replaces any order found from the payment.
        If Not Me.oprAux Is Nothing Then
            Me.opAux = Me.lstOrdPag.Find(Function(x) x.id = Me.oprAux.orden_pago_id)
        End If
        ' With neither a payment nor a retention, the order is matched directly by process id.
        If (Me.ppAux Is Nothing And Me.oprAux Is Nothing) Then
            Me.opAux = Me.lstOrdPag.Find(Function(x) x.proceso_id = l.proceso_id)
        End If
    End Sub

    Private Function getCantidad(ByVal l As libro_diario) As Object
        ' Unlike the other helpers, this one refreshes the cache before the date check, so
        ' pre-period rows also update the shared fields.
        CargarObjetosAux(l)
        If l.vencimiento < Me.desde Then
            Return 0
        ElseIf Not Me.fAux Is Nothing Then
            Return Me.lstLinFac.FindAll(Function(x) x.factura_id = Me.fAux.id).Sum(Function(x) x.cantidad)
        ElseIf Not Me.gAux Is Nothing Then
            Return Me.lstLinGas.FindAll(Function(x) x.gasto_id = Me.gAux.id).Sum(Function(x) x.cantidad)
        End If
        Return 0
    End Function

    Private Function getFechaCompro(ByVal l As libro_diario) As Object
        CargarObjetosAux(l)
        If l.vencimiento < Me.desde Then
            ' Returning desde minus one day matches the date given to the opening entries, so they
            ' keep sorting first.
            Return Me.desde.AddDays(-1)
        ElseIf Not Me.fAux Is Nothing Then
            Return Me.fAux.fecha
        ElseIf Not Me.gAux Is Nothing Then
            Return Me.gAux.fecha
        ElseIf Not Me.opAux Is Nothing Then
            Return Me.opAux.fechahora
        Else
            Return l.Proceso.fechahora.Date
        End If
    End Function

    Private Sub BuscarDatosPend()
        ' Loads the pending payment-process rows for the period, supplier and the conciliados and
        ' reg_real flags. The lookups below are keyed on their ids.
        Me.lstPend = pago_prov_proceso.FillListByFilter(ClsVariablesSesion.Instancia.getConn, desde, hasta, proveedor.id, conciliados, reg_real)
        Me.lstPagProv.AddRange(pago_prov.FillListByIds(lstPend.Select(Function(x) x.pago_prov_id).ToList, ClsVariablesSesion.Instancia.getConn))
        Dim lstOrdPagRet_Tmp = orden_pago_retencion.FillListByOrdenPagoIds(lstPend.Select(Function(x) x.orden_pago_id).ToList, ClsVariablesSesion.Instancia.getConn)
        ' Only retentions whose order appears among the pending rows are kept.
        Me.lstOrdPagRet.AddRange(lstOrdPagRet_Tmp.FindAll(Function(x) lstPend.Exists(Function(ppp) ppp.orden_pago_id = x.orden_pago_id)))
        Dim lstOrdPagIds As New List(Of Integer)
        If Me.lstPagProv.Count > 0 Then
            lstOrdPagIds = Me.lstPagProv.Select(Function(x) x.orden_pago_id).ToList
        End If
        ' Order ids come from both the loaded payments and the pending rows. Distinct below
        ' removes the overlap before the query.
        lstOrdPagIds.AddRange(lstPend.Select(Function(x) x.orden_pago_id).ToList)

        Me.lstOrdPag.AddRange(orden_pago.FillListByIds(lstOrdPagIds.Distinct.ToList, ClsVariablesSesion.Instancia.getConn))
        Me.lstSalPIni = pago_prov_proceso.FillListSaldoAnterior(ClsVariablesSesion.Instancia.getConn, desde, proveedor.id, conciliados, reg_real)
        ' SetearSaldosPend runs last, after the payment lists and lstSalPIni are filled.
        SetearSaldosPend()
    End Sub
End Class
