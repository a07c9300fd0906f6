Imports modEntities
Imports modReportes
Imports Telerik.Reporting.Processing

''' <summary>The delivery notes, delivery orders and labels that other modules print: entities from rows in MariaDB, CargarDatos, the listing.</summary>
Public Class DocumentosRemitosTests

    Private Shared Function Sql(Texto As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores))
    End Function

    Private Shared Function Cargar(Of T As New)(Tabla As String, Id As Integer) As T
        Return Mapeo.PorId(Of T)(ClsVariablesSesion.Instancia.getConn, Tabla, Id)
    End Function

    ''' <summary>The value of the report's barcode item Nombre (the stand-in keeps its value, no image).</summary>
    Private Shared Function CodigoBarras(Rpt As Telerik.Reporting.Report, Nombre As String) As String
        Return DirectCast(Rpt.Items.Find(Nombre, True).Single, Telerik.Reporting.Barcode).Value
    End Function

    ''' <summary>The session on branch 1 (CASA CENTRAL, SAN MARTIN 100, in ORAN) of EMPRESA, and branch 2 (SUCURSAL NORTE).</summary>
    Private Shared Sub Sesion()
        Dim Localidad = Sql("INSERT INTO localidad (nombre) VALUES ('ORAN')")
        Dim Ent = Sql("INSERT INTO entidad (apellido, domicilio, localidad_id) VALUES ('CASA CENTRAL', 'SAN MARTIN 100', @p0)", Localidad)
        Sql("UPDATE sucursal SET entidad_id = @p0, localidad_id = @p1, descripcion = 'CASA CENTRAL', direccion = 'SAN MARTIN 100', telefono = '3878-421000' WHERE id = 1", Ent, Localidad)
        Sql("INSERT INTO sucursal (id, empresa_id, nombre, descripcion, direccion, telefono, nro) VALUES (2, 1, 'NORTE', 'SUCURSAL NORTE', 'ITALIA 40', '3878-422000', 2)")
        ClsEnumerados.Instancia = New ClsEnumerados
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
    End Sub

    ''' <summary>A product with bar code CodBar whose sale price is 150 (cost 100, margin 50%).</summary>
    Private Shared Function Producto(Descripcion As String, CodBar As String) As Integer
        Dim Prod = Sql("INSERT INTO producto (descripcion, cod_bar) VALUES (@p0, @p1)", Descripcion, CodBar)
        Dim Costo = Sql("INSERT INTO tipo_producto_calculo (tipo) VALUES ('COSTO BRUTO')")
        Dim Utilidad = Sql("INSERT INTO tipo_producto_calculo (tipo) VALUES ('UTILIDAD')")
        Sql("INSERT INTO producto_calculo (producto_id, tipo_producto_calculo_id, importe) VALUES (@p0, @p1, 100), (@p0, @p2, 50)", Prod, Costo, Utilidad)
        Return Prod
    End Function

    ''' <summary>Note 0001-00000045 of 2024-05-10 with lines of 2 and 3 MESA (M-1) from deposit CENTRAL to deposit NORTE; Campos sets its other columns.</summary>
    Private Shared Function Remito(Campos As String, ParamArray Valores() As Object) As remito
        Dim Prod = Producto("MESA", "M-1")
        Dim Sector = Sql("INSERT INTO sector (nombre, sucursal_id) VALUES ('VENTAS', 1)")
        Dim Origen = Sql("INSERT INTO deposito (nombre, sector_id) VALUES ('CENTRAL', @p0)", Sector)
        Dim Destino = Sql("INSERT INTO deposito (nombre, sector_id) VALUES ('NORTE', @p0)", Sector)
        Dim Nota = Sql("INSERT INTO remito (num_remito, fechahora, usuario_id, observaciones) VALUES ('0001-00000045', '2024-05-10 09:00', 1, 'FRAGIL')")
        If Campos <> "" Then Sql("UPDATE remito SET " & Campos & " WHERE id = " & Nota, Valores)
        Sql("INSERT INTO remito_linea (remito_id, producto_id, deposito_origen_id, deposito_destino_id, cantidad, precio, descripcion, tipo_bolsa, nro_bolsa, adicional) VALUES " &
            "(@p0, @p1, @p2, @p3, 2, 150, 'MESA', 'CAJA', 1, '{""nro_cod_bulto"":""B-77""}'), (@p0, @p1, @p2, @p3, 3, 150, 'MESA', '', 0, NULL)", Nota, Prod, Origen, Destino)
        Return Cargar(Of remito)("remito", Nota)
    End Function

    ' A note between two branches (rptRemitoStockInterno is Friend: created by its name): both branches, the remarks and one row of 5 MESA for the product's two lines.
    <Fact>
    Public Sub RemitosInternos()
        Sesion()
        Dim Nota = Remito("sucursal_origen_id = 1, sucursal_destino_id = 2")
        Dim Stock = DirectCast(Activator.CreateInstance(GetType(rptRemitoRecepcion).Assembly.GetType("modReportes.rptRemitoStockInterno")), Telerik.Reporting.Report)
        CallByName(Stock, "CargarDatos", CallType.Method, Nota, ClsVariablesSesion.Instancia)
        Dim Listado = ReportProcessor.Listar(Stock)
        Assert.Contains("txtSucOrigenDireccion: Dir.: SAN MARTIN 100", Listado)
        Assert.Contains("txtSucDestinoDescripcion: EMPRESA NORTE", Listado)
        Assert.Contains("txtObservaciones: Obs.: FRAGIL", Listado)
        Assert.Contains("5,000 | M-1 | MESA", Listado)
        Dim Cantidad As New rptRemitoCantidadInterno
        Cantidad.CargarDatos(Nota, ClsVariablesSesion.Instancia)
        Listado = ReportProcessor.Listar(Cantidad)
        Assert.Contains("txtNroRemito: 0001-00000045", Listado)
        Assert.Contains("2,000 | M-1 | MESA", Listado)
        Assert.Contains("3,000 | M-1 | MESA", Listado)
        Dim Comanda As New rptRemitoInternoComanda
        Comanda.CargarDatos(Nota)
        Listado = ReportProcessor.Listar(Comanda)
        Assert.Contains("txtSucDestino: EMPRESA NORTE", Listado)
    End Sub

    ' A note moving goods between deposits: deposits, the stock lines at their sale price and the total at 150 each.
    <Fact>
    Public Sub RemitosReposicion()
        Sesion()
        Dim Nota = Remito("sucursal_origen_id = 1")
        Dim Rpt As New rptRemitoReposicion
        Rpt.CargarDatos(Nota, ClsVariablesSesion.Instancia)
        Dim Listado = ReportProcessor.Listar(Rpt)
        Assert.Contains("txtDepositoOrigen: CENTRAL", Listado)
        Assert.Contains("txtDepositoDestino: NORTE", Listado)
        Assert.Contains("txtSucursal: Sucursal: CASA CENTRAL", Listado)
        Assert.Contains("tbxTotalProductos: Total de productos  5,000", Listado)
        Dim Comanda As New rptRemitoReposicionComanda
        Comanda.CargarDatos(Nota)
        Listado = ReportProcessor.Listar(Comanda)
        Assert.Contains("txtDepositoOrigen: CENTRAL", Listado)
        Assert.Equal(New Object() {2D, 3D}, Campo(Comanda, "ctbProductos", "cantidad"))
        Assert.Equal(Nota.lst_RemitoLinea.Select(Function(l) CObj(l.producto_id)), Campo(Comanda, "ctbProductos", "producto_id"))
        Assert.Contains("tbxTotalProductos: Total de productos  5,000", Listado)
    End Sub

    ' A note received from a supplier: the supplier, the person who loaded it, the total of products and its prices from the order lines.
    <Fact>
    Public Sub RemitoRecepcion()
        Sesion()
        Dim Prov = Sql("INSERT INTO entidad (apellido, nombre, cuil, domicilio) VALUES ('GOMEZ', 'LUIS', '20-11111111-2', 'MITRE 10')")
        Sql("INSERT INTO cliente (entidad_id, legajo) VALUES (@p0, 'C-31')", Prov)
        Dim Nota = Remito("entidad_origen_id = @p0, nro_acta = 'A-9'", Prov)
        Dim Rpt As New rptRemitoRecepcion
        Rpt.CargarDatos(Nota, ClsVariablesSesion.Instancia)
        Dim Listado = ReportProcessor.Listar(Rpt)
        Assert.Contains("txtNroActa: A-9", Listado)
        Assert.Contains("txtTitularProv: GOMEZ, LUIS", Listado)
        Assert.Contains("txtLegajo: C-31", Listado)
        Assert.Contains("txtUsuarioCarga: ADMINISTRADOR", Listado)
        Assert.Contains("txtTotalProductos: Total de productos:  5,000", Listado)
        ' The 2 MESA are linked to order lines at 10 and 12 (in that order), the 3 MESA to the one at 12: row and total are 2 × 10 + 3 × 12.
        Dim A = Sql("INSERT INTO ordencompra_linea (producto_id, cantidad, importe) VALUES (@p0, 2, 10)", Nota.lst_RemitoLinea(0).producto_id)
        Dim B = Sql("INSERT INTO ordencompra_linea (producto_id, cantidad, importe) VALUES (@p0, 3, 12)", Nota.lst_RemitoLinea(0).producto_id)
        Sql("INSERT INTO ordencompra_linea_comprobante_linea (ordencompra_linea_id, remito_linea_id) VALUES (@p0, @p2), (@p1, @p2), (@p1, @p3)", A, B, Nota.lst_RemitoLinea(0).id, Nota.lst_RemitoLinea(1).id)
        Rpt = New rptRemitoRecepcion
        Rpt.CargarDatos(Cargar(Of remito)("remito", Nota.id), ClsVariablesSesion.Instancia)
        Assert.Equal(New Object() {56D}, Campo(Rpt, "crtLineas", "precio"))
        Assert.Contains("txtTotal: Total:  $56,00", ReportProcessor.Listar(Rpt))
    End Sub

    ' Notes to a client: the client's note with its quantities, the supplier's copy with its unit, and the summary of the client's
    ' pending notes of May (the client is no supplier; June's note is left out).
    <Fact>
    Public Sub RemitosACliente()
        Sesion()
        Dim Localidad = Sql("INSERT INTO localidad (nombre) VALUES ('TARTAGAL')")
        Dim Cli = Sql("INSERT INTO entidad (apellido, nombre, domicilio, localidad_id) VALUES ('SOSA', 'ANA', 'ROCA 5', @p0)", Localidad)
        Dim Nota = Remito("sucursal_origen_id = 1, entidad_destino_id = @p0", Cli)
        Dim Cantidad As New rptRemitoCantidadACliente
        Cantidad.CargarDatos(ClsVariablesSesion.Instancia, Nota)
        Dim Listado = ReportProcessor.Listar(Cantidad)
        Assert.Contains("tbxSucursal: CASA CENTRAL", Listado)
        Assert.Contains(" | 0001-00000045 | ", Listado)
        Assert.Contains(" | SOSA, ANA | ROCA 5 | ", Listado)
        Assert.Contains(" | 5,000 | MESA | M-1", Listado)
        Dim Proveedor As New rptRemitoProveedorBrivilix
        Proveedor.CargarDatos(Nota)
        Listado = ReportProcessor.Listar(Proveedor)
        Assert.Contains("txtEntidad: SOSA, ANA", Listado)
        Assert.Contains("txtDestino: ROCA 5", Listado)
        Assert.Contains(" | M-1 | MESA | 5,000 | u | ", Listado)
        Sql("INSERT INTO remito (num_remito, fechahora, sucursal_origen_id, entidad_destino_id) VALUES ('0001-00000046', '2024-06-03', 1, @p0)", Cli)
        Dim Resumen As New rptResumenRemitos
        Resumen.CargarDatos(#5/1/2024#, #5/31/2024#, Cargar(Of entidad)("entidad", Cli))
        Listado = ReportProcessor.Listar(Resumen)
        Assert.Contains("SOSA, ANA" & vbCrLf & "Pendientes", Listado)
        Assert.Contains("0001-00000045", Listado)
        Assert.DoesNotContain("0001-00000046", Listado)
    End Sub

    ' A delivery order of invoice FC A 0001-00000077 for 4 MESA: the quote-like order with its lines and total, and the
    ' warehouse's order with the deposit, the client and the kind of the invoice.
    <Fact>
    Public Sub OrdenesEntrega()
        Sesion()
        Dim Provincia = Sql("INSERT INTO provincia (nombre) VALUES ('SALTA')")
        Sql("UPDATE localidad SET provincia_id = @p0", Provincia)
        Dim Cli = Sql("INSERT INTO entidad (apellido, nombre, domicilio, cuil) VALUES ('SOSA', 'ANA', 'ROCA 5', '27-22222222-3')")
        Dim Prod = Producto("MESA", "M-1")
        Dim Sector = Sql("INSERT INTO sector (nombre, sucursal_id) VALUES ('VENTAS', 1)")
        Dim Deposito = Sql("INSERT INTO deposito (nombre, sector_id) VALUES ('CENTRAL', @p0)", Sector)
        Dim Fc = Sql("INSERT INTO factura (entidad_id, sucursal_id, usuario_id, tipo_factura, tipo, fecha, nro_factura) VALUES (@p0, 1, 1, 'VENTA', 'A', '2024-05-02', '0001-00000077')", Cli)
        Dim Linea = Sql("INSERT INTO factura_linea (factura_id, producto_id, descripcion, cantidad, precio) VALUES (@p0, @p1, 'MESA', 4, 150)", Fc, Prod)
        Dim Oe = Sql("INSERT INTO orden_entrega (nro_orden, fechahora, fecha_entrega, entidad_id, sucursal_id, usuario_id, horario, nro_factura) VALUES ('OE-12', '2024-05-02 10:00', '2024-05-06', @p0, 1, 1, '9 A 13', '0001-00000077')", Cli)
        Sql("INSERT INTO orden_entrega_linea (orden_entrega_id, factura_linea_id, producto_id, deposito_id, cantidad) VALUES (@p0, @p1, @p2, @p3, 4)", Oe, Linea, Prod, Deposito)
        Dim Orden = Cargar(Of orden_entrega)("orden_entrega", Oe)
        Dim Rpt As New rptOE(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Orden)
        Dim Listado = ReportProcessor.Listar(Rpt)
        Assert.Contains("txtNroPresupuesto: OE-12", Listado)
        Assert.Contains("txtCliente: SOSA, ANA", Listado)
        Assert.Contains(" | 4,000 | MESA | ", Listado)
        Assert.Contains("txtTotal: " & String.Format("{0:C2}", 600D), Listado)
        Dim Deposito_ As New rptOrdenEntrega(ClsVariablesSesion.Instancia)
        Deposito_.CargarDatos(Orden)
        Listado = ReportProcessor.Listar(Deposito_)
        Assert.Contains("txtDatos: EMPRESA", Listado)
        Assert.Contains(" | OE-12 | ", Listado)
        Assert.Contains(" | SOSA, ANA | ", Listado)
        Assert.Contains(" | CASA CENTRAL | 4,000 | M-1 | MESA | CENTRAL | FC A | ", Listado)
    End Sub

    ' A note of an invoice to a client: the picking's note with the client's invoice count and the bags of its lines,
    ' and the note with prices, one row a line at the invoice line's price with its own subtotal; the invoice with prices, its line's quantity;
    ' without the discount column both still total the lines.
    <Fact>
    Public Sub RemitosDeFactura()
        Sesion()
        Dim Cli = Sql("INSERT INTO entidad (apellido, nombre, domicilio, iva) VALUES ('SOSA', 'ANA', 'ROCA 5', 'Consumidor Final')")
        Dim Proceso = Sql("INSERT INTO proceso (usuario_id, sucursal_id, fechahora) VALUES (1, 1, '2024-05-02 10:00')")
        Dim Fc = Sql("INSERT INTO factura (entidad_id, sucursal_id, usuario_id, proceso_id, tipo_factura, tipo, fecha, nro_factura, id_web) VALUES (@p0, 1, 1, @p1, 'VENTA', 'B', '2024-05-02', '0001-00000078', 'W-5')", Cli, Proceso)
        Dim Nota = Remito("sucursal_origen_id = 1, entidad_destino_id = @p0, factura_id = @p1", Cli, Fc)
        Dim Linea = Sql("INSERT INTO factura_linea (factura_id, producto_id, descripcion, cantidad, precio) VALUES (@p0, @p1, 'MESA', 5, 150)", Fc, Nota.lst_RemitoLinea.First.producto_id)
        Sql("UPDATE remito_linea SET factura_linea_id = @p0", Linea)
        Nota = Cargar(Of remito)("remito", Nota.id)
        Dim Rpt As New rptFacturaRemito(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Cargar(Of factura)("factura", Fc), Nota, True)
        Dim Listado = ReportProcessor.Listar(Rpt)
        Assert.Contains("txtNombComprobante: Remito", Listado)
        Assert.Contains("txtApeyNomCliente: SOSA, ANA", Listado)
        Assert.Contains("txtCodCliente: W-5/1", Listado)
        Assert.Contains(" | CAJA - B-77 | 1 | ", Listado)
        Dim Precios As New rptFacturaRemitoPrecios(ClsVariablesSesion.Instancia)
        Precios.CargarDatos(Nota)
        Listado = ReportProcessor.Listar(Precios)
        Assert.Contains("txtNroPresupuesto: 0001-00000045", Listado)
        Assert.Contains("txtCliente: SOSA, ANA", Listado)
        Assert.Contains(Linea & " | MESA | 2 | M-1 | 150,0000 | 300,00 | ", Listado)
        Sql("UPDATE factura SET pto_vta_id = @p0, lista_precio_id = @p1", Sql("INSERT INTO pto_vta (sucursal_id, nro, descripcion) VALUES (1, 1, 'MOSTRADOR')"), Sql("INSERT INTO lista_precio (nombre) VALUES ('MINORISTA')"))
        Sql("INSERT INTO cliente (entidad_id) VALUES (@p0)", Cli)
        Precios = New rptFacturaRemitoPrecios(ClsVariablesSesion.Instancia)
        Precios.CargarDatos(Cargar(Of factura)("factura", Fc))
        Assert.Contains(Linea & " | MESA | 5 | 150", ReportProcessor.Listar(Precios))
        ' Without the discount column the total is still the sum of the lines: 5 MESA at 150.
        Sql("UPDATE parametro SET valor = '0' WHERE nombre = 'BONIFICACION EN FACTURA PRUEBA'")
        Precios = New rptFacturaRemitoPrecios(ClsVariablesSesion.Instancia)
        Precios.CargarDatos(Cargar(Of factura)("factura", Fc))
        Assert.Contains("txtTotal: " & String.Format("{0:C2}", 750D), ReportProcessor.Listar(Precios))
        Precios = New rptFacturaRemitoPrecios(ClsVariablesSesion.Instancia)
        Precios.CargarDatos(Nota)
        Assert.Contains("txtTotal: " & String.Format("{0:C2}", 750D), ReportProcessor.Listar(Precios))
    End Sub

    ' The bag ticket of a note's line: the client, the bag's type and number, and its code in the barcode.
    <Fact>
    Public Sub TicketBolsa()
        Sesion()
        Dim Linea = Remito("").lst_RemitoLinea.First
        Dim Rpt As New rptTicketBolsa
        Rpt.CargarDatos(Linea, "SOSA, ANA")
        Dim Listado = ReportProcessor.Listar(Rpt)
        Assert.Contains("txtCliente: SOSA, ANA", Listado)
        Assert.Contains("txtNroBolsa: CAJA N° 1", Listado)
        Assert.Equal("B-77", CodigoBarras(Rpt, "txtCodBarBolsa"))
        Dim Anterior As New rptTicketBolsa_old
        Anterior.CargarDatos(Linea, "SOSA, ANA")
        Assert.Contains("txtCodBolsa: B-77", ReportProcessor.Listar(Anterior))
        Assert.Equal("B-77", CodigoBarras(Anterior, "txtCodBarBolsa"))
    End Sub

    ' The shipping label of a claim: the sending company, the beneficiary with its phone, the claim and the insurer.
    <Fact>
    Public Sub RotuloEnvioMercaderia()
        Sesion()
        Dim Asegurado = Sql("INSERT INTO entidad (apellido, nombre) VALUES ('PAZ', 'JUAN')")
        Sql("INSERT INTO cliente (entidad_id) VALUES (@p0)", Asegurado)
        Sql("INSERT INTO telefono (entidad_id, numero, predeterminado) VALUES (@p0, '3878-455111', 1)", Asegurado)
        Dim Seguro = Sql("INSERT INTO entidad (apellido) VALUES ('SEGUROS DEL NORTE')")
        Sql("INSERT INTO cliente (entidad_id) VALUES (@p0)", Seguro)
        Dim Tramite = Sql("INSERT INTO tramite (numero, sucursal_id, cliente_id, cliente_beneficiario_id) VALUES ('S-551', 1, @p0, @p1)", Seguro, Asegurado)
        Dim Rpt As New rptRotuloEnvioMercaderia(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Cargar(Of tramite)("tramite", Tramite), "FRAGIL")
        Dim Listado = ReportProcessor.Listar(Rpt)
        Assert.Contains("txtEnvioDe: Envio de: EMPRESA", Listado)
        Assert.Contains("txtEnvioPara: Para: PAZ, JUAN", Listado)
        Assert.Contains("txtTelefono: Teléfono: 3878-455111", Listado)
        Assert.Contains("txtSiniestro: Siniestro Nr.: S-551", Listado)
        Assert.Contains("txtSeguro: SEGUROS DEL NORTE", Listado)
        Assert.Contains("txtObservacion: FRAGIL", Listado)
    End Sub

    ' The bar code labels of a product (code and price on both sides) and of two stock units (the unit's id in the code).
    <Fact>
    Public Sub EtiquetaCodBar()
        Sesion()
        Dim Prod = Cargar(Of producto)("producto", Producto("MESA", "M-1"))
        Dim Rpt As New rptEtiquetaCodBar
        Rpt.CargarDatos(Prod)
        Dim Listado = ReportProcessor.Listar(Rpt)
        Assert.Contains("txtDescripcion2: MESA", Listado)
        Assert.Contains("txtPrecio1: $150", Listado)
        Assert.Equal("M-1", CodigoBarras(Rpt, "txtCodebar2"))
        Dim U1 = Sql("INSERT INTO producto_stk (producto_id, cod_bar) VALUES (@p0, 'U-1')", Prod.id)
        Dim U2 = Sql("INSERT INTO producto_stk (producto_id, cod_bar) VALUES (@p0, 'U-2')", Prod.id)
        Dim Unidades = New List(Of producto_stk) From {Cargar(Of producto_stk)("producto_stk", U1), Cargar(Of producto_stk)("producto_stk", U2)}
        Dim Stock As New rptEtiquetaCodBar(True)
        Stock.CargarDatos(Unidades)
        Listado = ReportProcessor.Listar(Stock)
        Assert.Contains("txtDescripcion1: MESA(M-1)", Listado)
        Assert.DoesNotContain("txtPrecio1", Listado)
        Assert.Equal(CStr(U2), CodigoBarras(Stock, "txtCodebar2"))
    End Sub

    ' The labels of a purchase: the supplier's code, the warranty and the invoice's last 8 digits as a Code 39 bar code;
    ' the note's barcode item takes the bare digits.
    <Fact>
    Public Sub EtiquetasCompra()
        Sesion()
        Dim Prov = Sql("INSERT INTO entidad (apellido) VALUES ('DISTRIBUIDORA SUR')")
        Sql("INSERT INTO proveedor (entidad_id, legajo, razon_social) VALUES (@p0, 'P-7', 'DISTRIBUIDORA SUR SA')", Prov)
        Dim Fc = Cargar(Of factura)("factura", Sql("INSERT INTO factura (entidad_id, sucursal_id, tipo_factura, fecha, nro_factura) VALUES (@p0, 1, 'COMPRA', '2024-05-02', '0003-00012345')", Prov))
        For Each Rpt In New Telerik.Reporting.Report() {New rptEtiquetaCompra, New rptEtiquetaRemito}
            CallByName(Rpt, "CargarDatos", CallType.Method, Fc, 30)
            Dim Listado = ReportProcessor.Listar(Rpt)
            Assert.Contains("txtNroFactura: 0003-00012345", Listado)
            Assert.Contains("txtCodigoProveedor: P-7", Listado)
            Assert.Contains("txtGarantia: 30 días.", Listado)
            If TypeOf Rpt Is rptEtiquetaRemito Then Assert.Equal("00012345", CodigoBarras(Rpt, "txtCodebar3"))
        Next
    End Sub

    ' The price labels of the shelves, greengrocery, offers and wholesale: one label a product with its price, three a row.
    <Fact>
    Public Sub EtiquetasPrecio()
        Sesion()
        Dim Productos = New List(Of producto) From {Cargar(Of producto)("producto", Producto("MESA", "M-1")), Cargar(Of producto)("producto", Producto("SILLA", "S-1"))}
        For Each Rpt In New Telerik.Reporting.Report() {New rptEtiquetaPrecioProductos, New rptEtiquetaPrecioProductosOferta, New rptEtiquetaPrecioProductosOfertaGrande,
                                                        New rptEtiquetaPrecioProductosVerduleria, New rptEtiquetaPrecioMayorista}
            CallByName(Rpt, "CargarDatos", CallType.Method, Productos)
            Dim Listado = ReportProcessor.Listar(Rpt)
            Assert.Contains("MESA", Listado)
            Assert.Contains("SILLA", Listado)
            Assert.Contains("150", Listado)
        Next
    End Sub

    ' The promotion labels: the regular price and the price less the promotion's 10%.
    <Fact>
    Public Sub EtiquetasPromocion()
        Sesion()
        Dim Productos = New List(Of producto) From {Cargar(Of producto)("producto", Producto("MESA", "M-1"))}
        Dim Linea = Cargar(Of promocion_linea)("promocion_linea", Sql("INSERT INTO promocion_linea (descripcion, tipo, descuento) VALUES ('HOT SALE', 'PORCENTAJE', 10)"))
        For Each Rpt In New Telerik.Reporting.Report() {New rptEtiquetaPrecioProductosPromocion, New rptEtiquetaPrecioProductosPromocionA4}
            CallByName(Rpt, "CargarDatos", CallType.Method, Productos, Linea)
            Dim Listado = ReportProcessor.Listar(Rpt)
            Assert.Contains("MESA | M-1 | 150", Listado)
            Assert.Contains("HOT SALE | 135", Listado)
        Next
    End Sub

End Class
