' Fills the "other accounts" sections of the cash-voucher report and positions items for its
' crosstabs. CargarOtrasCuentas collects the accounts of client payment methods of type
' MERCADOPAGO QR and CTA CTE, together with all their sub-accounts. It reads the ledger lines for
' those accounts within the cash operation's opening-to-closing window, drops lines tied to
' transfer processes and binds the rest to one crosstab per type. cargarBilletes and the
' getFila/getColumna helpers place banknotes and transfer lines in a grid four columns wide. The
' code relies on CajaOperacion, lstCajaFormaPagoResumen, lstBilleteMovimiento and lstBilletes
' being filled first, and lstLD is overwritten by each query.
Option Compare Text

Imports modEntities
Imports MySql.Data.MySqlClient

Partial Public Class rptComprobanteCaja
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' A crosstab is hidden only when no payment method qualifies for its type. Otherwise it is
    ''' bound to the filtered ledger lines, even if none are left.
    ''' </summary>
    Private Sub CargarOtrasCuentas()
        'OTRAS CUENTAS
        '-- armar lista de id cuentas (completa, incluye recusirvadad de cuentas)
        ' primero habilitadas para tipo 'MERCADOPAGO QR' y 'CTA CTE' para modelo clientes
        Dim lst_ctas_mpqr As New List(Of Integer)
        Dim lst_ctas_ctacte As New List(Of Integer)
        For Each fp As forma_pago In ClsEnumerados.Instancia.Formas_Pago
            ' Option Compare Text makes the tipo comparison case-insensitive. Contains does not
            ' follow that option, so aplicable is uppercased before it is searched for "CLIENTE".
            If fp.tipo = "MERCADOPAGO QR" AndAlso fp.vComprobanteCajaAdic AndAlso fp.aplicable.ToUpper.Contains("CLIENTE") Then
                lst_ctas_mpqr.Add(fp.Cuenta.id)
                ' The account of each qualifying payment method is added together with every
                ' descendant account, so amounts posted to sub-accounts are also picked up.
                lst_ctas_mpqr.AddRange(cuenta.getHijosRecursive(fp.Cuenta).Select(Function(x) x.id).ToList())
            End If
        Next
        ' Duplicates appear when payment methods share an account or a subtree. For example, [5,
        ' 7, 7, 9] becomes [5, 7, 9] before the ledger query.
        lst_ctas_mpqr = lst_ctas_mpqr.Distinct.ToList

        '-- buscar movimientos de esas cuentas entre fechas apertura/cierre
        ' que tengan proceso factura y devolver, razon social, numero, serie, oper. cuenta, etc
        If lst_ctas_mpqr IsNot Nothing AndAlso lst_ctas_mpqr.Any Then
            ' The query is limited to the opening and closing times of CajaOperacion and to its
            ' branch and cash register. The result replaces lstLD, which the CTA CTE block later
            ' overwrites again.
            lstLD = libro_diario.FillListPlanillaCaja(ClsVariablesSesion.Instancia.getConn, lst_ctas_mpqr,
                                                    CajaOperacion.apertura, CajaOperacion.cierre,
                                                    CajaOperacion.Caja.sucursal_id, Nothing, False,
                                                    True, CajaOperacion.caja_id)

            ' filtrar los que están registrados como NO comprobante de caja adicional:
            ' (los que si estan solo sirven para su incorp. en los recibos pero no aqui)
            ' usando ids de ops. caja de TLs de TFs
            Dim lst_procesos_tf = lstCajaFormaPagoResumen.FindAll(Function(x) x.transferencia_linea_id > 0).Select(Function(x) x.TransferenciaLinea.Transferencia.proceso_id).Distinct.ToList
            ' A ledger line is removed when its process_id matches the process of any transfer
            ' that appears on a resumen line with a transfer line. For example, if transfer
            ' process 42 is listed, every ledger line of process 42 is dropped.
            lstLD.RemoveAll(Function(ld) lst_procesos_tf.Contains(ld.proceso_id))


            '' modificar importes para incorporar
            Dim ldSorted = lstLD.Select(Function(ld) New With {ld, .tipo = If(ld.v_Importe > 0, "INGRESO", "EGRESO")}).Select(Function(a) New With {.ld_id = a.ld.id, .vFormaPagoTipo = a.ld.Cuenta_Descripcion, .vNroComprobante = a.ld.Proceso.vComprobante, .vNroReferencia = a.ld.Proceso.Factura.v_ComprobantePagoMPQR, .vImporte = If(a.ld.debe > 0, a.ld.v_Importe, a.ld.v_ImporteAcreedor)}).ToList
            If ldSorted IsNot Nothing Then
                ' The anonymous-type property names are the fields that the crosstab binds to.
                ctbMercadoPagoQR.DataSource = ldSorted
            Else
                ctbMercadoPagoQR.Visible = False
            End If
        Else
            ctbMercadoPagoQR.Visible = False
        End If


        ' The selection rules match the QR block above, here applied to CTA CTE client payment
        ' methods.
        For Each fp As forma_pago In ClsEnumerados.Instancia.Formas_Pago
            If fp.tipo = "CTA CTE" AndAlso fp.vComprobanteCajaAdic AndAlso fp.aplicable.ToUpper.Contains("CLIENTE") Then
                lst_ctas_ctacte.Add(fp.Cuenta.id)
                lst_ctas_ctacte.AddRange(cuenta.getHijosRecursive(fp.Cuenta).Select(Function(x) x.id).ToList())
            End If
        Next
        lst_ctas_ctacte = lst_ctas_ctacte.Distinct.ToList


        If lst_ctas_ctacte IsNot Nothing AndAlso lst_ctas_ctacte.Any Then
            ' This query reuses the same window, branch and cash register, and it replaces the QR
            ' results held in lstLD.
            lstLD = libro_diario.FillListPlanillaCaja(ClsVariablesSesion.Instancia.getConn, lst_ctas_ctacte,
                                                    CajaOperacion.apertura, CajaOperacion.cierre,
                                                    CajaOperacion.Caja.sucursal_id, Nothing, False,
                                                    True, CajaOperacion.caja_id)

            ' filtrar los que están registrados como NO comprobante de caja adicional:
            ' (los que si estan solo sirven para su incorp. en los recibos pero no aqui)
            ' usando ids de ops. caja de TLs de TFs
            Dim lst_procesos_tf = lstCajaFormaPagoResumen.FindAll(Function(x) x.transferencia_linea_id > 0).Select(Function(x) x.TransferenciaLinea.Transferencia.proceso_id).Distinct.ToList
            lstLD.RemoveAll(Function(ld) lst_procesos_tf.Contains(ld.proceso_id))

            '' modificar importes para incorporar
            Dim ldSorted2 = lstLD.Select(Function(ld) New With {ld, .tipo = If(ld.v_Importe > 0, "INGRESO", "EGRESO")}).Select(Function(a) New With {.ldid = a.ld.id, .vFormaPagoTipo = a.ld.Cuenta_Descripcion, .vNroComprobante = a.ld.Proceso.vComprobante, .vImporte = If(a.ld.debe > 0, a.ld.v_Importe, a.ld.v_ImporteAcreedor)}).ToList
            If ldSorted2 IsNot Nothing Then
                ctbCtaCte.DataSource = ldSorted2
            Else
                ctbCtaCte.Visible = False
            End If
        Else
            ctbCtaCte.Visible = False
        End If

    End Sub


    ''' <summary>
    ''' Each banknote movement is paired with the transfer whose process matches it. The banknote is
    ''' placed in a row and column by its position in lstBilletes.
    ''' </summary>
    Private Sub cargarBilletes()
        ' de lstBilleteMovimiento hago la lista con transferencia
        ctbBilletes.DataSource = lstBilleteMovimiento.Select(Function(bm) New With {bm, .b = bm.Billete, .t = getTransferencia(bm.proceso_id)}) _
                                    .Select(Function(a) New With {.transferencia_id = a.t.id, .textoTransf = $"Transf.{vbCrLf}Nº {a.t.v_nro_transferencia}", .billete_id = a.b.id, .nro_serie = a.b.nro_serie, .denominacion = a.b.denominacion, .v_BaseOmonedaId = a.b.v_BaseOmonedaId, .v_monedaBaseNombre = a.b.v_monedaBaseNombre, .v_monedaBaseSimbolo = a.b.v_monedaBaseSimbolo, .columna = getColumnaB(a.b), .fila = getFilaB(a.b)}).ToList
    End Sub


