' Builds a summary report of invoiced and collected amounts for a date range, optionally narrowed
' to one user and a reconciliation filter. CargarDatos writes the header text and then hands off
' to BuscarDatos. BuscarDatos first stacks the panels through AcomodarControles. It then loads the
' invoices, their payments, lines, stock products, material costs and receipts, and writes the
' totals and the breakdown tables. All queries and header values read the shared
' ClsVariablesSesion.Instancia, so it must hold a session before CargarDatos runs. Option Compare
' Text makes every string = and Select Case in this file case-insensitive.
Option Compare Text
Imports modEntities
Imports modFunciones

Partial Public Class rptFacturadoRecaudado

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Stores the given session in the shared Instancia, so any other code reading
    ''' ClsVariablesSesion.Instancia sees it too, not only this report.
    ''' </summary>
    Public Sub New(ByVal clsVarSes As ClsVariablesSesion)

        ' This call is required by the designer.
        InitializeComponent()

        ClsVariablesSesion.Instancia = clsVarSes

    End Sub

    ''' <summary>
    ''' Fills the header and then computes the body. The reconciliation filter conciliados takes
    ''' "SI", "NO" or "AMBOS", and "AMBAS" is treated as "AMBOS".
    ''' </summary>
    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, Optional ByVal vendedor As usuario = Nothing, Optional ByVal conciliados As String = "AMBOS")

        ' Turns the "AMBAS" spelling into "AMBOS" so the Select Case below and the queries in
        ' BuscarDatos both get a single form.
        If conciliados.ToUpper = "AMBAS" Then conciliados = "AMBOS"

        ' The logo comes from the image bytes stored on the session's branch.
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbNewLine
        If Not (vendedor Is Nothing) Then
            ' The cast to entidad reads the display name AyN. A usuario that cannot convert to
            ' entidad makes CType throw InvalidCastException.
            txtFechas.Value &= "Usuario: " & CType(vendedor, entidad).AyN & vbNewLine
        End If

        ' "SI" adds no extra line and "NO" labels test operations. Any other value, including
        ' "AMBOS", labels all operations.
        Select Case conciliados
            Case "SI"
            Case "NO" : txtFechas.Value &= vbNewLine & "Operaciones de Prueba"
            Case Else : txtFechas.Value &= vbNewLine & "Todas las Operaciones"
        End Select


        ' The print stamp uses the session's FechaHora rather than the machine clock.
        With ClsVariablesSesion.Instancia.FechaHora
            txtImpresion.Value = "Impresión: " & .ToShortDateString & " " & .ToShortTimeString
        End With

        ' Receives conciliados after the "AMBAS" replacement.
        BuscarDatos(desde, hasta, vendedor, conciliados)

    End Sub

    ''' <summary>
    ''' Computes every amount from payments in pesos (ImportePesos) and writes them into the text
    ''' boxes and tables.
    ''' </summary>
    Private Sub BuscarDatos(ByVal desde As Date, ByVal hasta As Date, Optional ByVal vendedor As usuario = Nothing, Optional ByVal conciliados As String = "AMBOS")

        ' Runs before any value is set, so the panel heights come from the text boxes' designed
        ' positions.
        AcomodarControles()

        Dim idVendedor As Integer = 0
        ' With no user, idVendedor stays 0 and is passed to both queries as it is.
        If Not (vendedor Is Nothing) Then idVendedor = CType(vendedor, entidad).id

        'Facturas
        Dim lstFacturasCon = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, "", desde, hasta, 0, True, "CLIENTE", idVendedor, conciliados, False, 0, 0, Nothing, 0, 0, False, 0, 0, Nothing, 0, False, False, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        ' Loads the payments for all the loaded invoices in one call. Every total below joins this
        ' list to invoices on factura_id.
        Dim lstPagos = pago.FillListByFacturaIds(lstFacturasCon.Select(Function(x) x.id).ToList, ClsVariablesSesion.Instancia.getConn)
        ' tipo_factura is compared case-insensitively because of Option Compare Text.
        Dim lstFactNC = lstFacturasCon.FindAll(Function(x) x.tipo_factura = "NOTA DE CREDITO")
        Dim lstFactND = lstFacturasCon.FindAll(Function(x) x.tipo_factura = "NOTA DE DEBITO")
        ' The ordinary invoices are those that are neither credit notes nor debit notes.
        Dim lstFactCredito = lstFacturasCon.Except(lstFactNC).Except(lstFactND).ToList

        ' An ordinary invoice goes to the credit group if any of its payments has a form of
        ' payment of type "CTA CTE", and otherwise to lstFacCredPP. Example: an invoice paid with
        ' cash 100 plus CTA CTE 50 lands in the credit group.
        Dim lstFacCredGS = lstFactCredito.Where(Function(f) lstPagos.Where(Function(pg) pg.factura_id = f.id).ToList.Exists(Function(y) y.Forma_pago.tipo = "CTA CTE")).ToList
        Dim lstFacCredPP = lstFactCredito.Except(lstFacCredGS).ToList
        'Facturas Contado, pagadas
        Dim motFacCont = lstFacCredPP.Join(lstPagos, Function(f) f.id, Function(p) p.factura_id, Function(f, p) p.ImportePesos).Sum
        'Facturas NC
        Dim motFacNC = lstFactNC.Join(lstPagos, Function(f) f.id, Function(p) p.factura_id, Function(f, p) p.ImportePesos).Sum
        'Facturas ND
        Dim motFacND = lstFactND.Join(lstPagos, Function(f) f.id, Function(p) p.factura_id, Function(f, p) p.ImportePesos).Sum
        'Facturas Credito
        Dim motFacCred = lstFacCredGS.Join(lstPagos, Function(f) f.id, Function(p) p.factura_id, Function(f, p) p.ImportePesos).Sum
        'Facturado Total
        Dim motFacturadoSinFlete = motFacCont + motFacNC + motFacND + motFacCred
        ' Each group total sums all payments of its invoices, "CTA CTE" ones included, so the
        ' credit example above adds 150.
        txtFactContado.Value = motFacCont
        txtFactNC.Value = motFacNC
        txtFactND.Value = motFacND
        txtFactCred.Value = motFacCred
        ' The invoiced total is the sum of the four group totals.
        txtFactTotal.Value = motFacturadoSinFlete

        ' Lines, and so cost and adjustment, are loaded only for ordinary invoices, leaving credit
        ' and debit notes out.
        Dim lstFacIds = lstFactCredito.Select(Function(x) x.id).ToList
        Dim lstFactLineas = factura_linea.FillListByFacturaIDS(lstFacIds, ClsVariablesSesion.Instancia.getConn)

        ' The product list can repeat an id when several lines share a stock unit.
        Dim lstProds = lstFactLineas.Select(Function(x) x.producto_stk_id).ToList
        Dim lstProdStk = producto_stk.FillListByIds(lstProds, ClsVariablesSesion.Instancia.getConn)
        Dim lstCostosMateriales = costo_material.FillListByIds(lstProds, ClsVariablesSesion.Instancia.getConn)

        ' Each line costs its quantity times the materials of its stock unit.
        Dim motCosto = lstFactLineas.Sum(Function(l) l.cantidad * lstCostosMateriales.Where(Function(x) x.producto_stk_id = l.producto_stk_id).Sum(Function(x) x.v_costo))
        ' Example: a line with cantidad 3 whose stock unit has material rows costing 10 and 5 adds
        ' 3 * (10 + 5) = 45.
        txtCosto.Value = motCosto
        ' Profit subtracts the ordinary invoices' cost from a total that also includes credit and
        ' debit note amounts.
        txtUtilidad.Value = motFacturadoSinFlete - motCosto

        '***************************Recibos
        'Recibido Contado, NC y ND
        Dim motRecCred = lstFacCredPP.Union(lstFactNC).Union(lstFactND).ToList.Join(lstPagos, Function(f) f.id, Function(p) p.factura_id, Function(f, p) New With {.f = f, .p = p}).
            Where(Function(a) a.p.Forma_pago.tipo <> "CTA CTE").Select(Function(a) a.p.ImportePesos).Sum

        'Recibido Credito
        Dim motRecGS = lstFacCredGS.Join(lstPagos, Function(f) f.id, Function(p) p.factura_id, Function(f, p) New With {.f = f, .p = p}).
            Where(Function(a) a.p.Forma_pago.tipo <> "CTA CTE").Select(Function(a) a.p.ImportePesos).Sum

        ' Received amounts leave out "CTA CTE" payments. For the credit invoice paid with 100 cash
        ' and 50 CTA CTE, 150 counts as invoiced but only 100 as received.
        Dim motRecTotal = motRecCred + motRecGS
        txtRecTotal.Value = motRecTotal
        txtRecContado.Value = motRecCred
        txtRecEntrega.Value = motRecGS
        ' The amount to collect is invoiced minus received, which is 50 in the example above.
        txtRecACobrar.Value = motFacturadoSinFlete - motRecTotal

        'Ajuste
        txtAjuste.Value = lstFactLineas.Sum(Function(x) x.bonificacion)

        ' Deposits come from receipts found by the same date range, user and conciliados values,
        ' separately from the invoices. Their payments are then loaded by recibo id.
        Dim lstRecibos = recibo.FillListByFilter(ClsVariablesSesion.Instancia.getConn, desde, hasta, 0, True, idVendedor, conciliados, False, 0, False, 0, False)
        Dim lstRecibosIds = lstRecibos.Select(Function(x) x.id).ToList
        Dim lstPagosRecibos = pago.FillListByReciboIds(lstRecibosIds, ClsVariablesSesion.Instancia.getConn)
        'Recibido Senas
        Dim motSenas = lstRecibos.Join(lstPagosRecibos, Function(r) r.id, Function(p) p.recibo_id, Function(r, p) p.ImportePesos).Sum
        ' Deposits are not added to any total above. In each detail table below, porc is a
        ' payment's share of its group total, e.g. 25 of a 200 group gives 12.5.
        txtSenas.Value = motSenas

