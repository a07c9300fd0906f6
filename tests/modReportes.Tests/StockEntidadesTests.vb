Imports modEntities

''' <summary>The query rules of the stock entities that the stock reports rest on, on rows each test inserts.</summary>
Public Class StockEntidadesTests

    ''' <summary>
    ''' Every insert and query in these tests shares the current session's connection.
    ''' </summary>
    Private Shared ReadOnly Property Conn As MySql.Data.MySqlClient.MySqlConnection
        Get
            Return ClsVariablesSesion.Instancia.getConn
        End Get
    End Property

    ''' <summary>
    ''' Converts what Mapeo.Ejecutar returns to Integer. The tests use this result as the id of the
    ''' inserted row, for example Dep and Stk.
    ''' </summary>
    Private Shared Function Insertar(ByVal Sql As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(Conn, Sql, Valores))
    End Function

    ' A deposit of branch 901 in group G, and one unit with movements around the range's ends.
    Private Shared Function Preparar(ByRef Grupo As Integer) As Integer
        ' Empties the stock tables whole, so each test's counts depend only on the rows inserted
        ' here.
        For Each t In {"movimiento", "producto_stk", "deposito", "grupo_dep_deposito", "movimiento_estado"}
            Mapeo.Ejecutar(Conn, "DELETE FROM " & t)
        Next
        Mapeo.Ejecutar(Conn, "DELETE FROM sector WHERE id IN (9011, 9012)")
        ' Sector 9011 belongs to branch 901 and 9012 to branch 902, so deposits D1 and D2 sit in
        ' different branches.
        Insertar("INSERT INTO sector (id, sucursal_id) VALUES (9011, 901), (9012, 902)")
        Dim Dep = Insertar("INSERT INTO deposito (nombre, sector_id) VALUES ('D1', 9011)")
        Dim Otro = Insertar("INSERT INTO deposito (nombre, sector_id) VALUES ('D2', 9012)")
        Grupo = 77
        ' Only D1 joins group 77. D2 stays outside the group, which lets the group filter be told
        ' apart from no filter at all.
        Insertar("INSERT INTO grupo_dep_deposito (grupo_dep_id, deposito_id) VALUES (@p0, @p1)", Grupo, Dep)
        Dim Ingreso = Insertar("INSERT INTO movimiento_estado (nombre, efecto) VALUES ('INGRESO', 'INGRESO')")
        Dim Stk = Insertar("INSERT INTO producto_stk (producto_id) VALUES (1)")
        ' Two timestamps are the first and last instants of 1–10 March, and two lie one second
        ' outside. A query that dropped the end day's time, or widened the start, would change the
        ' count.
        For Each f In {#2024-03-01 00:00:00#, #2024-03-10 23:59:59#, #2024-03-11 00:00:00#, #2024-02-29 23:59:59#}
            Insertar("INSERT INTO movimiento (fechahora, producto_stk_id, deposito_id, movimiento_estado_id) VALUES (@p0, @p1, @p2, @p3)", f, Stk, Dep, Ingreso)
        Next
        ' A fifth movement lies inside the range but in D2, which is in branch 902 and outside the
        ' group.
        Insertar("INSERT INTO movimiento (fechahora, producto_stk_id, deposito_id, movimiento_estado_id) VALUES (@p0, @p1, @p2, @p3)", #2024-03-05#, Stk, Otro, Ingreso)
        Return Dep
    End Function

    ' The daily counts take both whole days of the range, and only the deposits of the group or branch.
    <Fact>
    Public Sub MovimientosPorFechasTomanLosDiasEnterosYFiltranGrupoYSucursal()
        Dim Grupo As Integer
        Dim Dep = Preparar(Grupo)
        ' Group 77 with branch 0 yields D1's movements of 1 March 00:00:00 and 10 March 23:59:59.
        ' The 11 March and 29 February rows and D2's movement fall out.
        Dim PorGrupo = movimiento.FillMovimientosByFechasSucursal(Conn, #2024-03-01#, #2024-03-10#, 0, 0, 0, Grupo, True, 0)
        Assert.Equal({#2024-03-01 00:00:00#, #2024-03-10 23:59:59#}, PorGrupo.Select(Function(m) m.fechahora).ToArray)
        Assert.Equal("INGRESO", PorGrupo(0).Movimiento_estado.efecto)
        ' Branch 902 with no group yields only D2's movement of 5 March.
        Dim PorSucursal = movimiento.FillMovimientosByFechasSucursal(Conn, #2024-03-01#, #2024-03-10#, 902, 0, 0, 0, Nothing, 0)
        Assert.Single(PorSucursal)
    End Sub

    ' The deposit counts take both whole days, the group, and the user as counter or as responsible.
    <Fact>
    Public Sub ControlesPorFechaTomanLosDiasEnterosElGrupoYElUsuario()
        Mapeo.Ejecutar(Conn, "DELETE FROM control_deposito")
        Dim Sql = "INSERT INTO control_deposito (fecha, grupo_dep_id, usuario_id, responsable_id) VALUES (@p0, @p1, @p2, @p3)"
        Insertar(Sql, #2024-03-01 00:00:00#, 5, 7, 0)
        Insertar(Sql, #2024-03-10 23:59:59#, 5, 0, 7)
        Insertar(Sql, #2024-03-11 00:00:00#, 5, 7, 0)
        Insertar(Sql, #2024-03-05#, 6, 8, 0)
        ' Group 5 over 1–10 March counts the rows of the 1st and of the 10th at 23:59:59; the 11th
        ' at 00:00:00 falls out.
        Assert.Equal(2, control_deposito.FillListByFecha(Conn, #2024-03-01#, #2024-03-10#, 5, 0).Count)
        ' User 7 matches as usuario_id on the 1st and as responsable_id on the 10th, giving 2.
        Assert.Equal(2, control_deposito.FillListByFecha(Conn, #2024-03-01#, #2024-03-10#, 0, 7).Count)
        ' Zero for both group and user leaves them unfiltered, so group 6's row of the 5th joins
        ' the two boundary rows.
        Assert.Equal(3, control_deposito.FillListByFecha(Conn, #2024-03-01#, #2024-03-10#, 0, 0).Count)
    End Sub

    ' The delivery notes of a branch: issued or received, and pending ones only when asked.
    <Fact>
    Public Sub RemitosPorParametrosFiltranSucursalYPendientes()
        Mapeo.Ejecutar(Conn, "DELETE FROM remito")
        Dim Sql = "INSERT INTO remito (fechahora, sucursal_origen_id, sucursal_destino_id, entregado) VALUES (@p0, @p1, @p2, @p3)"
        ' The rows are 901→902 undelivered, 902→901 delivered on the 4th, and 903→904 undelivered.
        Insertar(Sql, #2024-03-02#, 901, 902, Nothing)
        Insertar(Sql, #2024-03-03#, 902, 901, #2024-03-04#)
        Insertar(Sql, #2024-03-03#, 903, 904, Nothing)
        ' With branch 901 in both positions, the count of 2 covers the note 901 issued and the one
        ' it received. The 903→904 note is left out.
        Assert.Equal(2, remito.FillListByParameters(True, 901, 901).Count)
        ' With "si", one of the two remains; the two differ only in whether entregado is set.
        Assert.Single(remito.FillListByParameters(True, 901, 901, 0, "si"))
        ' The range 5–31 March is after both notes of branch 901, so nothing is returned even with
        ' "ambos".
        Assert.Empty(remito.FillListByParameters(True, 901, 901, 0, "ambos", #2024-03-05#, #2024-03-31#))
    End Sub

    ' The purchase orders that an invoice settled, by whole days and supplier.
    <Fact>
    Public Sub OrdenesDeCompraConFacturaTomanLosDiasEnterosYElProveedor()
        Mapeo.Ejecutar(Conn, "DELETE FROM ordencompra")
        Dim Sql = "INSERT INTO ordencompra (fecha, proveedor_id, factura_id) VALUES (@p0, @p1, @p2)"
        Insertar(Sql, #2024-03-01 00:00:00#, 1, 5)
        Insertar(Sql, #2024-03-10 23:59:59#, 2, 6)
        Insertar(Sql, #2024-03-11 00:00:00#, 1, 7)
        ' The 5 March order has factura_id 0. With supplier 0, only the two in-range boundary
        ' orders count.
        Insertar(Sql, #2024-03-05#, 1, 0)
        Assert.Equal(2, ordencompra.FillListWithFactura(Conn, 0, #2024-03-01#, #2024-03-10#).Count)
        ' Supplier 1 leaves only the order of 1 March, whose factura_id is 5; the 11 March one is
        ' out of range.
        Assert.Equal(5, ordencompra.FillListWithFactura(Conn, 1, #2024-03-01#, #2024-03-10#).Single.factura_id)
    End Sub

    ' The stamp duty of each stored rate per thousand of the order's total.
    <Fact>
    Public Sub RenglonesDeSelladoPorMil()
        Dim Oc As New ordencompra
        ' Loads a row whose adicional column holds JSON; vAlicuotasSelladoGuardadas reads the
        ' alicuotas_sellado array from it.
        Mapeo.Cargar(Mapeo.Tabla(Conn, "SELECT '{""alicuotas_sellado"": [10, 2.5]}' AS adicional").Rows(0), Oc)
        ' 1234.5 × 10 / 1000 = 12.345, shown as 12.35. 1234.5 × 2.5 / 1000 = 3.08625, shown as
        ' 3.09. The Replace makes the check independent of the culture's decimal separator.
        Assert.Equal({"Sellado del 10 por mil: $ 12.35", "Sellado del 2.5 por mil: $ 3.09"},
                     ordencompra.GetRenglonesSellado(1234.5D, Oc.vAlicuotasSelladoGuardadas).Select(Function(r) r.Replace(",", ".")).ToArray)
        ' An order without adicional gives Nothing, not an empty list.
        Assert.Null(New ordencompra().vAlicuotasSelladoGuardadas)
    End Sub

    ' Delivery orders of the entity in the dates with a line no invoice covers, and only those lines.
    <Fact>
    Public Sub OrdenesDeEntregaSinFacturarYSusLineasPendientes()
        Mapeo.Ejecutar(Conn, "DELETE FROM orden_entrega")
        Mapeo.Ejecutar(Conn, "DELETE FROM orden_entrega_linea")
        Dim Sql = "INSERT INTO orden_entrega (fechahora, entidad_id) VALUES (@p0, @p1)"
        ' Libre (10 March 23:59:59) is in range. Facturada's only line has factura_linea_id 9.
        ' Otra belongs to entity 41, and Fuera falls on 11 March.
        Dim Libre = Insertar(Sql, #2024-03-10 23:59:59#, 40)
        Dim Facturada = Insertar(Sql, #2024-03-02#, 40)
        Dim Otra = Insertar(Sql, #2024-03-02#, 41)
        Dim Fuera = Insertar(Sql, #2024-03-11#, 40)
        Sql = "INSERT INTO orden_entrega_linea (orden_entrega_id, factura_linea_id, cantidad) VALUES (@p0, @p1, @p2)"
        For Each oe In {Libre, Otra, Fuera}
            ' Lines with factura_linea_id 0 are the ones no invoice covers.
            Insertar(Sql, oe, 0, 2)
        Next
        ' Libre also gets an invoiced line. It still qualifies because another of its lines is
        ' uncovered.
        Insertar(Sql, Libre, 9, 1)
        Insertar(Sql, Facturada, 9, 1)
        Dim Lista = orden_entrega.FillListBySinFacturar(#2024-03-01#, #2024-03-10#, 40)
        Assert.Equal({Libre}, Lista.Select(Function(o) o.id).ToArray)
        ' Of the lines of Libre and Facturada, only Libre's line with factura_linea_id 0 and
        ' cantidad 2 is pending.
        Assert.Single(orden_entrega_linea.FillListByPendientesClienteIds(New List(Of Integer) From {Libre, Facturada}, Conn))
    End Sub

    ' Units by a supplier's code alone: an empty product code matches nothing by itself.
    <Fact>
    Public Sub UnidadesPorCodigoDeProveedorSolo()
        Dim Grupo As Integer
        Preparar(Grupo)
        Mapeo.Ejecutar(Conn, "DELETE FROM producto_calculo")
        ' Marks every movement propio = 1. The only difference between the two queries below is
        ' then the producto_calculo row.
        Mapeo.Ejecutar(Conn, "UPDATE movimiento SET propio = 1")
        ' Upserts product 1 so the unit that Preparar created has its product row whether or not
        ' one existed.
        Insertar("INSERT INTO producto (id, descripcion) VALUES (1, 'X') ON DUPLICATE KEY UPDATE descripcion = 'X'")
        ' Before producto_calculo holds PRV-1, the supplier code alone finds no unit.
        Assert.Empty(producto_stk.FillListByParameters(False, cod_bar_proveedor:="PRV-1"))
        Insertar("INSERT INTO producto_calculo (producto_id, cod_bar_proveedor) VALUES (1, 'PRV-1')")
        Assert.Single(producto_stk.FillListByParameters(False, cod_bar_proveedor:="PRV-1"))
    End Sub

    ' The latest value of each property of each unit.
    <Fact>
    Public Sub PropiedadesDeUnidadTomanElUltimoValor()
        Mapeo.Ejecutar(Conn, "DELETE FROM propiedad_producto_stk")
        Dim Sql = "INSERT INTO propiedad_producto_stk (producto_stk_id, propiedad_id, valor, fecha_hora) VALUES (@p0, @p1, @p2, @p3)"
        ' Unit 1 gets two values of property 7, and the later "nuevo" wins. Property 8 and unit 2
        ' are outside the id lists passed below.
        Insertar(Sql, 1, 7, "viejo", #2024-03-01#)
        Insertar(Sql, 1, 7, "nuevo", #2024-03-02#)
        Insertar(Sql, 1, 8, "otra", #2024-03-03#)
        Insertar(Sql, 2, 7, "ajeno", #2024-03-03#)
        Dim Lista = propiedad_producto_stk.FillListByProdStk_Ultima(Conn, New List(Of Integer) From {1}, New List(Of Integer) From {7})
        Assert.Equal({"nuevo"}, Lista.Select(Function(p) p.valor).ToArray)
    End Sub

    ' Quantity movements by whole days and within the deposits of the list.
    <Fact>
    Public Sub MovimientosDeCantidadPorDiasYDepositos()
        Mapeo.Ejecutar(Conn, "DELETE FROM movimiento_cantidad")
        Dim Estado = Insertar("INSERT INTO movimiento_estado (nombre, efecto) VALUES ('INGRESO', 'INGRESO')")
        ' The state id is concatenated into the text, so only fechahora and deposito_id vary per
        ' row.
        Dim Sql = "INSERT INTO movimiento_cantidad (fechahora, producto_id, deposito_id, cantidad, movimiento_estado_id) VALUES (@p0, 3, @p1, 1, " & Estado & ")"
        Insertar(Sql, #2024-03-01 00:00:00#, 1)
        Insertar(Sql, #2024-03-10 23:59:59#, 2)
        Insertar(Sql, #2024-03-11 00:00:00#, 1)
        Insertar(Sql, #2024-03-05#, 3)
        ' Product 3 and deposits "1,2" over 1–10 March take the rows of the 1st (deposit 1) and
        ' the 10th (deposit 2). The 11th is out of range, and deposit 3 is not in the list.
        Assert.Equal(2, movimiento_cantidad.FillListByParameters(3, #2024-03-01#, #2024-03-10#, 0, 0, "", "", "1,2").Count)
        ' With product 0, 3 as the fifth argument and an empty list, only the 5 March movement in
        ' deposit 3 comes back.
        Assert.Single(movimiento_cantidad.FillListByParameters(0, #2024-03-01#, #2024-03-10#, 0, 3, "", "", ""))
    End Sub

    ' The lots with stock that have not expired, in the deposits given.
    <Fact>
    Public Sub LotesConStockNoVencidos()
        Mapeo.Ejecutar(Conn, "DELETE FROM producto_lote")
        Dim Sql = "INSERT INTO producto_lote (producto_id, deposito_id, nro_lote, vencimiento, cantidad) VALUES (5, @p0, @p1, @p2, @p3)"
        Insertar(Sql, 1, "A", #2024-03-10#, 4)
        Insertar(Sql, 1, "B", #2024-03-09#, 4)
        Insertar(Sql, 1, "C", #2024-03-20#, 0)
        Insertar(Sql, 2, "D", #2024-03-20#, 4)
        ' At 10 March 15:00, lot A expiring that same day is kept. B expired on the 9th, C has no
        ' quantity, and D lies in deposit 2, which is not in the list.
        Dim Lotes = producto_lote.FillListByProdDepositos(New List(Of Integer) From {5}, New List(Of Integer) From {1}, Conn, True, #2024-03-10 15:00:00#)
        Assert.Equal({"A"}, Lotes.Select(Function(l) l.nro_lote).ToArray)
    End Sub

End Class
