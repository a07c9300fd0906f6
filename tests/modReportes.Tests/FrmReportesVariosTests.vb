Imports System.Windows.Forms
Imports modEntities
Imports modReportes

''' <summary>The reports of FrmReportes.Varios through the form as the start opens it, on rows in MariaDB.</summary>
Public Class FrmReportesVariosTests

    Private Shared Sub Sql(ByVal Texto As String, ByVal ParamArray Valores() As Object)
        Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores)
    End Sub

    ''' <summary>Opens the form with the report's name (its setup phase) and sets the dates of its filters.</summary>
    Private Shared Function Abrir(ByVal Nombre As String, Optional ByVal Desde As Date = Nothing, Optional ByVal Hasta As Date = Nothing) As FrmReportes
        ' A new session and enumerations instance are set before each form is built, so every
        ' opening starts from the same state whatever ran before it.
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Frm As New FrmReportes With {.NombreFuncion = Nombre}
        ' The filter controls are looked up only after Show, because the form puts them in the
        ' panel while it loads the report named in NombreFuncion.
        Frm.Show()
        Dim Panel = Filtros(Frm)
        ' An omitted date stays Nothing, which is Date.MinValue and below a DateTimePicker's
        ' MinDate, so a date may be left out only for a report whose panel has no such picker.
        If Panel.ContainsKey("Fecha1") Then CType(Panel("Fecha1"), DateTimePicker).Value = Desde
        If Panel.ContainsKey("Fecha2") Then CType(Panel("Fecha2"), DateTimePicker).Value = Hasta
        Return Frm
    End Function

    Private Shared Function Filtros(ByVal Frm As Form) As Control.ControlCollection
        ' Find searches nested controls and Single throws unless exactly one match exists. The
        ' returned collection is also indexed by control name, as with tvRubros and Fecha2 below.
        Return CType(Frm.Controls.Find("spcIzq", True).Single, SplitContainer).Panel1.Controls
    End Function

    ''' <summary>Clicks Aceptar and returns the texts of the message boxes it opened.</summary>
    Private Shared Function Aceptar(ByVal Frm As Form) As List(Of String)
        Return Mensajes(Sub() CType(Frm.Controls.Find("btnAceptar", True).Single, Button).PerformClick())
    End Function

    Private Shared Function Reporte(ByVal Frm As Form) As Telerik.Reporting.Report
        ' The form's Report instance is returned as is, so a test can check by identity whether a
        ' click replaced the report.
        Return CType(CType(Frm.Controls.Find("ReportViewer1", True).Single, Telerik.ReportViewer.WinForms.ReportViewer).Report, Telerik.Reporting.Report)
    End Function

    ''' <summary>The rows of the report's table, each as its values joined by " | ".</summary>
    Private Shared Function Filas(ByVal Frm As Form) As List(Of String)
        ' The rows come from the DataTable bound to tblDatos, so the assertions check the data the
        ' form queried, not the rendered layout.
        Dim Tabla = CType(CType(Reporte(Frm).Items.Find("tblDatos", True).Single, Telerik.Reporting.Table).DataSource, DataTable)
        ' Dates keep only the day. Decimals drop trailing zeros in the current culture, so 150.00
        ' gives "150" and 1.5 gives "1,5" as expected below. Anything else goes through
        ' Convert.ToString, so an empty text shows as nothing between two separators.
        Return Tabla.Rows.Cast(Of DataRow).Select(Function(f) String.Join(" | ", f.ItemArray.Select(Function(v) If(TypeOf v Is Date, CDate(v).ToString("yyyy-MM-dd"), If(TypeOf v Is Decimal, CDec(v).ToString("0.##"), Convert.ToString(v)))))).ToList
    End Function

    ''' <summary>Two clients (9600, 9601) with a CTA CTE payment method on account 9600, and processes of categories ASIENTO DE AJUSTE and VENTA.</summary>
    Private Shared Sub Clientes()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (9600, 'PEREZ', 'ANA'), (9601, 'GOMEZ', 'LUIS')")
        Sql("INSERT INTO forma_pago (id, nombre, tipo, aplicable, cuenta_id) VALUES (9600, 'CUENTA CORRIENTE', 'CTA CTE', 'CLIENTE', 9600)")
        Sql("INSERT INTO proceso_cat (id, descripcion) VALUES (9600, 'ASIENTO DE AJUSTE'), (9601, 'VENTA')")
        ' Process 9600 is an adjustment before 2024-03-10 with observation QUITA, 9602 is an
        ' adjustment after it, and 9601 is a sale. The tests use these three to show which rows
        ' each report keeps.
        Sql("INSERT INTO proceso (id, proceso_cat_id, fechahora, comprobante, observacion) VALUES (9600, 9600, '2024-03-05 10:00', 'AJ 1', 'QUITA'), (9601, 9601, '2024-03-01', 'FC 1', ''), (9602, 9600, '2024-03-20', 'AJ 2', '')")
    End Sub

    Private Shared Sub Linea(ByVal proceso_id As Integer, ByVal cuenta_id As Integer, ByVal entidad_id As Integer, ByVal debe As Decimal, ByVal haber As Decimal,
                             Optional ByVal vencimiento As Date = #2024-03-01#, Optional ByVal cuota As Integer = 1, Optional ByVal cuotas As Integer = 1)
        ' Every journal line is booked on branch 1. Due date and installment default to a single
        ' installment due 2024-03-01.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento, cuota, cuotas) VALUES (@p0, @p1, @p2, 1, @p3, @p4, @p5, @p6, @p7)",
            proceso_id, cuenta_id, entidad_id, debe, haber, vencimiento, cuota, cuotas)
    End Sub

    ' Only the adjustment entries on the credit account, up to the date.
    <Fact>
    Public Sub AjustesCreditos_AjustesDeLaCuentaCorrienteHastaLaFecha()
        Clientes()
        Linea(9600, 9600, 9600, 0, 150)
        Linea(9600, 9700, 9600, 150, 0)
        Linea(9601, 9600, 9601, 900, 0)
        Linea(9602, 9600, 9601, 0, 40)
        Dim Frm = Abrir("AjustesCreditos", #2024-03-10#)
        Assert.Equal("Ajustes de Creditos", Frm.Text)
        Aceptar(Frm)
        Assert.Equal({"2024-03-05 | AJ 1 | PEREZ ANA | QUITA | 0 | 150"}, Filas(Frm))
        Frm.Close()
    End Sub

    ' The installments of the credit account that fall due in the period.
    <Fact>
    Public Sub CaidaDeCartera_CuotasQueVencenEnElPeriodo()
        Clientes()
        ' Installment 1 of 3 falls due in March and is listed as "1/3". Installment 2 falls due in
        ' April, the credit line of 100 is not a due amount, and the debit of 500 is on account
        ' 9700, so none of those appear.
        Linea(9601, 9600, 9601, 300, 0, #2024-03-10#, 1, 3)
        Linea(9601, 9600, 9601, 300, 0, #2024-04-10#, 2, 3)
        Linea(9601, 9600, 9600, 0, 100, #2024-03-15#)
        Linea(9601, 9700, 9600, 500, 0, #2024-03-15#)
        Dim Frm = Abrir("CaidaDeCartera", #2024-03-01#, #2024-03-31#)
        Aceptar(Frm)
        Assert.Equal({"2024-03-10 | GOMEZ LUIS | FC 1 | 1/3 | 300"}, Filas(Frm))
        Frm.Close()
    End Sub

    ' The orders of the period of the branch chosen, or of all with (TODAS).
    <Fact>
    Public Sub OrdenEntregaCliente_OrdenesDelPeriodoPorSucursal()
        Clientes()
        Sql("INSERT INTO sucursal (id, empresa_id, nombre) VALUES (2, 1, 'NORTE')")
        ' OE-1 is on branch 1 in March, OE-2 on branch 2 in March, and OE-3 on branch 1 in April.
        ' The first run shows only OE-1, whose quantities 2 + 3 add up to the 5 shown.
        Sql("INSERT INTO orden_entrega (id, nro_orden, fechahora, fecha_entrega, entidad_id, sucursal_id, nro_factura) VALUES (9600, 'OE-1', '2024-03-05', '2024-03-08', 9600, 1, 'FC 1'), (9601, 'OE-2', '2024-03-06', '2024-03-09', 9601, 2, ''), (9602, 'OE-3', '2024-04-06', NULL, 9600, 1, '')")
        Sql("INSERT INTO orden_entrega_linea (orden_entrega_id, cantidad) VALUES (9600, 2), (9600, 3), (9601, 1)")
        Dim Frm = Abrir("OrdenEntregaCliente", #2024-03-01#, #2024-03-31#)
        Aceptar(Frm)
        Assert.Equal({"PEREZ ANA | OE-1 | 2024-03-05 | 2024-03-08 | FC 1 | 5"}, Filas(Frm))
        ' The test relies on the panel having a single combo whose first entry is (TODAS).
        ' Choosing it adds OE-2, and the rows come out in client-name order.
        Filtros(Frm).OfType(Of ComboBox).Single.SelectedIndex = 0
        Aceptar(Frm)
        Assert.Equal({"GOMEZ LUIS | OE-2 | 2024-03-06 | 2024-03-09 |  | 1", "PEREZ ANA | OE-1 | 2024-03-05 | 2024-03-08 | FC 1 | 5"}, Filas(Frm))
        Frm.Close()
    End Sub

    ' With no category checked every product counts; the deposits are those of the branch, or the one chosen; their quantities and units in stock.
    <Fact>
    Public Sub StockValorizadoCombinacion_StockDeLaSucursalOElDepositoPorSuCosto()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("INSERT INTO sucursal (id, empresa_id, nombre) VALUES (2, 1, 'NORTE')")
        Sql("INSERT INTO sector (id, nombre, sucursal_id) VALUES (9600, 'LOCAL', 1), (9601, 'NORTE', 2)")
        Sql("INSERT INTO deposito (id, nombre, sector_id) VALUES (9600, 'SALON', 9600), (9601, 'FONDO', 9600), (9602, 'NORTE', 9601)")
        Sql("INSERT INTO rubro (id, descripcion) VALUES (9600, 'BEBIDAS'), (9601, 'LIMPIEZA')")
        Sql("INSERT INTO producto (id, descripcion, rubro_id) VALUES (9600, 'AGUA', 9600), (9601, 'JABON', 9601), (9602, 'SODA', 9600), (9603, 'BALDE', 9601)")
        ' Product 9603 (BALDE) has units 9600 and 9601 bought into the branch 1 deposits, unit
        ' 9602 bought and then sold, and unit 9603 in branch 2. That leaves 4 + 3 = 7.
        Sql("INSERT INTO producto_stk (id, producto_id, cantidad, vendido) VALUES (9600, 9603, 4, 0), (9601, 9603, 3, 0), (9602, 9603, 2, 1), (9603, 9603, 5, 0)")
        Sql("INSERT INTO movimiento_estado (id, nombre, efecto) VALUES (9600, 'COMPRA', 'INGRESO'), (9601, 'VENTA', 'EGRESO')")
        Sql("INSERT INTO movimiento (fechahora, producto_stk_id, deposito_id, movimiento_estado_id) VALUES ('2024-03-01', 9600, 9600, 9600), ('2024-03-01', 9601, 9601, 9600), ('2024-03-01', 9602, 9600, 9600), ('2024-03-02', 9602, 9600, 9601), ('2024-03-01', 9603, 9602, 9600)")
        Sql("INSERT INTO producto_cantidad (producto_id, deposito_id, cantidad) VALUES (9600, 9600, 4), (9600, 9601, 6), (9600, 9602, 50), (9601, 9600, 2), (9602, 9602, 7)")
        Sql("INSERT INTO tipo_producto_calculo (id, tipo) VALUES (9600, 'COSTO BRUTO'), (9601, 'UTILIDAD')")
        ' Only the COSTO BRUTO amount is used: AGUA gives 4 + 6 = 10 in the branch 1 deposits,
        ' times 1.5 = 15. The 50 in deposit 9602 and the UTILIDAD of 30 are ignored, and SODA only
        ' has stock in branch 2.
        Sql("INSERT INTO producto_calculo (producto_id, tipo_producto_calculo_id, importe) VALUES (9600, 9600, 1.5), (9600, 9601, 30), (9601, 9600, 10), (9603, 9600, 100)")
        Dim Frm = Abrir("StockValorizadoCombinacion")
        Aceptar(Frm)
        Assert.Equal({"AGUA | BEBIDAS | 10 | 1,5 | 15", "BALDE | LIMPIEZA | 7 | 100 | 700", "JABON | LIMPIEZA | 2 | 10 | 20"}, Filas(Frm))
        Dim Arbol = CType(Filtros(Frm)("tvRubros"), TreeView)
        Arbol.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text.Contains("LIMPIEZA")).Checked = True
        Dim Combos = Filtros(Frm).OfType(Of ComboBox).ToList
        ' The second combo chooses the deposit. With LIMPIEZA checked and deposit 9600, BALDE
        ' keeps only unit 9600, giving 4 × 100 = 400, while JABON's 2 were already in that
        ' deposit.
        Combos(1).SelectedValue = 9600
        Aceptar(Frm)
        Assert.Equal({"BALDE | LIMPIEZA | 4 | 100 | 400", "JABON | LIMPIEZA | 2 | 10 | 20"}, Filas(Frm))
        Frm.Close()
    End Sub

    ' Per person and day, the first and last mark; a period that ends before it starts is refused.
    <Fact>
    Public Sub ReporteAsistenciasANVIZ_EntradaYSalidaPorDia()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("INSERT INTO asistencia (usuario_id, fechahora) VALUES (1, '2024-03-04 08:02'), (1, '2024-03-04 12:30'), (1, '2024-03-04 17:01'), (1, '2024-03-05 08:10'), (1, '2024-04-01 08:00')")
        Dim Frm = Abrir("ReporteAsistenciasANVIZ", #2024-03-01#, #2024-03-31#)
        Aceptar(Frm)
        ' On 2024-03-04 the three marks give first 08:02, last 17:01 and count 3. The single mark
        ' on 2024-03-05 is both first and last, and the April mark is outside the period.
        Assert.Equal({"ADMINISTRADOR  | 2024-03-04 | 08:02:00 | 17:01:00 | 3", "ADMINISTRADOR  | 2024-03-05 | 08:10:00 | 08:10:00 | 1"}, Filas(Frm))
        Dim Anterior = Reporte(Frm)
        CType(Filtros(Frm)("Fecha2"), DateTimePicker).Value = #2024-02-01#
        Assert.Equal({"La fecha 'Desde' debe ser anterior a la fecha 'Hasta'"}, Aceptar(Frm))
        ' After the date check refuses the range, the viewer still holds the previous report.
        Assert.Same(Anterior, Reporte(Frm))
        Frm.Close()
    End Sub

End Class