#Region "Facturas"
        '****************Detalle Facturacion
        'por formas de pago
        'factContado
        ctbFacCont.DataSource = lstPagos.Join(lstFacCredPP, Function(p) p.factura_id, Function(f) f.id, Function(p, f) New With {.fp = p.forma_pago_id,
                .nombrefp = p.NombreFormaPago, .moneda = p.Forma_pago.monedaNombre, .importe = p.importe, .ImportePesos = p.ImportePesos, .porc = If(p.ImportePesos <> 0, (p.ImportePesos * 100) / motFacCont, 0)}).ToList

        'factNC
        ctbFacNC.DataSource = lstPagos.Join(lstFactNC, Function(p) p.factura_id, Function(f) f.id, Function(p, f) New With {.fp = p.forma_pago_id,
                .nombrefp = p.NombreFormaPago, .moneda = p.Forma_pago.monedaNombre, .importe = p.importe, .ImportePesos = p.ImportePesos, .porc = If(p.ImportePesos <> 0, (p.ImportePesos * 100) / motFacNC, 0)}).ToList

        'factND
        ctbFacND.DataSource = lstPagos.Join(lstFactND, Function(p) p.factura_id, Function(f) f.id, Function(p, f) New With {.fp = p.forma_pago_id,
                .nombrefp = p.NombreFormaPago, .moneda = p.Forma_pago.monedaNombre, .importe = p.importe, .ImportePesos = p.ImportePesos, .porc = If(p.ImportePesos <> 0, (p.ImportePesos * 100) / motFacND, 0)}).ToList

        'factCred
        ctbFacCred.DataSource = lstPagos.Join(lstFacCredGS, Function(p) p.factura_id, Function(f) f.id, Function(p, f) New With {.fp = p.forma_pago_id,
                .nombrefp = p.NombreFormaPago, .moneda = p.Forma_pago.monedaNombre, .importe = p.importe, .ImportePesos = p.ImportePesos, .porc = If(p.ImportePesos <> 0, (p.ImportePesos * 100) / motFacCred, 0)}).ToList

        'factTotal
        ctbFacTotal.DataSource = lstPagos.Join(lstFacturasCon, Function(p) p.factura_id, Function(f) f.id, Function(p, f) New With {.fp = p.forma_pago_id,
                .nombrefp = p.NombreFormaPago, .moneda = p.Forma_pago.monedaNombre, .importe = p.importe, .ImportePesos = p.ImportePesos, .porc = If(p.ImportePesos <> 0, (p.ImportePesos * 100) / motFacturadoSinFlete, 0)}).ToList
