Imports modEntities
Imports modReportes
Imports Telerik.Reporting.Processing

''' <summary>The documents of account statements, members and analytic lists, as other modules print them: entities from rows in MariaDB, CargarDatos, the listing.</summary>
Public Class Documentos25Tests

    Private Shared Function Sql(Texto As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores))
    End Function

    ''' <summary>The session on branch 1, with its entity, in the town ORAN (SALTA); returns the town's id.</summary>
    Private Shared Function Sesion() As Integer
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim Provincia = Sql("INSERT INTO provincia (nombre) VALUES ('SALTA')")
        Dim Localidad = Sql("INSERT INTO localidad (nombre, provincia_id, cp) VALUES ('ORAN', @p0, '4530')", Provincia)
        Dim Ent = Sql("INSERT INTO entidad (apellido) VALUES ('CASA CENTRAL')")
        Sql("UPDATE sucursal SET entidad_id = @p0, localidad_id = @p1, direccion = 'BELGRANO 1' WHERE id = 1", Ent, Localidad)
        ClsEnumerados.Instancia = New ClsEnumerados
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Return Localidad
    End Function

    ''' <summary>The client PEREZ, ANA (entity and cliente) in the town Localidad; returns it loaded.</summary>
    Private Shared Function Cliente(Localidad As Integer) As cliente
        Dim Id = Sql("INSERT INTO entidad (apellido, nombre, nro_documento, domicilio, localidad_id, cuil) VALUES ('PEREZ', 'ANA', 30111222, 'MITRE 10', @p0, '27-30111222-4')", Localidad)
        Sql("INSERT INTO cliente (entidad_id, legajo, fecha_alta, sucursal_id) VALUES (@p0, 'L-15', '2024-03-01', 1)", Id)
        Return cliente.FillListByClienteIds(New List(Of Integer) From {Id}, ClsVariablesSesion.Instancia.getConn).Single
    End Function

    ' The member's request carries the member's data, and dots where a datum is missing.
    <Fact>
    Public Sub SolicitudAltaSocio_DatosDelSocio()
        Dim Socio = Cliente(Sesion())
        Dim Rpt As New rptSolicitudAltaSocio
        Rpt.CargarDatos(Socio)
        Dim Listado = ReportProcessor.Listar(Rpt)
        Assert.Equal("PEREZ, ANA", Rpt.ReportParameters("APEYNOM_SOCIO").Value)
        Assert.Equal("30111222", Rpt.ReportParameters("DNI_SOCIO").Value)
        Assert.Equal("ORAN", Rpt.ReportParameters("LOCALIDAD_SOCIO").Value)
        Assert.Equal("...........", Rpt.ReportParameters("ESTADO_CIVIL").Value)
        Assert.Equal("L-15", Rpt.ReportParameters("LEGAJO_CLIENTE").Value)
        Assert.Contains("txtDatosCabecera: BELGRANO 1, ORAN - SALTA", Listado)
    End Sub

    ' The enrolment form: one row of the member with its document, town and the fee of its category.
    <Fact>
    Public Sub SolicitudInscripcion_FilaDelSocio()
        Dim Socio = Cliente(Sesion())
        Dim Rpt As New rptSolicitudInscripcion(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Socio)
        Dim Listado = ReportProcessor.Listar(Rpt)
        Assert.Contains("| PEREZ, ANA |  30111222 |", Listado)
        Assert.Contains("ORAN (CP: 4530)", Listado)
        Assert.Contains("ORAN, 01 de ", Listado)
    End Sub

    ' The clients of a zone that are not withdrawn, in their pre-sale order.
    <Fact>
    Public Sub ClientesPorZona_ClientesActivosEnOrdenDePreventa()
        Dim Loc = Sesion()
        Dim Ana = Cliente(Loc)
        Dim Luis = Sql("INSERT INTO entidad (apellido, nombre) VALUES ('GOMEZ', 'LUIS')")
        Sql("INSERT INTO cliente (entidad_id) VALUES (@p0)", Luis)
        Dim Zona = Sql("INSERT INTO zona (codigo, nombre, descripcion) VALUES ('Z1', 'NORTE', 'ZONA NORTE')")
        Sql("INSERT INTO cliente_sucursal (cliente_id, nombre, zona_id, orden_preventa, baja) VALUES (@p0, 'CASA', @p2, 2, 0), (@p1, 'LOCAL', @p2, 1, 0), (@p1, 'VIEJO', @p2, 3, 1)", Ana.id, Luis, Zona)
        Dim Rpt As New rptClientesPorZona(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Mapeo.PorId(Of zona)(ClsVariablesSesion.Instancia.getConn, "zona", Zona), "por preventa")
        Dim Listado = ReportProcessor.Listar(Rpt)
        Assert.Contains("ZONA NORTE", Listado)
        Assert.Contains("Ordenado por por preventa", Listado)
        Dim Filas = Listado.Split({vbLf}, StringSplitOptions.None).Where(Function(l) l.Contains("PEREZ") OrElse l.Contains("GOMEZ")).ToList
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
        Sql("INSERT INTO producto_cantidad (producto_id, deposito_id, cantidad) VALUES (@p0, 1, 4), (@p0, 2, 6)", Agua)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Rpt As New rptMaestroProducto(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(New List(Of rubro) From {Mapeo.PorId(Of rubro)(ClsVariablesSesion.Instancia.getConn, "rubro", Bebidas)}, True)
        Dim Listado = ReportProcessor.Listar(Rpt)
        Assert.Contains("Rubro: BEBIDAS | 779001 | AGUA | 10", Listado)
        Assert.DoesNotContain("JABON", Listado)
    End Sub

    ' The envelope: the client's name and address, the branch's address, and the note of its parameter.
    <Fact>
    Public Sub SobreZentanix_ClienteYRemitente()
        Dim Socio = Cliente(Sesion())
        Dim Rpt As New rptSobreZentanix
        Rpt.ReportParameters("nota").Value = "URGENTE"
        Rpt.CargarDatos(Socio)
        Dim Listado = ReportProcessor.Listar(Rpt)
        Assert.Contains("txtDomCliente: MITRE 10 - SALTA - ORAN", Listado)
        Assert.Contains("txtDomicilio: Belgrano 1 Salta Oran", Listado)
        Assert.Contains("txtNota: URGENTE", Listado)
    End Sub

End Class
