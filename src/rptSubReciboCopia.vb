' Fills a Telerik receipt-copy report from a recibo entity and the company and branch data held in
' the shared session. CargarDatos writes the header and body text, picks a print currency from the
' client's wholesale category, and binds the lines, invoice, contract and payment tables, passing
' every peso amount through that currency's CotizarDePeso. It calls MostrarSeccionContratos after
' the invoice section is settled, because the contracts table takes the invoice table's place when
' that one is hidden, and both routines shrink the same detail and separator heights. Option
' Compare Text makes the = and <> string comparisons below case-insensitive.
Option Compare Text

Imports modEntities
Imports modFunciones

Public Class rptSubReciboCopia
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Replaces the shared session instance, so every later reader of ClsVariablesSesion.Instancia,
    ''' CargarDatos included, sees this session.
    ''' </summary>
    Public Sub New(ClsVarSes As ClsVariablesSesion)
        ClsVariablesSesion.Instancia = ClsVarSes
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Call after construction and before rendering. With a Nothing receipt only the header is
    ''' filled, the line and payment tables are cleared and a warning is shown. formatoAgrupado
    ''' gives lines composite ids and shows the "Confeccionó" and stamp block in place of the user
    ''' field.
    ''' </summary>
    Public Sub CargarDatos(Recibo As recibo, Optional formatoAgrupado As Boolean = False)
        Dim clienteCat As cliente_cliente_cat
        Dim monedaImpresion As moneda

        pblogo1.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        Dim nombreCampoCUIT = ClsVariablesSesion.Instancia.Empresa.getAdicional("nombre_campo_cuit")

        ' When the company has no label configured for its tax id, the label falls back to
        ' "C.U.I.T.".
        If nombreCampoCUIT = "" Then
            nombreCampoCUIT = "C.U.I.T."
        End If

        ' The name joins type, number, client name and a random number, so two loads of the same
        ' receipt get different names. Commas become dots.
        Name = String.Format("{0}{1} {2} {3}", Recibo?.tipo, Recibo?.nro_recibo, Recibo?.Cliente.ApeyNom, Rnd()).Replace(",", ".")

        txtCUIT.Value = nombreCampoCUIT & ":" & ClsVariablesSesion.Instancia.Empresa.cuit & vbCrLf
        txtCUIT.Value &= ClsVariablesSesion.Instancia.Empresa.condicion_iva

        ' Each branch field is added only when it has text, one per line. The mail, being last,
        ' gets no trailing break.
        With ClsVariablesSesion.Instancia.Sucursal
            Dim x1 As String = ""
            If .v_EmpresaNombre <> "" Then x1 &= .v_EmpresaNombre & vbCrLf
            If .direccion <> "" Then x1 &= .direccion & vbCrLf
            If .telefono <> "" Then x1 &= .telefono & vbCrLf
            If .celular <> "" Then x1 &= .celular & vbCrLf
            If .Entidad.v_FirstMail <> "" Then x1 &= .Entidad.v_FirstMail
            txtDatos.Value = x1
        End With

        monedaImpresion = New moneda
        clienteCat = New cliente_cliente_cat

        ' With no receipt this is Nothing, and the first currency is used.
        clienteCat = Recibo?.Cliente.lst_ClienteClienteCat.Find(Function(x) x.Cliente_categoria.vEsMayoristaAdic OrElse x.Cliente_categoria.vLstPadres.Exists(Function(y) y.vEsMayoristaAdic))

        ' A currency is looked up only when the matching category defines a print currency id.
        If clienteCat IsNot Nothing AndAlso clienteCat.Cliente_categoria.vMonedaImpresionAdic.Length Then
            monedaImpresion = ClsEnumerados.Instancia.lst_Moneda.Find(Function(m) m.id = clienteCat.Cliente_categoria.vMonedaImpresionAdic)
        End If

        ' Covers both a failed lookup (Find returns Nothing) and the blank default object, whose
        ' id is expected to be 0.
        If monedaImpresion Is Nothing OrElse monedaImpresion.id = 0 Then
            monedaImpresion = ClsEnumerados.Instancia.lst_Moneda.First
        End If

        ' The footer legend is shown only when configured. Otherwise txtLeyenda keeps its designer
        ' visibility.
        Dim LeyendaPieRecibo As String = cfg_Configuracion.Param_LEYENDA_PIE_RECIBO
        If Not String.IsNullOrWhiteSpace(LeyendaPieRecibo) Then
            txtLeyenda.Visible = True
            txtLeyenda.Value = LeyendaPieRecibo
        End If

        If Recibo IsNot Nothing Then

            ' An empty list is put in place so the Select calls below have a list to work on. The
            ' warning does not stop the report.
            If Recibo.lst_ReciboLinea Is Nothing OrElse Recibo.lst_ReciboLinea.Count = 0 Then
                Recibo.lst_ReciboLinea = New List(Of recibo_linea)
                MessageBox.Show("El Recibo no tiene líneas.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

            With Recibo

                txtFecha.Value = .fechahora
                txtNroRecibo.Value = .nro_recibo

                ' The total is converted from pesos, written in words after swapping commas for
                ' dots, then repeated as currency with "C2". The legajo is added only when that
                ' setting is on, and the concept only when the observations have text.
                txtCuerpo.Value = "Recibí de " & CType(.Cliente, entidad).AyN & IIf(cfg_Configuracion.Param_USA_LEGAJO_CLIENTE, String.Format(" ({0})", .Cliente.legajo), "") & " " & CType(.Cliente, entidad).cuitOdni & " la cantidad de " & monedaImpresion.nombre & " " & FuncUtiles.Numero2Letras(monedaImpresion.CotizarDePeso(.v_total).ToString.Replace(",", ".")) & " (" & monedaImpresion.CotizarDePeso(.v_total).ToString("C2") & ") " & IIf(.observaciones.Trim.Length > 0, "en concepto de " & .observaciones, "") & "."
                txtUsuario.Value = CType(.Proceso.Usuario, entidad).AyN
                txtTotal.Value = String.Format("{0:C2}", monedaImpresion.CotizarDePeso(.v_total))

                txtSaldoCtaCte.Value = ""
                Dim nombresAdic As List(Of String) = .vLstNombresAdicionales
                ' The balance line appears only when the receipt's additional names include the
                ' balance name, compared trimmed and lowercased.
                If nombresAdic.Exists(Function(x) x.Trim.ToLower = modEntities.recibo.vNombreAdicSaldoCC.Trim.ToLower) Then
                    Dim configValue = parametro.GetValor("SALDO CTA CTE EN RECIBO", "",
                                            "Indica de qué color se va a mostrar (en la pantalla) e imprimir (en el comprobante) el saldo de Cta Cte en un Recibo. 1=Del mismo color que el Recibo. 0=Sin discriminar color, o sea el saldo total. Vacío: No se muestra ni imprime el saldo.", ClsEnumerados.Acceso.SoloLectura, "COBRANZA")
                    ' For "1" a reconciled receipt prints vSaldoCCAdic and any other prints
                    ' vSaldoPruebaCCAdic. For "0" both are summed, so 100 and 30 print as 130
                    ' before conversion. Any other value leaves the field blank.
                    If IsNumeric(configValue) Then
                        If configValue = "1" Then
                            txtSaldoCtaCte.Value = String.Format("Saldo Cta Cte: {0}", String.Format("{0:C2}", If(.conciliado, monedaImpresion.CotizarDePeso(.vSaldoCCAdic), monedaImpresion.CotizarDePeso(.vSaldoPruebaCCAdic))))
                        ElseIf configValue = "0" Then
                            txtSaldoCtaCte.Value = String.Format("Saldo Cta Cte: {0}", String.Format("{0:C2}", monedaImpresion.CotizarDePeso(.vSaldoCCAdic + .vSaldoPruebaCCAdic)))
                        End If
                    End If
                End If

                ' Lines with the same voucher, installment, due date and description get equal
                ' ids, for example "A|1|date|text". The date column takes the economic aid's date
                ' when the line has one, else the due date.
                If formatoAgrupado Then
                    ctbLineas.DataSource = Recibo.lst_ReciboLinea.Select(Function(rl) New With {
                        .id = String.Format("{0}|{1}|{2}|{3}", rl.comprobante, rl.cuota, rl.vencimiento, rl.descripcion),
                        .remito_linea_id = rl.id,
                        .v_FacturaFecha = If(rl.ayuda_economica_id > 0,
                        rl.AyudaEconomica.fecha,
                        rl.vencimiento),
                        rl.descripcion, rl.comprobante, rl.cuota, rl.vencimiento,
                        .vSubtotal = monedaImpresion.CotizarDePeso(rl.vSubtotal)}
                        ).ToList

                    txtUsuario.Visible = False
                    txtConfecciono.Value = CType(Recibo.Usuario, entidad).AyN & vbCrLf & "Confeccionó"
                    txtConfecciono.Visible = True
                    txtSello.Visible = True
                Else
                    ' Each line keeps its own id, so no two rows share one.
                    ctbLineas.DataSource = Recibo.lst_ReciboLinea.Select(Function(rl) New With {
                        .id = rl.id,
                        .remito_linea_id = rl.id,
                        .v_FacturaFecha = If(rl.ayuda_economica_id > 0,
                        rl.AyudaEconomica.fecha,
                        rl.vencimiento),
                        rl.descripcion, rl.comprobante, rl.cuota, rl.vencimiento,
                        .vSubtotal = monedaImpresion.CotizarDePeso(rl.vSubtotal)}
                        ).ToList

                    txtUsuario.Visible = True
                    txtConfecciono.Visible = False
                    txtSello.Visible = False

                End If

                ' Invoices and their lines are loaded by the ids of receipt lines with factura_id
                ' > 0 and joined on the invoice id, giving one row per invoice line. Each row's
                ' balance comes from the first receipt line for that invoice, and is blank unless
                ' that line reports a balance.
                If CBool(parametro.GetValor("DETALLE FACTURAS EN RECIBO", "0",
                        "1=Muestra en el comprobante de recibo una sección con el detalle y saldo de las facturas y su saldo. 0=No muestra la sección de Facturas.", ClsEnumerados.Acceso.SoloLectura, "RECIBO, REPORTES")) Then
                    Dim lrlF As List(Of recibo_linea) = Recibo.lst_ReciboLinea.FindAll(Function(x) x.factura_id > 0)
                    Dim list As List(Of Integer) = lrlF.Select(Function(x) x.factura_id).ToList
                    Dim lf As List(Of factura) = factura.FillListByIds(list, ClsVariablesSesion.Instancia.getConn)
                    Dim lfl As List(Of factura_linea) = factura_linea.FillListByFacturaIDS(list, ClsVariablesSesion.Instancia.getConn)

                    ' With no invoice lines, the due-date box loses its action.
                    If lfl.Count = 0 Then
                        txtVencimiento.Action = Nothing
                    End If

                    ctbFacturas.DataSource = lf.Join(lfl,
                                                Function(f) f.id,
                                                Function(fl) fl.factura_id,
                                                Function(f, fl) New With {f, fl, .rl = Recibo.lst_ReciboLinea.Find(Function(x) x.factura_id = f.id)}).Select(Function(a) New With {
                            .factura_id = a.fl.factura_id,
                            .vNroFactura = a.f.nro_factura,
                            .strSaldoFactura = If(a.rl Is Nothing, "", If(a.rl.vTieneSaldoFactura, String.Format("{0:N2}", monedaImpresion.CotizarDePeso(a.rl.vSaldoFacturaAdic)), "")),
                            .factura_linea_id = a.fl.id,
                            .factura_linea_cant = a.fl.cantidad,
                            .factura_linea_descripcion = a.fl.descripcion}
                            ).ToList
                Else
                    ' The hidden table's height is taken off the detail and separator, leaving no
                    ' gap. MostrarSeccionContratos later reads ctbFacturas.Visible.
                    separadorDetail.Height -= ctbFacturas.Height
                    detail.Height -= ctbFacturas.Height
                    ctbFacturas.Visible = False
                End If

                MostrarSeccionContratos(Recibo)

                ' detalle de pago
                Dim Billetes = New List(Of billete)
                For Each t In .Proceso.lstBilleteMovimiento
                    Billetes.Add(t.Billete)
                Next

                ' This provider-applicable cash form in currency 1 replaces the form of any
                ' payment whose base currency id is not 1. If none is configured, an unsaved one
                ' named EFECTIVO is built.
                Dim pesos = ClsEnumerados.Instancia.Formas_Pago.Find(Function(x) x.aplicable.ToUpper.Contains("PROVEEDOR") And x.tipo = "EFECTIVO" And x.moneda_id = 1)
                If pesos Is Nothing Then
                    pesos = New forma_pago With {.moneda_id = 1, .nombre = "EFECTIVO"}
                End If
                ' Replaced payments print ImportePesos, and the rest print importe. Since And
                ' binds before Or, v_importe is 0 for cash that is not a deposit, for METAL and
                ' for ANTICIPO, and the converted importe otherwise.
                ctbPagos.DataSource = .lst_Pago.Select(Function(p) New With {p, .formaPago = If(p.Forma_pago.Moneda.v_Base_o_Moneda.id <> 1, pesos, p.Forma_pago)}).Select(Function(a) New With {
                    .forma_pago_id = a.formaPago.id, a.p.deposito, .NombreFormaPago = a.formaPago.nombre & If(a.p.deposito, " DEPOSITO", ""),
                    .importe = If(a.formaPago.id <> a.p.forma_pago_id, monedaImpresion.CotizarDePeso(a.p.ImportePesos),
                    monedaImpresion.CotizarDePeso(a.p.importe)), .v_importe = CDec(IIf(a.formaPago.tipo.ToUpper = "EFECTIVO" And Not a.p.deposito Or a.formaPago.tipo.ToUpper = "METAL" Or a.formaPago.tipo = "ANTICIPO", 0, monedaImpresion.CotizarDePeso(a.p.importe))), .v_Detalle = a.p.vFormaPago}
                ).ToList
            End With

        Else
            ' The tables are emptied so no design-time data source renders.
            ctbLineas.DataSource = Nothing
            ctbPagos.DataSource = Nothing
            MessageBox.Show("No se encontró el Recibo.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Shows contract data for invoices on the receipt when the setting is on. Otherwise, or with
    ''' no contract lines, it hides the table and gives back its height.
    ''' </summary>
    Private Sub MostrarSeccionContratos(reciboActual As recibo)
        Dim mostrar = False
        If CBool(parametro.GetValor("DETALLE CONTRATOS EN RECIBO", "0",
                                    "1=Muestra en el comprobante de recibo una sección con la información de los Contratos del recibo, si hubieran. 0=No muestra la sección de Contratos.", ClsEnumerados.Acceso.SoloLectura, "RECIBO, REPORTES")) Then
            ' Contract lines come from each receipt line's Factura.lst_FacturaLinea, not from the
            ' invoice lines loaded in CargarDatos.
            Dim lrlF As List(Of recibo_linea) = reciboActual.lst_ReciboLinea.FindAll(Function(x) x.factura_id > 0 AndAlso x.Factura.lst_FacturaLinea.Exists(Function(l) l.contrato_id > 0))
            If lrlF IsNot Nothing AndAlso lrlF.Any Then
                Dim lFacturaLinea As New List(Of factura_linea)
                For Each rl In lrlF
                    lFacturaLinea.AddRange(rl.Factura.lst_FacturaLinea.FindAll(Function(x) x.contrato_id > 0))
                Next
                If lFacturaLinea IsNot Nothing Then
                    mostrar = True
                    If Not ctbFacturas.Visible Then
                        ' With the invoice table hidden, the contracts table moves up into its
                        ' position.
                        ctbContratos.Top = ctbFacturas.Top
                    End If
                    ' One contract per distinct contrato_id, taken from the first invoice line of
                    ' each group.
                    Dim lc = (From fl In lFacturaLinea
                              Group By fl.contrato_id Into Group
                              Select Group.First.Contrato).ToList

                    ' The same tieneEntidades flag goes into every row, so the table sees whether
                    ' any contract has non-holder entities.
                    Dim tieneEntidades = lc.Exists(Function(x) Not String.IsNullOrWhiteSpace(x.vEntidadesSinTitularStr))
                    ctbContratos.DataSource = lc.Select(Function(c) New With {c.id, c.numero, c.vServiciosStr, c.vEntidadesSinTitularStr, tieneEntidades, c.fecha_inicio}).ToList

                    ' When no contract lists entities, the holder column's width is added to the
                    ' auxiliary and services columns.
                    If Not lc.Exists(Function(x) Not String.IsNullOrWhiteSpace(x.vEntidadesSinTitularStr)) Then
                        Dim ar = txtContrTitAdh.Width
                        txtAux.Width += ar
                        txtContrServ.Width += ar
                    End If
                End If
            End If
        End If
        ' Shrinks the same separator and detail heights as the hidden invoice section, so the two
        ' reductions add up when both are off.
        If Not mostrar Then
            ctbContratos.Visible = False
            separadorDetail.Height -= ctbContratos.Height
            detail.Height -= ctbContratos.Height
        End If
    End Sub

End Class