#End Region

#Region "Costos"
        '******************costo
        ctbCosto.DataSource = lstProdStk.Join(lstCostosMateriales, Function(ps) ps.id, Function(cm) cm.producto_stk_id, Function(ps, cm) New With {.prod_stk_id = ps.id, .codigo = ps.v_CodigoBarra,
                                                                                                                   .detalle = ps.descripcion, .moneda = If(cm.Material.Moneda.moneda_base_id = 0, cm.Material.Moneda.nombre, cm.Material.Moneda.Moneda_Base.nombre),
                                                                                                                   .moneda_id = If(cm.Material.Moneda.moneda_base_id = 0, cm.Material.Moneda.id, cm.Material.Moneda.moneda_base_id), .cotizacion = cm.Material.Moneda.v_cotizacion, .cantidad = cm.cantidad,
                                                                                                                   .costo = cm.v_costo}).ToList
#End Region

#Region "Recibos"

        '**********************Recibos
        'Formas de Pago
        'recTotal
        ctbRecTotal.DataSource = lstPagos.Where(Function(p) p.Forma_pago.tipo <> "CTA CTE").Select(Function(p) New With {
                .fp = p.forma_pago_id, .nombrefp = p.NombreFormaPago, .moneda = p.Forma_pago.monedaNombre, .importe = p.importe, .ImportePesos = p.ImportePesos,
                .porc = If(p.ImportePesos <> 0, (p.ImportePesos * 100) / motRecTotal, 0)}).ToList


        'recCont
        ctbRecCont.DataSource = lstPagos.Where(Function(p) p.Forma_pago.tipo <> "CTA CTE").Join(lstFacCredPP.Union(lstFactNC).Union(lstFactND).ToList,
                                                Function(x) x.factura_id, Function(x) x.id, Function(p, f) New With {.fp = p.forma_pago_id,
                .nombrefp = p.NombreFormaPago, .moneda = p.Forma_pago.monedaNombre, .importe = p.importe, .ImportePesos = p.ImportePesos,
                .porc = If(p.ImportePesos <> 0, (p.ImportePesos * 100) / motRecCred, 0)}).ToList

        'recEntr
        ctbRecEntr.DataSource = lstPagos.Where(Function(p) p.Forma_pago.tipo <> "CTA CTE").Join(lstFacCredGS, Function(p) p.factura_id, Function(f) f.id, Function(p, f) New With {.fp = p.forma_pago_id,
                .nombrefp = p.NombreFormaPago, .moneda = p.Forma_pago.monedaNombre, .importe = p.importe, .ImportePesos = p.ImportePesos,
                .porc = If(p.ImportePesos <> 0, (p.ImportePesos * 100) / motRecGS, 0)}).ToList

        'recSeña
        ctbSenas.DataSource = lstPagosRecibos.Select(Function(p) New With {.fp = p.forma_pago_id, .nombrefp = p.NombreFormaPago, .moneda = p.Forma_pago.monedaNombre, .importe = p.importe, .ImportePesos = p.ImportePesos,
                .porc = If(p.ImportePesos <> 0, (p.ImportePesos * 100) / motSenas, 0)}).ToList

