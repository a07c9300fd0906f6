' Builds the data behind a Telerik sales report grouped by delivery driver. CargarDatos reads the
' shared session instance for the connection, branch and logo, then loads invoices and credit
' notes for a date range. It links them in memory to their route-sheet rows and route sheets, then
' splits them into invoices delivered by route and invoices delivered locally, binding each set as
' anonymous rows to a crosstab. It also fills the parRepartidor parameter with one entry per zone
' driver plus a "Venta Directa" entry, and optionally lists reprint log entries. Option Compare
' Text makes string comparisons such as those on estado case-insensitive.
Option Compare Text

Imports modEntities
Imports modFunciones
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptVentasRepartidor
    Inherits Telerik.Reporting.Report

    Private lista As New List(Of oVentas)

    Private listaPago As New List(Of pago)


    ''' <summary>
    ''' This constructor leaves ClsVariablesSesion.Instancia as it is, so CargarDatos relies on the
    ''' session having been set elsewhere beforehand.
    ''' </summary>
    Public Sub New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' Publishes the given session as the shared instance, which CargarDatos reads for the
    ''' connection, branch, date and logo.
    ''' </summary>
    Public Sub New(ClsVarSesion As modEntities.ClsVariablesSesion)
        Me.InitializeComponent()

        ClsVariablesSesion.Instancia = ClsVarSesion

    End Sub

    ''' <summary>
    ''' SucursalID and CajaID of 0 are passed unchanged to the invoice query, and a SucursalID of 0
    ''' puts the session branch in the header. fiscal Nothing asks for both fiscal and non-fiscal
    ''' invoices.
    ''' </summary>
    Public Sub CargarDatos(desde As Date, hasta As Date, fiscal As Nullable(Of Boolean), Optional SucursalID As Integer = 0, Optional CajaID As Integer = 0, Optional filtrarPorHora As Boolean = False)

        ' A cash register filter forces exact-time filtering even when the caller passed False, so
        ' desde and hasta keep their time parts.
        filtrarPorHora = filtrarPorHora Or CajaID > 0

        Me.picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        Me.txtFecha.Value = "Fecha de Impresión :" & ClsVariablesSesion.Instancia.FechaHoy.ToShortDateString
        Me.Name = "Rendicion de Ventas"

        If SucursalID > 0 Then
            ' SucursalID must exist in lst_Sucursal, otherwise Find returns Nothing and reading
            ' v_EmpresaSucursal throws.
            Me.txtFechas.Value = ClsEnumerados.Instancia.lst_Sucursal.Find(Function(f) f.id = SucursalID).v_EmpresaSucursal & vbNewLine
        Else
            Me.txtFechas.Value = ClsVariablesSesion.Instancia.Sucursal.v_EmpresaSucursal & vbNewLine
        End If
        ' The "g" format prints the short date and short time in the current culture.
        Me.txtFechas.Value &= "Desde: " & desde.ToString("g") & " Hasta: " & hasta.ToString("g") & vbNewLine

        Dim lstFactura As New List(Of factura)
        Dim lstHojaRutaComprobante As List(Of hoja_ruta_comprobante)
        Dim lstHojaRuta As List(Of hoja_ruta)
        Dim lstEntidadesClientes As New List(Of entidad)
        Dim lstFacturasRepartoDirecto As List(Of factura)

        Dim lstCajaOperacion As New List(Of caja_operacion)

        Dim lstPago As New List(Of pago)
        Dim strFiscal As String
        ' For example, fiscal = True gives "SI", False gives "NO", and Nothing gives "AMBOS", the
        ' string form the query takes.
        If fiscal Is Nothing Then strFiscal = "AMBOS" Else strFiscal = If(fiscal, "SI", "NO")
        ' Without exact-time filtering, both bounds pass through the FuncUtiles day helpers before
        ' querying. Otherwise the caller's times are used as given.
        If Not filtrarPorHora Then
            desde = FuncUtiles.FechaHoraDesdeInicio(desde)
            hasta = FuncUtiles.FechaHoraHastaFin(hasta)
        End If

        'Incluir Notas de Credito en el reporte
        lstFactura = modEntities.factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, "", desde, hasta, 0, False, "CLIENTE", 0, strFiscal, True, SucursalID, 0, Nothing, 0, 0, True, 0, 0, Nothing, CajaID, False, False, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)

        ' Relations are loaded in bulk for the whole list before the per-invoice lookups below.
        modEntities.factura.CargarRelaciones(lstFactura, Nothing, False)
        ' Two batched queries follow: route-sheet rows for all invoice ids, then the distinct
        ' route sheets those rows point to.
        lstHojaRutaComprobante = modEntities.hoja_ruta_comprobante.FillListByFacturaIds(lstFactura.Select(Function(x) x.id).ToList, ClsVariablesSesion.Instancia.getConn)


        lstHojaRuta = modEntities.hoja_ruta.FillListByIds(lstHojaRutaComprobante.Select(Function(x) x.hoja_ruta_id).Distinct().ToList, ClsVariablesSesion.Instancia.getConn)

        ' The wiring happens in memory. Find leaves Factura or Hoja_ruta as Nothing when no match
        ' was loaded.
        For Each item In lstHojaRutaComprobante
            item.Factura = lstFactura.Find(Function(f) f.id = item.factura_id)
            item.Hoja_ruta = lstHojaRuta.Find(Function(h) h.id = item.hoja_ruta_id)
        Next

        ' An invoice without route-sheet rows gets an empty list, not Nothing.
        For Each item In lstFactura
            item.setLstHojaRutaComprobante = lstHojaRutaComprobante.FindAll(Function(x) x.factura_id = item.id)
        Next

        lstEntidadesClientes = modEntities.entidad.FillListByEntidadIds(lstFactura.Select(Function(f) f.entidad_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)


        ' An invoice counts as delivered when at least one of its route rows, regular or
        ' credit-note, has a state other than "NO ENTREGADO". For example, rows "NO ENTREGADO" and
        ' "ENTREGADO" qualify, but a single "NO ENTREGADO" row does not.
        Dim lstFacturasEntregadas As List(Of factura) = lstFactura.FindAll(Function(x) (x.lstHojaRutaComprobante.Any OrElse x.lstHojaRutaComprobanteNC.Any) AndAlso (x.lstHojaRutaComprobante.Exists(Function(h) h.estado <> "NO ENTREGADO") OrElse x.lstHojaRutaComprobanteNC.Exists(Function(h) h.estado <> "NO ENTREGADO")))

        ' A local-delivery invoice that also has a delivered route row appears in both data
        ' sources below.
        lstFacturasRepartoDirecto = lstFactura.FindAll(Function(x) x.entrega_local = True)

        For Each itemF In lstFacturasRepartoDirecto
            ' The zero matches the entidad_id 0 of the "Venta Directa" entry added to the driver
            ' list.
            itemF.usuario_id = 0 'en cero al solo efecto de poder filtrar
        Next

        ' Payments come from one query keyed by the local-delivery invoice ids.
        lstPago = modEntities.pago.FillListByFacturaIds(lstFacturasRepartoDirecto.Select(Function(f) f.id).Distinct.Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

        Dim lstUsuarios As List(Of usuario)
        lstUsuarios = New List(Of usuario)

        ' Pseudo-driver for direct sales. Its entidad_id 0 is the parameter value that matches the
        ' zeroed usuario_id.
        Dim nulo As New usuario : nulo.entidad_id = 0 : nulo.usuario = "Venta Directa"
        lstUsuarios.Add(nulo)

        ' This adds one entry per driver of the invoices' zones. Every
        ' invoice needs a non-null ClienteSucursal.Zona here and in the data sources below, or
        ' this throws.
        lstUsuarios.AddRange(lstFactura.GroupBy(Function(f) f.ClienteSucursal.Zona.usuario_chofer_id).Select(Function(g) g.First().ClienteSucursal.Zona.UsuarioChofer).ToList)

        ' Entries show the user name, and selected values are compared against entidad_id.
        Me.ReportParameters("parRepartidor").AvailableValues.DisplayMember = "usuario"
        Me.ReportParameters("parRepartidor").AvailableValues.ValueMember = "entidad_id"
        Me.ReportParameters("parRepartidor").AvailableValues.DataSource = lstUsuarios

        '' Ponemos todos los repartidores seleccionados por defecto
        Me.ReportParameters("parRepartidor").Value = lstFactura.Select(Function(f) f.ClienteSucursal.Zona.usuario_chofer_id).Distinct().ToArray

        ' One row per delivered invoice. total_cobrado is a Decimal zero, so the column is typed
        ' Decimal, and the driver name comes from the client branch's zone.
        Me.ctbVentas.DataSource = lstFacturasEntregadas.Select(Function(x)
                                                        Return New With {
                                                            .factura_id = x.id,
                                                            .letra = x.letra,
                                                            .ptovta_nro = x.punto_venta,
                                                            .numero = x.nro_cbte,
                                                            .lst_ptovta_nro = x.lst_punto_venta,
                                                            .lst_numero = x.lst_nro_cbte,
                                                            .fecha = x.fecha_factura,
                                                            .estado = x.estadoDesde_Hasta,
                                                            .estado_cliente = x.estado_cliente,
                                                            .cliente = x.RazonSocial,
                                                            .domicilio = x.NomYAp,
                                                            .total = x.total,
                                                            .zona_id = x.ClienteSucursal.zona_id,
                                                            .zona = x.ClienteSucursal.Zona.zona,
                                                            .nombre_repartidor = x.ClienteSucursal.Zona.UsuarioChofer.usuario,
                                                            .entrega_local = x.entrega_local,
                                                            .total_cobrado = CDec(0),
                                                            .recibos = x.vDetallePagos
                                                        }
                                                    End Function).ToList

        ' One row per local-delivery invoice. nro_factura is plain concatenation, so point of sale
        ' 3 and number 125 give "3-125". zona_user_id is the 0 set above, and the zona field
        ' carries the receipts text.
        Me.ctbFacturasDirectas.DataSource = lstFacturasRepartoDirecto.Select(Function(x)
                                                                                 Return New With {
                                                                                     .id = x.id,
                                                                                     .cliente = x.RazonSocial,
                                                                                     .factura_id = x.id,
                                                                                     .fecha = x.fecha_factura,
                                                                                     .letra = x.letra,
                                                                                     .tipo_factura = x.tipo_factura,
                                                                                     .nro_factura = x.punto_venta & "-" & x.nro_cbte,
                                                                                     .total_factura = x.total,
                                                                                     .nro_recibo = "",
                                                                                     .total_recibo = CDec(0),
                                                                                     .zona_id = 0,
                                                                                     .zona_user_id = x.usuario_id,
                                                                                     .tiene_rendicion = x.entrega_local,
                                                                                     .zona = x.recibos
                                                                                 }
                                                                             End Function).ToList()

        ' When the configuration flag is off, the reprint section is hidden entirely.
        If modEntities.cfg_Configuracion.Param_MOSTRAR_LEYENDA_COPIA_EN_REIMPRESION_FACTURAS Then

            ' The category id is looked up by name and passed as a one-element list, the form the
            ' log filter takes.
            Dim cblId As Integer = modEntities.log_categoria.getLogCategoriaId("FACTURA REIMPRESA")
            Dim lstCategoria As New List(Of Integer)
            lstCategoria.Add(cblId)

            ' Uses the same bounds as the invoice query, after any day adjustment above.
            Dim listaLog As List(Of modEntities.log) = modEntities.log.FillListByFilter(ClsVariablesSesion.Instancia.getConn, "", desde, hasta, "", 0, lstCategoria, "", Nothing, Nothing, Nothing, Nothing, Nothing)

            ' A Nothing or empty result hides both the title and the table.
            If listaLog IsNot Nothing AndAlso listaLog.Any Then
                Me.ctbReimpresionFacturas.DataSource = listaLog.Select(Function(l)
                                                                           Return New With {
                                                       .id = l.id,
                                                       .descripcion = l.log
                                                     }
                                                                       End Function).ToList()
            Else
                Me.txtReimpresionFacturas.Visible = False
                Me.ctbReimpresionFacturas.Visible = False
            End If

        Else
            Me.txtReimpresionFacturas.Visible = False
            Me.ctbReimpresionFacturas.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Prefers the regular route rows, falls back to credit-note rows, and otherwise returns a new
    ''' empty list, so callers can use Find without a null check.
    ''' </summary>
    Private Function getLstHRC(f As factura) As List(Of hoja_ruta_comprobante)

        If f.lstHojaRutaComprobante.Any Then
            Return f.lstHojaRutaComprobante
        ElseIf f.lstHojaRutaComprobanteNC.Any Then
            Return f.lstHojaRutaComprobanteNC
        Else
            Return New List(Of hoja_ruta_comprobante)
        End If
    End Function

    ''' <summary>
    ''' Takes the first route row not marked "NO ENTREGADO". If that row carries a receipt, this
    ''' sums only the receipt lines for this invoice. For example, lines of 100.004 and 50 give "Rec
    ''' &lt;number&gt; " plus 150.00 formatted in the culture's currency. Without a receipt it
    ''' returns the invoice's own abbreviated payment detail.
    ''' </summary>
    Private Function DetalleCobroDeFactura(f As factura) As String
        Dim lstHRC As List(Of hoja_ruta_comprobante) = getLstHRC(f)
        Dim hc As hoja_ruta_comprobante = lstHRC.Find(Function(x) x.estado <> "NO ENTREGADO")
        If hc IsNot Nothing AndAlso hc.recibo_id <> 0 AndAlso hc.Recibo IsNot Nothing Then
            Dim r As recibo = hc.Recibo

            Dim totalRecibo As Decimal = 0D
            ' A receipt with no line list yields a total of 0.
            If r.lst_ReciboLinea IsNot Nothing Then
                totalRecibo = r.lst_ReciboLinea.FindAll(Function(rl) rl.factura_id = f.id).Sum(Function(l) l.importe)
            End If
            Dim strRet As String = "Rec " & r.nro_recibo & " " & FormatCurrency(Math.Round(totalRecibo, 2), 2)
            ' The payment abbreviation is appended only when non-empty, so no trailing separator
            ' appears.
            If r.vDetallePagosAbrev <> "" Then
                strRet &= " | " & r.vDetallePagosAbrev
            End If
            Return strRet
        Else
            Return f.vDetallePagosAbrev
        End If
    End Function

    Private Sub ctbReimpresionFacturas_ItemDataBinding(sender As System.Object, e As System.EventArgs) Handles ctbReimpresionFacturas.ItemDataBinding

    End Sub

End Class
