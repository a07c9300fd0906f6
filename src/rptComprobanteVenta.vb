' Fills a Telerik sales-document report from an invoice, or from a pre-invoice when no invoice is
' given. CargarDatos names the report and decides whether the bundles column is shown. It then
' takes the header letter and legend from the point of sale and picks a print currency from the
' client's wholesale category. Finally it binds grouped line rows as the data source, hides prices
' on request and adds a due-date footer for sales paid on account. Option Compare Text makes
' string comparisons such as "VENTA", "CTA CTE" and the "1" parameter check case-insensitive.
Option Compare Text

Imports modEntities
Imports modFunciones
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Telerik.Reporting.Drawing

Partial Public Class rptComprobanteVenta

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Stores the session object in the shared ClsVariablesSesion.Instancia, whose Sucursal
    ''' supplies the header logo that CargarDatos loads in both branches.
    ''' </summary>
    Public Sub New(ClsVarSesion As ClsVariablesSesion)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    ''' <summary>
    ''' fc takes precedence, and preFactura is used only when fc is Nothing; ocultarPrecios only
    ''' hides the price controls, so the bound rows still carry prices.
    ''' </summary>
    Public Sub CargarDatos(fc As factura, Optional ocultarPrecios As Boolean = False, Optional preFactura As prefactura = Nothing)
        Dim v_moneda As New moneda
        Dim v_ClienteClienteCat As New cliente_cliente_cat

        ' Every comma becomes a dot, both in the client name and in the decimal separator Rnd
        ' produces under comma-decimal cultures.
        If fc IsNot Nothing Then
            ' Agrega numero aleatorio al nombre del archivo porque no funciona el cache del Telerik.
            Me.Name = $"{fc.tipo}{fc.nro_factura} {fc.Entidad.ApeyNom} {Rnd()}".Replace(",", ".")
        ElseIf preFactura IsNot Nothing Then
            ' Agrega numero aleatorio al nombre del archivo porque no funciona el cache del Telerik.
            Me.Name = $"{preFactura.tipo_factura}{preFactura.nro_prefactura} {preFactura.Entidad.ApeyNom} {Rnd()}".Replace(",", ".")
        End If

        Dim vPropiedadBulto = parametro.GetValor("PROPIEDAD BULTO", "m2 por CAJA,UNIDAD POR CAJA", "Indicar, separadas por coma, los nombres de las propiedades que permiten indicar la cantidad unitaria por cada bulto. Ej: m2 por CAJA,Metros por Rollo, etc.")
        Dim vExistePropBulto As Boolean = False
        If Not String.IsNullOrWhiteSpace(vPropiedadBulto) Then
            ' Property names are matched case-insensitively against the comma-split parameter.
            ' Spaces next to the commas are trimmed.
            If ClsEnumerados.Instancia.lst_Propiedad.Exists(Function(x) vPropiedadBulto.ToLower.Split(","c).Any(Function(n) n.Trim = x.nombre.ToLower)) Then
                ' For example, the value "m2 por CAJA, Metros por Rollo" matches a property named
                ' "metros por rollo", because both sides are lowered and trimmed.
                vExistePropBulto = True
            End If
        End If

        ' Both the title and the detail product boxes grow by the bundle widths, so the columns
        ' stay aligned once the bundle boxes are hidden.
        If Not vExistePropBulto Then
            ' Entonces, modificar los anchos para que todo el texto quede encolumnado
            txtTitProductos.Width = txtTitProductos.Width + txtTitBultos.Width
            txtProducto.Width = txtProducto.Width + txtBultos.Width
            txtTitBultos.Visible = False
            txtBultos.Visible = False
        End If

        Dim c As cliente = New cliente
        Dim l_letra As String
        Dim l_leyenda As String
        If fc IsNot Nothing Then
            c = fc.Cliente
            l_letra = fc.Pto_vta.getAdicional("prueba_letra")
            l_leyenda = fc.Pto_vta.getAdicional("prueba_nombre")
        ElseIf preFactura IsNot Nothing Then
            c = preFactura.Cliente
            l_letra = preFactura.Pto_vta.getAdicional("prueba_letra")
            l_leyenda = preFactura.Pto_vta.getAdicional("prueba_nombre")
        End If
        ' Blank extra values on the point of sale fall back to "X" and "REMITO".
        If String.IsNullOrWhiteSpace(l_letra) Then l_letra = "X"
        If String.IsNullOrWhiteSpace(l_leyenda) Then l_leyenda = "REMITO"

        txtTipo.Value = l_letra
        txtRemito.Value = l_leyenda

        ' Obtener la categoria mayorista del cliente para saber en qué moneda se debe imprimir.
        v_ClienteClienteCat = c.lst_ClienteClienteCat.Find(Function(x) If(Not x.Cliente_categoria.vEsMayoristaAdic, x.Cliente_categoria.vLstPadres.Exists(Function(y) y.vEsMayoristaAdic), True))
        ' A category qualifies when it is wholesale itself or has a wholesale ancestor, and the
        ' first match wins; Length converted to Boolean skips the lookup when the print currency
        ' is empty.
        If v_ClienteClienteCat IsNot Nothing AndAlso v_ClienteClienteCat.Cliente_categoria.vMonedaImpresionAdic.Length Then
            v_moneda = ClsEnumerados.Instancia.lst_Moneda.Find(Function(x) x.id = v_ClienteClienteCat.Cliente_categoria.vMonedaImpresionAdic)
        End If
        ' With no match, or a currency with id 0, the first currency in the list is used.
        If v_moneda Is Nothing OrElse v_moneda.id = 0 Then
            v_moneda = ClsEnumerados.Instancia.lst_Moneda.First
        End If

        ' Para usar cuando se imprime una prefactura.
        If fc Is Nothing AndAlso preFactura IsNot Nothing Then
            Me.txtRemito.Value = "REMITO PREFACTURA"
            Me.picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
            Me.txtFecha.Value = preFactura.fecha
            Me.txtNroComprobante.Value = preFactura.nro_prefactura
            Me.txtCliente.Value = $"{preFactura.Cliente.AyN} ({preFactura.Cliente.vCategorias})"
            Me.txtDomicilio.Value = preFactura.Cliente.domicilio
            ' Lines sharing description, product, price, barcode, promotion line and discount
            ' merge into one row. For example, quantities 3 and 2 become 5, and the subtotal is
            ' the sum of both lines converted by CotizarDePeso. The quantity is rounded to whole
            ' units, and bundles are computed from the summed quantity.
            Me.DataSource = (From l In preFactura.lst_PrefacturaLinea
                             Group l By l.descripcion, l.producto_id, l.precio, l.cod_bar, l.promocion_linea_id, l.bonificacion
                                 Into Group, cantidad = Sum(l.cantidad)
                             Select New With {.cantidad = Math.Round(cantidad, 0), .descripcion = Group.First.descripcion, .v_CodigoBarra = Group.First.v_CodigoBarra, .v_PrecioBonificado = v_moneda.CotizarDePeso(Group.First.v_PrecioBonificado), .v_Subtotal = v_moneda.CotizarDePeso(Group.Sum(Function(x) x.v_Subtotal)), .cant_bultos = Group.First.Producto.vCantBultos(cantidad)}).ToList
        Else
            Me.picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
            Me.txtFecha.Value = fc.fecha
            Me.txtNroComprobante.Value = fc.nro_factura
            Me.txtCliente.Value = $"{fc.Cliente.AyN} ({fc.Cliente.vCategorias})"
            Me.txtDomicilio.Value = fc.Cliente.domicilio

            ' Zero-subtotal lines are kept only when the parameter reads "1".
            Dim vImprimir0 = "1" = parametro.GetValor("LINEAS CERO EN FACTURA ELECTRONICA", "0", "1=Incluye en el comprobante de Factura Electronica las lineas con subtotal cero. 0=No se imprimen en el comprobante de FE las lineas de subtotal cero, es el caso normal porque no se pueden enviar al WS de Afip.", ClsEnumerados.Acceso.Administrador, "VENTA")
            ' Lines are sorted by vOrdenAdic first, so each group's First, which supplies the
            ' description and barcode, is its earliest line in that order.
            Dim vFacturaLinea = fc.lst_FacturaLinea.OrderBy(Function(x) x.vOrdenAdic).ToList
            ' Grouping also separates service, job price, order and interest. The quantity is not
            ' rounded here; "G29" prints it without trailing zeros, so 2.50 shows as 2.5.
            Dim qFcLinEnc = From l In vFacturaLinea
                            Where l.v_Subtotal <> 0 Or vImprimir0
                            Group By producto_id = l.Producto.id, l.servicio_id, l.trabajo_precio_id, l.promocion_linea_id, l.orden_id, l.descripcion, l.precio, l.cod_bar, l.interes, l.bonificacion
                                Into Group, cantidad = Sum(l.cantidad)
                            Select New With {.cantidad = cantidad, .cantidad_texto = cantidad.ToString("G29"), .descripcion = Group.First.descripcion, .v_CodigoBarra = Group.First.v_CodigoBarra, .v_PrecioBonificado = v_moneda.CotizarDePeso(Group.First.v_PrecioBonificado), .v_Subtotal = v_moneda.CotizarDePeso(Group.Sum(Function(x) x.v_Subtotal)), .cant_bultos = Group.First.Producto.vCantBultos(cantidad)}
            Me.DataSource = qFcLinEnc.ToList
        End If


        If ocultarPrecios Then
            Me.lblPrecio.Visible = False
            Me.lblSubtotal.Visible = False
            Me.txtPrecio.Visible = False
            Me.txtSubtotal.Visible = False
            Me.lblTotal.Visible = False
            Me.txtTotal.Visible = False
        End If

        ' The footer appears only on sales invoices with at least one current-account payment and
        ' a non-blank due date.
        If fc IsNot Nothing AndAlso fc.tipo_factura = "VENTA" Then
            If fc.lst_Pago.Exists(Function(x) x.Forma_pago.tipo = "CTA CTE") AndAlso Not String.IsNullOrWhiteSpace(fc.vVencimientoCtaCte) Then
                txtPieFactura.Value = fc.getLeyendaVencimiento
                txtPieFactura.Visible = True
            End If
        End If
    End Sub

End Class
