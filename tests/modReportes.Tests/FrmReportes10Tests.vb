Imports System.Windows.Forms
Imports modEntities
Imports modReportes

''' <summary>
''' The reports of FrmReportes.10 as the start runs them: the form opened with the report's name (its
''' setup phase), the period and filters set, Aceptar, then the listing its viewer shows. Sales are of
''' the client 990010 in May 2019.
''' </summary>
Public Class FrmReportes10Tests

    Private Const Cliente As Integer = 990010

    Private Shared Function Sql(Texto As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores))
    End Function

    ''' <summary>The viewer's listing of the report named Nombre, on the dates Desde..Hasta and the filters Filtros sets.</summary>
    Private Shared Function Listar(Nombre As String, Desde As Date, Hasta As Date, Optional Filtros As Action(Of FrmReportes) = Nothing) As String
        Dim Frm = Abrir(Nombre, Desde, Hasta)
        Filtros?.Invoke(Frm)
        Assert.Empty(Pulsar(Frm))
        Dim Texto = Listado(Frm)
        Frm.Close()
        Return Texto
    End Function

    ''' <summary>The messages Aceptar shows on the report named Nombre with Desde..Hasta and the filters Filtros sets.</summary>
    Private Shared Function Avisos(Nombre As String, Desde As Date, Hasta As Date, Optional Filtros As Action(Of FrmReportes) = Nothing) As List(Of String)
        Dim Frm = Abrir(Nombre, Desde, Hasta)
        Filtros?.Invoke(Frm)
        Dim Mensajes = Pulsar(Frm)
        Frm.Close()
        Return Mensajes
    End Function

    ''' <summary>The client and a second user, clerk, of branch 1.</summary>
    Private Shared Sub Clientes()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("INSERT INTO moneda (id, nombre) VALUES (1, 'PESOS')")
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (@p0, 'PEREZ', 'JUAN'), (2, 'GOMEZ', 'ANA')", Cliente)
        Sql("INSERT INTO usuario (id, entidad_id, usuario) VALUES (2, 2, 'clerk')")
        Sql("INSERT INTO usuario_sucursal (usuario_id, sucursal_id) VALUES (2, 1)")
    End Sub

    ''' <summary>An invoice of the client with one line of cantidad x precio, paid in cash.</summary>
    Private Shared Function Factura(fecha As Date, tipo As String, descripcion As String, cantidad As Decimal, precio As Decimal, Optional conciliado As Boolean = True,
                                    Optional ticket As String = "", Optional servicio As Integer = 0, Optional usuario As Integer = 1) As Integer
        Dim id = Sql("INSERT INTO factura (entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado, ticket_proforma) VALUES (@p0, @p1, 1, @p2, @p3, 'B', @p4, @p5, @p6)",
                     Cliente, usuario, fecha, tipo, "0001-" & fecha.Day & fecha.Hour, conciliado, ticket)
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cantidad, precio, servicio_id) VALUES (@p0, @p1, @p2, @p3, @p4)", id, descripcion, cantidad, precio, servicio)
        Sql("INSERT INTO pago (factura_id, forma_pago_id, importe) VALUES (@p0, @p1, @p2)", id, FormaPago(), cantidad * precio)
        Return id
    End Function

    Private Shared Function FormaPago() As Integer
        Dim id = Mapeo.Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT id FROM forma_pago WHERE nombre = 'EFECTIVO PRUEBA'")
        Return If(id Is Nothing, Sql("INSERT INTO forma_pago (nombre, tipo, cuenta_id) VALUES ('EFECTIVO PRUEBA', 'EFECTIVO', 11110000)"), CInt(id))
    End Function

    ''' <summary>Goods income 51100000 and expenses 42000000 (the settings' defaults), with a child each, and one entry of each in May 2019.</summary>
    Private Shared Sub Cuentas(Optional Real As Boolean = True)
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("INSERT INTO cuenta (id, madre_id, descripcion) VALUES (51100000, 0, 'INGRESOS VENTAS MERCADERIA'), (51110000, 51100000, 'VENTAS MOSTRADOR'), (42000000, 0, 'GASTOS GENERALES'), (42100000, 42000000, 'ALQUILERES')")
        Sql("INSERT INTO proceso (id, sucursal_id, usuario_id, fechahora, fecha_operacion) VALUES (9910, 1, 1, '2019-05-10', '2019-05-10'), (9911, 1, 1, '2019-05-12', '2019-05-12')")
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, sucursal_id, debe, haber, vencimiento, reg_real) VALUES (9910, 51110000, 1, 0, 1500, '2019-05-10', @p0), (9911, 42100000, 1, 400, 0, '2019-05-12', @p0), (9911, 42100000, 1, 99, 0, '2019-06-12', @p0)", Real)
        ClsEnumerados.Instancia = New ClsEnumerados
    End Sub

    ' A sale of a child of the goods income account is a product sale; an expense under 42000000 groups under it.
    <Fact>
    Public Sub EstadoResultadosAgrupaVentasYEgresosDelPeriodo()
        Cuentas()
        Dim Listado = Listar("EstadoResultados", #2019-05-01#, #2019-05-31#)
        Assert.Contains("PRODUCTOS | 1 | ", Listado)
        Assert.Contains("| 51110000 | 51100000 | 1 | VENTAS MOSTRADOR | INGRESOS VENTAS MERCADERIA | 0 | 0 | 0 | CASA CENTRAL | 0.0000 | 1500.0000 |", Listado)
        Assert.Contains("| 42100000 | 42000000 | 1 | ALQUILERES | GASTOS GENERALES | 0 | 0 | 0 | CASA CENTRAL | 400.0000 | 0.0000 |", Listado)
        Assert.DoesNotContain("99.0000", Listado)
    End Sub

    ' The semester report takes the entries not real (it passes Real = False) and the clients' current
    ' account debts due up to the end, read through the CTA CTE payment form's parent account.
    <Fact>
    Public Sub ReporteSemestralVentasEgresosYDeudasDeClientes()
        Cuentas(Real:=False)
        Clientes()
        Sql("INSERT INTO cliente (entidad_id) VALUES (@p0)", Cliente)
        Sql("INSERT INTO cuenta (id, madre_id, descripcion) VALUES (11410000, 0, 'DEUDORES POR VENTAS'), (11410001, 11410000, 'CLIENTES CTA CTE')")
        Sql("INSERT INTO forma_pago (nombre, tipo, aplicable, cuenta_id) VALUES ('CUENTA CORRIENTE', 'CTA CTE', 'CLIENTE', 11410001)")
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento, comprobante) VALUES (9910, 11410001, @p0, 1, 700, 0, '2019-05-20', 'FC 1')", Cliente)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Listado = Listar("ReporteSemestral", #2019-05-01#, #2019-05-31#)
        Assert.Contains("PRODUCTOS | 1 | ", Listado)
        Assert.Contains("| 51110000 | 51100000 | 1 | VENTAS MOSTRADOR |", Listado)
        Assert.Contains("EGRESOS | 3 | ", Listado)
        Assert.Contains("CUENTAS | 4 | ", Listado)
        Assert.Contains("700.0000 | 0.0000 |", Listado)
    End Sub

End Class
