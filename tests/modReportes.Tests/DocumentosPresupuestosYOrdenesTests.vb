Imports modEntities
Imports modReportes
Imports Telerik.Reporting.Processing

''' <summary>The quotes, work orders and workshop documents, as other modules print them: entities from rows in MariaDB, CargarDatos, the listing.</summary>
Public Class DocumentosPresupuestosYOrdenesTests

    Private Shared Function Sql(Texto As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores))
    End Function

    ''' <summary>
    ''' Renders the report to plain text. The assertions expect "control: value" lines for single
    ''' fields and " | "-joined rows for table data, with decimal commas.
    ''' </summary>
    Private Shared Function Listar(Rpt As Telerik.Reporting.Report) As String
        Return ReportProcessor.Listar(Rpt)
    End Function

    ''' <summary>The session on branch 1 (SAN MARTIN 100, POSADAS, MISIONES) of the company COMERCIAL NORTE SA, CUIT 30712345678.</summary>
    Private Shared Sub Sesion()
        ' Builds the branch address chain in dependency order: province, then locality (POSADAS,
        ' CP 3300), then the head-office entity that points at that locality.
        Dim Provincia = Sql("INSERT INTO provincia (nombre) VALUES ('MISIONES')")
        Dim Localidad = Sql("INSERT INTO localidad (nombre, cp, provincia_id) VALUES ('POSADAS', '3300', @p0)", Provincia)
        Dim Ent = Sql("INSERT INTO entidad (apellido, domicilio, localidad_id) VALUES ('CASA CENTRAL', 'SAN MARTIN 100', @p0)", Localidad)
        ' Branch 1 and company 1 are updated, not inserted, so those rows must already exist.
        ' Otherwise the UPDATEs change nothing and the headers lose the address, phone, name and
        ' CUIT asserted later.
        Sql("UPDATE sucursal SET entidad_id = @p0, localidad_id = @p1, direccion = 'SAN MARTIN 100', telefono = '3764-400000' WHERE id = 1", Ent, Localidad)
        Sql("UPDATE empresa SET razonsocial = 'COMERCIAL NORTE SA', cuit = '30712345678' WHERE id = 1")
        ' Currencies take fixed ids 1 and 2, so Sesion can run only once per database state.
        ' DOLAR's cotizacion of 1000 is what PresupuestoSimpleClimaNuevo divides by: 341 becomes
        ' 0.341.
        Sql("INSERT INTO moneda (id, nombre, simbolo, cotizacion) VALUES (1, 'PESOS', '$', 1), (2, 'DOLAR', 'U$S', 1000)")
        ' A fresh ClsEnumerados is built after the currency rows exist. ComposturasXMarca does the
        ' same after adding properties.
        ClsEnumerados.Instancia = New ClsEnumerados
        ' Starts the session with 1 and 1, the same ids as the branch and company rows prepared
        ' above.
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
    End Sub

    ''' <summary>The client PEREZ, JUAN (DNI 20123456789, MITRE 55, phone 3764-111111); returns its id.</summary>
    Private Shared Function Cliente() As Integer
        ' The client gets no locality. Its cuil 20123456789 is the document number that
        ' rptOrdenTrabajoTELNOREN5h prints under the name.
        Dim Cli = Sql("INSERT INTO entidad (apellido, nombre, domicilio, cuil, sexo) VALUES ('PEREZ', 'JUAN', 'MITRE 55', '20123456789', 'Masculino')")
        Sql("INSERT INTO cliente (entidad_id, legajo) VALUES (@p0, 'C-7')", Cli)
        Sql("INSERT INTO telefono (entidad_id, tipo, numero) VALUES (@p0, 'CELULAR', '3764-111111')", Cli)
        Return Cli
    End Function

    ''' <summary>
    ''' Work order OT-55 of 2024-05-10 for the client's drill (brand BOSCH, unit 77), with the job CAMBIO DE CARBONES at 1500
    ''' (cost 600) and 2 of the material GRASA at 100; Equipo and Vehiculo ids are set on it when given.
    ''' </summary>
    Private Shared Function Orden(Optional Equipo As Integer = 0, Optional Vehiculo As Integer = 0) As orden
        ' Each order, quote and benefit-order builder calls Sesion itself, so a test uses exactly
        ' one of them.
        Sesion()
        Dim Cli = Cliente()
        Dim Producto = Sql("INSERT INTO producto (descripcion, marca) VALUES ('TALADRO', 'BOSCH')")
        ' The unit id is fixed at 77 because ComposturasXMarca and the reduced compostura receipt
        ' refer to it directly.
        Dim Unidad = Sql("INSERT INTO producto_stk (id, producto_id, cod_bar) VALUES (77, @p0, 'TB-77')", Producto)
        ' Equipo and Vehiculo default to 0 and are stored as 0, not NULL, when not given. The date
        ' 2024-05-10 falls inside the May range that ComposturasXMarca queries.
        Dim Ot = Sql("INSERT INTO orden (nro_orden, fecha_hora, fecha_compromiso, cliente_id, sucursal_id, usuario_id, equipo_id, vehiculo_id, estado, anticipo, observaciones) VALUES ('OT-55', '2024-05-10 09:30', '2024-05-20', @p0, 1, 1, @p1, @p2, 'INGRESADA', 0, 'NO ENCIENDE')", Cli, Equipo, Vehiculo)
        Sql("INSERT INTO orden_producto_stk (orden_id, producto_stk_id, tipo) VALUES (@p0, @p1, 'PRODUCTO_STK')", Ot, Unidad)
        Sql("INSERT INTO orden_trabajo (orden_id, trabajo, variacion, precio, costo) VALUES (@p0, 'CAMBIO DE CARBONES', 'COMPLETO', 1500, 600)", Ot)
        Dim Material = Sql("INSERT INTO material (descripcion, costo) VALUES ('GRASA', 40)")
        ' Material line: 2 × 100 = 200 of price and 2 × 40 = 80 of cost. With the job this gives
        ' the totals 1500 + 200 = 1700 and 600 + 80 = 680 checked in ComprobanteCompostura.
        Sql("INSERT INTO orden_material (orden_id, material_id, pertenece, cantidad, precio, costo) VALUES (@p0, @p1, 'EMPRESA', 2, 100, 40)", Ot, Material)
        Return Mapeo.PorId(Of orden)(ClsVariablesSesion.Instancia.getConn, "orden", Ot)
    End Function

    ''' <summary>
    ''' Quote P-0012 of 2024-06-03 to the client: 2 CABLE 2MM (code CB2) at 121 (21% IVA) and 1 TERMICA at 110 (10.5% IVA,
    ''' 10% off), observations INSTALACION EN OBRA; Equipo and Vehiculo ids are set on it when given.
    ''' </summary>
    Private Shared Function Presupuesto(Optional Equipo As Integer = 0, Optional Vehiculo As Integer = 0) As presupuesto
        Sesion()
        Dim Cli = Cliente()
        Dim Forma = Sql("INSERT INTO forma_pago (nombre, tipo) VALUES ('CONTADO', 'EFECTIVO')")
        ' The quote stores the client's entity id as entidad_id. PresupuestoSimpleClima later
        ' reuses that value as cliente_id for a client branch.
        Dim P = Sql("INSERT INTO presupuesto (nro_presupuesto, entidad_id, usuario_id, sucursal_id, forma_pago_id, equipo_id, vehiculo_id, fechahora, observaciones) VALUES ('P-0012', @p0, 1, 1, @p1, @p2, @p3, '2024-06-03 11:00', 'INSTALACION EN OBRA')", Cli, Forma, Equipo, Vehiculo)
        Dim Cable = Sql("INSERT INTO producto (cod_bar, descripcion, magnitud) VALUES ('CB2', 'CABLE 2MM', 'm')")
        Dim Termica = Sql("INSERT INTO producto (cod_bar, descripcion) VALUES ('TM1', 'TERMICA')")
        ' The adicional JSON carries an orden value: 2 here and 1 for TERMICA. The expected
        ' listing in PresupuestoConSubreportes puts TERMICA first even though it is inserted
        ' second.
        Sql("INSERT INTO presupuesto_linea (presupuesto_id, producto_id, codigo, descripcion, cantidad, precio, iva, adicional) VALUES (@p0, @p1, 'CB2', 'CABLE 2MM', 2, 121, 21, '{""orden"": 2}')", P, Cable)
        ' TERMICA: 110 less 10% is 99 gross. Net at 10.5% is 99 / 1.105 = 89.5927…, rounded to
        ' 89.59, with 9.41 of IVA. Together with the cable (242 gross, 200 net, 42 IVA), the quote
        ' totals 341, net 289.59 and IVA 51.41.
        Sql("INSERT INTO presupuesto_linea (presupuesto_id, producto_id, codigo, descripcion, cantidad, precio, descuento, iva, adicional) VALUES (@p0, @p1, 'TM1', 'TERMICA', 1, 110, 10, 10.5, '{""orden"": 1}')", P, Termica)
        Return Mapeo.PorId(Of presupuesto)(ClsVariablesSesion.Instancia.getConn, "presupuesto", P)
    End Function

    ''' <summary>Moves the quote to branch OBERA of the company SUR SRL (CUIT 30799999990, IIBB 21-555), not the session's; returns it reloaded.</summary>
    Private Shared Function DeOtraEmpresa(P As presupuesto) As presupuesto
        ' A second company with its own CUIT, so NORTARIO quotes must print SUR SRL and
        ' 30799999990 from the quote's branch rather than the session company.
        Dim Empresa = Sql("INSERT INTO empresa (razonsocial, cuit, ingreso_bruto) VALUES ('SUR SRL', '30799999990', '21-555')")
        Dim Sucursal = Sql("INSERT INTO sucursal (empresa_id, nombre) VALUES (@p0, 'OBERA')", Empresa)
        Sql("UPDATE presupuesto SET sucursal_id = @p0 WHERE id = @p1", Sucursal, P.id)
        ' Reloaded because the UPDATE does not touch the passed entity.
        Return Mapeo.PorId(Of presupuesto)(ClsVariablesSesion.Instancia.getConn, "presupuesto", P.id)
    End Function

    ''' <summary>The air unit AA-9 (SURREY 3000 FRIGORIAS) with its state of 2024-06-01: sector LIVING, serial SN-123, PRESION 120 to 140; returns the state's id.</summary>
    Private Shared Function EstadoEquipo(ByRef Equipo As Integer) As Integer
        ' ByRef hands the new equipo id back to the caller, while the return value is the state
        ' id. Tests need both: one for the order or quote and one for the link row.
        Equipo = Sql("INSERT INTO equipo (codigo, marca, modelo, capacidad) VALUES ('AA-9', 'SURREY', 'PRIME', '3000 FRIGORIAS')")
        ' The state's values live in a JSON column. The climate reports read them back, for
        ' example txtSector LIVING and txtPresionFinal 140.
        Return Sql("INSERT INTO equipo_estado (equipo_id, fechahora, json) VALUES (@p0, '2024-06-01 10:00', @p1)", Equipo,
                   "{""sector"": ""LIVING"", ""nroSerie"": ""SN-123"", ""presionInicial"": 120, ""presionFinal"": 140, ""estadoEquipo"": ""FUNCIONANDO""}")
    End Function

    ''' <summary>The car AB123CD (FORD KA 2015) and its check of 2024-06-02 at 85000 km, front-left tyre at 28 psi and to be replaced; returns the check's id.</summary>
    Private Shared Function VueltaAuto(ByRef Vehiculo As Integer) As Integer
        Vehiculo = Sql("INSERT INTO vehiculo (chapa, anio, marca, modelo) VALUES ('AB123CD', 2015, 'FORD', 'KA')")
        ' Tyre data is kept as JSON strings. "28" and "SI" surface as txtDIPresionActual 28 and
        ' chkDIReemplazar True.
        Return Sql("INSERT INTO vehiculo_estado (vehiculo_id, fechahora, km_actual, km_promedio, adicional) VALUES (@p0, '2024-06-02 08:00', 85000, 1200, @p1)", Vehiculo,
                   "{""presion_delantera_izquierda"": ""28"", ""reemplazar_delantera_izquierda"": ""SI"", ""dimension_neumatico"": ""175/65 R14""}")
    End Function

    ''' <summary>
    ''' The anticipo is set only on the in-memory entity, never saved, and CargarDatos receives that
    ''' entity. The balance is therefore 1700 − 500 = 1200.
    ''' </summary>
    <Fact>
    Public Sub ComprobanteCompostura()
        Dim Rpt As New rptComprobCompostura(ClsVariablesSesion.Instancia)
        Dim Ot = Orden()
        Ot.anticipo = 500
        Dim Herramientas = Sql("INSERT INTO rubro (descripcion) VALUES ('HERRAMIENTAS')")
        ' The rubro HERRAMIENTAS, a new marca row and code TAL-1 go onto the drill's producto row,
        ' reached through the order's first unit. The property defined next is scoped to that
        ' rubro.
        Sql("UPDATE producto SET rubro_id = @p0, cod_bar = 'TAL-1', marca_id = @p1 WHERE id = @p2", Herramientas, Sql("INSERT INTO marca (descripcion) VALUES ('BOSCH')"), Ot.lst_OrdenProducto_stk(0).Producto_stk.producto_id)
        Dim Modelo = Sql("INSERT INTO propiedad (nombre, titulo, pertenece, visibilidad, rubro_id) VALUES ('MODELO', 'MODELO', 'PRODUCTO', 'T', @p0)", Herramientas)
        Sql("INSERT INTO propiedad_producto (producto_id, propiedad_id, valor) VALUES (@p0, @p1, 'GSB 13')", Ot.lst_OrdenProducto_stk(0).Producto_stk.producto_id, Modelo)
        Rpt.CargarDatos(Ot, True, True)
        Dim Listado = Listar(Rpt)
        ' With the default parameter, both the client and the supplier property tables show the
        ' single pair MODELO GSB 13.
        Assert.Equal({"MODELO GSB 13", "MODELO GSB 13"}, {Campo(Rpt, "ctbCliProp", "propiedad").Single & " " & Campo(Rpt, "ctbCliProp", "valor").Single, Campo(Rpt, "ctbProvProp", "propiedad").Single & " " & Campo(Rpt, "ctbProvProp", "valor").Single})
        Assert.Contains("OT-55 |", Listado)
        Assert.Contains("CAMBIO DE CARBONES | COMPLETO | 1500,00", Listado)
        ' Material row: owner, description, quantity 2 with three decimals, and subtotal 2 × 100 =
        ' 200 with five decimals.
        Assert.Contains("EMPRESA | GRASA | 2,000 | 200,00000", Listado)
        Assert.Contains("CAMBIO DE CARBONES | COMPLETO | 600,00 |", Listado)
        Assert.Equal(New Object() {"CAMBIO DE CARBONES"}, Campo(Rpt, "ctbCliTrabajos", "vTrabajo"))
        Assert.Equal(New Object() {"GRASA"}, Campo(Rpt, "ctbProvMateriales", "vMaterial"))
        Assert.Equal(New Object() {modFunciones.FuncUtiles.codJulioCesar(600D)}, Campo(Rpt, "ctbProvTrabajos", "vSubTotalCostoJC"))
        Assert.Contains("txtCosto: " & modFunciones.FuncUtiles.codJulioCesar(680D), Listado)
        Assert.Equal({1700D, 1200D}, {CType(Rpt.DataSource, orden).v_precioTotal, CType(Rpt.DataSource, orden).vSaldo})
        ' The REDUCIDO parameter is switched on after the first report has loaded. A new instance
        ' is built, and its reduced property rows carry the unit id 77 and the label
        ' CARACTERÍSTICAS.
        Sql("UPDATE parametro SET valor = '1' WHERE nombre = 'COMPROBANTE COMPOSTURA REDUCIDO'")
        Dim Reducido As New rptComprobCompostura(ClsVariablesSesion.Instancia)
        Reducido.CargarDatos(Ot, True, True)
        Assert.Equal(New Object() {77, "CARACTERÍSTICAS"}, {Campo(Reducido, "ctbCliProp", "producto_stk_id")(0), Campo(Reducido, "ctbCliProp", "vTipoProp")(0)})
        ' The product label is cod_bar, " - ", descripcion and marca: TAL-1 - TALADRO BOSCH.
        Assert.Equal("TAL-1 - TALADRO BOSCH", CStr(Campo(Reducido, "ctbCliProp", "vProducto")(0)))
    End Sub

    <Fact>
    Public Sub RetiraCompostura()
        Dim Rpt As New rptRetiraCompostura(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Orden())
        Dim Listado = Listar(Rpt)
        ' The sentence is built from nro_orden, the client as "apellido, nombre", and the unit's
        ' product description.
        Assert.Contains("txtTexto: Retiró el servicio Nº OT-55 solicitado por PEREZ, JUAN, que incluye el producto TALADRO", Listado)
    End Sub

    <Fact>
    Public Sub EtiquetaOT()
        Dim Rpt As New rptEtiquetaOT
        Rpt.CargarDatos(Orden())
        Dim Listado = Listar(Rpt)
        Assert.Contains("txtNroOT: OT-55", Listado)
        Assert.Contains("txtCliente: PEREZ, JUAN", Listado)
    End Sub

    <Fact>
    Public Sub ComposturasXMarca()
        Dim O = Orden()
        Dim Modelo = Sql("INSERT INTO propiedad (nombre) VALUES ('MODELO')")
        Dim Caja = Sql("INSERT INTO propiedad (nombre) VALUES ('NRO CAJA')")
        ' Both property rows belong to unit 77 and are dated within the queried month. The listing
        ' row shows them as the MODELO and NRO CAJA columns after the order number.
        Sql("INSERT INTO propiedad_producto_stk (producto_stk_id, propiedad_id, valor, fecha_hora) VALUES (77, @p0, 'GSB 13', '2024-05-10'), (77, @p1, 'CJ-4', '2024-05-10')", Modelo, Caja)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Rpt As New rptComposturasXMarca(ClsVariablesSesion.Instancia)
        ' VB date literals are month/day/year, so this is all of May 2024. The filter text BOSCH
        ' matches the producto.marca value set by Orden; this test sets no marca_id.
        Rpt.CargarDatos(#5/1/2024#, #5/31/2024#, "BOSCH")
        Dim Listado = Listar(Rpt)
        Assert.Contains(" | OT-55 | GSB 13 | CJ-4 | NO ENCIENDE", Listado)
        Assert.Contains("TextBox16: Composturas BOSCH", Listado)
    End Sub

    <Fact>
    Public Sub OrdenTrabajoNORTARIO()
        Dim Vehiculo As Integer
        Dim Estado = VueltaAuto(Vehiculo)
        ' The vehicle id goes straight into the order row. OrdenTrabajoSimpleClima instead updates
        ' equipo_id afterwards and has to reload.
        Dim O = Orden(Vehiculo:=Vehiculo)
        Sql("UPDATE vehiculo_estado SET orden_id = @p0 WHERE id = @p1", O.id, Estado)
        ' With LIMITE LEGAL PROFUNDIDAD set to N/D, txtLimiteUtilizacion is expected empty.
        ' PresupuestoNORTARIO inserts no such row and expects "1,6 mm".
        Sql("INSERT INTO parametro (nombre, valor) VALUES ('LIMITE LEGAL PROFUNDIDAD', 'N/D')")
        Dim Rpt As New rptOrdenTrabajoNORTARIO(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(O, True)
        Dim Listado = Listar(Rpt)
        Assert.Contains("txtNroOrdenTrabajo: OT-55", Listado)
        Assert.Contains("txtChapa: AB123CD", Listado)
        Assert.Contains("2,000 | GRASA | 3", Listado)
        Assert.Contains("[rptVueltaAuto]", Listado)
        Assert.Contains("txtDIPresionActual: 28", Listado)
        Assert.Contains("chkDIReemplazar: True", Listado)
        Assert.Contains("txtLimiteUtilizacion: " & Environment.NewLine, Listado)
    End Sub

    <Fact>
    Public Sub OrdenTrabajoSimpleClima()
        Dim O = Orden()
        Dim Equipo As Integer
        Dim Estado = EstadoEquipo(Equipo)
        Sql("UPDATE orden SET equipo_id = @p0 WHERE id = @p1", Equipo, O.id)
        Sql("UPDATE equipo_estado SET orden_id = @p0 WHERE id = @p1", O.id, Estado)
        ' Reload needed: O was read before the equipo_id UPDATE, and the report must see the air
        ' unit AA-9.
        O = Mapeo.PorId(Of orden)(ClsVariablesSesion.Instancia.getConn, "orden", O.id)
        Dim Rpt As New rptOrdenTrabajoSimpleClima(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(O, True)
        Dim Listado = Listar(Rpt)
        Assert.Contains("txtCodigo: AA-9", Listado)
        Assert.Contains("1 | CAMBIO DE CARBONES", Listado)
        Assert.Contains("[rptEstadoEquipo]", Listado)
        Assert.Contains("txtSector: LIVING", Listado)
        Assert.Contains("txtPresionFinal: 140", Listado)
        ' Observations get the prefix "Obs.: ", and nothing follows NO ENCIENDE because this order
        ' has no client branch.
        Assert.Contains("txtObservaciones: Obs.: NO ENCIENDE" & Environment.NewLine, Listado)
    End Sub

    <Fact>
    Public Sub OrdenTrabajoTELNOREN5h()
        Dim Rpt As New rptOrdenTrabajoTELNOREN5h(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Orden())
        Dim Listado = Listar(Rpt)
        Assert.Contains("txtCliente: PEREZ, JUAN" & vbCrLf & "20123456789" & vbCrLf & "MITRE 55", Listado)
        Assert.Contains("txtEquipo: TALADRO", Listado)
        Assert.Contains("2,000 | GRASA", Listado)
    End Sub

    <Fact>
    Public Sub OrdenTrabajoTORVAVEL()
        Dim Rpt As New rptOrdenTrabajoTORVAVEL(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Orden())
        Dim Listado = Listar(Rpt)
        ' The consultation date is fecha_compromiso, 2024-05-20, in the current culture's short
        ' format. Materials must not appear in this layout.
        Assert.Contains("txtFechaConsulta: FECHA DE CONSULTA: " & #5/20/2024#.ToShortDateString, Listado)
        Assert.Contains("1 | CAMBIO DE CARBONES", Listado)
        Assert.DoesNotContain("GRASA", Listado)
    End Sub

    <Fact>
    Public Sub PresupuestoConSubreportes()
        Dim P = Presupuesto()
        Dim Rpt As New rptPresupuesto(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(P)
        Dim Listado = Listar(Rpt)
        Assert.Contains("[subReportePresupuesto]", Listado)
        Assert.Contains("txtNroPresupuesto: P-0012", Listado)
        Assert.Contains("tbxVendedor: ADMINISTRADOR", Listado)
        ' The default load lists lines by their adicional orden: TERMICA at 99 net of discount,
        ' then CABLE 2MM at 2 × 121 = 242.
        Assert.Contains("1,0000 | TERMICA | 99,000000 | 99,00" & Environment.NewLine & "    2,0000 | CABLE 2MM | 121,000000 | 242,00", Listado)
        Dim Rpt2 As New rptPresupuesto(ClsVariablesSesion.Instancia)
        Rpt2.CargarDatos(P, True)
        Listado = Listar(Rpt2)
        ' With True the rows gain the discount (0), code, magnitud and a False flag. The total
        ' stays 341 in current-culture currency.
        Assert.Contains("| 2,0000 | CABLE 2MM | 121,000000 | 242,00 | 0 | CB2 | m | False", Listado)
        Assert.Contains("txtTotal: " & String.Format("{0:C2}", 341D), Listado)
    End Sub

    <Fact>
    Public Sub PresupuestoNORTARIO()
        Dim Vehiculo As Integer
        Dim Estado = VueltaAuto(Vehiculo)
        ' The quote moves to SUR SRL before the link row is added. The vehicle state is linked to
        ' the quote through vehiculo_estado_presupuesto, not through orden_id.
        Dim P = DeOtraEmpresa(Presupuesto(Vehiculo:=Vehiculo))
        Sql("INSERT INTO vehiculo_estado_presupuesto (vehiculo_estado_id, presupuesto_id) VALUES (@p0, @p1)", Estado, P.id)
        Dim Rpt As New rptPresupuestoNORTARIO(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(P, True, "IVA DISCRIMINADO")
        Dim Listado = Listar(Rpt)
        Assert.Contains("341,00 | 289,59 | 51,41", Listado)
        ' The net unit price keeps full Decimal precision (99 / 1.105 =
        ' 89.59276018099547511312217195), while the net subtotal rounds to 89.59, with IVA 9.41 at
        ' 10,50.
        Assert.Contains("| TERMICA | 89,59276018099547511312217195 | 99,000000 | 89,59 | 10,50 | 9,41 | 99,00 |", Listado)
        Assert.Contains("[rptVueltaAuto]", Listado)
        Assert.Contains("txtKmActual: 85000,0", Listado)
        Assert.Contains("txtLimiteUtilizacion: 1,6 mm", Listado)
        Assert.Contains("tbxRazonSocial: SUR SRL", Listado)
        Assert.Contains("txtCUIT: 30799999990", Listado)
    End Sub

    <Fact>
    Public Sub PresupuestoNORTARIO_OLD()
        Dim Vehiculo As Integer
        VueltaAuto(Vehiculo)
        Dim P = DeOtraEmpresa(Presupuesto(Vehiculo:=Vehiculo))
        ' The old subreport shows the vehicle's make and model, FORD KA, with no
        ' vehiculo_estado_presupuesto link inserted.
        Dim Rpt As New subReportePresupuestoNORTARIO_OLD(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(P)
        Dim Listado = Listar(Rpt)
        Assert.Contains("txtMarca: FORD KA", Listado)
        Assert.Contains("txtCUIT: 30799999990", Listado)
        Assert.Contains("2,0000 | CABLE 2MM | 121,000000 | 242,00 | ", Listado)
    End Sub

    <Fact>
    Public Sub PresupuestoSimpleClima()
        Dim Equipo As Integer
        Dim Estado = EstadoEquipo(Equipo)
        Dim P = Presupuesto(Equipo:=Equipo)
        ' The air-unit state reaches the quote only through this link row, which the report reads
        ' for the serial SN-123.
        Sql("INSERT INTO equipo_estado_presupuesto (equipo_estado_id, presupuesto_id) VALUES (@p0, @p1)", Estado, P.id)
        Dim Rpt As New rptPresupuestoSimpleClima(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(P, True)
        Dim Listado = Listar(Rpt)
        Assert.Contains("txtMarca: SURREY PRIME", Listado)
        Assert.Contains("1,0000 | TERMICA | 99,000000 | 99,00", Listado)
        Assert.Contains("txtNroSerie: SN-123", Listado)
        Assert.Contains("txtObservaciones: Obs.: INSTALACION EN OBRA" & Environment.NewLine, Listado)
        ' The quote's entidad_id is used as cliente_id. After the UPDATE, the quote is reloaded so
        ' the observations read "INSTALACION EN OBRA / OBRA NORTE".
        Dim ClienteSucursal = Sql("INSERT INTO cliente_sucursal (cliente_id, nombre) VALUES (@p0, 'OBRA NORTE')", P.entidad_id)
        Sql("UPDATE presupuesto SET cliente_sucursal_id = @p0 WHERE id = @p1", ClienteSucursal, P.id)
        Dim ConSucursal As New rptPresupuestoSimpleClima(ClsVariablesSesion.Instancia)
        ConSucursal.CargarDatos(Mapeo.PorId(Of presupuesto)(ClsVariablesSesion.Instancia.getConn, "presupuesto", P.id), True)
        Assert.Contains("txtObservaciones: Obs.: INSTALACION EN OBRA / OBRA NORTE" & Environment.NewLine, Listar(ConSucursal))
    End Sub

    <Fact>
    Public Sub PresupuestoSimpleClimaA4()
        Dim Rpt As New rptPresupuestoSimpleClimaA4
        Rpt.CargarDatos(Presupuesto(), rptPresupuestoSimpleClimaA4.TIPO_IVA.DISCRIMINADO)
        Dim Listado = Listar(Rpt)
        Assert.Contains("txtCliente: Sr. PEREZ, JUAN", Listado)
        ' The company CUIT 30712345678 is printed split as 30-71234567-8. The client name gets the
        ' prefix "Sr. ".
        Assert.Contains("txtCUITEmpresa: CUIT: 30-71234567-8", Listado)
        ' Cable row: net unit 121 / 1.21 = 100, net subtotal 200, rate 21, IVA 42, gross 242. Then
        ' come the quote totals 341, 289.59 and 51.41 and a True flag.
        Assert.Contains("| CABLE 2MM | 100,0000 | 121,000000 | 200,00 | 21,00 | 42,00 | 242,00 | 341,00 | 289,59 | 51,41 | True", Listado)
        Assert.Equal(New Object() {21D, 10.5D}, Campo(Rpt, "ctPresupuesto", "ivaTipo"))
        ' TotalPresupuesto repeats 341 on each of the two line rows, while ivaTipo holds each
        ' line's own rate.
        Assert.Equal(New Object() {341D, 341D}, Campo(Rpt, "ctPresupuesto", "TotalPresupuesto"))
        Assert.Equal("INSTALACION EN OBRA", Rpt.ReportParameters("Observaciones").Value)
    End Sub

    <Fact>
    Public Sub PresupuestoSimpleClimaA4OLD()
        Dim Rpt As New rptPresupuestoSimpleClimaA4OLD
        Rpt.CargarDatos(Presupuesto(), rptPresupuestoSimpleClimaA4OLD.TIPO_IVA.DISCRIMINADO)
        Dim Listado = Listar(Rpt)
        Assert.Contains("2,0000 | CABLE 2MM | 100,0000 | 200,00 | 21,00", Listado)
        ' Line totals are net: 2 × 100 = 200 for the cable and 89.59 for TERMICA. They add up to
        ' the printed neto 289.59.
        Assert.Equal(New Object() {200D, 89.59D}, Campo(Rpt, Nothing, "TotalLinea"))
        Assert.Equal(New Object() {21D, 10.5D}, Campo(Rpt, Nothing, "iva"))
        Assert.Contains("txtNeto: " & String.Format("{0:C2}", 289.59D), Listado)
        Assert.Contains("txtTotalIva: " & String.Format("{0:C2}", 51.41D), Listado)
        Assert.Equal("INSTALACION EN OBRA", Rpt.ReportParameters("Observaciones").Value)
    End Sub

    <Fact>
    Public Sub PresupuestoSimpleClimaNuevo()
        Dim Rpt As New rptPresupuestoSimpleClimaNuevo(ClsVariablesSesion.Instancia)
        Dim P = Presupuesto()
        ' A property named UNIDAD POR CAJA must exist for mostrarCantBultos to come out True on
        ' both lines.
        Sql("INSERT INTO propiedad (nombre) VALUES ('UNIDAD POR CAJA')")
        Rpt.CargarDatos(P, "IVA DISCRIMINADO", "DOLAR")
        Dim Listado = Listar(Rpt)
        Assert.Equal(New Object() {True, True}, Campo(Rpt, "crtLineasPresup", "mostrarCantBultos"))
        ' DOLAR divides by its cotizacion of 1000: total 0.341, net 289.59 / 1000 rounded to 0.29,
        ' cable 0.121. The expected text is current-culture currency with the symbol swapped for
        ' U$S.
        Assert.Contains("txtTotal: " & String.Format("{0:C2}", 0.341D).Replace("$", "U$S"), Listado)
        Assert.Contains("txtTotalNeto: " & String.Format("{0:C2}", 0.29D).Replace("$", "U$S"), Listado)
        Assert.Contains("| 2,0000 | CABLE 2MM | " & String.Format("{0:C2}", 0.121D).Replace("$", "U$S") & " |", Listado)
        Assert.Equal("INSTALACION EN OBRA", Rpt.ReportParameters("Observaciones").Value)
    End Sub

    <Fact>
    Public Sub PresupuestoTORVAVEL()
        Dim Rpt As New rptPresupuestoTORVAVEL(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Presupuesto(), "IVA DISCRIMINADO")
        Dim Listado = Listar(Rpt)
        ' TERMICA row: list price 110, discount amount 110 × 10% = 11, rate 10,50. The net total
        ' is 289.59.
        Assert.Contains("| 1,0000 | TERMICA | 110,0000 | 11,000000 | 10,50 |", Listado)
        Assert.Contains("txtTotalNeto: " & String.Format("{0:C2}", 289.59D), Listado)
    End Sub

    <Fact>
    Public Sub PresupuestoTORVAVEL_Logos()
        Dim Rpt As New rptPresupuestoTORVAVEL_Logos(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Presupuesto(), "SIN IVA")
        Dim Listado = Listar(Rpt)
        ' SIN IVA prints net prices. The total is 289.59, and the cable row shows 121, no
        ' discount, rate 21 and 100,00, the net of 121 at 21%.
        Assert.Contains("txtObsIVA: Precios Netos - No Incluyen IVA", Listado)
        Assert.Contains("txtTotal: " & String.Format("{0:C2}", 289.59D), Listado)
        Assert.Contains("| 2,0000 | CABLE 2MM | 121,0000 | 0,00 | 21,00 | 100,00 |", Listado)
    End Sub

    <Fact>
    Public Sub PresupuestoZentanix()
        Dim Rpt As New rptPresupuestoZentanix(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Presupuesto())
        Dim Listado = Listar(Rpt)
        ' Each row starts with the product code, followed by quantity, description, unit price and
        ' subtotal.
        Assert.Contains("CB2 | 2,0000 | CABLE 2MM | 121,000000 | 242,00", Listado)
        Assert.Contains("TM1 | 1,0000 | TERMICA | 99,000000 | 99,00", Listado)
    End Sub

    ''' <summary>
    ''' Benefit order 0003-00000045 of 2024-07-01 of the member GOMEZ, ANA (legajo S-31) at the supplier OPTICA SOL (legajo 12): a line of
    ''' 60000 paid on the current account in 6 instalments of 10000 from 2024-08-10; the point of sale's adicional is AdicPtoVta.
    ''' </summary>
    Private Shared Function OrdenDeBeneficio(Optional AdicPtoVta As String = Nothing) As factura
        Sesion()
        Dim Socio = Sql("INSERT INTO entidad (apellido, nombre, domicilio, cuil) VALUES ('GOMEZ', 'ANA', 'BELGRANO 9', '27222222223')")
        Sql("INSERT INTO cliente (entidad_id, legajo) VALUES (@p0, 'S-31')", Socio)
        Dim EntProv = Sql("INSERT INTO entidad (apellido, cuil, domicilio) VALUES ('OPTICA SOL', '30700000001', 'COLON 20')")
        Dim Prov = Sql("INSERT INTO proveedor (entidad_id, legajo, razon_social, fnombre) VALUES (@p0, '12', 'OPTICA SOL SRL', 'OPTICA SOL')", EntProv)
        ' With the default Nothing, the point of sale's adicional is passed as a null value.
        ' OrdenBeneficioV2 passes JSON naming the v2 format.
        Dim PtoVta = Sql("INSERT INTO pto_vta (sucursal_id, nro, adicional) VALUES (1, 3, @p0)", AdicPtoVta)
        Dim Fc = Sql("INSERT INTO factura (entidad_id, proveedor_id, sucursal_id, usuario_id, pto_vta_id, fecha, nro_factura) VALUES (@p0, @p1, 1, 1, @p2, '2024-07-01', '0003-00000045')", Socio, Prov, PtoVta)
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cantidad, precio) VALUES (@p0, 'ANTEOJOS', 1, 60000)", Fc)
        Dim CtaCte = Sql("INSERT INTO forma_pago (nombre, tipo) VALUES ('CUENTA CORRIENTE', 'CTA CTE')")
        Dim Pago = Sql("INSERT INTO pago (factura_id, forma_pago_id, importe) VALUES (@p0, @p1, 60000)", Fc, CtaCte)
        ' 6 instalments × 10000 = 60000, the same as the single 60000 line and the payment. The
        ' first due date, 2024-08-10, is what VENCIMIENTO_CUOTA shows.
        Sql("INSERT INTO pago_ctacte (pago_id, cuotas, primer_vencimiento, importe_cuota) VALUES (@p0, 6, '2024-08-10', 10000)", Pago)
        Return Mapeo.PorId(Of factura)(ClsVariablesSesion.Instancia.getConn, "factura", Fc)
    End Function

    <Fact>
    Public Sub OrdenBeneficio()
        Dim Rpt As New rptOrdenBeneficio
        Rpt.CargarDatos(OrdenDeBeneficio())
        Dim Listado = Listar(Rpt)
        Assert.Contains("[Comprobante ORDEN BENEFICIO NRO 0003-00000045]", Listado)
        ' The amount 60000 is spelled out as SESENTA MIL, and the instalment count is printed both
        ' as 6 and as SEIS.
        Assert.Contains("(Pesos SESENTA MIL).", Listado)
        Assert.Contains("txtPlanElegido: Pagadero en 6 SEIS cuotas", Listado)
        Assert.Equal("S-31", Rpt.ReportParameters("LEGAJO_CLIENTE").Value)
        Assert.Equal(#8/10/2024#.ToShortDateString, Rpt.ReportParameters("VENCIMIENTO_CUOTA").Value)
    End Sub

    <Fact>
    Public Sub OrdenBeneficioV2()
        ' The format value carries surrounding spaces, " v2 ". UsarFormato is still expected to
        ' return True for this invoice.
        Dim F = OrdenDeBeneficio("{""formato_orden_beneficio"": "" v2 ""}")
        Assert.True(rptOrdenBeneficioV2.UsarFormato(F))
        Dim Rpt As New rptOrdenBeneficioV2
        Rpt.CargarDatos(F)
        Dim Listado = Listar(Rpt)
        ' The document prints twice: the original headed for the supplier and the duplicate for
        ' the member.
        Assert.Contains("ORDEN DE BENEFICIO | ORIGINAL: PROVEEDOR | N° 0003-00000045 |", Listado)
        Assert.Contains("ORDEN DE BENEFICIO | DUPLICADO: SOCIO |", Listado)
        ' The supplier block uses razon_social (OPTICA SOL SRL) and legajo 12, not fnombre.
        Assert.Contains("| Razón Social: OPTICA SOL SRL | Proveedor N°: 12 |", Listado)
        ' The plan row shows the instalment count, the instalment amount as current-culture
        ' currency, and the first due date.
        Assert.Contains("| 6 | " & String.Format("{0:C2}", 10000D) & " | " & #8/10/2024#.ToShortDateString & " |", Listado)
    End Sub

End Class
