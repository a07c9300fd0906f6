' Builds the data sources for the cash-voucher report's account, summary, fiscal-lot and
' card-terminal-lot tables from the transfers, the cash-payment summary entries and journal lines
' for one cash-register session. CargarResumen fills lstLD first, which AgregarCFPFaltantes then
' reads when deciding whether to add INGRESO and EGRESO placeholder rows. Fixed type names such as
' "APERTURA" or "CIERRE" drive ordering, labels and which columns get values. Option Compare Text
' makes the = and Select Case string comparisons here case-insensitive.
Option Compare Text

Imports modEntidad
Imports modEntities
Imports modFuncion
Imports modRecursos
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modReportes.rptHelper
Imports Telerik.WinControls.UI

Partial Public Class rptComprobanteCaja
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Merges the non-zero lines of every loaded transfer, groups them and binds one row per group
    ''' to ctbCuentas.
    ''' </summary>
    Private Sub CargarCuentas()
        Dim lstTemp As New List(Of transferencia_linea)
        For Each transferencia In lstTransferencia
            ' Lines with importe 0 are dropped before grouping, so they add no rows or sums.
            lstTemp.AddRange(transferencia.lst_TransferenciaLinea.FindAll(Function(x) x.importe <> 0))
        Next

        ' Grouping is by the anonymous type's Key fields. Two lines that differ only in amount
        ' fall into one group, and their amounts are summed later, for example 100 + 50 gives
        ' importe 150.
        ctbCuentas.DataSource =
            lstTemp.GroupBy(Function(tl) New With {
                 Key tl.transferencia_id,
                 Key tl.cuenta_id,
                 Key tl.cheque_id,
                 Key tl.pago_tarjeta_id,
                 Key tl.pago_vale_id,
                 Key tl.Pago_Cuenta.Banco_sucursal_cuenta.Banco_sucursal.banco_id
            },
            Function(a, b)
                Return New With {
                    a.transferencia_id,
                    a.cuenta_id,
                    a.cheque_id,
                    a.pago_tarjeta_id,
                    a.pago_vale_id,
                    a.banco_id,
                    .Group = b
                }
            End Function).Select(Function(a)
                                     ' The type comes from the first line in the group whose
                                     ' payment form has an id above 0. If there is none, Find
                                     ' passes Nothing to getTipo.
                                     Return New With {
                                         .tipo = getTipo(a.Group.ToList.Find(Function(x) x.CajaFormaPago.forma_pago_id > 0)),
                                         a.cuenta_id,
                                         a.Group
                                     }
                                 End Function).Select(Function(a)
                                     ' Only CHEQUES, CUPONES and CONVENIOS rows keep their account
                                     ' id and description and use "$". Other rows get 0, a blank
                                     ' description and the account currency symbol. The label
                                     ' shows the transfer number on two lines when the transfer id
                                     ' is above 0; otherwise CIERRE becomes "FONDO DE CAJA" and
                                     ' other types show as they are.
                                     Return New With {
                                         .transferencia_id = a.Group.First.transferencia_id,
                                         .vTransferencia = If(a.Group.First.transferencia_id > 0, $"Transf.{vbCrLf}Nº {a.Group.First.Transferencia.v_nro_transferencia}", If(a.tipo = "CIERRE", "FONDO DE CAJA", a.tipo)),
                                         .tipo = a.tipo,
                                         .cuenta_id = If({"CHEQUES", "CUPONES", "CONVENIOS"}.Contains(a.tipo), a.Group.First.cuenta_id, 0),
                                         .importe = a.Group.Sum(Function(x) x.importe),
                                         .v_comprobante = a.Group.First.v_comprobante,
                                         .v_importePeso = a.Group.Sum(Function(x) x.v_importePeso),
                                         .simbolo = If({"CHEQUES", "CUPONES", "CONVENIOS"}.Contains(a.tipo), "$", a.Group.First.Cuenta.Moneda.v_Base_o_Moneda.simbolo),
                                         .vCuenta = If({"CHEQUES", "CUPONES", "CONVENIOS"}.Contains(a.tipo), a.Group.First.v_cuentaDescripcion, ""),
                                         .columna = getColumna(a.Group.First),
                                         .fila = getFila(a.Group.First),
                                         .denominaciones = caja_forma_pago.UnirDenominaciones(a.Group.Select(Function(x) x.CajaFormaPago).ToList),
                                         .banco_id = a.Group.First.Pago_Cuenta.Banco_sucursal_cuenta.Banco_sucursal.banco_id
                                     }
                                 End Function).ToList

    End Sub

    ''' <summary>
    ''' Adds a zero-amount placeholder summary entry of the given type, so the report shows that
    ''' type even without movements. It borrows the payment form of the first existing entry.
    ''' </summary>
    Private Sub AgregarCFPtipo(tipo As String)
        ' With an empty summary list there is no payment form to borrow, so nothing is added.
        If lstCajaFormaPagoResumen.Any Then
            Dim f1 = lstCajaFormaPagoResumen.First.FormaPago
            If {"INGRESO", "EGRESO"}.Contains(tipo) Then
                ' INGRESO and EGRESO are judged against lstLD, not the summary list: a placeholder
                ' is added only when no journal line already supplies a positive debit or credit
                ' amount.
                If tipo = "INGRESO" Then
                    ' Validar si existe al menos uno con importe positivo
                    If Not lstLD.Exists(Function(x) x.v_Importe > 0) Then
                        Dim cp As New caja_forma_pago
                        cp.tipo = tipo
                        cp.forma_pago_id = f1.id

                        Me.lstCajaFormaPagoResumen.Add(cp)
                    End If
                End If

                If tipo = "EGRESO" Then
                    ' Validar si existe al menos uno con importe positivo
                    If Not lstLD.Exists(Function(x) x.v_ImporteAcreedor > 0) Then
                        Dim cp As New caja_forma_pago
                        cp.tipo = tipo
                        cp.forma_pago_id = f1.id

                        Me.lstCajaFormaPagoResumen.Add(cp)
                    End If
                End If
            Else
                ' Other types are added only once, when the summary list has no entry of that type
                ' yet.
                If Not Me.lstCajaFormaPagoResumen.Exists(Function(x) x.tipo = tipo) Then
                    Dim cp As New caja_forma_pago
                    cp.tipo = tipo
                    cp.forma_pago_id = f1.id

                    Me.lstCajaFormaPagoResumen.Add(cp)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The types are added in this order, so placeholders are appended to the list in this
    ''' sequence.
    ''' </summary>
    Private Sub AgregarCFPFaltantes()
        AgregarCFPtipo("APERTURA")
        AgregarCFPtipo("INGRESO")
        AgregarCFPtipo("EGRESO")
        AgregarCFPtipo("CIERRE")
        AgregarCFPtipo("DIFERENCIA")
        AgregarCFPtipo("TRANSFERENCIA")
    End Sub

    ''' <summary>
    ''' Loads the session's journal lines, removes those already covered by transfers, optionally
    ''' fills in missing types and binds the combined summary rows to ctbRes.
    ''' </summary>
    Private Sub CargarResumen()
        Dim lstEntidades As New List(Of entidad)

        Dim entidadesId As New List(Of Integer)
        ' Collects the accounts of client-applicable cash or metal payment forms, together with
        ' all their descendant accounts.
        For Each f In ClsEnumerados.Instancia.Formas_Pago
            'agrego todos los efectivos o metales que son de clientes
            If f.tipo = "EFECTIVO" OrElse f.tipo = "METAL" Then
                If f.aplicable.ToUpper.Contains("CLIENTE") Then
                    entidadesId.Add(f.Cuenta.id)
                    entidadesId.AddRange(cuenta.getHijosRecursive(f.Cuenta).Select(Function(x) x.id).ToList)
                End If

            End If
        Next
        ' The same account can be reached from several payment forms, so duplicate ids are
        ' removed.
        entidadesId = entidadesId.Distinct.ToList
        ' This assignment must come before AgregarCFPFaltantes, which checks lstLD for INGRESO and
        ' EGRESO.
        lstLD = libro_diario.FillListPlanillaCaja(ClsVariablesSesion.Instancia.getConn, entidadesId, CajaOperacion.apertura, CajaOperacion.cierre, CajaOperacion.Caja.sucursal_id, Nothing, False, True, CajaOperacion.caja_id)

        Dim lstProcesosTransferencia = lstCajaFormaPagoResumen.FindAll(Function(x) x.transferencia_linea_id > 0).Select(Function(x) x.TransferenciaLinea.Transferencia.proceso_id).Distinct.ToList
        ' Journal lines from processes of transfers already in the summary are removed, so those
        ' movements are not counted twice.
        lstLD.RemoveAll(Function(ld) lstProcesosTransferencia.Contains(ld.proceso_id))

        If Me.esCierreDeCaja Then
            AgregarCFPFaltantes()
        End If


        ' Both projections must use the same property names, types and order. That makes them the
        ' same anonymous type, which lets AddRange merge them.
        Dim lstRes = Me.lstCajaFormaPagoResumen.Select(Function(cp) New With {
                                                       .moneda_id = cp.FormaPago.Moneda.v_Base_o_Moneda.id,
                                                       .moneda = cp.FormaPago.Moneda.v_Base_o_Moneda.nombre,
                                                       .orden_moneda = cp.FormaPago.Moneda.v_Base_o_Moneda.orden,
                                                           .tipo = cp.tipo, .orden_tipo = getOrdenTipo(cp.tipo), .texto_tipo = getTextoTipo(cp.tipo), .importe = cp.importe}).ToList
        ' A line with a positive v_Importe counts as INGRESO, otherwise EGRESO. The amount is
        ' v_Importe when debe is positive, else v_ImporteAcreedor.
        Dim lstResLD = Me.lstLD.Select(Function(ld) New With {.ld = ld, .tipo = If(ld.v_Importe > 0, "INGRESO", "EGRESO")}).Select(Function(a) New With {
                                                       .moneda_id = a.ld.Moneda.v_Base_o_Moneda.id,
                                                       .moneda = a.ld.Moneda.v_Base_o_Moneda.nombre,
                                                       .orden_moneda = a.ld.Moneda.v_Base_o_Moneda.orden,
                                                           a.tipo, .orden_tipo = getOrdenTipo(a.tipo), .texto_tipo = getTextoTipo(a.tipo),
                                                                            .importe = If(a.ld.debe > 0, a.ld.v_Importe, a.ld.v_ImporteAcreedor)}).ToList
        lstRes.AddRange(lstResLD)
        ctbRes.DataSource = lstRes

    End Sub

    ''' <summary>
    ''' Gives the sort rank of a type in the summary, for example CIERRE gives 7. Unknown types get
    ''' 99 and sort last.
    ''' </summary>
    Private Function getOrdenTipo(tipo As String) As Integer
        Select Case tipo
            Case "APERTURA"
                Return 1
            Case "ARQUEO"
                Return 2
            Case "INGRESO"
                Return 3
            Case "EGRESO"
                Return 4
            Case "TRANSFERENCIA"
                Return 5
            Case "DIFERENCIA"
                Return 6
            Case "CIERRE"
                Return 7
            Case Else
                Return 99
        End Select
    End Function

    ''' <summary>
    ''' Gives the display label of a type. An unknown type is returned unchanged.
    ''' </summary>
    Private Function getTextoTipo(tipo As String) As String
        Select Case tipo
            Case "APERTURA"
                Return "Apertura"
            Case "ARQUEO"
                Return "Arqueo"
            Case "INGRESO"
                Return "Ingresos"
            Case "EGRESO"
                Return "Egresos"
            Case "TRANSFERENCIA"
                Return "Transferencias"
            Case "DIFERENCIA"
                Return "Diferencia"
            Case "CIERRE"
                Return "Fondo de Caja"
            Case Else
                Return tipo
        End Select
    End Function
    ''' <summary>
    ''' Binds the fiscal lots for the session's caja_id between its apertura and cierre.
    ''' </summary>
    Private Sub cargarLotesFiscales(cajaOperacion As caja_operacion)
        Me.ctbLoteFiscal.DataSource = fiscal_lote.FillListByParameters(cajaOperacion.apertura, cajaOperacion.cierre, cajaOperacion.caja_id, True).ToList()
    End Sub

    ''' <summary>
    ''' Binds the card-terminal lots for the same caja_id and time range.
    ''' </summary>
    Private Sub cargarLotesPosnet(cajaOperacion As caja_operacion)
        Me.ctbPosnet.DataSource = lote.FillListByFilter(ClsVariablesSesion.Instancia.getConn, 0, cajaOperacion.apertura, cajaOperacion.cierre, 0, 0, "T", cajaOperacion.caja_id, False).ToList()
    End Sub

    ''' <summary>
    ''' Returns a new empty transferencia instead of Nothing when no loaded transfer matches, so
    ''' callers can read its members without a null check.
    ''' </summary>
    Private Function getTransferencia(proceso_id) As transferencia
        Return If(lstTransferencia.Find(Function(t) t.id = proceso_id), New transferencia)

    End Function

End Class
