' Builds a client account statement report for a date range: CargarDatos sets the header, computes
' the opening and closing current-account balances, and binds three crosstabs. The crosstabs show
' ledger movements per receipt and instalment, the same movements split by delivery address, and
' delivery-order lines not yet invoiced. The ledger entries, processes and receipts are loaded
' into fields first, and ProcesarEstadoCuenta then reads those fields to build the statement rows.
' Billed balance, unbilled balance and advances are shown in summary boxes and added into
' TotalDeuda. Option Compare Text makes the string comparisons, such as the "CTA CTE" and
' "CLIENTE" filters, case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports modFunciones
Imports modEntities
Imports Telerik.Reporting
Partial Public Class rptNuevoEstadoCuentaCliente
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents Crosstab2 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents tbxDiscriminacionPorDestinoOE As Telerik.Reporting.TextBox
    Friend WithEvents CrossTabOrdenesDeEntregaSinFactuas As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents tbxOESinFacturar As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents tbxSaldoFacturado As Telerik.Reporting.TextBox
    Friend WithEvents tbxSaldoSinFacturar As Telerik.Reporting.TextBox
    Friend WithEvents tbxAnticipo As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents tbxSaldoFacturadoResultado As Telerik.Reporting.TextBox
    Friend WithEvents tbxSaldoSinFacturarResultado As Telerik.Reporting.TextBox
    Friend WithEvents tbxAnticipoResultado As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Ledger entries for the client and period. CargarDatos fills this list, and both
    ''' ProcesarEstadoCuenta and the per-address grouping read it, so it must be loaded before
    ''' either of them runs.
    ''' </summary>
    Private lstLibroDiario As New List(Of libro_diario)

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Replaces the shared session instance, so every later use of ClsVariablesSesion.Instancia, in
    ''' this report or elsewhere, sees the session passed here.
    ''' </summary>
    Public Sub New(ByVal clsVarSes As ClsVariablesSesion)
        InitializeComponent()
        ClsVariablesSesion.Instancia = clsVarSes
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, cliente As cliente)
        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        Dim ft = ClsVariablesSesion.Instancia.FechaHora
        txtImpresion.Value = "Impresión: " & ft.ToShortDateString & " " & ft.ToShortTimeString

        ' The report itself binds to the client object, while each crosstab below gets its own
        ' list.
        DataSource = cliente
        '---- CONSULTAS ---
        Me.ReportParameters("desde").Value = desde.ToShortDateString
        Me.ReportParameters("hasta").Value = hasta.ToShortDateString
        ' Every later query is driven by the processes that appear in these ledger entries.
        lstLibroDiario = libro_diario.FillEstadoCuentaCli(desde, hasta, cliente.id)

        Dim procesoIds As New List(Of Integer)
        ' When there are no entries, procesoIds stays an empty list instead of running the
        ' Distinct query, and the loaders below are still called with it.
        If lstLibroDiario.Count > 0 Then procesoIds = (From x In lstLibroDiario Select x.proceso_id).Distinct.ToList
        lstProcesos = proceso.FillListByProcesoIds(procesoIds, ClsVariablesSesion.Instancia.getConn)
        Dim lstAEs = ayuda_economica.FillListByProcesoIds(procesoIds, ClsVariablesSesion.Instancia.getConn)
        Dim saldoAnt As Decimal = 0
        Dim saldoAct As Decimal = 0
        ' For each payment method of type "CTA CTE" that applies to clients, take the parent of
        ' its account, then sum that parent and its direct children. A parent reached through two
        ' payment methods is summed once per method. Balances are taken at desde for the opening
        ' figure and at hasta for the closing one.
        For Each cta As cuenta In (From f In ClsEnumerados.Instancia.Formas_Pago Where f.tipo = "CTA CTE" And f.aplicable = "CLIENTE" Select f.Cuenta.CuentaMadre).ToList
            For Each c As cuenta In (ClsEnumerados.Instancia.Cuentas.Where(Function(x) x.madre_id = cta.id Or x.id = cta.id)).ToList
                saldoAnt = saldoAnt + libro_diario.getSaldoAFecha(ClsVariablesSesion.Instancia.getConn, c.id, desde, , cliente.id)
                saldoAct = saldoAct + libro_diario.getSaldoAFecha(ClsVariablesSesion.Instancia.getConn, c.id, hasta, , cliente.id)
            Next
        Next

        Me.Report.ReportParameters("SaldoAnt").Value = saldoAnt
        Me.Report.ReportParameters("SaldoAct").Value = saldoAct
        ' ProcesarEstadoCuenta reads lstRecibos and lstProcesos to fill in payment data, so both
        ' must be loaded before the call on the next line.
        lstRecibos = recibo.FillListByProcesoIds(procesoIds, ClsVariablesSesion.Instancia.getConn)
        Dim lst_estado_cuenta = ProcesarEstadoCuenta(desde, saldoAnt)
        ' fechaPagons shows an empty string when fechaPago still holds the 1900-01-01 sentinel,
        ' which means no receipt or process was matched.
        Dim lstResultado = (From e In lst_estado_cuenta Select New With {
        .proceso_id = e.proceso_id,
        .comprobante = e.comprobante,
        .cuota = e.cuota,
        .vencimiento = e.vencimiento,
        .debe = e.debe,
        .haber = e.haber,
        .fechaPago = e.fechaPago,
        .fechaPagons = If(e.fechaPago = CDate("1900-01-01 00:00:00"), "", e.fechaPago.ToShortDateString),
        .comproPago = e.comproPago
        }).ToList

        Crosstab1.DataSource = lstResultado

        Dim res As Decimal = 0.0
        ' The opening-balance row is part of lstResultado, so this gives the closing balance.
        ' Example: opening debe 500, a row with debe 200 and a row with haber 300 gives 500 + 200
        ' − 300 = 400.
        res = lstResultado.Sum(Function(x) x.debe) - lstResultado.Sum(Function(x) x.haber)
        Me.tbxSaldoFacturado.Value = "Saldo facturado: "
        Me.tbxSaldoFacturado.Visible = True
        Me.tbxSaldoFacturadoResultado.Value = String.Format("{0:c}", res)
        Me.tbxSaldoFacturadoResultado.Visible = True
        ' TotalDeuda starts as the billed balance; the unbilled subtotal is added below and
        ' advances are subtracted.
        TotalDeuda += res

        Dim ls_factura As New List(Of factura)
        Dim lst_Orden_entrega As New List(Of oOrden_entrega)
        ls_factura = factura.FillListByProcesoIds((From e In lstLibroDiario Select e.proceso_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
        lst_Orden_entrega = oOrden_entrega.FillListByFacturaIds((From f In ls_factura Select f.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
        ' Ledger entries are joined to invoices by process and to delivery orders by invoice. Only
        ' orders whose branch belongs to the order's own entity are kept. Each address, receipt
        ' and due date group keeps the values of its first row, so a ledger line appears once per
        ' distinct delivery address.
        Dim lst_detalles_por_direccion_oe = (From e In lstLibroDiario Join f In ls_factura On e.proceso_id Equals f.proceso_id
                                             Join oe In lst_Orden_entrega On f.id Equals oe.factura_id
                                             Where oe.Cliente_sucursal.cliente_id = oe.entidad_id
                                             Group By
                                             direccion = oe.Cliente_sucursal.direccion,
                                             comprobante = e.comprobante,
                                             vencimiento = e.vencimiento
                                             Into Group).Select(Function(a) New With {
                                                                                    .v_Importe = a.Group.First.e.v_Importe,
                                                                                    .comprobante = a.Group.First.e.comprobante,
                                                                                    .cuota = a.Group.First.e.cuota,
                                                                                    .vencimiento = a.Group.First.e.vencimiento,
                                                                                    .debe = a.Group.First.e.debe,
                                                                                    .haber = a.Group.First.e.haber,
                                                                                    .direccion = a.Group.First.oe.Cliente_sucursal.direccion}).ToList

        ' Crosstab2 and its caption are shown only when at least one address group exists;
        ' otherwise their designer visibility is left as it is.
        If lst_detalles_por_direccion_oe.Count > 0 Then
            Crosstab2.DataSource = lst_detalles_por_direccion_oe
            tbxDiscriminacionPorDestinoOE.Visible = True
            Crosstab2.Visible = True

        End If

        Dim lst_OE As New List(Of orden_entrega)
        Dim lst_oel As New List(Of orden_entrega_linea)
        Dim lst_p As New List(Of producto)
        ' Unbilled delivery orders are searched by the client's entity id, not by the client id
        ' used for the ledger.
        lst_OE = orden_entrega.FillListBySinFacturar(desde, hasta, cliente.entidad_id)
        ' The unbilled section is hidden by default and shown only when pending lines exist.
        Me.tbxOESinFacturar.Visible = False

        Me.CrossTabOrdenesDeEntregaSinFactuas.Visible = False
        If lst_OE.Count <> 0 Then
            lst_oel = orden_entrega_linea.FillListByPendientesClienteIds((From a In lst_OE Select a.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            If lst_oel.Count <> 0 Then
                tbxOESinFacturar.Visible = True


                Me.CrossTabOrdenesDeEntregaSinFactuas.Visible = True

                lst_p = producto.FillListByIds((From a In lst_oel Select a.producto_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
                ' Product and order objects are attached by id from the lists already loaded, so
                ' the projection below can read them without more queries. Find yields Nothing
                ' when there is no match.
                For Each i_oel In lst_oel
                    Dim idprod = i_oel.producto_id
                    Dim idoe = i_oel.orden_entrega_id
                    i_oel.Producto = lst_p.Find(Function(x) x.id = idprod)
                    i_oel.Orden_entrega = lst_OE.Find(Function(x) x.id = idoe)
                Next


                ' Rows are sorted by address, then by newest delivery date first, then by product
                ' name. Price and subtotal come from the matching budget line when there is one.
                Dim Listresultado = (From oel In lst_oel Select destino = oel.Orden_entrega.cliente_sucursal_id,
                                                                direccion = oel.Orden_entrega.Cliente_sucursal.v_NombreDireccion,
                                                                oe_id = oel.Orden_entrega.id,
                                                                nro_oe = oel.Orden_entrega.nro_orden,
                                                                fechaOrden = oel.Orden_entrega.fecha_entrega,
                                                                idlinea = oel.id,
                                                                producto = oel.Producto.DescMarc,
                                                                precio = getPrecioVtaOrdenEntregaLinea(oel),
                                                                cantidad = oel.cantidad,
                                                                subtotal = getSubTotalOrdenEntregaLinea(oel),
                                                                presupuestoInd = tienePresupuesto(oel),
                                                                nroPresupuesto = getNroPresupuestoOrdenEntregaLinea(oel),
                                                                fechaPresupuesto = getFechaPresupuestoOrdenEntregaLinea(oel)
                                    ).OrderBy(Function(a) a.direccion).ThenByDescending(Function(a) a.fechaOrden).ThenBy(Function(a) a.producto).ToList
                Me.CrossTabOrdenesDeEntregaSinFactuas.DataSource = Listresultado

                Dim resDireccion As Decimal = 0.0
                ' The unbilled balance is the sum of line subtotals. Example: two lines of 4 ×
                ' 12.50 and 2 × 30 give 110.
                resDireccion = Listresultado.Sum(Function(x) x.subtotal)
                Me.tbxSaldoSinFacturar.Value = "Saldo sin facturar: "
                Me.tbxSaldoSinFacturar.Visible = True
                Me.tbxSaldoSinFacturarResultado.Value = String.Format("{0:c}", resDireccion)
                Me.tbxSaldoSinFacturarResultado.Visible = True
                TotalDeuda += resDireccion
            End If
        End If
        ' CargarAnticipos is called with True and then with False, and lst_FacturaLinea is read
        ' after each call. Both totals are added together.
        Dim clsAnts As New ClsAnticipos(ClsVariablesSesion.Instancia)
        clsAnts.Cliente = cliente
        clsAnts.CargarAnticipos(True)
        Dim lstAnticipos As List(Of factura_linea) = clsAnts.lst_FacturaLinea
        Dim totalAnticipo As Decimal = lstAnticipos.Sum(Function(x) x.precio)
        clsAnts.CargarAnticipos(False)
        Dim lstDiscriminacionAnticipo As List(Of factura_linea) = clsAnts.lst_FacturaLinea
        Dim totalDiscriminacionAnticipo As Decimal = lstDiscriminacionAnticipo.Sum(Function(x) x.precio)
        Dim resultadoTotal As Decimal = 0
        resultadoTotal = totalAnticipo + totalDiscriminacionAnticipo
        ' The advance box appears only for a positive total, and only then is the total subtracted
        ' from TotalDeuda.
        If resultadoTotal > 0 Then
            Me.tbxAnticipo.Value = "Anticipo: "
            Me.tbxAnticipo.Visible = True
            Me.tbxAnticipoResultado.Value = String.Format("{0:c}", resultadoTotal)
            Me.tbxAnticipoResultado.Visible = True
            TotalDeuda -= resultadoTotal
        End If

    End Sub

    ''' <summary>
    ''' Returns the budget date when the order's budget has a line for this product, otherwise the
    ''' 1900-01-01 sentinel.
    ''' </summary>
    Private Function getFechaPresupuestoOrdenEntregaLinea(ByVal oel As orden_entrega_linea) As Date
        Dim fechaPresupuesto As Date = CDate("1900-01-01 00:00:00")
        If oel.Orden_entrega.Presupuesto.lstPresupuestoLinea.Find(Function(x) x.producto_id = oel.producto_id) IsNot Nothing Then
            fechaPresupuesto = oel.Orden_entrega.Presupuesto.fechahora
        End If
        Return fechaPresupuesto
    End Function

    ''' <summary>
    ''' Returns the order's budget number only when its budget has a line for this product,
    ''' otherwise an empty string.
    ''' </summary>
    Private Function getNroPresupuestoOrdenEntregaLinea(ByVal oel As orden_entrega_linea) As String
        Dim numero As String = ""
        If oel.Orden_entrega.Presupuesto.lstPresupuestoLinea.Find(Function(x) x.producto_id = oel.producto_id) IsNot Nothing Then
            numero = oel.Orden_entrega.v_NroPresupuesto

        End If
        Return numero
    End Function
    ''' <summary>
    ''' Takes the price of the first budget line with the same product, or the product's sale price
    ''' when the budget has no such line.
    ''' </summary>
    Private Function getPrecioVtaOrdenEntregaLinea(ByVal oel As orden_entrega_linea) As Decimal
        Dim precio As Decimal = 0
        If oel.Orden_entrega.Presupuesto.lstPresupuestoLinea.Find(Function(x) x.producto_id = oel.producto_id) IsNot Nothing Then
            precio = oel.Orden_entrega.Presupuesto.lstPresupuestoLinea.Find(Function(x) x.producto_id = oel.producto_id).precio
        Else
            precio = oel.Producto.vPrecioVta
        End If
        Return precio
    End Function
    ''' <summary>
    ''' Same price choice as getPrecioVtaOrdenEntregaLinea, multiplied by the line quantity.
    ''' Example: budget price 12.50 × quantity 4 = 50.
    ''' </summary>
    Private Function getSubTotalOrdenEntregaLinea(ByVal oel As orden_entrega_linea) As Decimal
        Dim resultado As Decimal = 0
        If oel.Orden_entrega.Presupuesto.lstPresupuestoLinea.Find(Function(x) x.producto_id = oel.producto_id) IsNot Nothing Then
            resultado = oel.Orden_entrega.Presupuesto.lstPresupuestoLinea.Find(Function(x) x.producto_id = oel.producto_id).precio * oel.cantidad
        Else
            resultado = oel.Producto.vPrecioVta * oel.cantidad
        End If
        Return resultado
    End Function
    ''' <summary>
    ''' The matched budget price is held as a Decimal and converted to Boolean on return. The result
    ''' is True only when a matching budget line exists and its price is not zero.
    ''' </summary>
    Private Function tienePresupuesto(ByVal oel As orden_entrega_linea) As Boolean
        Dim resultado As Decimal = 0
        If oel.Orden_entrega.Presupuesto.lstPresupuestoLinea.Find(Function(x) x.producto_id = oel.producto_id) IsNot Nothing Then
            resultado = oel.Orden_entrega.Presupuesto.lstPresupuestoLinea.Find(Function(x) x.producto_id = oel.producto_id).precio
        End If
        Return resultado

    End Function
    ''' <summary>
    ''' Builds the statement rows: first an opening-balance row, then one row per receipt,
    ''' instalment and due date for each process and account found under it.
    ''' </summary>
    Private Function ProcesarEstadoCuenta(ByVal desde As Date, ByVal saldoAnt As Decimal) As List(Of estado_cuenta)
        Dim res As New List(Of estado_cuenta)
        Dim est_cta As New estado_cuenta
        est_cta.comprobante = "Saldo al " & desde.ToShortDateString
        est_cta.vencimiento = desde
        ' A positive opening balance goes to debe, and zero or negative goes to haber with its
        ' sign flipped. Example: −150 becomes haber 150, and 0 becomes haber 0.
        If saldoAnt > 0 Then
            est_cta.debe = saldoAnt
        Else
            est_cta.haber = (saldoAnt * -1)
        End If
        res.Add(est_cta)
        ' Ledger entries are first grouped by receipt, instalment and due date. The instalment
        ' count is taken from the first entry of the group.
        For Each c In (From e In lstLibroDiario Group By e.comprobante, e.cuota, e.vencimiento Into Group).ToList
            est_cta = New estado_cuenta()
            est_cta.comprobante = c.comprobante
            est_cta.cuota = c.cuota
            est_cta.cuotas = c.Group.First.cuotas
            est_cta.vencimiento = c.vencimiento
            ' Within a group, entries are netted per process and account, and each result is
            ' written to a clone of the group template. Example: debe 100 and haber 30 gives debe
            ' 70, while debe 20 and haber 50 gives haber 30.
            For Each cue In (From e In c.Group Group By e.proceso_id, e.cuenta_id Into Group).ToList
                Dim est_cta2 As estado_cuenta = est_cta.Clone
                Dim sasa = (From x In cue.Group Select x.debe - x.haber).Sum
                est_cta2.proceso_id = cue.proceso_id
                If sasa > 0 Then
                    est_cta2.debe = sasa
                    est_cta2.haber = 0
                Else
                    est_cta2.debe = 0
                    est_cta2.haber = sasa * (-1)
                End If
                ' The first receipt whose own process matches, or whose anulado field holds this
                ' process id, supplies the payment date. In the second case " Anulado" is appended
                ' to the label.
                Dim pres3 As recibo = lstRecibos.Find(Function(x) x.proceso_id = cue.proceso_id Or x.anulado = cue.proceso_id)
                If pres3 IsNot Nothing Then
                    est_cta2.fechaPago = pres3.fechahora
                    est_cta2.comproPago = "Rec " & pres3.nro_recibo & IIf(pres3.anulado = cue.proceso_id, " Anulado", "")
                Else
                    ' Without a receipt, the process's date and category name are used. When
                    ' neither is found, fechaPago keeps its sentinel date.
                    Dim pres4 As proceso = lstProcesos.Find(Function(x) x.id = cue.proceso_id)
                    If pres4 IsNot Nothing Then
                        est_cta2.fechaPago = pres4.fechahora
                        est_cta2.comproPago = pres4.v_CategoriaNombre
                    End If
                End If
                res.Add(est_cta2)
            Next
        Next

        Return res
    End Function
    ''' <summary>
    ''' Processes and receipts for the statement's process ids, loaded in CargarDatos for
    ''' ProcesarEstadoCuenta to look up.
    ''' </summary>
    Private lstProcesos As New List(Of proceso)
    Private lstRecibos As New List(Of recibo)
    ''' <summary>
    ''' Running total of billed balance plus unbilled subtotal minus advances, built up in
    ''' CargarDatos.
    ''' </summary>
    Private TotalDeuda As Decimal = 0

    ''' <summary>
    ''' One statement row; the 1900-01-01 dates act as "no value" markers for the report.
    ''' </summary>
    Friend Class estado_cuenta
        Friend proceso_id As Integer = 0
        Friend comprobante As String = ""
        Friend cuenta_id As Integer = 0
        Friend cuota As Integer = 0
        Friend cuotas As Integer
        Friend vencimiento As Date = CDate("1900-01-01 00:00:00")
        Friend debe As Decimal = 0
        Friend haber As Decimal = 0
        Friend fechaPago As Date = CDate("1900-01-01 00:00:00")
        Friend comproPago As String = ""

        ''' <summary>
        ''' Field-by-field copy, so each process and account row can set its own amounts and payment
        ''' data without changing the shared template.
        ''' </summary>
        Friend Function Clone() As estado_cuenta
            Dim est As New estado_cuenta()
            est.proceso_id = proceso_id
            est.comprobante = comprobante
            est.cuenta_id = cuenta_id
            est.cuota = cuota
            est.cuotas = cuotas
            est.vencimiento = vencimiento
            est.debe = debe
            est.haber = haber
            est.fechaPago = fechaPago
            est.comproPago = comproPago
            Return est
        End Function

        ''' <summary>
        ''' Formats as "cuota/cuotas" (e.g. 3/12) when the count is known, as the instalment alone
        ''' when only it is set, or as 0 when neither is.
        ''' </summary>
        Friend ReadOnly Property cuota_cuotas As String
            Get
                If cuotas <> 0 Then
                    Return cuota & "/" & cuotas
                ElseIf cuota <> 0 Then
                    Return cuota
                Else
                    Return 0
                End If
            End Get
        End Property
        ''' <summary>
        ''' Looks the account up in the cached account list and returns a new empty cuenta when none
        ''' matches, so callers never receive Nothing.
        ''' </summary>
        Friend ReadOnly Property vCuenta As cuenta
            Get
                Dim c = ClsEnumerados.Instancia.Cuentas.Find(Function(f) f.id = cuenta_id)
                If c Is Nothing Then
                    Return New cuenta
                Else
                    Return c
                End If
            End Get
        End Property
    End Class
End Class
