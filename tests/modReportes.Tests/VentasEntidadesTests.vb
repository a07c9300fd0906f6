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

End Class
