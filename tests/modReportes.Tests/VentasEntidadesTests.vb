Imports modEntities

''' <summary>The query rules of the sales entities that the reports rest on, on rows each test inserts.</summary>
Public Class VentasEntidadesTests

    Private Const Entidad As Integer = 990001

    Private Shared ReadOnly Property Conn As MySql.Data.MySqlClient.MySqlConnection
        Get
            Return ClsVariablesSesion.Instancia.getConn
        End Get
    End Property

    Private Shared Function Insertar(fecha As Date, sucursal As Integer, conciliado As Boolean, Optional tipo As String = "VENTA") As Integer
        Return CInt(Mapeo.Ejecutar(Conn, "INSERT INTO factura (entidad_id, sucursal_id, fecha, tipo_factura, tipo, conciliado) VALUES (@p0, @p1, @p2, @p3, 'B', @p4)", Entidad, sucursal, fecha, tipo, conciliado))
    End Function

    Private Shared Sub Limpiar()
        Mapeo.Ejecutar(Conn, "DELETE fl FROM factura_linea fl JOIN factura f ON f.id = fl.factura_id WHERE f.entidad_id = @p0", Entidad)
        Mapeo.Ejecutar(Conn, "DELETE fi FROM factura_impuesto fi JOIN factura f ON f.id = fi.factura_id WHERE f.entidad_id = @p0", Entidad)
        Mapeo.Ejecutar(Conn, "DELETE FROM factura WHERE entidad_id = @p0", Entidad)
    End Sub

    ' The range takes whole days: the last day's evening is in, the next day's first second is out;
    ' the branch and the conciliated filter narrow it.
    <Fact>
    Public Sub FillListByParametersFiltraFechasSucursalYConciliado()
        Limpiar()
        Dim Dentro = Insertar(#2024-03-31 23:30:00#, 7, True)
        Dim Despues = Insertar(#2024-04-01 00:00:00#, 7, True)
        Dim OtraSucursal = Insertar(#2024-03-15 10:00:00#, 8, True)
        Dim NoConciliada = Insertar(#2024-03-01 00:00:00#, 7, False)

        Dim Todas = factura.FillListByParameters(Conn, "", #2024-03-01#, #2024-03-31#, Entidad, False, "CLIENTE", 0, "AMBOS", True, 7)
        Assert.Equal({NoConciliada, Dentro}, Todas.Select(Function(f) f.id).ToArray())

        Dim Conciliadas = factura.FillListByParameters(Conn, "", #2024-03-01#, #2024-03-31#, Entidad, False, "CLIENTE", 0, "SI", True, 7)
        Assert.Equal({Dentro}, Conciliadas.Select(Function(f) f.id).ToArray())

        Dim TodasSucursales = factura.FillListByParameters(Conn, "", #2024-03-01#, #2024-03-31#, Entidad, True, "CLIENTE", 0, "NO", True, 0)
        Assert.Equal({NoConciliada}, TodasSucursales.Select(Function(f) f.id).ToArray())
        Limpiar()
    End Sub

    ' The invoice's total is its lines' subtotals (quantity by price less the discount) plus its taxes.
    <Fact>
    Public Sub TotalFacturaSumaLineasEImpuestos()
        Limpiar()
        Dim Id = Insertar(#2024-05-02#, 7, True)
        Mapeo.Ejecutar(Conn, "INSERT INTO factura_linea (factura_id, cantidad, precio, bonificacion, iva) VALUES (@p0, 2, 121, 21, 21), (@p0, 1, 50, 0, 0)", Id)
        Mapeo.Ejecutar(Conn, "INSERT INTO factura_impuesto (factura_id, importe) VALUES (@p0, 10)", Id)

        Dim f = factura.FillListByIds(New List(Of Integer) From {Id}, Conn).Single()
        Assert.Equal(271D, f.v_TotalFacturaBruto)
        Assert.Equal(281D, f.v_TotalFactura)
        Assert.Equal(42D - 3.64D, Math.Round(f.v_TotalIva - f.v_TotalIvaBonificacion, 2))
        Limpiar()
    End Sub

    ' A pre-invoice counts from the first day's start to the last day's end; the branch, the voided
    ' ones and the conciliated filter narrow it.
    <Fact>
    Public Sub PrefacturaFillListByParametersFiltraFechasSucursalAnuladasYConciliado()
        Mapeo.Ejecutar(Conn, "DELETE FROM prefactura WHERE entidad_id = @p0", Entidad)
        Dim Nueva = Function(fecha As Date, sucursal As Integer, anulado As Integer, conciliado As Boolean) CInt(Mapeo.Ejecutar(Conn,
            "INSERT INTO prefactura (entidad_id, sucursal_id, fecha, anulado, conciliado, nro_prefactura) VALUES (@p0, @p1, @p2, @p3, @p4, '0001-00000001')", Entidad, sucursal, fecha, anulado, conciliado))
        Dim Primera = Nueva(#2024-03-01 00:00:00#, 7, 0, False)
        Dim Ultima = Nueva(#2024-03-31 23:30:00#, 7, 0, True)
        Nueva(#2024-04-01 00:00:00#, 7, 0, True)
        Nueva(#2024-03-15 10:00:00#, 8, 0, True)
        Nueva(#2024-03-16 10:00:00#, 7, 55, True)

        Dim Todas = prefactura.FillListByParameters(Conn, #2024-03-01#, #2024-03-31#, 7).FindAll(Function(p) p.entidad_id = Entidad)
        Assert.Equal({Primera, Ultima}, Todas.Select(Function(p) p.id).ToArray())

        Dim Conciliadas = prefactura.FillListByParameters(#2024-03-01#, #2024-03-31#, "", False, Entidad, 7, 0, True, Nothing, 0, 0, 0, Conn)
        Assert.Equal({Ultima}, Conciliadas.Select(Function(p) p.id).ToArray())
        Mapeo.Ejecutar(Conn, "DELETE FROM prefactura WHERE entidad_id = @p0", Entidad)
    End Sub

    ' The receipts listing shows the collector's name, which the user keeps in its entity.
    <Fact>
    Public Sub ReciboMuestraElNombreDeSuUsuario()
        Mapeo.Ejecutar(Conn, "INSERT INTO entidad (id, apellido, nombre) VALUES (@p0, 'PEREZ', 'ANA')", Entidad)
        Mapeo.Ejecutar(Conn, "INSERT INTO usuario (id, entidad_id, usuario) VALUES (77, @p0, 'aperez')", Entidad)
        Mapeo.Ejecutar(Conn, "INSERT INTO recibo (sucursal_id, usuario_id, fechahora) VALUES (7, 77, '2024-03-10')")

        Dim r = recibo.FillListByFilter(Conn, #2024-03-01#, #2024-03-31#, sucursal_id:=7).Single()
        Assert.Equal("ANA", r.vUsuarioNombre)
    End Sub

    ' A report shows the properties its configuration names under a key, else its own default.
    <Fact>
    Public Sub FormularioConfiguracionMuestraLasPropiedadesConfiguradas()
        Dim Conf As New formulario_configuracion With {.configuracion = "{""Ver Proveedor"": ""razon_social, fnombre""}"}
        Dim p As New proveedor With {.razon_social = "ACME SA", .fnombre = "Acme"}
        Assert.Equal("ACME SA Acme", Conf.GetString(p, "Ver Proveedor", "x"))
        Assert.Equal("razon_social", Conf.GetPrimerPropiedad("Ver Proveedor", "v_ProveedorAyN"))
        Assert.Equal("x", Conf.GetString(Nothing, "Ver Proveedor", "x"))
        Assert.Equal("v_ProveedorAyN", New formulario_configuracion().GetPrimerPropiedad("Ver Proveedor", "v_ProveedorAyN"))
    End Sub

End Class
