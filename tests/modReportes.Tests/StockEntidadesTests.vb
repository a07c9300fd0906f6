Imports modEntities

''' <summary>The query rules of the stock entities that the stock reports rest on, on rows each test inserts.</summary>
Public Class StockEntidadesTests

    Private Shared ReadOnly Property Conn As MySql.Data.MySqlClient.MySqlConnection
        Get
            Return ClsVariablesSesion.Instancia.getConn
        End Get
    End Property

    Private Shared Function Insertar(ByVal Sql As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(Conn, Sql, Valores))
    End Function

    ' A deposit of branch 901 in group G, and one unit with movements around the range's ends.
    Private Shared Function Preparar(ByRef Grupo As Integer) As Integer
        For Each t In {"movimiento", "producto_stk", "deposito", "grupo_dep_deposito", "movimiento_estado"}
            Mapeo.Ejecutar(Conn, "DELETE FROM " & t)
        Next
        Mapeo.Ejecutar(Conn, "DELETE FROM sector WHERE id IN (9011, 9012)")
        Insertar("INSERT INTO sector (id, sucursal_id) VALUES (9011, 901), (9012, 902)")
        Dim Dep = Insertar("INSERT INTO deposito (nombre, sector_id) VALUES ('D1', 9011)")
        Dim Otro = Insertar("INSERT INTO deposito (nombre, sector_id) VALUES ('D2', 9012)")
        Grupo = 77
        Insertar("INSERT INTO grupo_dep_deposito (grupo_dep_id, deposito_id) VALUES (@p0, @p1)", Grupo, Dep)
        Dim Ingreso = Insertar("INSERT INTO movimiento_estado (nombre, efecto) VALUES ('INGRESO', 'INGRESO')")
        Dim Stk = Insertar("INSERT INTO producto_stk (producto_id) VALUES (1)")
        For Each f In {#2024-03-01 00:00:00#, #2024-03-10 23:59:59#, #2024-03-11 00:00:00#, #2024-02-29 23:59:59#}
            Insertar("INSERT INTO movimiento (fechahora, producto_stk_id, deposito_id, movimiento_estado_id) VALUES (@p0, @p1, @p2, @p3)", f, Stk, Dep, Ingreso)
        Next
        Insertar("INSERT INTO movimiento (fechahora, producto_stk_id, deposito_id, movimiento_estado_id) VALUES (@p0, @p1, @p2, @p3)", #2024-03-05#, Stk, Otro, Ingreso)
        Return Dep
    End Function

    ' The daily counts take both whole days of the range, and only the deposits of the group or branch.
    <Fact>
    Public Sub MovimientosPorFechasTomanLosDiasEnterosYFiltranGrupoYSucursal()
        Dim Grupo As Integer
        Dim Dep = Preparar(Grupo)
        Dim PorGrupo = movimiento.FillMovimientosByFechasSucursal(Conn, #2024-03-01#, #2024-03-10#, 0, 0, 0, Grupo, True, 0)
        Assert.Equal({#2024-03-01 00:00:00#, #2024-03-10 23:59:59#}, PorGrupo.Select(Function(m) m.fechahora).ToArray)
        Assert.Equal("INGRESO", PorGrupo(0).Movimiento_estado.efecto)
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
        Assert.Equal(2, control_deposito.FillListByFecha(Conn, #2024-03-01#, #2024-03-10#, 5, 0).Count)
        Assert.Equal(2, control_deposito.FillListByFecha(Conn, #2024-03-01#, #2024-03-10#, 0, 7).Count)
        Assert.Equal(3, control_deposito.FillListByFecha(Conn, #2024-03-01#, #2024-03-10#, 0, 0).Count)
    End Sub

    ' The delivery notes of a branch: issued or received, and pending ones only when asked.
    <Fact>
    Public Sub RemitosPorParametrosFiltranSucursalYPendientes()
        Mapeo.Ejecutar(Conn, "DELETE FROM remito")
        Dim Sql = "INSERT INTO remito (fechahora, sucursal_origen_id, sucursal_destino_id, entregado) VALUES (@p0, @p1, @p2, @p3)"
        Insertar(Sql, #2024-03-02#, 901, 902, Nothing)
        Insertar(Sql, #2024-03-03#, 902, 901, #2024-03-04#)
        Insertar(Sql, #2024-03-03#, 903, 904, Nothing)
        Assert.Equal(2, remito.FillListByParameters(True, 901, 901).Count)
        Assert.Single(remito.FillListByParameters(True, 901, 901, 0, "si"))
        Assert.Empty(remito.FillListByParameters(True, 901, 901, 0, "ambos", #2024-03-05#, #2024-03-31#))
    End Sub

End Class
