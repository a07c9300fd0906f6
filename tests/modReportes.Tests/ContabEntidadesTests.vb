Imports modEntities

''' <summary>The query rules of the ledger (libro_diario) that the accounting reports rest on.</summary>
Public Class ContabEntidadesTests

    Private Shared ReadOnly Property Conn As MySql.Data.MySqlClient.MySqlConnection
        Get
            Return ClsVariablesSesion.Instancia.getConn
        End Get
    End Property

    Private Shared Sub Limpiar()
        For Each T In {"libro_diario", "proceso", "cuenta", "forma_pago"}
            Mapeo.Ejecutar(Conn, "DELETE FROM " & T & " WHERE id>=9000")
        Next
    End Sub

    Private Shared Sub Linea(ByVal id As Integer, ByVal cuenta_id As Integer, ByVal vencimiento As Date, ByVal debe As Decimal, Optional ByVal sucursal_id As Integer = 1, Optional ByVal conciliado As Boolean = True, Optional ByVal entidad_id As Integer = 9500)
        Mapeo.Ejecutar(Conn, "INSERT INTO libro_diario (id, proceso_id, cuenta_id, entidad_id, sucursal_id, moneda_id, debe, haber, vencimiento, conciliado) VALUES (@p0, 9000, @p1, @p2, @p3, 1, @p4, 0, @p5, @p6)",
                       id, cuenta_id, entidad_id, sucursal_id, debe, vencimiento, conciliado)
    End Sub

    Private Shared Sub Datos()
        Limpiar()
        Mapeo.Ejecutar(Conn, "INSERT INTO proceso (id, fechahora, fecha_operacion) VALUES (9000, '2024-03-10', '2024-03-10')")
        Mapeo.Ejecutar(Conn, "INSERT INTO cuenta (id, madre_id, descripcion) VALUES (9000, 0, 'MADRE'), (9001, 9000, 'HIJA'), (9002, 0, 'OTRA')")
    End Sub

    <Fact>
    Public Sub FillListGenerico_RangoDeFechasIncluyeAmbosDiasEnteros()
        Datos()
        Linea(9001, 9000, #2024-03-01 00:00#, 1)
        Linea(9002, 9000, #2024-03-31 18:30#, 2)
        Linea(9003, 9000, #2024-04-01 00:00#, 4)
        Linea(9004, 9000, #2024-02-29 23:59#, 8)
        Dim L = libro_diario.FillListGenerico(Conn, New List(Of Integer) From {9000}, #2024-03-01#, #2024-03-31#, 0, 0, Nothing, Nothing, True)
        Assert.Equal(3D, L.Sum(Function(x) x.debe))
        Limpiar()
    End Sub

    <Fact>
    Public Sub FillListGenerico_FiltraConciliadoSucursalYCuentasHijas()
        Datos()
        Linea(9001, 9001, #2024-03-05#, 1, 1, True)
        Linea(9002, 9001, #2024-03-05#, 2, 1, False)
        Linea(9003, 9001, #2024-03-05#, 4, 2, True)
        Linea(9004, 9002, #2024-03-05#, 8, 1, True)
        Dim Madre As New List(Of Integer) From {9000}
        Assert.Equal(0, libro_diario.FillListGenerico(Conn, Madre, Nothing, Nothing, 0, 0, Nothing, Nothing, True, False).Count)
        Assert.Equal(7D, libro_diario.FillListGenerico(Conn, Madre, Nothing, Nothing, 0, 0, Nothing, Nothing, True, True).Sum(Function(x) x.debe))
        Assert.Equal(5D, libro_diario.FillListGenerico(Conn, Madre, Nothing, Nothing, 0, 0, True, Nothing, True, True).Sum(Function(x) x.debe))
        Assert.Equal(1D, libro_diario.FillListGenerico(Conn, Madre, Nothing, Nothing, 0, 1, True, Nothing, True, True).Sum(Function(x) x.debe))
        Assert.Equal(4D, libro_diario.FillListGenerico(Conn, Madre, Nothing, Nothing, 0, 0, Nothing, Nothing, True, True, lstSucIds:=New List(Of Integer) From {2}).Sum(Function(x) x.debe))
        Limpiar()
    End Sub

    <Fact>
    Public Sub FillListByCuotasCliente_AgrupaLasCuotasAbiertas()
        Datos()
        Mapeo.Ejecutar(Conn, "INSERT INTO forma_pago (id, nombre, tipo, aplicable, cuenta_id) VALUES (9000, 'CC', 'CTA CTE', 'CLIENTE', 9000)")
        Mapeo.Ejecutar(Conn, "INSERT INTO libro_diario (id, proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento, comprobante, cuota, cuotas) VALUES " &
                       "(9001, 9000, 9001, 9500, 1, 100, 0, '2024-04-01', 'A-1', 1, 2), (9002, 9000, 9001, 9500, 1, 100, 0, '2024-05-01', 'A-1', 2, 2), (9003, 9000, 9001, 9500, 1, 0, 100, '2024-04-02', 'A-1', 1, 2)")
        Dim L = libro_diario.FillListByCuotasCliente(Conn, 9500)
        Assert.Single(L)
        Assert.Equal(2, L(0).cuota)
        Assert.Equal("9002", L(0).group_concat_id)
        Limpiar()
    End Sub

End Class
