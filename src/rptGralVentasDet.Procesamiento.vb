' Turns journal entries into report rows for a sales detail and a cash-collection summary.
' ProcesarVentas loads data through ObtenerDatos and groups the sales entries by process. Each
' group is matched to its invoice, filtered by Incluir and labelled by ClasificarFactura, and each
' entry is classified as cost, sale, payment, tax or promotion. Every row is appended to
' lstRegistro. ProcesarRecaudacion then reads lstRegistro to fill lstRegistroRec and the
' amount-to-collect box. Option Compare Text makes every string comparison and Select Case here
' case-insensitive.
Option Compare Text

Imports modEntities

Partial Public Class rptGralVentasDet
    Inherits Telerik.Reporting.Report

    Private Sub ProcesarVentas()
        ObtenerDatos()

        Dim registro_tipo As String
        ' Each group holds all entries of one process. Its invoice is looked up by the first
        ' entry's comprobante_id, and groups whose invoice is not in lstFacturas are skipped
        ' whole.
        For Each lst_ld_factura In (From ld In lstLDVentas Group By ld.proceso_id Into group Select group.ToList).ToList
            Dim factura = lstFacturas.Find(Function(f) f.id = lst_ld_factura.FirstOrDefault.comprobante_id)
            If factura Is Nothing Then Continue For
            Dim lstFacturaLineas = lstFacturasLineas.FindAll(Function(fl) fl.factura_id = factura.id)

            registro_tipo = ClasificarFactura(factura)
            Dim lstRegComprobante As New List(Of registro)

            For Each ld In lst_ld_factura
                ' Zero-amount entries are dropped before the period, seller and reconciliation
                ' filters are applied.
                If ld.v_Importe = 0 Then Continue For
                If Not Incluir(ld, factura) Then Continue For

                Dim registro As New registro
                registro.registro_tipo = registro_tipo
                registro.libro_diario_id = ld.id
                registro.proceso_id = ld.proceso_id
                registro.cuenta_id = ld.cuenta_id
                registro.debe = ld.debe
                registro.haber = ld.haber

                registro.comprobante_id = factura.id
                registro.comprobante_nro = factura.v_PrefijoTipoNro
                registro.comprobante_fecha = factura.fecha
                registro.tipo_comprobante = factura.tipo_factura

                ' fl starts as an empty line so later reads of orden_id, iva or precio need no
                ' null checks. An id that is set but not found on the invoice also falls back to
                ' an empty line.
                Dim fl As New factura_linea
                If ld.vAdiFacturaLineaID > 0 Then
                    fl = factura.lst_FacturaLinea.Find(Function(x) x.id = ld.vAdiFacturaLineaID)
                    If fl Is Nothing Then fl = New factura_linea
                End If

                registro.ordenTrabajo = fl.orden_id > 0
                ' The sign test is flipped for the annulment process (factura.anulado equal to
                ' proceso_id). A positive credit of 100 on the normal process gives True Xor False
                ' = True, and the reversed -100 on the annulment gives False Xor True = True.
                registro.senia = ld.cuenta_id = servSenia.Cuenta.ingreso And (ld.v_ImporteAcreedor > 0 Xor CBool(factura.anulado = ld.proceso_id))

                ' A cost amount is set only when the account also passes esTipo(4). Otherwise the
                ' row keeps no cost.
                If lstCtasCostos.Exists(Function(cta) ld.cuenta_id = cta.id) Then
                    If ld.Cuenta.esTipo(4) Then registro.costo = ld.v_Importe
                ElseIf lstCtasVtas.Exists(Function(cta) ld.cuenta_id = cta.id) Then
                    If registro.senia Then
                        registro.ingresoSenia = ld.v_ImporteAcreedor
                    Else
                        registro.ingreso = ld.v_ImporteAcreedor
                    End If

                    If registro.ordenTrabajo Then
                        ' These are totals over the whole process group, not just this entry, so
                        ' every sales row of the same invoice carries the same tax, discount and
                        ' surcharge. Work-order lines read the Cuenta accounts and other lines
                        ' read the ctaItems accounts.
                        registro.impuesto = lst_ld_factura.FindAll(Function(x) x.cuenta_id = servSenia.Cuenta.impuesto).Sum(Function(x) x.v_ImporteAcreedor)
                        registro.bonificacion = lst_ld_factura.FindAll(Function(x) x.cuenta_id = servSenia.Cuenta.bonificacion).Sum(Function(x) x.v_Importe)
                        registro.recargo = lst_ld_factura.FindAll(Function(x) x.cuenta_id = servSenia.Cuenta.recargo).Sum(Function(x) x.v_ImporteAcreedor)
                    Else
                        registro.impuesto = lst_ld_factura.FindAll(Function(x) x.cuenta_id = servSenia.ctaItems.impuesto).Sum(Function(x) x.v_ImporteAcreedor)
                        registro.bonificacion = lst_ld_factura.FindAll(Function(x) x.cuenta_id = servSenia.ctaItems.bonificacion).Sum(Function(x) x.v_Importe)
                        registro.recargo = lst_ld_factura.FindAll(Function(x) x.cuenta_id = servSenia.ctaItems.recargo).Sum(Function(x) x.v_ImporteAcreedor)
                    End If

                    ' Example: a surcharge of 50 with iva 21 and suntuario 0 gives 50 * 21 / 100 =
                    ' 10.5.
                    registro.recargoImpuestos = registro.recargo * (fl.iva + fl.suntuario) / 100

                    ' For a deposit, tax is folded into the deposit income and the row is shown as
                    ' a negative payment. Example: ingresoSenia 100 and impuesto 21 give
                    ' ingresoSenia 121, pago -121 and impuesto 0.
                    If registro.ingresoSenia <> 0 Then
                        registro.ingresoSenia += registro.impuesto
                        registro.pago = registro.ingresoSenia * -1
                        registro.impuesto = 0
                    End If

                    registro.grupoDetalle = ""

                    ' Credit notes get a provisional label that the branches below may overwrite.
                    ' When no later branch matches, the label is kept.
                    If registro.registro_tipo = "NOTA CREDITO" Then
                        If factura.vEsDevolucion Then
                            registro.grupoDetalle = "DEVOLUCION"
                        Else
                            registro.grupoDetalle = "CONCEPTO"
                        End If

                    End If

                    ' The first matching branch wins, so the order of these checks decides the
                    ' label. The advance test uses the same account as a deposit with the opposite
                    ' sign test.
                    If registro.senia Then
                        registro.grupoDetalle = "SEÑA"
                    ElseIf ld.cuenta_id = servSenia.Cuenta.ingreso And (ld.v_ImporteAcreedor < 0 Xor CBool(ld.proceso_id = factura.anulado)) Then
                        registro.anticipo = ld.v_ImporteAcreedor + registro.impuesto
                        registro.grupoDetalle = "ANTICIPO UTILIZADO"
                        registro.pago = registro.anticipo * -1
                        registro.impuesto = 0
                        registro.ingreso = 0
                    ElseIf lstCtasFornit.Exists(Function(cta) ld.cuenta_id = cta.id) Then
                        registro.grupoDetalle = "FORNITURA"
                    ElseIf registro.ordenTrabajo Then
                        If lstCtasMat.Exists(Function(cta) ld.cuenta_id = cta.id) Then
                            registro.grupoDetalle = "OT - MATERIALES"
                        ElseIf lstCtasTrab.Exists(Function(cta) ld.cuenta_id = cta.id) Then
                            registro.grupoDetalle = "OT - MANO DE OBRA"
                        End If
                    ElseIf lstCtasInteresesTarj.Exists(Function(cta) ld.cuenta_id = cta.id) Then
                        registro.grupoDetalle = "INTERESES TARJETA"
                    ElseIf lstCtasConcepto.Exists(Function(cta) ld.cuenta_id = cta.id) Then
                        registro.grupoDetalle = "CONCEPTO"
                        If registro.registro_tipo = "NOTA DEBITO" Then
                            If lstCtasChequeRech.Exists(Function(c) ld.cuenta_id = c.id) Then
                                registro.grupoDetalle = "RECHAZO CHEQUE"
                            ElseIf lstCtasChequeCamb.Exists(Function(c) ld.cuenta_id = c.id) Then
                                registro.grupoDetalle = "CAMBIO CHEQUE"
                            End If
                        End If
                    ElseIf lstCtasRubros.Exists(Function(cta) ld.cuenta_id = cta.id) And registro.grupoDetalle <> "DEVOLUCION" Then
                        registro.grupoDetalle = "PRODUCTO"
                    ElseIf String.IsNullOrWhiteSpace(registro.grupoDetalle) Then
                        registro.grupoDetalle = "OTROS"
                    End If

                ElseIf lstCtasPagos.Exists(Function(cta) ld.cuenta_id = cta.id) Then
                    ' The payment amount is the signed entry amount. For a VALE form,
                    ' voucher-account amounts with a payment form are added from the whole group.
                    registro.pago = ld.v_Importe

                    Dim FormaPago = lstFormasPago.Find(Function(fp) fp.id = ld.v_adi_FormaPagoID)
                    If FormaPago IsNot Nothing Then
                        registro.forma_pago_id = FormaPago.id
                        registro.ordenFormaPago = FormaPago.orden
                        If FormaPago.tipo.Trim.ToUpper = "VALE" Then registro.pago += lst_ld_factura.FindAll(Function(x) x.v_adi_FormaPagoID > 0 And x.cuenta_id = servSenia.Cuenta.pagoVale).Sum(Function(x) x.v_Importe)
                    Else
                        ' Without a payment form the financing plan's form is used. If there is
                        ' neither, id and order are set to Integer.MaxValue.
                        Dim PlanFinanciacion = ClsEnumerados.Instancia.lst_PlanesFinanciacion.Find(Function(p) p.id = ld.v_adi_PlanFinanciacionId)
                        If PlanFinanciacion IsNot Nothing Then
                            registro.forma_pago_id = PlanFinanciacion.forma_pago_id
                            registro.ordenFormaPago = PlanFinanciacion.FormaPago.orden
                        Else
                            registro.forma_pago_id = Integer.MaxValue
                            registro.ordenFormaPago = Integer.MaxValue
                        End If
                    End If
                ElseIf lstCtasImpuestos.Exists(Function(cta) ld.cuenta_id = cta.id) Then
                    registro.impuesto_cuenta_id = ld.cuenta_id

                    ' Advance tax is recorded only for lines of the deposit service, using the
                    ' same sign flip for the annulment process as the deposit test.
                    If fl.servicio_id = servSenia.id AndAlso (ld.v_Importe > 0 Xor CBool(ld.proceso_id = factura.anulado)) Then
                        registro.anticipoImpuestos = ld.v_Importe
                    End If

                ElseIf lstCtasBon.Exists(Function(cta) ld.cuenta_id = cta.id) _
                    OrElse lstCtasRec.Exists(Function(cta) ld.cuenta_id = cta.id) Then
                    registro.promocion_linea_id = fl.promocion_linea_id
                    ' The discount or surcharge is grossed up by the line's tax rates. Example:
                    ' 100 with iva 21 and suntuario 0 gives 121.
                    registro.importePromocion = (ld.v_Importe() * (100 + fl.iva + fl.suntuario)) / 100
                    ' Only promotion lines get a bonificacion or recargo value and a label. An
                    ' account in both lists ends as RECARGOS because it is checked second.
                    If fl.vEsLineaPromocion Then
                        If lstCtasBon.Exists(Function(cta) ld.cuenta_id = cta.id) Then
                            registro.bonificacion = registro.importePromocion
                            registro.grupoDetalle = "BONIFICACIONES"
                        End If
                        If lstCtasRec.Exists(Function(cta) ld.cuenta_id = cta.id) Then
                            registro.recargo = registro.importePromocion
                            registro.grupoDetalle = "RECARGOS"
                        End If
                    End If

                    ' For work-order lines the promotion line is taken from the first positive
                    ' source id, checked in the order work order, production-stock order, material
                    ' order. If that record is missing, the value from the invoice line stays.
                    If fl.orden_id > 0 Then
                        If ld.vAdiOrdenTrabajoID > 0 Then
                            Dim ot = lstOT.Find(Function(r) r.id = ld.vAdiOrdenTrabajoID)
                            If ot IsNot Nothing Then registro.promocion_linea_id = ot.promocion_linea_cliente_id
                        ElseIf ld.vAdiOrdenProdStkID > 0 Then
                            Dim opstk = lstOPS.Find(Function(r) r.id = ld.vAdiOrdenProdStkID)
                            If opstk IsNot Nothing Then registro.promocion_linea_id = opstk.promocion_linea_id
                        ElseIf ld.vAdiOrdenMaterialID > 0 Then
                            Dim om = lstOM.Find(Function(x) x.id = ld.vAdiOrdenMaterialID)
                            If om IsNot Nothing Then registro.promocion_linea_id = om.promocion_linea_id
                        End If
                    End If
                    ' Zero means no promotion line, and it is replaced with Integer.MaxValue.
                    If registro.promocion_linea_id = 0 Then registro.promocion_linea_id = Integer.MaxValue
                End If

                ' Only labelled rows get the line's interest, negated for the annulment process.
                ' Rows from zero-price lines have income and tax cleared.
                If Not String.IsNullOrWhiteSpace(registro.grupoDetalle) Then
                    registro.interes = fl.interes * IIf(factura.anulado = ld.proceso_id, -1, 1)

                    If fl.precio = 0 Then
                        registro.ingreso = 0
                        registro.impuesto = 0
                    End If
                End If

                lstRegComprobante.Add(registro)
            Next

            ' If no non-deposit row of the invoice has income, every row of that invoice is
            ' flagged soloSenia.
            If Not lstRegComprobante.Exists(Function(x) x.ingreso <> 0 And Not x.senia) Then
                For Each reg In lstRegComprobante
                    reg.soloSenia = True
                Next
            End If

            ' lstRegistro is only appended to here and never cleared.
            lstRegistro.AddRange(lstRegComprobante)
        Next 'For Each lst_ld_factura
    End Sub

    ''' <summary>
    ''' Sales count as on credit when either their process id or their annulment id is in
    ''' lstVentasACredito. Unknown invoice types return an empty label.
    ''' </summary>
    Private Function ClasificarFactura(f As factura) As String
        Select Case f.tipo_factura
            Case "NOTA DE CREDITO" : Return "NOTA CREDITO"
            Case "NOTA DE DEBITO" : Return "NOTA DEBITO"
            Case "VENTA"
                If lstVentasACredito.Contains(f.proceso_id) Or lstVentasACredito.Contains(f.anulado) Then
                    Return "VENTA CREDITO"
                Else
                    Return "VENTA CONTADO"
                End If
            Case Else : Return ""
        End Select
    End Function

    Private Sub TotalesFormaPago()
    End Sub

    Private Sub ProcesarRecaudacion()
        ' The invoiced total leaves out rows of deposit-only invoices. It is computed once and
        ' written to every row.
        Dim TFact = lstRegistro.FindAll(Function(x) Not x.soloSenia).Sum(Function(x) x.vTotalIngresos)
        Dim ACobrar As Decimal = 0
        lstRegistroRec.Clear()

        For Each c In lstRegistro.GroupBy(Function(x) x.proceso_id).Select(Function(x) x.ToList).ToList
            ' A process counts as a cash sale if any of its rows has a payment form whose type is
            ' neither CTA CTE nor ANTICIPO. Only rows of such processes go into lstRegistroRec.
            Dim EsVentaContado = c.Exists(Function(x) x.forma_pago_id > 0 AndAlso Not {"CTA CTE", "ANTICIPO"}.Contains(x.Forma_Pago.tipo.ToUpper))

            For Each ld In c
                ld.TotalFacturado = TFact

                If EsVentaContado Then
                    Dim r = ld.Clone
                    If r.forma_pago_id > 0 AndAlso Not {"CTA CTE", "ANTICIPO"}.Contains(r.Forma_Pago.tipo.ToUpper) Then
                        r.contado = True
                        ' Only rows paid with one of those forms are marked contado and add their
                        ' payment to ACobrar.
                        ACobrar += ld.pago
                    End If
                    ' Clones are relabelled for the summary: deposit-only rows become SEÑAS,
                    ' credit sales ENTREGA and everything else CONTADO.
                    If r.soloSenia Then
                        r.registro_tipo = "SEÑAS"
                    ElseIf r.registro_tipo.ToUpper = "VENTA CREDITO" Then
                        r.registro_tipo = "ENTREGA"
                    Else
                        r.registro_tipo = "CONTADO"
                    End If
                    lstRegistroRec.Add(r)
                End If
            Next
        Next

        ' The amount to collect is the invoiced total minus the payments summed on cash rows,
        ' formatted as currency.
        txtACobrar.Value = String.Format("{0:C2}", TFact - ACobrar, 2)
    End Sub

    ''' <summary>
    ''' A Nothing value for conciliados turns the reconciliation filter off. The period check
    ''' compares dates only, inclusive at both ends, and a vendId of 0 accepts every seller.
    ''' </summary>
    Private Function Incluir(ld As libro_diario, f As factura) As Boolean
        Dim resLimpio = If(conciliados IsNot Nothing,
                           ld.conciliado = conciliados,
                           True)

        Dim resPeriodo = f.fecha.Date >= desde.Date And f.fecha.Date <= hasta.Date

        Dim resVendedor = If(vendId = 0, True, (f.usuario_id = vendId))

        Return resPeriodo And resVendedor And resLimpio
    End Function
End Class
