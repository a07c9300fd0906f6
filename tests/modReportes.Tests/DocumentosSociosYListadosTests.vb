Imports modEntities
Imports modReportes
Imports Telerik.Reporting.Processing

''' <summary>The documents of account statements, members and analytic lists, as other modules print them: entities from rows in MariaDB, CargarDatos, the listing.</summary>
Public Class DocumentosSociosYListadosTests

    Private Shared Function Sql(Texto As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores))
    End Function

    ''' <summary>The session on branch 1, with its entity, in the town ORAN (SALTA); returns the town's id.</summary>
    Private Shared Function Sesion() As Integer
        ' The session is started first so that Sql has a connection for the inserts that follow.
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim Provincia = Sql("INSERT INTO provincia (nombre) VALUES ('SALTA')")
        Dim Localidad = Sql("INSERT INTO localidad (nombre, provincia_id, cp) VALUES ('ORAN', @p0, '4530')", Provincia)
        Dim Ent = Sql("INSERT INTO entidad (apellido) VALUES ('CASA CENTRAL')")
        ' Branch 1 gets the entity, the town and the street 'BELGRANO 1'. The header asserted in
        ' the request test, "BELGRANO 1, ORAN - SALTA", is built from these three values.
        Sql("UPDATE sucursal SET entidad_id = @p0, localidad_id = @p1, direccion = 'BELGRANO 1' WHERE id = 1", Ent, Localidad)
        ' A fresh ClsEnumerados is built once the rows are in place. Every test that adds rows the
        ' reports look up does the same before building its report.
        ClsEnumerados.Instancia = New ClsEnumerados
        ' The session is started again after the branch update, so the branch it holds carries the
        ' entity, town and address just written.
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        ' The town's id is returned so Cliente can place the client in the same town as the
        ' branch. This is why ORAN appears both in the client's data and in the header.
        Return Localidad
    End Function

    ''' <summary>The client PEREZ, ANA (entity and cliente) in the town Localidad; returns it loaded.</summary>
    Private Shared Function Cliente(Localidad As Integer) As cliente
        ' Several tests assert these values: the document 30111222 in the request and enrolment
        ' rows, 'MITRE 10' on the envelope, and the cuil in the accounting commissions listing.
        Dim Id = Sql("INSERT INTO entidad (apellido, nombre, nro_documento, domicilio, localidad_id, cuil) VALUES ('PEREZ', 'ANA', 30111222, 'MITRE 10', @p0, '27-30111222-4')", Localidad)
        ' The cliente row points at the entity. The tests then use the entity's id wherever a
        ' client id is needed: for loading here, as cliente_id in cliente_sucursal, and as
        ' entidad_id on invoices.
        Sql("INSERT INTO cliente (entidad_id, legajo, fecha_alta, sucursal_id) VALUES (@p0, 'L-15', '2024-03-01', 1)", Id)
        ' Single throws unless exactly one client is loaded for the id, so a duplicate cliente row
        ' for the entity fails the test here.
        Return cliente.FillListByClienteIds(New List(Of Integer) From {Id}, ClsVariablesSesion.Instancia.getConn).Single
    End Function

    ' The member's request carries the member's data, and dots where a datum is missing.
    <Fact>
    Public Sub SolicitudAltaSocio_DatosDelSocio()
        Dim Socio = Cliente(Sesion())
        Dim Rpt As New rptSolicitudAltaSocio
        Rpt.CargarDatos(Socio)
        ' The listing is taken after CargarDatos, so it reflects the parameters that call set.
        Dim Listado = ReportProcessor.Listar(Rpt)
        ' The name parameter is the surname, a comma and the given name, built from the entity's
        ' apellido and nombre.
        Assert.Equal("PEREZ, ANA", Rpt.ReportParameters("APEYNOM_SOCIO").Value)
        Assert.Equal("30111222", Rpt.ReportParameters("DNI_SOCIO").Value)
        Assert.Equal("ORAN", Rpt.ReportParameters("LOCALIDAD_SOCIO").Value)
        ' The entity has no marital status, so the parameter holds the row of dots instead of an
        ' empty value.
        Assert.Equal("...........", Rpt.ReportParameters("ESTADO_CIVIL").Value)
        Assert.Equal("L-15", Rpt.ReportParameters("LEGAJO_CLIENTE").Value)
        ' The header comes from branch 1's address, town and province set in Sesion, not from the
        ' client's own address.
        Assert.Contains("txtDatosCabecera: BELGRANO 1, ORAN - SALTA", Listado)
    End Sub

    ' The enrolment form: one row of the member with its document, town and the fee of its category.
    <Fact>
    Public Sub SolicitudInscripcion_FilaDelSocio()
        Dim Socio = Cliente(Sesion())
        Dim Rpt As New rptSolicitudInscripcion(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Socio)
        Dim Listado = ReportProcessor.Listar(Rpt)
        ' The client's row shows the full name followed by the document number in the next column.
        Assert.Contains("| PEREZ, ANA |  30111222 |", Listado)
        ' The town is followed by its postal code 4530 from the localidad row.
        Assert.Contains("ORAN (CP: 4530)", Listado)
        ' Only the start of the place-and-date line is checked: the town, then the day 01. The
        ' month text is left unpinned.
        Assert.Contains("ORAN, 01 de ", Listado)
    End Sub

    ' Several members on one form: each row counts its own member's children and shows its own spouse.
    <Fact>
    Public Sub SolicitudInscripcion_HijosYConyugeDeCadaSocio()
        Dim Loc = Sesion()
        Dim Ana = Cliente(Loc)
        ' A second member GOMEZ, LUIS in the same town, with no legajo. His row must show only his
        ' own relatives.
        Dim Luis = Sql("INSERT INTO entidad (apellido, nombre, nro_documento, localidad_id) VALUES ('GOMEZ', 'LUIS', 25333444, @p0)", Loc)
        Sql("INSERT INTO cliente (entidad_id, fecha_alta, sucursal_id) VALUES (@p0, '2024-03-02', 1)", Luis)
        Dim Eva = Sql("INSERT INTO entidad (apellido, nombre, nro_documento) VALUES ('ROJAS', 'EVA', 28999111)")
        Dim Hijo = Sql("INSERT INTO entidad (apellido, nombre) VALUES ('GOMEZ', 'JUAN')")
        ' Both relations start from Luis: Eva as PAREJA and Juan as HIJO. Ana has none.
        Sql("INSERT INTO relacion (entidad_id_Origen, entidad_id_Destino, relacion) VALUES (@p0, @p1, 'PAREJA'), (@p0, @p2, 'HIJO')", Luis, Eva, Hijo)
        Dim Rpt As New rptSolicitudInscripcion(ClsVariablesSesion.Instancia)
        ' CargarDatos is called once per member on the same report. Each call adds a row, so the
        ' form ends with two rows.
        Rpt.CargarDatos(Ana)
        Rpt.CargarDatos(modEntities.cliente.FillListByClienteIds(New List(Of Integer) From {Luis}, ClsVariablesSesion.Instancia.getConn).Single)
        ' The listing is split on line feeds so that each report row can be looked up on its own
        ' line.
        Dim Filas = ReportProcessor.Listar(Rpt).Split({vbLf}, StringSplitOptions.None)
        ' Luis's row shows 1 child (Juan), then the spouse's document 28999111 and name ROJAS,
        ' EVA.
        Assert.Contains("| 1 | 28999111 | ROJAS, EVA |", Filas.Single(Function(l) l.Contains("| GOMEZ, LUIS |")))
        ' Ana's row shows 0 children, 0 as the spouse's document and an empty spouse name. Luis's
        ' relatives must not leak into her row.
        Assert.Contains("| 0 | 0 |  |", Filas.Single(Function(l) l.Contains("| PEREZ, ANA |")))
    End Sub

    ' The clients of a zone that are not withdrawn, in their pre-sale order.
    <Fact>
    Public Sub ClientesPorZona_ClientesActivosEnOrdenDePreventa()
        Dim Loc = Sesion()
        Dim Ana = Cliente(Loc)
        Dim Luis = Sql("INSERT INTO entidad (apellido, nombre) VALUES ('GOMEZ', 'LUIS')")
        ' Luis's cliente row has only its entity. The entity id is used below as his cliente_id.
        Sql("INSERT INTO cliente (entidad_id) VALUES (@p0)", Luis)
        Dim Zona = Sql("INSERT INTO zona (codigo, nombre, descripcion) VALUES ('Z1', 'NORTE', 'ZONA NORTE')")
        ' Ana's branch CASA has pre-sale order 2 and Luis's LOCAL has order 1. Luis's VIEJO has
        ' order 3 but baja = 1, so it is withdrawn.
        Sql("INSERT INTO cliente_sucursal (cliente_id, nombre, zona_id, orden_preventa, baja) VALUES (@p0, 'CASA', @p2, 2, 0), (@p1, 'LOCAL', @p2, 1, 0), (@p1, 'VIEJO', @p2, 3, 1)", Ana.id, Luis, Zona)
        Dim Rpt As New rptClientesPorZona(ClsVariablesSesion.Instancia)
        ' The zone is loaded by id. The second argument is the sort label, which the report prints
        ' after "Ordenado por ", hence the doubled "por" asserted below.
        Rpt.CargarDatos(Mapeo.PorId(Of zona)(ClsVariablesSesion.Instancia.getConn, "zona", Zona), "por preventa")
        Dim Listado = ReportProcessor.Listar(Rpt)
        Assert.Contains("ZONA NORTE", Listado)
        Assert.Contains("Ordenado por por preventa", Listado)
        ' Only lines naming one of the two clients are kept.
        Dim Filas = Listado.Split({vbLf}, StringSplitOptions.None).Where(Function(l) l.Contains("PEREZ") OrElse l.Contains("GOMEZ")).ToList
        ' Two rows, not three: the withdrawn VIEJO branch is left out, while CASA and LOCAL stay.
        Assert.Equal(2, Filas.Count)
    End Sub


    ' The product master of the categories given, with the stock of each product when asked.
    <Fact>
    Public Sub MaestroProducto_ProductosDeLosRubrosConSuStock()
        Sesion()
        Dim Bebidas = Sql("INSERT INTO rubro (descripcion) VALUES ('BEBIDAS')")
        Dim Limpieza = Sql("INSERT INTO rubro (descripcion) VALUES ('LIMPIEZA')")
        Dim Agua = Sql("INSERT INTO producto (cod_bar, descripcion, rubro_id) VALUES ('779001', 'AGUA', @p0)", Bebidas)
        Sql("INSERT INTO producto (cod_bar, descripcion, rubro_id) VALUES ('779002', 'JABON', @p0)", Limpieza)
        ' AGUA has 4 units in depot 1 and 6 in depot 2. The report's stock is their sum, 10.
        Sql("INSERT INTO producto_cantidad (producto_id, deposito_id, cantidad) VALUES (@p0, 1, 4), (@p0, 2, 6)", Agua)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Rpt As New rptMaestroProducto(ClsVariablesSesion.Instancia)
        ' Only BEBIDAS is passed, and True asks for the stock column.
        Rpt.CargarDatos(New List(Of rubro) From {Mapeo.PorId(Of rubro)(ClsVariablesSesion.Instancia.getConn, "rubro", Bebidas)}, True)
        Dim Listado = ReportProcessor.Listar(Rpt)
        ' The row carries the category, barcode, description and the summed stock of 10.
        Assert.Contains("Rubro: BEBIDAS | 779001 | AGUA | 10", Listado)
        ' JABON belongs to LIMPIEZA, which was not passed, so it must not appear at all.
        Assert.DoesNotContain("JABON", Listado)
    End Sub

    ' The envelope: the client's name and address, the branch's address, and the note of its parameter.
    <Fact>
    Public Sub SobreZentanix_ClienteYRemitente()
        Dim Socio = Cliente(Sesion())
        Dim Rpt As New rptSobreZentanix
        ' The note parameter is set before CargarDatos, and it survives that call into the
        ' listing.
        Rpt.ReportParameters("nota").Value = "URGENTE"
        Rpt.CargarDatos(Socio)
        Dim Listado = ReportProcessor.Listar(Rpt)
        ' The client's line reads street, province, town: MITRE 10, SALTA, ORAN.
        Assert.Contains("txtDomCliente: MITRE 10 - SALTA - ORAN", Listado)
        ' The sender's line is built from branch 1's address, province and town, written in mixed
        ' case rather than as stored.
        Assert.Contains("txtDomicilio: Belgrano 1 Salta Oran", Listado)
        Assert.Contains("txtNota: URGENTE", Listado)
    End Sub

    ' The letters of the bank agreement files: the debits of the entries given, their count and total in words, the addressee of their resx.
    <Fact>
    Public Sub ArchivoConvenioConBanco_CartaDeLosDebitos()
        Sesion()
        ' Two ledger debits, 1500 and 250.5, which sum to 1750.50.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, debe) VALUES (1, 1, 1500), (2, 1, 250.5)")
        ' Every libro_diario row is read. The total asserted below holds only if these two are the
        ' table's only rows.
        Dim Asientos = Mapeo.Consultar(Of libro_diario)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM libro_diario")
        Dim Macro As New rptArchivoConvenioConBancoMACRO(ClsVariablesSesion.Instancia)
        ' Both banks' reports get the same entries and the same arguments, so their letters must
        ' agree on count and total.
        Macro.CargarDatos(Asientos, "C1", #3/1/2024#, 2, #3/10/2024#)
        Dim Nacion As New rptArchivoConvenioConBancoNacionInteligente(ClsVariablesSesion.Instancia)
        Nacion.CargarDatos(Asientos, "C1", #3/1/2024#, 2, #3/10/2024#)
        For Each Texto In {ReportProcessor.Listar(Macro), ReportProcessor.Listar(Nacion)}
            ' The total 1500 + 250.5 = 1750.50 is written in words as pesos plus fifty centavos,
            ' and the count 2 as "dos (2)".
            Assert.Contains("la cantidad de operaciones son dos (2), y la suma total es de mil setecientos cincuenta pesos con cincuenta centavos", Texto)
            ' The line feed after the 2 makes sure the field holds exactly 2, not a longer number
            ' that starts with 2.
            Assert.Contains("tbxCantidadClientesProcesados: 2" & vbLf, Texto)
        Next
        ' Only the addressee differs between the two letters; each report takes it from its own
        ' resx.
        Assert.Contains("TextBox4: Señor Gerente del Banco MACRO", ReportProcessor.Listar(Macro))
        Assert.Contains("TextBox4: Señor Gerente del Banco Nación", ReportProcessor.Listar(Nacion))
    End Sub

    ' The debit requests: the kind of debit marked, the amount and its words, the letter with its closing from the resx.
    <Fact>
    Public Sub SolicitudesDebito_MarcaImporteYCarta()
        Dim BcoCtes As New SubRptSolicitudBcoCtesDDyDA
        ' The "dd" kind marks the direct-debit box. The automatic-debit box then does not appear
        ' in the listing at all.
        BcoCtes.CargarDatos("dd", #3/1/2024#, 3, 1200D, #3/10/2024#)
        Dim Listado = ReportProcessor.Listar(BcoCtes)
        Assert.Contains("chkBoxDirecto: True", Listado)
        Assert.DoesNotContain("chkBoxAutomatico", Listado)
        ' The amount 1200 is written as "mil doscientos". Only the start of the words is checked.
        Assert.Contains("txtImporeLetras: mil doscientos", Listado)
        ' The record count shows the 3 passed to CargarDatos.
        Assert.Contains("tbxCantidadRegistrosProcesados: 3", Listado)
        Dim Nbch As New SubRptSolicitudNBCHDebitoAutomatico
        ' This request takes no kind argument; it gets the same date, count and amount.
        Nbch.CargarDatos(#3/1/2024#, 3, 1200D)
        Listado = ReportProcessor.Listar(Nbch)
        ' The count 3 becomes "tres (3)" and the amount 1200 becomes "mil doscientos pesos" inside
        ' the letter.
        Assert.Contains("la cantidad de operaciones son tres (3), y la suma total es de mil doscientos pesos", Listado)
        Assert.Contains("TextBox3: Sin otro particular, lo saludo atte.", Listado)
    End Sub

    ' The help page shows the html it is given, and its resx text when given none.
    <Fact>
    Public Sub Html_AyudaDadaOLaDeSuRecurso()
        Dim Rpt As New rptHtml
        ' An empty string makes the report fall back to the help text from its resx.
        Rpt.CargarDatos("")
        Assert.Contains("txtHtml: <p>Ayuda</p>", ReportProcessor.Listar(Rpt))
        ' The same report instance is loaded again. The given html replaces the resx text.
        Rpt.CargarDatos("<b>Cierre de caja</b>")
        Assert.Contains("txtHtml: <b>Cierre de caja</b>", ReportProcessor.Listar(Rpt))
    End Sub

    ' The groups test lists the branches; the stock documentation and the depot differences show their titles.
    <Fact>
    Public Sub PruebaGruposYPlanillasFijas_SucursalesYTitulos()
        Sesion()
        ' A second branch on company 1, which the groups report must list.
        Sql("INSERT INTO sucursal (nombre, empresa_id) VALUES ('SUCURSAL NORTE', 1)")
        ' Enumerados are rebuilt after the new branch is inserted.
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Grupos As New rptPruebaGrupos
        Grupos.CargarDatos()
        Assert.Contains("SUCURSAL NORTE", ReportProcessor.Listar(Grupos))
        ' These two reports are listed without CargarDatos, so only their fixed titles are
        ' checked.
        Assert.Contains("TextBox1: Conteos Diarios de Depósitos", ReportProcessor.Listar(New rptDocumentacionStock))
        Assert.Contains("TextBox1: Informe de Novedades", ReportProcessor.Listar(New rptDiferenciasGrupoDep))
    End Sub

    ''' <summary>A unit of AGUA (779001, rubro BEBIDAS, utilidad 30) that came into a depot of branch 1, made of 2 of the material PET at 40 PESOS; returns the rubro.</summary>
    Private Shared Function Stock() As rubro
        Sesion()
        ' Stock builds one category, product, depot, stock unit, entry movement and material cost.
        ' The valued-stock test reads all of them.
        Dim Rubro = Sql("INSERT INTO rubro (descripcion) VALUES ('BEBIDAS')")
        Dim Prod = Sql("INSERT INTO producto (cod_bar, descripcion, rubro_id) VALUES ('779001', 'AGUA', @p0)", Rubro)
        ' The inner Sql runs first, creating sector S1 on branch 1. Its id then becomes the
        ' depot's sector_id.
        Dim Dep = Sql("INSERT INTO deposito (nombre, sector_id) VALUES ('DEP 1', @p0)", Sql("INSERT INTO sector (nombre, sucursal_id) VALUES ('S1', 1)"))
        ' The stock unit has utilidad 30 and quantity 1. The prices asserted later are derived
        ' from these two values.
        Dim Stk = Sql("INSERT INTO producto_stk (producto_id, utilidad, cantidad) VALUES (@p0, 30, 1)", Prod)
        Dim Ingreso = Sql("INSERT INTO movimiento_estado (nombre, efecto) VALUES ('INGRESO', 'INGRESO')")
        ' An INGRESO movement places the unit in DEP 1. That is the depot the by-depot listing
        ' shows.
        Sql("INSERT INTO movimiento (fechahora, producto_stk_id, deposito_id, usuario_id, movimiento_estado_id) VALUES ('2024-03-01', @p0, @p1, 1, @p2)", Stk, Dep, Ingreso)
        Dim Material = Sql("INSERT INTO material (descripcion, moneda_id, costo) VALUES ('PET', @p0, 40)", Sql("INSERT INTO moneda (nombre) VALUES ('PESOS')"))
        ' The unit uses 2 of PET at 40 each, so its material cost is 2 × 40 = 80.
        Sql("INSERT INTO costo_material (producto_stk_id, material_id, cantidad) VALUES (@p0, @p1, 2)", Stk, Material)
        ClsEnumerados.Instancia = New ClsEnumerados
        Return Mapeo.PorId(Of rubro)(ClsVariablesSesion.Instancia.getConn, "rubro", Rubro)
    End Function

    ' The valued stock of a category (of every category when none is given): each unit with its material's cost; the stock by category before, its cost and public price by depot.
    <Fact>
    Public Sub StockValorizadoYProductosPorRubro_CostoDeLosMateriales()
        Dim Bebidas = Stock()
        Dim Valorizado As New rptStockValorizadoGarsania(ClsVariablesSesion.Instancia)
        Valorizado.CargarDatos(New List(Of rubro) From {Bebidas})
        ' The company line ends with the branch entity's apellido set in Sesion.
        Dim Listado = ReportProcessor.Listar(Valorizado)
        Assert.Contains("txtEmpresa: EMPRESA CASA CENTRAL", Listado)
        Assert.Contains("PESOS | ", Listado)
        ' The row shows the material quantity 2 and its cost 2 × 40 = 80.
        Assert.Contains("| 2,000 | 80,0000000 | ", Listado)
        ' The product row carries the category, description, utilidad 30 and the unit's quantity
        ' 1.
        Assert.Contains("| BEBIDAS | AGUA | 0 | 30,00 | 779001 | 1,000", Listado)
        Dim SinRubros As New rptStockValorizadoGarsania(ClsVariablesSesion.Instancia)
        ' An empty list of categories lists every category, so the same BEBIDAS row appears.
        SinRubros.CargarDatos(New List(Of rubro))
        Assert.Contains("| BEBIDAS | AGUA | 0 | 30,00 | 779001 | 1,000", ReportProcessor.Listar(SinRubros))
        Dim Anterior As New rptProductosXRubroGarsania_Anterior(ClsVariablesSesion.Instancia)
        Anterior.CargarDatos(New List(Of rubro) From {Bebidas})
        Listado = ReportProcessor.Listar(Anterior)
        ' The price 104 is the cost 80 raised by the utilidad of 30 percent: 80 × 1.30 = 104.
        Assert.Contains("1,000 | 2,000 | 80,0000000 | 104,00 | 1,000 | AGUA |", Listado)
        Assert.Contains("| BEBIDAS |", Listado)
        ' The public price of 104 is shown again next to the depot DEP 1, where the unit came in.
        Assert.Contains("| 104,00 | DEP 1", Listado)
    End Sub

    ''' <summary>A sale of 2024-03-05 by admin to PEREZ, ANA's branch CASA in zone Z1 NORTE: 2 AGUA (rubro BEBIDAS) at 50 and 1 JABON at 30 with 10 off; returns the zone.</summary>
    Private Shared Function Venta() As zona
        Dim Ana = Cliente(Sesion())
        Dim Zona = Sql("INSERT INTO zona (codigo, nombre, descripcion) VALUES ('Z1', 'NORTE', 'ZONA NORTE')")
        ' The client's branch CASA in zone Z1. The invoice below points at it, which ties the sale
        ' to the zone.
        Dim Casa = Sql("INSERT INTO cliente_sucursal (cliente_id, nombre, zona_id) VALUES (@p0, 'CASA', @p1)", Ana.id, Zona)
        Dim Bebidas = Sql("INSERT INTO rubro (descripcion) VALUES ('BEBIDAS')")
        Dim Agua = Sql("INSERT INTO producto (cod_bar, descripcion, rubro_id) VALUES ('779001', 'AGUA', @p0)", Bebidas)
        ' JABON is also placed in BEBIDAS, so both of the sale's lines fall in one category.
        Dim Jabon = Sql("INSERT INTO producto (cod_bar, descripcion, rubro_id) VALUES ('779002', 'JABON', @p0)", Bebidas)
        Dim Fc = Sql("INSERT INTO factura (entidad_id, usuario_id, sucursal_id, cliente_sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado) VALUES (@p0, 1, 1, @p1, '2024-03-05', 'VENTA', 'B', '0001-00000001', 1)", Ana.id, Casa)
        ' AGUA: 2 × 50 = 100. JABON: 1 × 30 with bonificacion 10 taken off as an amount, 30 − 10 =
        ' 20. The invoice totals 120.
        Sql("INSERT INTO factura_linea (factura_id, producto_id, cantidad, precio, bonificacion) VALUES (@p0, @p1, 2, 50, 0), (@p0, @p2, 1, 30, 10)", Fc, Agua, Jabon)
        ClsEnumerados.Instancia = New ClsEnumerados
        Return Mapeo.PorId(Of zona)(ClsVariablesSesion.Instancia.getConn, "zona", Zona)
    End Function

    ' One salesperson's sales by product and category, highest first.
    <Fact>
    Public Sub VentasVendedorRubro_UnVendedor_VentasPorProducto()
        Venta()
        Dim Rpt As New rptVentasVendedorRubro_UnVendedor
        ' The session's user, shown as ADMINISTRADOR, is the one who made the sale.
        Rpt.CargarDatos(#3/1/2024#, #3/31/2024#, ClsVariablesSesion.Instancia.Usuario)
        Dim Listado = ReportProcessor.Listar(Rpt)
        Assert.Contains("txtVendedor: ADMINISTRADOR", Listado)
        ' AGUA's row ends at 100,00, and another row line follows it.
        Assert.Contains("| BEBIDAS | AGUA | ADMINISTRADOR | 100,00" & vbLf & "    ", Listado)
        ' JABON shows 20, the price after the 10 off.
        Assert.Contains("| BEBIDAS | JABON | ADMINISTRADOR | 20,00", Listado)
        ' AGUA (100) comes before JABON (20), largest sale first.
        Assert.Equal(New Object() {"AGUA", "JABON"}, Campo(Rpt, "ctbVentas", "vProducto"))
    End Sub

    ' The sales of the salespeople and zones chosen, one row a line with the client's branch and zone.
    <Fact>
    Public Sub VentasClienteDetallado_LineasDeLaZona()
        Dim Norte = Venta()
        Dim Rpt As New rptVentasClienteDetallado
        Rpt.CargarDatos(#3/1/2024#, #3/31/2024#, New List(Of usuario) From {ClsVariablesSesion.Instancia.Usuario}, New List(Of zona) From {Norte})
        Dim Listado = ReportProcessor.Listar(Rpt)
        ' AGUA's line carries zone Z1 - NORTE, the salesperson, the category, the client, the
        ' amount 100 and the quantity 2.
        Assert.Contains("| Z1 - NORTE | ADMINISTRADOR | BEBIDAS | PEREZ, ANA | False | 0 | 100,00 | 2,0000 |", Listado)
        ' JABON's line shows 20 after the discount, quantity 1, the discount 10, and 10 / 30 =
        ' 33,33 percent, followed by the list price 30.
        Assert.Contains("| 20,00 | 1,0000 | 10 | 33,33 | VENTA | 30,0000", Listado)
        ' The field yields two values, one per invoice line, both for PEREZ, ANA.
        Assert.Equal(New Object() {"PEREZ, ANA", "PEREZ, ANA"}, Campo(Rpt, "ctbVentasVendedorRubro", "Cliente"))
    End Sub

    ' Invoiced and collected: a cash sale of 100, a sale of 300 with 200 on account; what was collected leaves the account out.
    <Fact>
    Public Sub FacturadoRecaudado_ContadoCreditoYACobrar()
        Dim Ana = Cliente(Sesion())
        ' The currency gets the fixed id 1 because the material below is priced in moneda_id 1.
        Sql("INSERT INTO moneda (id, nombre) VALUES (1, 'PESOS')")
        Dim Efectivo = Sql("INSERT INTO forma_pago (nombre, tipo) VALUES ('EFECTIVO', 'EFECTIVO')")
        Dim CtaCte = Sql("INSERT INTO forma_pago (nombre, tipo) VALUES ('CUENTA CORRIENTE', 'CTA CTE')")
        Dim Contado = Sql("INSERT INTO factura (entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado) VALUES (@p0, 1, 1, '2024-03-05', 'VENTA', 'B', '0001-1', 1)", Ana.id)
        Dim Credito = Sql("INSERT INTO factura (entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado) VALUES (@p0, 1, 1, '2024-03-06', 'VENTA', 'B', '0001-2', 1)", Ana.id)
        ' The cash invoice is paid with 100 in cash. The credit invoice is paid with 100 in cash
        ' plus 200 on current account, so it totals 300.
        Sql("INSERT INTO pago (factura_id, forma_pago_id, importe) VALUES (@p0, @p2, 100), (@p1, @p2, 100), (@p1, @p3, 200)", Contado, Credito, Efectivo, CtaCte)
        ' The product, whose materials cost 2 x 10, sold 3 on the first invoice and 1 on the second: cost 4 x 20.
        Dim Stk = Sql("INSERT INTO producto_stk (producto_id, cantidad) VALUES (0, 1)")
        Sql("INSERT INTO costo_material (producto_stk_id, material_id, cantidad) VALUES (@p0, @p1, 2)", Stk, Sql("INSERT INTO material (descripcion, costo, moneda_id) VALUES ('MADERA', 10, 1)"))
        ' The lines are priced 0. The 100 and 300 invoiced below therefore come from the pago
        ' rows, not from the lines.
        Sql("INSERT INTO factura_linea (factura_id, producto_stk_id, cantidad, precio) VALUES (@p0, @p2, 3, 0), (@p1, @p2, 1, 0)", Contado, Credito, Stk)
        Dim Rpt As New rptFacturadoRecaudado(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(#3/1/2024#, #3/31/2024#)
        Dim Listado = ReportProcessor.Listar(Rpt)
        ' The cash invoice's 100 is counted as invoiced in cash.
        Assert.Contains("txtFactContado: 100,0000000000", Listado)
        ' The invoice with a current-account payment counts whole as credit: 100 + 200 = 300.
        Assert.Contains("txtFactCred: 300,0000000000", Listado)
        ' What was collected is the cash only, 100 + 100 = 200. The current-account 200 stays out
        ' of it.
        Assert.Contains("txtRecTotal: 200,0000000000", Listado)
        ' The 200 left on current account is what remains to be collected.
        Assert.Contains("txtRecACobrar: 200,0000000000", Listado)
        ' The trailing 50 matches the 200 on account being half of the 400 invoiced.
        Assert.Contains("| CUENTA CORRIENTE | PESOS | 200,0000 | 200,0000000000 | 50", Listado)
        ' Cost: 2 × 10 = 20 per unit. The units sold are 3 + 1 = 4, so 4 × 20 = 80.
        Assert.Contains("txtCosto: 80,0000000", Listado)
        ' Profit is the 400 invoiced less the cost of 80, which gives 320.
        Assert.Contains("txtUtilidad: 320,0000000", Listado)
    End Sub

    ' Coverage by month: a salesperson's two sales of the month, its two clients, orders a day and units.
    <Fact>
    Public Sub CoberturaDeVendedoresPorMes_VentasDelMes()
        Venta()
        ' A second March sale, 1 × 80, by the same user to entity 1, so the month has two clients.
        Dim Fc = Sql("INSERT INTO factura (entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado) VALUES (1, 1, 1, '2024-03-06', 'VENTA', 'B', '0001-00000002', 1)")
        Sql("INSERT INTO factura_linea (factura_id, cantidad, precio) VALUES (@p0, 1, 80)", Fc)
        Dim Rpt As New rptCoberturaDeVendedoresPorMes
        ' The third argument, 10, reappears in the listing next to the month.
        Rpt.CargarDatos(#3/1/2024#, #3/31/2024#, 10)
        Dim Listado = ReportProcessor.Listar(Rpt)
        ' User 1, month 3, year 2024, with 2 sales.
        Assert.Contains("1 | ADMINISTRADOR | 3 | 2024 | 2 |", Listado)
        ' The month's sales total 120 + 80 = 200.
        Assert.Contains("| 10 | MARZO | 200,00 | 1200,00", Listado)
        ' Exactly two rows end with the month, one for each client.
        Assert.Equal(2, Listado.Split({vbLf}, StringSplitOptions.None).Count(Function(l) l.EndsWith("| 3 | 2024 | MARZO")))
        Assert.Contains("| MARZO | 2 | 2 | 10", Listado)
        ' The units sold are 2 + 1 from the first invoice plus 1 from the second: 4.
        Assert.Contains("| 30 | MARZO | 2 | 4,0000", Listado)
    End Sub

    ''' <summary>The user admin sells from the depot 7 (its entity's), and the fleet service at URL_API does not answer.</summary>
    Private Shared Sub VendedorSinFlota()
        ' Depot number 7 is tied to entity 1 through deposito_entidad. That link gives the user a
        ' depot, which puts it in the salesperson reports.
        Dim Dep = Sql("INSERT INTO deposito (nombre, nro_deposito) VALUES ('MOVIL 7', 7)")
        Sql("INSERT INTO deposito_entidad (deposito_id, entidad_id) VALUES (@p0, 1)", Dep)
        ' The service address set as URL_API points at the local host, where no service answers.
        ' The reports then show the no-connection text and zero km.
        Sql("INSERT INTO parametro (nombre, valor) VALUES ('URL_API', 'http://127.0.0.1:9/ws')")
    End Sub

    ''' <summary>The value of the report's sort option (parameter OrdenarPor) shown as Texto.</summary>
    Private Shared Function Orden(Rpt As Telerik.Reporting.Report, Texto As String) As String
        ' The option is found by its valor text, and its id is returned; both are read late-bound
        ' on each item of AvailableValues. Single throws if no option, or more than one, has the
        ' text.
        Return CType(Rpt.ReportParameters("OrdenarPor").AvailableValues.DataSource, IEnumerable).Cast(Of Object).Single(Function(o) o.valor = Texto).id
    End Function

    ' Sales and km by salesperson: sales count and total of each one with a depot, and no vehicle when the service is down.
    <Fact>
    Public Sub VentasYKmsPorVendedores_VentasSinConexionAlServicio()
        Venta()
        VendedorSinFlota()
        Dim Rpt As New rptVentasYKmsPorVendedores
        ' Nothing is passed for the third argument.
        Rpt.CargarDatos(#3/1/2024#, #3/31/2024#, Nothing)
        Dim Listado = ReportProcessor.Listar(Rpt)
        ' User 1 (admin) has 1 sale of 120, no refinancing, and a net of 120. Without an answer
        ' from the service, the vehicle is the no-connection text and both km columns are 0.
        Assert.Contains("1 | admin | 1 | 120,00 | 0 | 120,00 | * Sin conexión al SIUT | 0 | 0", Listado)
        ' The sort option shown as Indice sorts by the rows' field indice.
        Assert.Equal(Campo(Rpt, "Crosstab1", "indice"), Campo(Rpt, "Crosstab1", Orden(Rpt, "Indice")))
    End Sub

    ' Pre-sales and km by salesperson: the pre-invoices of the branch of each one with a depot.
    <Fact>
    Public Sub PreVentasYKmsPorVendedores_PreventasSinConexionAlServicio()
        Dim Ana = Cliente(Sesion())
        VendedorSinFlota()
        Dim Pf = Sql("INSERT INTO prefactura (entidad_id, usuario_id, sucursal_id, fecha, tipo_factura) VALUES (@p0, 1, 1, '2024-03-05', 'VENTA')", Ana.id)
        ' One pre-invoice line of 3 × 40 = 120.
        Sql("INSERT INTO prefactura_linea (prefactura_id, cantidad, precio) VALUES (@p0, 3, 40)", Pf)
        Dim Rpt As New rptPreVentasYKmsPorVendedores
        ' Nothing again for the third argument. The fourth is branch 1, whose pre-invoices are
        ' counted.
        Rpt.CargarDatos(#3/1/2024#, #3/31/2024#, Nothing, 1)
        Dim Listado = ReportProcessor.Listar(Rpt)
        ' The single pre-sale of 120 is shown the same way as the sale in the previous test.
        Assert.Contains("1 | admin | 1 | 120,00 | 0 | 120,00 | * Sin conexión al SIUT | 0 | 0", Listado)
        Assert.Equal(Campo(Rpt, "ctbPreventas", "indice"), Campo(Rpt, "ctbPreventas", Orden(Rpt, "Indice")))
    End Sub

    ' Pre-sales and km by salesperson: the refinancing lines are taken off the total with their cents.
    <Fact>
    Public Sub PreVentasYKmsPorVendedores_RefinanciacionConCentavos()
        Dim Ana = Cliente(Sesion())
        VendedorSinFlota()
        Dim Refinanciacion = Sql("INSERT INTO servicio (descripcion, tipo) VALUES ('REFINANCIACION', 'REFINANCIACION')")
        Dim Pf = Sql("INSERT INTO prefactura (entidad_id, usuario_id, sucursal_id, fecha, tipo_factura) VALUES (@p0, 1, 1, '2024-03-05', 'VENTA')", Ana.id)
        ' A product line of 3 × 40 = 120 and a REFINANCIACION service line of 1 × 20.4.
        Sql("INSERT INTO prefactura_linea (prefactura_id, cantidad, precio, servicio_id) VALUES (@p0, 3, 40, 0), (@p0, 1, 20.4, @p1)", Pf, Refinanciacion)
        Dim Rpt As New rptPreVentasYKmsPorVendedores
        Rpt.CargarDatos(#3/1/2024#, #3/31/2024#, Nothing, 1)
        ' The total is 120 + 20.40 = 140.40, the refinancing column shows 20.40, and the net is
        ' 140.40 − 20.40 = 120.00. The cents of .40 are kept throughout.
        Assert.Contains("1 | admin | 1 | 140,40 | 20,40 | 120,00 | * Sin conexión al SIUT", ReportProcessor.Listar(Rpt))
    End Sub

    ' The characteristics by entity: the two entities' characteristics of the chosen types, one row each, with the session's stamp.
    <Fact>
    Public Sub EntidadCaracteristica_CaracteristicasDeLasEntidades()
        Sesion()
        ' Fixed entity ids, so that the characteristic links below can name them directly.
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (992501, 'ARIAS', 'ANA'), (992502, 'BRAVO', 'LUIS')")
        ' Four characteristics of three types. DEPORTE is not among the types asked for.
        Sql("INSERT INTO caracteristica (id, tipo, descripcion) VALUES (1, 'PROFESION', 'DOCENTE'), (2, 'PROFESION', 'ABOGADO'), (3, 'ESTADO CIVIL', 'CASADO'), (4, 'DEPORTE', 'PESCA')")
        Sql("INSERT INTO entidad_caracteristica (entidad_id, caracteristica_id) VALUES (992501, 1), (992501, 3), (992502, 2), (992502, 4)")
        Dim Rpt As New rptEntidadCaracteristica(ClsVariablesSesion.Instancia)
        ' Only PROFESION and ESTADO CIVIL are asked for, so BRAVO's PESCA must not be listed.
        Rpt.CargarDatos(#3/1/2024#, #3/31/2024#, New List(Of String) From {"PROFESION", "ESTADO CIVIL"})
        Dim Listado = ReportProcessor.Listar(Rpt)
        ' The print stamp shows the session's date in short form.
        Assert.Contains("txtImpresion: Impresión: " & ClsVariablesSesion.Instancia.FechaHora.ToShortDateString, Listado)
        ' The whole block is matched, so the rows must be exactly these three in this order, by
        ' entity and then by type, with nothing between the last row and txtImpresion.
        Assert.Contains("[ctbCaracteristicas]" & vbLf & "    Entidad | Tipo | Caracteristica" & vbLf & "    ARIAS, ANA | ESTADO CIVIL | CASADO" & vbLf &
                        "    ARIAS, ANA | PROFESION | DOCENTE" & vbLf & "    BRAVO, LUIS | PROFESION | ABOGADO" & vbLf & "  txtImpresion", Listado)
    End Sub

    ' The ranking of bad debts: what each client owes on account past the months of arrears, with its salesperson and agreement.
    <Fact>
    Public Sub RankingIncobrablesPorVendedor_DeudaVencidaPorVendedor()
        Dim Ana = Cliente(Sesion())
        ' A current-account account with the fixed id 11300000. Its description, CONVENIO NORTE,
        ' is what the agreement columns show.
        Sql("INSERT INTO cuenta (id, madre_id, descripcion) VALUES (11300000, 0, 'CONVENIO NORTE')")
        Sql("INSERT INTO forma_pago (nombre, tipo, cuenta_id) VALUES ('CUENTA CORRIENTE', 'CTA CTE', 11300000)")
        ' An invoice in process 40, dated in 2020, so its debt lies well past any months of
        ' arrears.
        Sql("INSERT INTO factura (proceso_id, entidad_id, usuario_id, sucursal_id, fecha, tipo_factura) VALUES (40, @p0, 1, 1, '2020-01-05', 'VENTA')", Ana.id)
        ' Debe 500 in process 40 and haber 200 in process 41 on the same account and client leave
        ' 500 − 200 = 300 owed.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, debe, haber, vencimiento, comprobante) VALUES (40, 11300000, @p0, 500, 0, '2020-02-05', 'C1'), (41, 11300000, @p0, 0, 200, '2020-02-10', 'C1')", Ana.id)
        Dim Rpt As New rptRankingIncobrablesPorVendedor(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos()
        Dim Listado = ReportProcessor.Listar(Rpt)
        ' User 1, the agreement, process 40, the 300 owed, and the client's town and province
        ' joined with no separator.
        Assert.Contains("| 1 | ADMINISTRADOR | CONVENIO NORTE | CONVENIO NORTE | 40 | 300,0000 | ORANSALTA |", Listado)
        ' With no arguments, the first grouping parameter is set to idVendedor.
        Assert.Equal("idVendedor", Rpt.ReportParameters("Agrupacion1").Value)
    End Sub

    ' The reseller's commission: one row per invoiced product of the clients on commission, priced from the product's calculation; not the clients of the POS category.
    <Fact>
    Public Sub ComisionParaRevendedor_ClientesConComision()
        Sesion()
        Dim Vera = Sql("INSERT INTO entidad (apellido, nombre) VALUES ('VERA', 'ANA')")
        ' The user id is set equal to its entity id. The Revendedores parameter below is compared
        ' against that single number.
        Sql("INSERT INTO usuario (id, entidad_id, usuario) VALUES (@p0, @p0, 'avera')", Vera)
        ' The group allows its members to be resellers, which puts avera in the available values.
        Dim Grupo = Sql("INSERT INTO usr_grupo (nombre, puede_ser_revendedor) VALUES ('REVENDEDORES', 1)")
        Sql("INSERT INTO usr_grupo_xusuario (usuario_id, usr_grupo_id) VALUES (@p0, @p1)", Vera, Grupo)
        Dim Prod = Sql("INSERT INTO producto (descripcion, cod_bar, marca) VALUES ('YERBA', '779050', 'ROSAMONTE')")
        Dim Stk = Sql("INSERT INTO producto_stk (producto_id, cod_bar) VALUES (@p0, '779050')", Prod)
        ' Each item is a calculation type and its amount split on the colon: gross cost 100,
        ' utilidad 50, wholesale utilidad 20.
        For Each c In {"COSTO BRUTO:100", "UTILIDAD:50", "UTILIDAD MAYORISTA:20"}
            Dim Tipo = Sql("INSERT INTO tipo_producto_calculo (tipo) VALUES (@p0)", c.Split(":"c)(0))
            Sql("INSERT INTO producto_calculo (producto_id, tipo_producto_calculo_id, importe) VALUES (@p0, @p1, @p2)", Prod, Tipo, c.Split(":"c)(1))
        Next
        ' The POS category is created with its description exactly as written here.
        Dim Pos = Sql("INSERT INTO cliente_categoria (categoria) VALUES ('Punto de Venta ')")
        ' Each item is surname:comision:POS. PEREZ is on commission and not POS; GOMEZ has no
        ' commission; KIOSCO is on commission but is POS.
        For Each Cli In {"PEREZ:1:0", "GOMEZ:0:0", "KIOSCO:1:1"}
            Dim Ent = Sql("INSERT INTO entidad (apellido, nombre) VALUES (@p0, 'X')", Cli.Split(":"c)(0))
            Sql("INSERT INTO cliente (entidad_id, comision) VALUES (@p0, @p1)", Ent, Cli.Split(":"c)(1))
            ' Only an item ending in ":1", KIOSCO here, is put in the POS category.
            If Cli.EndsWith(":1") Then Sql("INSERT INTO cliente_cliente_cat (entidad_id, cliente_categoria_id) VALUES (@p0, @p1)", Ent, Pos)
            ' The invoice number takes the last digit of the entity's id.
            Dim Fc = Sql("INSERT INTO factura (entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura) VALUES (@p0, @p1, 1, '2024-03-05 10:00:00', 'VENTA', 'B', @p2)", Ent, Vera, "0001-0000000" & Ent Mod 10)
            ' Two lines of the same product per invoice, 2 and 1 units at 150 each.
            Sql("INSERT INTO factura_linea (factura_id, producto_stk_id, producto_id, descripcion, cod_bar, cantidad, precio) VALUES (@p0, @p1, @p2, 'YERBA', '779050', 2, 150), (@p0, @p1, @p2, 'YERBA', '779050', 1, 150)", Fc, Stk, Prod)
        Next
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Rpt As New rptComisionParaRevendedor
        Rpt.CargarDatos(#3/1/2024#, #3/31/2024#, Nothing)
        Dim Listado = ReportProcessor.Listar(Rpt)
        Dim Filas = Listado.Split({vbLf}, StringSplitOptions.None).Where(Function(l) l.Contains("| 779050 |")).ToList
        ' PEREZ's two lines give a single row. GOMEZ (no commission) and KIOSCO (POS) give none.
        Assert.Single(Filas)
        ' The row names the reseller's given name, ANA.
        Assert.Contains("| ANA | ", Filas(0))
        Assert.Contains("| PEREZ, X | ", Filas(0))
        ' The commission: the sale price less the wholesale price times the parameter's 30%, 150 - 120 * 0,30.
        Assert.EndsWith("| 779050 | YERBA | 120,00 | 150,00 | -30,00 | -0,25 | 114,000", Filas(0).TrimEnd)
        ' With Nothing passed, the minimum commission parameter is 0.3, the 30% used in the amount
        ' above.
        Assert.Equal(0.3D, CDec(Rpt.ReportParameters("ComisionMinima").Value))
        ' The selected resellers are just Vera's id.
        Assert.Equal({Vera}, CType(Rpt.ReportParameters("Revendedores").Value, IEnumerable).Cast(Of Integer))
        ' Only avera is offered, since only that user's group may be a reseller.
        Assert.Equal({"avera"}, CType(Rpt.ReportParameters("Revendedores").AvailableValues.DataSource, IEnumerable).Cast(Of usuario).Select(Function(u) u.usuario))
    End Sub

    ' Sales by category: the lines of the categories given whose product has a gross cost by amount, with margins on cost and on price.
    <Fact>
    Public Sub VentasPorRubros_LineasDelRubroConSuUtilidad()
        Sesion()
        ' The gross-cost type computed by IMPORTE. Its amount of 80 per product is taken as the
        ' cost.
        Dim Costo = Sql("INSERT INTO tipo_producto_calculo (tipo, formacalculo) VALUES ('COSTO BRUTO', 'IMPORTE')")
        Dim Rubros As New List(Of Integer)
        ' Each item is category:product:barcode. Two categories, each with one product sold in its
        ' own invoice.
        For Each Prod In {"BEBIDAS:AGUA:779001", "LIMPIEZA:JABON:779002"}
            Dim Rubro = Sql("INSERT INTO rubro (descripcion) VALUES (@p0)", Prod.Split(":"c)(0))
            Rubros.Add(Rubro)
            Dim Id = Sql("INSERT INTO producto (descripcion, cod_bar, rubro_id) VALUES (@p0, @p1, @p2)", Prod.Split(":"c)(1), Prod.Split(":"c)(2), Rubro)
            Dim Stk = Sql("INSERT INTO producto_stk (producto_id, cod_bar) VALUES (@p0, 'PRV-1')", Id)
            Sql("INSERT INTO producto_calculo (producto_id, tipo_producto_calculo_id, importe, empresa_id) VALUES (@p0, @p1, 80, 1)", Id, Costo)
            Dim Fc = Sql("INSERT INTO factura (entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo) VALUES (900000, 1, 1, '2024-03-31 18:00:00', 'VENTA', 'B')")
            ' 2 units at 121 with 21 percent tax, so the net price is 121 / 1.21 = 100, and the
            ' cost is 80.
            Sql("INSERT INTO factura_linea (factura_id, producto_stk_id, producto_id, descripcion, cod_bar, cantidad, precio, iva, costo) VALUES (@p0, @p1, @p2, @p3, @p4, 2, 121, 21, 80)", Fc, Stk, Id, Prod.Split(":"c)(1), Prod.Split(":"c)(2))
        Next
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Rpt As New rptVentasPorRubros
        ' Only the first category, BEBIDAS, is passed.
        Rpt.CargarDatos(#3/1/2024#, #3/31/2024#, New List(Of rubro) From {Mapeo.PorId(Of rubro)(ClsVariablesSesion.Instancia.getConn, "rubro", Rubros(0))})
        Dim Listado = ReportProcessor.Listar(Rpt)
        ' Per unit the net profit is 100 − 80 = 20, which is 20 / 80 = 0,25 on cost. Price with
        ' tax less cost is 121 − 80 = 41, and 41 / 80 = 0,5125.
        Assert.Contains("| 0,5125 | 41,0000 | 0,2500 | 20,00000000 | 2,0000 | 80,0000 | 121,0000 | 100,00000000 | AGUA | ", Listado)
        Assert.Contains("| BEBIDAS | ", Listado)
        ' LIMPIEZA's JABON is outside the category passed.
        Assert.DoesNotContain("JABON", Listado)
        ' No operation filter is passed, so the listing says all operations are included.
        Assert.Contains("Todas las Operaciones", Listado)
    End Sub

    ' Each sold line is one row: two lines of the same stock unit, and a work order's line whose component's product
    ' also has a gross cost for another company.
    <Fact>
    Public Sub VentasPorRubros_CadaLineaUnaVez()
        Sesion()
        Dim Costo = Sql("INSERT INTO tipo_producto_calculo (tipo, formacalculo) VALUES ('COSTO BRUTO', 'IMPORTE')")
        Dim Agua = Sql("INSERT INTO producto (descripcion, cod_bar) VALUES ('AGUA', '779001')")
        Dim Stk = Sql("INSERT INTO producto_stk (producto_id, cod_bar) VALUES (@p0, 'PRV-1')", Agua)
        ' The product has a gross cost for company 1 (80) and for company 2 (90). Only one of them
        ' may match a line, or the lines would repeat.
        Sql("INSERT INTO producto_calculo (producto_id, tipo_producto_calculo_id, importe, empresa_id) VALUES (@p0, @p1, 80, 1), (@p0, @p1, 90, 2)", Agua, Costo)
        Sql("INSERT INTO fornitura (nombre) VALUES ('FORNITURA')")
        Dim Orden = Sql("INSERT INTO orden (fecha_hora) VALUES ('2024-03-30 10:00:00')")
        ' The work order uses the AGUA stock unit as a component of type FORNITURA.
        Sql("INSERT INTO orden_producto_stk (orden_id, producto_stk_id, tipo) VALUES (@p0, @p1, 'FORNITURA')", Orden, Stk)
        Dim Fc = Sql("INSERT INTO factura (entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo) VALUES (900000, 1, 1, '2024-03-31 18:00:00', 'VENTA', 'B')")
        ' Two lines of the same stock unit, 2 and 3 units.
        Sql("INSERT INTO factura_linea (factura_id, producto_stk_id, producto_id, descripcion, cantidad, precio, iva, costo) VALUES (@p0, @p1, @p2, 'AGUA', 2, 121, 21, 80), (@p0, @p1, @p2, 'AGUA', 3, 121, 21, 80)", Fc, Stk, Agua)
        ' A line that points only at the work order, with no product of its own.
        Sql("INSERT INTO factura_linea (factura_id, orden_id, descripcion, cantidad, precio, iva) VALUES (@p0, @p1, 'ARMADO', 1, 242, 21)", Fc, Orden)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Rpt As New rptVentasPorRubros
        ' No categories are passed, so every line is listed.
        Rpt.CargarDatos(#3/1/2024#, #3/31/2024#)
        Dim Filas = ReportProcessor.Listar(Rpt).Split({vbLf}, StringSplitOptions.None)
        ' Exactly two AGUA rows: each line once, not once per company cost.
        Assert.Equal(2, Filas.Count(Function(l) l.Contains("| AGUA |")))
        ' The work order's line appears once, even though its component's product has two cost
        ' rows.
        Assert.Single(Filas, Function(l) l.Contains("| ARMADO |"))
    End Sub

    ' The accounting commissions: the ledger entries of each invoice line, priced by the seller's plan for the line's category or its parent, on the profit of sale, cost and tax;
    ' a line of a stock unit takes its product's category.
    <Fact>
    Public Sub ListadoComisionesContable_ComisionSobreLaUtilidad()
        Sesion()
        Dim Ventas = Sql("INSERT INTO cuenta (descripcion) VALUES ('VENTAS')")
        Dim Costos = Sql("INSERT INTO cuenta (descripcion) VALUES ('COSTOS')")
        Dim Iva = Sql("INSERT INTO cuenta (descripcion) VALUES ('IVA DEBITO')")
        Dim Venta = Sql("INSERT INTO cuenta (madre_id, descripcion) VALUES (@p0, 'VENTA BEBIDAS')", Ventas)
        Dim Costo = Sql("INSERT INTO cuenta (madre_id, descripcion) VALUES (@p0, 'COSTO BEBIDAS')", Costos)
        ' The category's account points at the sale account through ingreso and at the cost
        ' account through acobrar.
        Dim Stock = Sql("INSERT INTO cuenta (descripcion, ingreso, acobrar) VALUES ('STOCK BEBIDAS', @p0, @p1)", Venta, Costo)
        Sql("INSERT INTO impuesto (nombre, tipo, cuenta_id) VALUES ('IVA 21', 'DEBITO', @p0)", Iva)
        Dim Bebidas = Sql("INSERT INTO rubro (descripcion, cuenta_id) VALUES ('BEBIDAS', @p0)", Stock)
        ' GASEOSAS is a child of BEBIDAS and holds COLA. The plan covers only the parent, so the
        ' line's category must reach the plan through its parent.
        Dim Gaseosas = Sql("INSERT INTO rubro (descripcion, rubro_padre_id, cuenta_id) VALUES ('GASEOSAS', @p0, @p1)", Bebidas, Stock)
        Dim Cola = Sql("INSERT INTO producto (descripcion, cod_bar, rubro_id) VALUES ('COLA', '779060', @p0)", Gaseosas)
        Dim Vendedor = Sql("INSERT INTO entidad (apellido, nombre) VALUES ('SOSA', 'LUIS')")
        Sql("INSERT INTO usuario (id, entidad_id, usuario) VALUES (@p0, @p0, 'lsosa')", Vendedor)
        Dim Plan = Sql("INSERT INTO comision (descripcion, porcentaje) VALUES ('PLAN BEBIDAS', 10)")
        ' The 10 percent plan applies to BEBIDAS.
        Sql("INSERT INTO comision_rubro (comision_id, rubro_id) VALUES (@p0, @p1)", Plan, Bebidas)
        Sql("INSERT INTO usuario_comision (usuario_id, comision_id) VALUES (@p0, @p1)", Vendedor, Plan)
        ' The client is placed in branch 1's town, read back from sucursal by the SELECT.
        Dim Socio = Cliente(Sql("SELECT localidad_id FROM sucursal WHERE id = 1"))
        Dim Proceso = Sql("INSERT INTO proceso (usuario_id, sucursal_id, fechahora) VALUES (@p0, 1, '2024-03-05 10:00:00')", Vendedor)
        Dim Fc = Sql("INSERT INTO factura (proceso_id, entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura) VALUES (@p0, @p1, @p2, 1, '2024-03-05 10:00:00', 'VENTA', 'B', '0001-00000031')", Proceso, Socio.id, Vendedor)
        Dim Linea = Sql("INSERT INTO factura_linea (factura_id, producto_id, descripcion, cantidad, precio, iva) VALUES (@p0, @p1, 'COLA', 1, 121, 21)", Fc, Cola)
        ' The ledger entries carry the invoice line's id in their adicionales JSON. This ties each
        ' entry to its line.
        Dim Adic = "{""factura_linea_id"":" & Linea & "}"
        ' For the first line: sale 100 and tax 21 credited, cost 60 debited.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, debe, haber, adicionales) VALUES (@p0, @p1, 0, 100, @p4), (@p0, @p2, 0, 21, @p4), (@p0, @p3, 60, 0, @p4)", Proceso, Venta, Iva, Costo, Adic)
        ' A second line sells a stock unit of the same product: its category is the product's.
        Dim Unidad = Sql("INSERT INTO producto_stk (producto_id, cantidad) VALUES (@p0, 1)", Cola)
        Linea = Sql("INSERT INTO factura_linea (factura_id, producto_stk_id, descripcion, cantidad, precio, iva) VALUES (@p0, @p1, 'COLA', 1, 242, 21)", Fc, Unidad)
        Adic = "{""factura_linea_id"":" & Linea & "}"
        ' For the second line: sale 200 and tax 42 credited, cost 120 debited.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, debe, haber, adicionales) VALUES (@p0, @p1, 0, 200, @p4), (@p0, @p2, 0, 42, @p4), (@p0, @p3, 120, 0, @p4)", Proceso, Venta, Iva, Costo, Adic)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Rpt As New rptListadoComisiones_Contable(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(#3/1/2024#, #3/31/2024#, Nothing)
        Dim Listado = ReportProcessor.Listar(Rpt)
        Assert.Contains("| lsosa | 1 | ", Listado)
        ' First line: 121 billed, profit 100 − 60 = 40, and the commission is 10% of 40, which is
        ' 4.
        Assert.Contains("| RUBRO | 10,00 | BEBIDAS | 121,000000 | 0,00 | 4,00000000 | -60,0000 | 21,0000 | 0,00 | 0,0000 | 40,000000 |", Listado)
        ' Second line: 242 billed, profit 200 − 120 = 80, and the commission is 10% of 80, which
        ' is 8. The line's category comes through the stock unit's product.
        Assert.Contains("| RUBRO | 10,00 | BEBIDAS | 242,000000 | 0,00 | 8,00000000 | -120,0000 | 42,0000 | 0,00 | 0,0000 | 80,000000 |", Listado)
        ' The voucher is type, letter and number, followed by the client's name and cuil.
        Assert.Contains("| FC B 0001-00000031 | PEREZ, ANA | 27-30111222-4 |", Listado)
        ' Passing Nothing selects the one user on a commission plan.
        Assert.Equal({Vendedor}, CType(Rpt.ReportParameters("parVendedor").Value, IEnumerable).Cast(Of Integer))
    End Sub

    ' The trial statement of the client 3391 that the report names: its current account of the last 31 days with the invoice of each entry, the balance due later, and its credit in favour.
    <Fact>
    Public Sub Prueba2_CuentaCorrienteDelCliente3391()
        Sesion()
        ' The client with the fixed id 3391, since this report reads that client.
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (3391, 'LOPEZ', 'EVA')")
        Sql("INSERT INTO cliente (entidad_id) VALUES (3391)")
        Sql("INSERT INTO moneda (id, nombre, simbolo) VALUES (1, 'PESOS', '$')")
        Dim CtaCte = Sql("INSERT INTO cuenta (descripcion) VALUES ('DEUDORES POR VENTAS')")
        Dim Anticipos = Sql("INSERT INTO cuenta (descripcion) VALUES ('ANTICIPOS DE CLIENTES')")
        Sql("INSERT INTO forma_pago (nombre, tipo, aplicable, cuenta_id) VALUES ('CUENTA CORRIENTE', 'CTA CTE', 'CLIENTE', @p0), ('ANTICIPO', 'ANTICIPO', 'CLIENTE', @p1)", CtaCte, Anticipos)
        ' The dates are relative to the database's current date, so the entries always fall inside
        ' the report's window whatever day the test runs.
        Dim Venta = Sql("INSERT INTO proceso (usuario_id, sucursal_id, fechahora, fecha_operacion) VALUES (1, 1, CURDATE() - INTERVAL 10 DAY, CURDATE() - INTERVAL 10 DAY)")
        Sql("INSERT INTO factura (proceso_id, entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura) VALUES (@p0, 3391, 1, 1, CURDATE() - INTERVAL 10 DAY, 'VENTA', 'B', '0001-00000077')", Venta)
        ' A debit of 500 from the sale, due 20 days ahead, so it counts as due later.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, debe, vencimiento, comprobante) VALUES (@p0, @p1, 3391, 1, 500, CURDATE() + INTERVAL 20 DAY, 'FC 77')", Venta, CtaCte)
        Dim Pago = Sql("INSERT INTO proceso (usuario_id, sucursal_id, fechahora, fecha_operacion) VALUES (1, 1, CURDATE() - INTERVAL 3 DAY, CURDATE() - INTERVAL 3 DAY)")
        ' A credit of 80 on the advances account, which is shown as credit in favour.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, haber, vencimiento, comprobante) VALUES (@p0, @p1, 3391, 1, 80, CURDATE() - INTERVAL 3 DAY, 'AN 5')", Pago, Anticipos)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Rpt As New rptPrueba2
        Rpt.CargarDatos()
        ' The two lines after the crosstab's name are skipped, and the three entry rows that
        ' follow are kept.
        Dim Filas = ReportProcessor.Listar(Rpt).Split({vbLf}, StringSplitOptions.None).SkipWhile(Function(l) Not l.Contains("[Crosstab1]")).Skip(2).Take(3).ToList
        Assert.Contains("| 500,0000 | 0,0000 | ", Filas(0))
        ' The ledger voucher FC 77 is shown with the invoice of the same process, FC B
        ' 0001-00000077.
        Assert.Contains("| FC 77 | 1 | FC B 0001-00000077 | ", Filas(0))
        Assert.EndsWith("| DEUDORES POR VENTAS | True | False | False | True | CTA CTE", Filas(0).TrimEnd)
        ' The second row repeats the 500 as the balance due later, labelled Posterior.
        Assert.Contains("| 500,0000 | 0 | ", Filas(1))
        Assert.Contains("|  Posterior | 1 | Saldo al ", Filas(1))
        Assert.EndsWith("| False | False | True | True | CTA CTE", Filas(1).TrimEnd)
        ' The third row holds the 80 credited on advances.
        Assert.Contains("| 0,0000 | 80,0000 | ", Filas(2))
        Assert.EndsWith("| ANTICIPOS DE CLIENTES | False | False | False | False | CREDITO A FAVOR", Filas(2).TrimEnd)
        Assert.Equal("FC B 0001-00000077", Campo(Rpt, "ctbTodo", "vDetalle")(0))
        ' Only the second row, the later-due balance, is marked posterior.
        Assert.Equal(New Object() {False, True, False}, Campo(Rpt, "ctbTodo", "posterior"))
        ' The nine values are marca1, marca2 and filaTotal, in that order, each taken over the
        ' three rows.
        Assert.Equal(New Object() {True, False, False, False, False, False, True, True, False}, Campo(Rpt, "ctbTodo", "marca1").Concat(Campo(Rpt, "ctbTodo", "marca2")).Concat(Campo(Rpt, "ctbTodo", "filaTotal")))
    End Sub

End Class