#End Region
    End Sub

    ''' <summary>
    ''' Sets each panel's height to the Bottom of its summary text box and then stacks the panels
    ''' vertically.
    ''' </summary>
    Private Sub AcomodarControles()

        pnlFacCont.Size = New Telerik.Reporting.Drawing.SizeU(pnlFacCont.Size.Width, txtFactContado.Bottom)
        pnlFacNC.Size = New Telerik.Reporting.Drawing.SizeU(pnlFacNC.Size.Width, txtFactNC.Bottom)
        pnlFacND.Size = New Telerik.Reporting.Drawing.SizeU(pnlFacND.Size.Width, txtFactND.Bottom)
        pnlFacCred.Size = New Telerik.Reporting.Drawing.SizeU(pnlFacCred.Size.Width, txtFactCred.Bottom)
        pnlFacTotal.Size = New Telerik.Reporting.Drawing.SizeU(pnlFacTotal.Size.Width, txtFactTotal.Bottom)
        pnlCosto.Size = New Telerik.Reporting.Drawing.SizeU(pnlCosto.Size.Width, txtCosto.Bottom)
        pnlUtil.Size = New Telerik.Reporting.Drawing.SizeU(pnlUtil.Size.Width, txtUtilidad.Bottom)
        pnlRecTotal.Size = New Telerik.Reporting.Drawing.SizeU(pnlRecTotal.Size.Width, txtRecTotal.Bottom)
        pnlRecCont.Size = New Telerik.Reporting.Drawing.SizeU(pnlRecCont.Size.Width, txtRecContado.Bottom)
        pnlRecEntr.Size = New Telerik.Reporting.Drawing.SizeU(pnlRecEntr.Size.Width, txtRecEntrega.Bottom)
        pnlSenas.Size = New Telerik.Reporting.Drawing.SizeU(pnlSenas.Size.Width, txtSenas.Bottom)

        ' Each Top reads the Bottom of the panel above after that panel has already moved, so
        ' these assignments must keep this order.
        pnlFacNC.Top = pnlFacCont.Bottom
        pnlFacND.Top = pnlFacNC.Bottom
        pnlFacCred.Top = pnlFacND.Bottom
        pnlFacTotal.Top = pnlFacCred.Bottom

        ' The cost and profit panels follow the invoicing block.
        pnlCosto.Top = pnlFacTotal.Bottom
        pnlUtil.Top = pnlCosto.Bottom

        ' The receipts block follows profit.
        pnlRecTotal.Top = pnlUtil.Bottom
        pnlRecCont.Top = pnlRecTotal.Bottom
        pnlRecEntr.Top = pnlRecCont.Bottom
        ' pnlACobrAjus is only moved and keeps its designed height.
        pnlACobrAjus.Top = pnlRecEntr.Bottom
        pnlSenas.Top = pnlACobrAjus.Bottom

    End Sub

End Class
