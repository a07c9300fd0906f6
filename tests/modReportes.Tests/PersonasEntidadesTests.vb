Imports modEntities
Imports modReportes

''' <summary>The query rules of the people and organisation entities that the reports rest on.</summary>
Public Class PersonasEntidadesTests

    ''' <summary>
    ''' The connection is read afresh on each use, so every helper works on the session's current
    ''' connection.
    ''' </summary>
    Private Shared ReadOnly Property Conn As MySql.Data.MySqlClient.MySqlConnection
        Get
            Return ClsVariablesSesion.Instancia.getConn
        End Get
    End Property

    Private Shared Sub Sql(Texto As String, ParamArray Valores() As Object)
        Mapeo.Ejecutar(Conn, Texto, Valores)
    End Sub

    ''' <summary>
    ''' The entity and its client row share Id. Every client gets the first name "N", so ApeyNom
    ''' reads as "APELLIDO, N". UsuarioId and Nacimiento stay Nothing unless they are given.
    ''' </summary>
    Private Shared Sub NuevoCliente(Id As Integer, Apellido As String, Optional Baja As Integer = 0, Optional SucursalId As Integer = 1, Optional UsuarioId As Object = Nothing,
                               Optional Nacimiento As Object = Nothing)
        Sql("INSERT INTO entidad (id, apellido, nombre, baja, fecha_nacimiento) VALUES (@p0, @p1, 'N', @p2, @p3)", Id, Apellido, Baja, Nacimiento)
        Sql("INSERT INTO cliente (entidad_id, sucursal_id, usuario_id) VALUES (@p0, @p1, @p2)", Id, SucursalId, UsuarioId)
    End Sub

    Private Shared Sub Limpiar()
        ' These tables are emptied first so the assertions can compare whole result lists; no
        ' earlier rows can match.
        For Each T In {"entidad", "cliente", "cliente_usuario_sucursal", "cliente_sucursal", "log", "log_categoria"}
            Sql("DELETE FROM " & T)
        Next
    End Sub

    <Fact>
    Public Sub ClientesSinVendedorSonLosActivosDeLaSucursalSinUsuario()
        Limpiar()
        NuevoCliente(901, "SIN VENDEDOR")
        NuevoCliente(902, "CON VENDEDOR", UsuarioId:=5)
        NuevoCliente(903, "DE BAJA", Baja:=1)
        NuevoCliente(904, "OTRA SUCURSAL", SucursalId:=2)

        ' Of the four clients, 902 has its own salesperson, 903 is removed and 904 belongs to
        ' branch 2, which leaves only 901.
        Dim Lista = ClsRptCliente.FillClientesSinVendedorAsignado(1, Conn)

        Assert.Equal({901}, Lista.Select(Function(c) c.id))
        Assert.Equal("SIN VENDEDOR, N", Lista(0).ApeyNom)
    End Sub

    <Fact>
    Public Sub ClientesConVendedorTomanVendedorYSucursalDeLaAsignacion()
        Limpiar()
        NuevoCliente(911, "BETA", UsuarioId:=99)
        NuevoCliente(912, "ALFA")
        NuevoCliente(913, "GAMMA")
        ' Client 912 is assigned twice to the same user and branch. Client 913's assignment to
        ' user 7 is in branch 2, not branch 1.
        Sql("INSERT INTO cliente_usuario_sucursal (cliente_id, usuario_id, sucursal_id) VALUES (911, 7, 1), (912, 7, 1), (912, 7, 1), (913, 8, 1), (913, 7, 2)")

        Dim Todos = ClsRptCliente.FillClientesConVendedor(Conn, 1)
        Dim DelSiete = ClsRptCliente.FillClientesConVendedor(Conn, 1, 7)

        ' The duplicate assignment still yields one row for 912, and rows come ordered ALFA, BETA,
        ' GAMMA. Asking for user 7 drops 913, because its user-7 assignment is in another branch.
        Assert.Equal({912, 911, 913}, Todos.Select(Function(c) c.id))
        Assert.Equal({912, 911}, DelSiete.Select(Function(c) c.id))
        ' Client 911's own usuario_id of 99 gives way to the assignment's 7.
        Assert.True(DelSiete.All(Function(c) c.usuario_id = 7))
    End Sub

    <Fact>
    Public Sub SucursalesDeClientePorZonaFiltranSoloConZonas()
        Limpiar()
        Sql("INSERT INTO cliente_sucursal (id, cliente_id, zona_id) VALUES (921, 1, 3), (922, 1, 4), (923, 1, 3)")
        Dim Ids As New List(Of Integer) From {921, 922}

        ' Row 923 is not among Ids, so it is never returned. An empty zone list applies no zone
        ' filter at all.
        Assert.Equal({921}, cliente_sucursal.FillListByClienteZona(Ids, New List(Of Integer) From {3}, Conn).Select(Function(c) c.id))
        Assert.Equal({921, 922}, cliente_sucursal.FillListByClienteZona(Ids, New List(Of Integer), Conn).Select(Function(c) c.id).OrderBy(Function(i) i))
    End Sub

    <Fact>
    Public Sub CumpleanosCruzanElFinDeAnio()
        Limpiar()
        NuevoCliente(931, "DICIEMBRE", Nacimiento:=New Date(1980, 12, 30))
        NuevoCliente(932, "ENERO", Nacimiento:=New Date(1990, 1, 2))
        NuevoCliente(933, "FEBRERO", Nacimiento:=New Date(1985, 2, 1))

        ' The window crosses the new year. The late-December and early-January birthdays both fall
        ' inside it and come in window order, December first. The February one falls outside.
        Dim Lista = cliente.FillListByCompleanos(New Date(2024, 12, 28), New Date(2025, 1, 5), Nothing, 0, Conn)

        Assert.Equal({931, 932}, Lista.Select(Function(c) c.id))
    End Sub

    <Fact>
    Public Sub LogsPorFechaIncluyenElDiaHastaYFiltranCategoria()
        Limpiar()
        Sql("INSERT INTO log_categoria (id, descripcion) VALUES (1, 'FACTURA REIMPRESA'), (2, 'OTRA')")
        Sql("INSERT INTO log (id, fechahora, log, log_categoria_id) VALUES (941, '2024-03-01 00:00:00', 'a', 1), (942, '2024-03-05 23:59:00', 'b', 1), " &
            "(943, '2024-03-06 00:00:00', 'c', 1), (944, '2024-03-02 10:00:00', 'd', 2)")
        Dim Categoria = log_categoria.getLogCategoriaId("FACTURA REIMPRESA")

        ' With the end day passed as a date, an entry at 23:59 that day is kept and one at the
        ' next midnight is not. Entry 944 falls in range, but its category was not asked for.
        Dim Lista = log.FillListByFilter(Conn, "", New Date(2024, 3, 1), New Date(2024, 3, 5), "", 0, New List(Of Integer) From {Categoria}, "", Nothing, Nothing, Nothing, Nothing, Nothing)

        Assert.Equal({941, 942}, Lista.Select(Function(l) l.id))
    End Sub

End Class
