Imports modEntities

''' <summary>The query rules of the ledger and of the payment entities that the accounting, cash and payment reports rest on.</summary>
Public Class ContabEntidadesTests

    ''' <summary>
    ''' Each read fetches the connection held by the session singleton, so the helpers and every
    ''' query in these tests share one connection.
    ''' </summary>
    Private Shared ReadOnly Property Conn As MySql.Data.MySqlClient.MySqlConnection
        Get
            Return ClsVariablesSesion.Instancia.getConn
        End Get
    End Property

    ''' <summary>
    ''' Test rows all use ids from 9000 up, so deleting from that id on removes only what these
    ''' tests insert. Each test calls it first and again at the end.
    ''' </summary>
    Private Shared Sub Limpiar()
        For Each T In {"libro_diario", "proceso", "cuenta", "forma_pago", "recibo", "orden_pago", "pago_prov_proceso", "proveedor", "gasto", "gasto_linea", "pago", "pago_tarjeta", "tarjeta_liquidacion", "tarjeta_liquidacion_linea"}
            Mapeo.Ejecutar(Conn, "DELETE FROM " & T & " WHERE id>=9000")
        Next
    End Sub

    Private Shared Sub Linea(ByVal id As Integer, ByVal cuenta_id As Integer, ByVal vencimiento As Date, ByVal debe As Decimal, Optional ByVal sucursal_id As Integer = 1, Optional ByVal conciliado As Boolean = True, Optional ByVal entidad_id As Integer = 9500)
        Mapeo.Ejecutar(Conn, "INSERT INTO libro_diario (id, proceso_id, cuenta_id, entidad_id, sucursal_id, moneda_id, debe, haber, vencimiento, conciliado) VALUES (@p0, 9000, @p1, @p2, @p3, 1, @p4, 0, @p5, @p6)",
                       id, cuenta_id, entidad_id, sucursal_id, debe, vencimiento, conciliado)
    End Sub

    ''' <summary>
    ''' Account 9001 is a child of 9000, while 9002 is a separate root. So a query on 9000 that
    ''' includes children reaches 9001 but never 9002.
    ''' </summary>
    Private Shared Sub Datos()
        Limpiar()
        Mapeo.Ejecutar(Conn, "INSERT INTO proceso (id, fechahora, fecha_operacion) VALUES (9000, '2024-03-10', '2024-03-10')")
        Mapeo.Ejecutar(Conn, "INSERT INTO cuenta (id, madre_id, descripcion) VALUES (9000, 0, 'MADRE'), (9001, 9000, 'HIJA'), (9002, 0, 'OTRA')")
    End Sub

    <Fact>
    Public Sub FillListGenerico_RangoDeFechasIncluyeAmbosDiasEnteros()
        Datos()
        ' The debe amounts are powers of two, so any sum shows which lines were kept. A sum of 3
        ' means the Mar 1 00:00 line and the Mar 31 18:30 line are in, and the Apr 1 and Feb 29
        ' 23:59 lines are out.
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
        ' The four lines are: 1 reconciled on branch 1 in the child account, 2 unreconciled, 4 on
        ' branch 2, and 8 in the unrelated account 9002.
        Linea(9001, 9001, #2024-03-05#, 1, 1, True)
        Linea(9002, 9001, #2024-03-05#, 2, 1, False)
        Linea(9003, 9001, #2024-03-05#, 4, 2, True)
        Linea(9004, 9002, #2024-03-05#, 8, 1, True)
        Dim Madre As New List(Of Integer) From {9000}
        ' With the last flag False the result is empty, because the lines sit on child account
        ' 9001. With it True the sum is 1+2+4=7, and the 8 in account 9002 is never counted.
        Assert.Equal(0, libro_diario.FillListGenerico(Conn, Madre, Nothing, Nothing, 0, 0, Nothing, Nothing, True, False).Count)
        Assert.Equal(7D, libro_diario.FillListGenerico(Conn, Madre, Nothing, Nothing, 0, 0, Nothing, Nothing, True, True).Sum(Function(x) x.debe))
        ' Passing True as the seventh argument drops the unreconciled 2, leaving 1+4=5. Adding
        ' branch 1 as the sixth argument then leaves only 1.
        Assert.Equal(5D, libro_diario.FillListGenerico(Conn, Madre, Nothing, Nothing, 0, 0, True, Nothing, True, True).Sum(Function(x) x.debe))
        Assert.Equal(1D, libro_diario.FillListGenerico(Conn, Madre, Nothing, Nothing, 0, 1, True, Nothing, True, True).Sum(Function(x) x.debe))
        Assert.Equal(4D, libro_diario.FillListGenerico(Conn, Madre, Nothing, Nothing, 0, 0, Nothing, Nothing, True, True, lstSucIds:=New List(Of Integer) From {2}).Sum(Function(x) x.debe))
        Limpiar()
    End Sub

    <Fact>
    Public Sub FillListByCuotasCliente_AgrupaLasCuotasAbiertas()
        Datos()
        Mapeo.Ejecutar(Conn, "INSERT INTO forma_pago (id, nombre, tipo, aplicable, cuenta_id) VALUES (9000, 'CC', 'CTA CTE', 'CLIENTE', 9000)")
        ' Two instalments of 100 are owed for A-1, and a 100 credit pays instalment 1. The test
        ' expects only instalment 2 to stay open, with its single line id 9002 as the grouped id.
        Mapeo.Ejecutar(Conn, "INSERT INTO libro_diario (id, proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento, comprobante, cuota, cuotas) VALUES " &
                       "(9001, 9000, 9001, 9500, 1, 100, 0, '2024-04-01', 'A-1', 1, 2), (9002, 9000, 9001, 9500, 1, 100, 0, '2024-05-01', 'A-1', 2, 2), (9003, 9000, 9001, 9500, 1, 0, 100, '2024-04-02', 'A-1', 1, 2)")
        Dim L = libro_diario.FillListByCuotasCliente(Conn, 9500)
        Assert.Single(L)
        Assert.Equal(2, L(0).cuota)
        Assert.Equal("9002", L(0).group_concat_id)
        Limpiar()
    End Sub


    <Fact>
    Public Sub FillEstCtaCliFechaOperacion_FiltraPorLaEntidadDelCliente()
        Datos()
        Mapeo.Ejecutar(Conn, "INSERT INTO forma_pago (id, nombre, tipo, aplicable, cuenta_id) VALUES (9000, 'CC', 'CTA CTE', 'CLIENTE', 9000)")
        ' Both lines share account 9001 but belong to different entities, so a sum of 1 shows that
        ' entity 9501's line is excluded.
        Linea(9001, 9001, #2024-03-05#, 1, entidad_id:=9500)
        Linea(9002, 9001, #2024-03-05#, 2, entidad_id:=9501)
        Assert.Equal(1D, libro_diario.FillEstCtaCliFechaOperacion(9500, #2024-03-01#, #2024-03-31#).Sum(Function(x) x.debe))
        Limpiar()
    End Sub

    <Fact>
    Public Sub ReciboFillListByFilter_DiasEnterosSucursalConciliadoYAnulados()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Limpiar()
        ' The receipts are: 1 at Mar 1 midnight, 2 at Mar 31 20:00 and unreconciled, 3 on Apr 1
        ' outside the range, 4 on branch 2, and 5 with anulado set.
        Mapeo.Ejecutar(Conn, "INSERT INTO recibo (id, nro_recibo, cliente_id, sucursal_id, fechahora, conciliado, anulado) VALUES " &
                       "(9001, 1, 9500, 1, '2024-03-01 00:00', 1, NULL), (9002, 2, 9500, 1, '2024-03-31 20:00', 0, NULL), (9003, 3, 9500, 1, '2024-04-01 00:00', 1, NULL), " &
                       "(9004, 4, 9500, 2, '2024-03-10', 1, NULL), (9005, 5, 9500, 1, '2024-03-10', 1, 9999)")
        Dim Nros = Function(L As List(Of recibo)) L.Select(Function(r) r.nro_recibo).ToArray
        ' The default call returns 1 and 2. Receipt 3 is out of range, 4 is on another branch, and
        ' annulled 5 is left out.
        Assert.Equal({1, 2}, Nros(recibo.FillListByFilter(Conn, #2024-03-01#, #2024-03-31#)))
        ' Including annulled receipts adds 5, and the expected order 1, 5, 2 follows fechahora
        ' (Mar 1, Mar 10, Mar 31).
        Assert.Equal({1, 5, 2}, Nros(recibo.FillListByFilter(Conn, #2024-03-01#, #2024-03-31#, conAnulados:=True)))
        ' "SI" keeps only reconciled receipts: 2 is unreconciled, 5 is annulled and 4 is on branch
        ' 2, so only 1 remains.
        Assert.Equal({1}, Nros(recibo.FillListByFilter(Conn, #2024-03-01#, #2024-03-31#, conciliados:="SI")))
        Assert.Equal({4}, Nros(recibo.FillListByFilter(Conn, #2024-03-01#, #2024-03-31#, sucursal_id:=2)))
        Limpiar()
    End Sub

    <Fact>
    Public Sub PagoProvProceso_PendientesDelProveedorYSaldoAnteriorPorMoneda()
        Limpiar()
        Mapeo.Ejecutar(Conn, "INSERT INTO proveedor (id, entidad_id) VALUES (9000, 9500), (9001, 9501)")
        Mapeo.Ejecutar(Conn, "INSERT INTO orden_pago (id, entidad_id, fechahora) VALUES (9000, 9500, '2024-02-20'), (9001, 9500, '2024-03-31 18:00'), (9002, 9501, '2024-03-10'), (9003, 9500, '2024-02-25')")
        ' Process 9000 owes 100 with 40 paid, and 9003 owes 30 in currency 2 with 10 paid. Process
        ' 9004 owes 5 in currency 1 but is unreconciled.
        Mapeo.Ejecutar(Conn, "INSERT INTO pago_prov_proceso (id, orden_pago_id, apagar_moneda_id, apagar, monto_pagado, conciliado) VALUES " &
                       "(9000, 9000, 1, 100, 40, 1), (9001, 9001, 1, 50, 0, 1), (9002, 9002, 1, 70, 0, 1), (9003, 9003, 2, 30, 10, 1), (9004, 9003, 1, 5, 0, 0)")
        ' In March, order 9001 is the only open one for entity 9500, since 9002 belongs to entity
        ' 9501. Its balance is 50 minus 0 paid.
        Dim Pend = pago_prov_proceso.FillListByFilter(Conn, #2024-03-01#, #2024-03-31#, 9000, Nothing, Nothing)
        Assert.Equal(9001, Pend.Single.id)
        Assert.Equal(50D, Pend.Single.v_saldo)
        Dim Ant = pago_prov_proceso.FillListSaldoAnterior(Conn, #2024-03-01#, 9000, True, Nothing)
        ' Before March 1, currency 1 gives 100-40=60, with the unreconciled 5 not counted.
        ' Currency 2 gives 30-10=20.
        Assert.Equal({60D, 20D}, Ant.OrderBy(Function(x) x.apagar_moneda_id).Select(Function(x) x.v_saldo).ToArray)
        Limpiar()
    End Sub

    <Fact>
    Public Sub GastoLineaFillListByFilter_FechasSucursalYConciliadoDelGasto()
        Limpiar()
        Mapeo.Ejecutar(Conn, "INSERT INTO gasto (id, proceso_id, proveedor_id, sucursal_id, fecha) VALUES (9000, 9000, 9000, 1, '2024-03-31 12:00'), (9001, 9001, 9000, 2, '2024-03-05'), (9002, 9002, 9000, 1, '2024-04-01')")
        Mapeo.Ejecutar(Conn, "INSERT INTO gasto_linea (id, gasto_id, importe, cantidad, iva) VALUES (9000, 9000, 121, 2, 21), (9001, 9001, 10, 1, 0), (9002, 9002, 10, 1, 0)")
        Mapeo.Ejecutar(Conn, "INSERT INTO libro_diario (id, proceso_id, cuenta_id, conciliado) VALUES (9000, 9000, 1, 0), (9001, 9001, 1, 1)")
        Dim L = gasto_linea.FillListByFilter(Conn, #2024-03-01#, #2024-03-31#, 1, Nothing)
        Assert.Equal(9000, L.Single.id)
        ' An amount of 121 with 21 percent VAT gives 100 (121/1.21). The quantity 2 does not
        ' multiply the result.
        Assert.Equal(100D, L.Single.vImporteSinIva)
        Assert.Equal(9000, L.Single.proveedor_id)
        ' The only branch-1 expense in range has its ledger line unreconciled, so asking for
        ' reconciled ones returns nothing.
        Assert.Empty(gasto_linea.FillListByFilter(Conn, #2024-03-01#, #2024-03-31#, 1, True))
        ' Branch 0 returns both March expenses, 9000 and 9001. Expense 9002, dated in April, is
        ' still excluded.
        Assert.Equal(2, gasto_linea.FillListByFilter(Conn, #2024-03-01#, #2024-03-31#, 0, Nothing).Count)
        Limpiar()
    End Sub

    <Fact>
    Public Sub PagoTarjetaFillListByParameters_PendientesSonLosQueNingunaLiquidacionPago()
        Limpiar()
        Mapeo.Ejecutar(Conn, "INSERT INTO proceso (id, fechahora, sucursal_id) VALUES (9000, '2024-03-10', 1)")
        Mapeo.Ejecutar(Conn, "INSERT INTO pago (id, proceso_id) VALUES (9000, 9000)")
        Mapeo.Ejecutar(Conn, "INSERT INTO pago_tarjeta (id, pago_id, importe) VALUES (9000, 9000, 10), (9001, 9000, 20)")
        ' Card payment 9001 is covered by a settlement line, so only 9000 is expected as pending.
        Mapeo.Ejecutar(Conn, "INSERT INTO tarjeta_liquidacion_linea (id, tarjeta_liquidacion_id, pago_tarjeta_id, importe) VALUES (9000, 9000, 9001, 20)")
        Dim L = pago_tarjeta.FillListByParameters(Conn, #2024-03-01#, #2024-03-31#, 0, 0, False, True, False, False, True, 0, False)
        Assert.Equal(9000, L.Single.id)
        Limpiar()
    End Sub

End Class