#Region "NewCrosstab"

    ''' <summary>
    ''' The category is checked in order: cheque, then card, then voucher, then the cash payment
    ''' method's own tipo. A null line returns an empty string.
    ''' </summary>
    Private Function getTipo(tl As transferencia_linea) As String
        If tl Is Nothing Then
            Return ""
        ElseIf tl.cheque_id > 0 Then
            Return "CHEQUES"
        ElseIf tl.pago_tarjeta_id > 0 Then
            Return "CUPONES"
        ElseIf tl.pago_vale_id > 0 Then
            Return "CONVENIOS"
        Else
            Return tl.CajaFormaPago.tipo
        End If
    End Function
    Private Function getColumna(lin As transferencia_linea) As Integer
        ' The line is looked up again by id in its own transfer's list, so IndexOf below can find
        ' that exact list element.
        Dim cfp = lin.Transferencia.lst_TransferenciaLinea.Find(Function(l) l.id = lin.id)
        If cfp Is Nothing Then
            Return 0
        ElseIf cfp.pago_tarjeta_id > 0 Then
            ' The integer id is converted to Boolean inside FindAll, so any nonzero card id
            ' counts. For example, the sixth card line has index 5, which gives column 5 Mod 4 =
            ' 1.
            Return lin.Transferencia.lst_TransferenciaLinea.FindAll(Function(l) l.pago_tarjeta_id).IndexOf(cfp) Mod 4
        ElseIf cfp.cheque_id > 0 Then
            Return lin.Transferencia.lst_TransferenciaLinea.FindAll(Function(x) x.cheque_id > 0).IndexOf(cfp) Mod 4
        ElseIf cfp.pago_vale_id > 0 Then
            Return lin.Transferencia.lst_TransferenciaLinea.FindAll(Function(x) x.pago_vale_id > 0).IndexOf(cfp) Mod 4
        Else
            ' Lines of other kinds are grouped by account in order of first appearance. All lines
            ' for one account therefore share a single cell position.
            Return (From tl In lin.Transferencia.lst_TransferenciaLinea Where tl.pago_tarjeta_id = 0 AndAlso tl.cheque_id = 0 AndAlso tl.pago_vale_id = 0 Group By cuenta_id = tl.cuenta_id Into Group Select Group.First.cuenta_id).ToList.IndexOf(cfp.cuenta_id) Mod 4
        End If
    End Function

    ''' <summary>
    ''' This is the row counterpart of getColumna, using integer division. Index 5 gives row 5 \ 4 =
    ''' 1, which pairs with column 1.
    ''' </summary>
    Private Function getFila(lin As transferencia_linea) As Integer
        Dim cfp = lin.Transferencia.lst_TransferenciaLinea.Find(Function(l) l.id = lin.id)
        If cfp.pago_tarjeta_id > 0 Then
            Return lin.Transferencia.lst_TransferenciaLinea.FindAll(Function(l) l.pago_tarjeta_id).IndexOf(cfp) \ 4
        ElseIf cfp.cheque_id > 0 Then
            Return lin.Transferencia.lst_TransferenciaLinea.FindAll(Function(x) x.cheque_id > 0).IndexOf(cfp) \ 4
        ElseIf cfp.pago_vale_id > 0 Then
            Return lin.Transferencia.lst_TransferenciaLinea.FindAll(Function(x) x.pago_vale_id > 0).IndexOf(cfp) \ 4
        Else
            Return (From tl In lin.Transferencia.lst_TransferenciaLinea Where tl.pago_tarjeta_id = 0 AndAlso tl.cheque_id = 0 AndAlso tl.pago_vale_id = 0 Group By cuenta_id = tl.cuenta_id Into Group Select Group.First.cuenta_id).ToList.IndexOf(cfp.cuenta_id) \ 4
        End If
    End Function

#End Region

    ''' <summary>
    ''' This handler is attached to ctbRes item binding but does nothing.
    ''' </summary>
    Private Sub Crosstab1_ItemDataBinding(sender As Object, e As EventArgs) Handles ctbRes.ItemDataBinding

    End Sub


    ''' <summary>
    ''' Only banknotes with a nonzero id are counted. For example, index 9 gives row 9 \ 4 = 2.
    ''' </summary>
    Private Function getFilaB(b As billete) As Integer
        Return lstBilletes.FindAll(Function(x) x.id) _
    .IndexOf(b) \ 4
    End Function

    ''' <summary>
    ''' Column is the same index Mod 4, so index 9 gives column 1. Together with getFilaB this fills
    ''' rows of four from left to right.
    ''' </summary>
    Private Function getColumnaB(b As billete) As Integer
        Return lstBilletes.FindAll(Function(x) x.id) _
    .IndexOf(b) Mod 4
    End Function
End Class
