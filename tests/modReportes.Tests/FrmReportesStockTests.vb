Imports System.Windows.Forms
Imports modEntities
Imports modReportes

''' <summary>The stock, control, price-list and category reports of FrmReportes.Stock through the form as the start opens it, on rows in MariaDB.</summary>
Public Class FrmReportesStockTests

    Private Shared Sub Sql(ByVal Texto As String, ByVal ParamArray Valores() As Object)
        Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores)
    End Sub

    ''' <summary>Group G1 of the branch with deposits D1 (first) and D2 (inactive), rubros ALMACEN and its child BEBIDAS, product GASEOSA.</summary>
    Private Shared Sub Datos()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("INSERT INTO sector (id, nombre, tipo, sucursal_id) VALUES (9700, 'SALON', 'VENTA', 1)")
        Sql("INSERT INTO deposito (id, nombre, sector_id, tipo) VALUES (9700, 'D1', 9700, 'VENTA'), (9701, 'D2', 9700, 'VENTA')")
        Sql("INSERT INTO grupo_dep (id, descripcion, sucursal_id) VALUES (9700, 'G1', 1)")
        Sql("INSERT INTO grupo_dep_deposito (grupo_dep_id, deposito_id, orden, activo) VALUES (9700, 9700, 1, 1), (9700, 9701, 2, 0)")
        Sql("INSERT INTO rubro (id, descripcion, rubro_padre_id) VALUES (9700, 'ALMACEN', 0), (9701, 'BEBIDAS', 9700)")
        Sql("INSERT INTO producto (id, cod_bar, descripcion, rubro_id, stock_minimo) VALUES (9700, 'G1', 'GASEOSA', 9701, 10)")
        ClsEnumerados.Instancia = New ClsEnumerados
    End Sub

    ''' <summary>AGUA (minimum 10) in units: 4 in D1, 3 in D2, and 2 sold out of D1.</summary>
    Private Shared Sub Unidades()
        Sql("INSERT INTO producto (id, cod_bar, descripcion, rubro_id, stock_minimo, es_producto_stk) VALUES (9701, 'A1', 'AGUA', 9701, 10, 1)")
        Sql("INSERT INTO producto_stk (id, producto_id, cantidad, vendido) VALUES (9700, 9701, 4, 0), (9701, 9701, 3, 0), (9702, 9701, 2, 1)")
        Sql("INSERT INTO movimiento_estado (id, nombre, efecto) VALUES (9700, 'COMPRA', 'INGRESO'), (9701, 'VENTA', 'EGRESO')")
        Sql("INSERT INTO movimiento (fechahora, producto_stk_id, deposito_id, movimiento_estado_id) VALUES ('2024-03-01', 9700, 9700, 9700), ('2024-03-01', 9701, 9701, 9700), ('2024-03-01', 9702, 9700, 9700), ('2024-03-02', 9702, 9700, 9701)")
    End Sub

    ''' <summary>Opens the form as the start does (its Load adds the filters) and sets the period in its date filters.</summary>
    Private Shared Function Abrir(ByVal Nombre As String, Optional ByVal Desde As Date = #2024-03-01#, Optional ByVal Hasta As Date = #2024-03-31#) As FrmReportes
        Dim Frm As New FrmReportes With {.NombreFuncion = Nombre}
        Frm.Show()
        For Each C As Control In Panel(Frm).Controls
            If C.Name = "Fecha1" Then CType(C, DateTimePicker).Value = Desde
            If C.Name = "Fecha2" Then CType(C, DateTimePicker).Value = Hasta
        Next
        Return Frm
    End Function

    Private Shared Function Panel(ByVal Frm As Form) As Control
        Return CType(Frm.Controls.Find("spcIzq", True).Single, SplitContainer).Panel1
    End Function

    ''' <summary>Clicks Aceptar and returns the texts of the message boxes it opened.</summary>
    Private Shared Function Aceptar(ByVal Frm As Form) As List(Of String)
        Return Dialogos.Mensajes(Sub() CType(Frm.Controls.Find("btnAceptar", True).Single, Button).PerformClick())
    End Function

    Private Shared Function Reporte(ByVal Frm As Form) As Telerik.Reporting.Report
        Return CType(CType(Frm.Controls.Find("ReportViewer1", True).Single, Telerik.ReportViewer.WinForms.ReportViewer).Report, Telerik.Reporting.Report)
    End Function

    Private Shared Function Listado(ByVal Frm As Form) As String
        Return CType(Frm.Controls.Find("ReportViewer1", True).Single, Telerik.ReportViewer.WinForms.ReportViewer).Listado
    End Function

    Private Shared Function Filas(ByVal Origen As Object) As List(Of Object)
        If TypeOf Origen Is DataTable Then Return CType(Origen, DataTable).Rows.Cast(Of Object).ToList
        Return CType(Origen, IEnumerable).Cast(Of Object).ToList
    End Function

    Private Shared Function Datos(ByVal Frm As Form, ByVal Item As String) As List(Of Object)
        Return Filas(CType(Reporte(Frm).Items.Find(Item, True).Single, Telerik.Reporting.DataItem).DataSource)
    End Function

    Private Shared Sub TildarRubro(ByVal Frm As Form, ByVal Texto As String)
        Dim Arbol = CType(Panel(Frm).Controls("tvRubros"), TreeView)
        For Each N In Todos(Arbol.Nodes)
            If N.Text.Contains(Texto) Then N.Checked = True
        Next
    End Sub

    Private Shared Function Todos(ByVal Nodos As TreeNodeCollection) As IEnumerable(Of TreeNode)
        Return Nodos.Cast(Of TreeNode).SelectMany(Function(n) {n}.Concat(Todos(n.Nodes)))
    End Function

    ''' <summary>The daily control sheet: one empty row a day for each active deposit of the group chosen; no group, no report.</summary>
    <Fact>
    Public Sub CargaControlDiario_UnaFilaPorDiaYDepositoActivoDelGrupo()
        Datos()
        Dim Frm = Abrir("CargaControlDiario", #2024-03-01#, #2024-03-03#)
        Dim Grupos = Panel(Frm).Controls.OfType(Of ComboBox).Single
        Grupos.SelectedIndex = -1
        Assert.Equal({"Debe elegir un grupo para poder listar los controles diarios."}, Aceptar(Frm))
        Assert.Null(Reporte(Frm))
        Grupos.SelectedIndex = 0
        Aceptar(Frm)
        Dim Controles = Datos(Frm, "Crosstab1").Cast(Of control_deposito).ToList
        Assert.Equal({#2024-03-01#, #2024-03-02#, #2024-03-03#}, Controles.Select(Function(c) c.fecha))
        Assert.True(Controles.All(Function(c) c.deposito_id = 9700 AndAlso c.v_deposito_nombre = "D1"))
        Frm.Close()
    End Sub

    ''' <summary>The errors of the counts corrected in the period, with the group of the deposit counted.</summary>
    <Fact>
    Public Sub ResumenErroresStock_ErroresDeLosControlesConSuGrupo()
        Datos()
        Sql("INSERT INTO control_deposito (id, fecha, deposito_id, grupo_dep_id, usuario_id) VALUES (9700, '2024-03-05 10:00', 9700, 9700, 1)")
        Sql("INSERT INTO control_deposito_diferencia (control_deposito_id, error_stock_id, fecha_correccion) VALUES (9700, 3, '2024-03-06'), (9700, 4, '2024-04-06')")
        Dim Frm = Abrir("ResumenErroresStock")
        Aceptar(Frm)
        Assert.Contains("c_id | c_fecha | c_confir | c_grupo | c_nombre_grupo | c_orden | b_error", Listado(Frm))
        Assert.Contains("9700 | 5/3/2024 10:00:00 a. m. | 1/1/0001 12:00:00 a. m. | 9700 | G1 | 1 | 3", Listado(Frm))
        Assert.DoesNotContain("| 4" & vbCrLf, Listado(Frm))
        Frm.Close()
    End Sub

    ''' <summary>A start after the end is refused before any report is built.</summary>
    <Fact>
    Public Sub ControlesStock_DesdePosteriorAHastaAvisa()
        Datos()
        Dim Frm = Abrir("ControlesStock", #2024-03-10#, #2024-03-01#)
        Assert.Equal({"La fecha 'Desde' debe ser anterior a la fecha 'Hasta'"}, Aceptar(Frm))
        Assert.Null(Reporte(Frm))
        Frm.Close()
    End Sub

    ''' <summary>Every user's counts, grouped by deposit group: a count done for another responsible lists once.</summary>
    <Fact>
    Public Sub ControlesStockUsuarios_ConteosDeTodosLosUsuarios()
        Datos()
        Sql("INSERT INTO usuario (id, entidad_id, usuario) VALUES (9700, 1, 'ana')")
        Sql("INSERT INTO control_deposito (id, fecha, confirmado, deposito_id, grupo_dep_id, usuario_id, responsable_id, sistema, fisico) VALUES (9700, '2024-03-05 10:00', '2024-03-05 10:30', 9700, 9700, 1, 9700, 5, 4), (9701, '2024-04-05', NULL, 9700, 9700, 1, 1, 1, 1)")
        Dim Frm = Abrir("ControlesStockUsuarios")
        Aceptar(Frm)
        Dim Fila = Datos(Frm, "ctbConteos").Single
        Assert.Equal({"30", "admin", "ana", "G1", "D1", "4"}, {CStr(Fila.vDuracion), Fila.vUsuario, Fila.vResponsable, Fila.vGrupo, Fila.v_deposito_NombreDesc, CDec(Fila.fisico).ToString("0")})
        Frm.Close()
    End Sub

    ''' <summary>Each deposit's count takes the entries since its own previous count: D1 confirmed at 10:00 does not cut D2's window.</summary>
    <Fact>
    Public Sub ControlesDiarios_IngresosDesdeElConteoAnteriorDelDeposito()
        Datos()
        Sql("INSERT INTO producto_stk (id, producto_id, cantidad) VALUES (9700, 9700, 1), (9701, 9700, 1), (9702, 9700, 1)")
        Sql("INSERT INTO movimiento_estado (id, nombre, efecto) VALUES (9700, 'COMPRA', 'INGRESO')")
        Sql("INSERT INTO control_deposito (fecha, confirmado, deposito_id, grupo_dep_id) VALUES ('2024-03-05 08:00', '2024-03-05 10:00', 9700, 9700), ('2024-03-05 08:00', '2024-03-05 12:00', 9701, 9700)")
        Sql("INSERT INTO movimiento (fechahora, producto_stk_id, deposito_id, movimiento_estado_id, remito_id) VALUES ('2024-03-05 09:00', 9700, 9700, 9700, 1), ('2024-03-05 09:00', 9701, 9701, 9700, 1), ('2024-03-05 11:00', 9702, 9701, 9700, 1)")
        Dim Frm = Abrir("ControlesDiarios", #2024-03-05#, #2024-03-05#)
        Aceptar(Frm)
        Assert.Equal({"D1 1", "D2 2"}, Datos(Frm, "Crosstab1").Select(Function(f) f.v_deposito_nombre & " " & f.v_remitosS))
        Frm.Close()
    End Sub

    ''' <summary>The stock write-offs of the period; with the reconciled filter hidden, the reconciled ones.</summary>
    <Fact>
    Public Sub BajaStock_LineasDeLasBajasDelPeriodo()
        Datos()
        Sql("INSERT INTO factura (id, tipo_factura, nro_factura, fecha, usuario_id, conciliado, observacion) VALUES (9700, 'BAJA DE STOCK', 'B-1', '2024-03-05', 1, 1, 'ROTURA'), (9701, 'BAJA DE STOCK', 'B-2', '2024-03-06', 1, 0, 'VENCIDO'), (9702, 'VENTA', 'F-1', '2024-03-06', 1, 1, '')")
        Sql("INSERT INTO factura_linea (factura_id, producto_id, cantidad) VALUES (9700, 9700, 2), (9701, 9700, 3), (9702, 9700, 9)")
        Dim Frm = Abrir("BajaStock")
        Aceptar(Frm)
        Assert.Equal({"B-1 GASEOSA 2 ROTURA"}, Datos(Frm, "tblDatos").Cast(Of DataRow).Select(Function(f) String.Join(" ", f("Comprobante"), f("Producto"), CDec(f("Cantidad")).ToString("0"), f("Motivo"))))
        Frm.Close()
    End Sub

    ''' <summary>The price list opens with no filters: the active products with their retail price.</summary>
    <Fact>
    Public Sub ListaPreciosProductos_ProductosConSuPrecio()
        Datos()
        Sql("INSERT INTO tipo_producto_calculo (id, tipo) VALUES (9700, 'COSTO BRUTO'), (9701, 'UTILIDAD')")
        Sql("INSERT INTO producto_calculo (producto_id, tipo_producto_calculo_id, importe) VALUES (9700, 9700, 100), (9700, 9701, 50)")
        Sql("INSERT INTO producto (id, cod_bar, descripcion, rubro_id, baja) VALUES (9701, 'X', 'VIEJO', 9701, 1)")
        Dim Frm As New FrmReportes With {.NombreFuncion = "ListaPreciosProductos"}
        Frm.Show()
        Dim Fila = Datos(Frm, "tblDatos").Single
        Assert.Equal({"BEBIDAS", "GASEOSA", "150.00"}, {Fila.Rubro, Fila.Producto, CDec(Fila.Precio).ToString("0.00", Globalization.CultureInfo.InvariantCulture)})
        Frm.Close()
    End Sub

    ''' <summary>The category tree, each child after its parent with its path.</summary>
    <Fact>
    Public Sub ReporteArbolRubros_ArbolConSusCaminos()
        Datos()
        Dim Frm = Abrir("ReporteArbolRubros")
        Aceptar(Frm)
        Assert.Equal({"ALMACEN", "ALMACEN -> BEBIDAS"}, Datos(Frm, "tblDatos").Select(Function(f) CStr(f.Rubro)))
        Frm.Close()
    End Sub

    ''' <summary>Stock and minimum and purchases: the stock (quantities and units in stock), the units bought in the period and what is missing to the minimum, for the categories ticked; none ticked, no report.</summary>
    <Fact>
    Public Sub StockMinimoCompras_StockMinimoCompradoYFaltante()
        Datos()
        Unidades()
        Sql("INSERT INTO producto_cantidad (producto_id, deposito_id, cantidad) VALUES (9700, 9700, 4)")
        Sql("INSERT INTO factura (id, tipo_factura, fecha, sucursal_id) VALUES (9700, 'COMPRA', '2024-03-05', 1), (9701, 'COMPRA', '2024-05-05', 1)")
        Sql("INSERT INTO factura_linea (factura_id, producto_id, cantidad) VALUES (9700, 9700, 6), (9701, 9700, 1)")
        Dim Frm = Abrir("StockMinimoCompras")
        Aceptar(Frm)
        Assert.Null(Reporte(Frm))
        TildarRubro(Frm, "BEBIDAS")
        Aceptar(Frm)
        Assert.Equal({"AGUA 7 10 0 3", "GASEOSA 4 10 6 6"}, Datos(Frm, "tblDatos").Cast(Of DataRow).Select(Function(f) f("Producto") & " " & String.Join(" ", {"Stock", "StockMinimo", "Comprado", "Faltante"}.Select(Function(c) CDec(f(c)).ToString("0")))))
        Frm.Close()
    End Sub

    ''' <summary>Stock analysis of the categories ticked: a product counted once, its stock against its minimum; "Sin Proveedor" alone keeps the products without a supplier.</summary>
    <Fact>
    Public Sub AnalisisDeStock_ProductoUnaVezConSuFaltante()
        Datos()
        Sql("INSERT INTO producto_cantidad (producto_id, deposito_id, cantidad) VALUES (9700, 9700, 4)")
        Dim Frm = Abrir("AnalisisDeStock")
        TildarRubro(Frm, "ALMACEN")
        Aceptar(Frm)
        Dim Fila = Datos(Frm, "Crosstab1").Single
        Assert.Equal({"GASEOSA", "4", "10", "6"}, {Fila.descripcion, CDec(Fila.TotCantidad).ToString("0"), CDec(Fila.stockminimo).ToString("0"), CDec(Fila.cantidadFaltante).ToString("0")})
        Sql("INSERT INTO entidad (id, apellido) VALUES (9700, 'SODERIA SA')")
        Sql("INSERT INTO proveedor (id, entidad_id, razon_social) VALUES (9700, 9700, 'SODERIA SA')")
        Sql("INSERT INTO producto (id, cod_bar, descripcion, rubro_id) VALUES (9702, 'S1', 'SODA', 9701)")
        Sql("INSERT INTO tipo_producto_calculo (id, tipo) VALUES (9700, 'CODIGO')")
        Sql("INSERT INTO producto_calculo (producto_id, tipo_producto_calculo_id, proveedor_id) VALUES (9702, 9700, 9700)")
        ClsEnumerados.Instancia = New ClsEnumerados
        Aceptar(Frm)
        Reporte(Frm).ReportParameters("parProveedor").Value = New Integer() {0}
        Telerik.Reporting.Processing.ReportProcessor.Listar(Reporte(Frm))
        Assert.Equal({"GASEOSA"}, Datos(Frm, "Crosstab1").Select(Function(f) CStr(f.descripcion)))
        Frm.Close()
    End Sub

    ''' <summary>Stock minimum of the session's branch: a product's units in stock in one row, and a product without units (its whole minimum missing) in one list.</summary>
    <Fact>
    Public Sub StockMinimo_UnidadesYProductosSinStock()
        Datos()
        Unidades()
        Sql("INSERT INTO propiedad (id, nombre, pertenece, tipo) VALUES (9700, 'Color', 'PRODUCTO', 'SELECCION')")
        Sql("INSERT INTO propiedad_producto (producto_id, propiedad_id, valor) VALUES (9701, 9700, 'AZUL')")
        Dim Frm = Abrir("StockMinimo")
        TildarRubro(Frm, "BEBIDAS")
        Aceptar(Frm)
        Assert.Equal({"AGUA 7 3", "GASEOSA 0 10"}, Datos(Frm, "ctbStock").Select(Function(f) f.descripcion & " " & CDec(f.cantidad).ToString("0") & " " & CDec(f.faltante).ToString("0")).OrderBy(Function(x) x))
        ' The properties to show are chosen by name, as the viewer passes them.
        Reporte(Frm).ReportParameters("parPropiedadesMostrar").Value = New String() {"COLOR"}
        Telerik.Reporting.Processing.ReportProcessor.Listar(Reporte(Frm))
        Assert.Equal({"AGUA AZUL", "GASEOSA "}, Datos(Frm, "ctbStock").Select(Function(f) f.descripcion & " " & f.vPropiedadValor).OrderBy(Function(x) x))
        Frm.Close()
    End Sub

    ''' <summary>The listing of the report Nombre run on Desde..Hasta (Filtrar sets its other filters), its form closed.</summary>
    Private Shared Function Listar(ByVal Nombre As String, Optional ByVal Desde As Date = #2024-03-01#, Optional ByVal Hasta As Date = #2024-03-31#, Optional ByVal Filtrar As Action(Of FrmReportes) = Nothing) As String
        Dim Frm = Formulario.Abrir(Nombre, Desde, Hasta)
        Filtrar?.Invoke(Frm)
        Formulario.Pulsar(Frm)
        Dim Texto = Formulario.Listado(Frm)
        Frm.Close()
        Return Texto
    End Function

    ''' <summary>Seller 2 (ana, GOMEZ ANA) of the branch besides the session's admin, and client 50 (PEREZ JUAN).</summary>
    Private Shared Sub Vendedora()
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (2, 'GOMEZ', 'ANA'), (50, 'PEREZ', 'JUAN')")
        Sql("INSERT INTO usuario (id, entidad_id, usuario) VALUES (2, 2, 'ana')")
        Sql("INSERT INTO usuario_sucursal (usuario_id, sucursal_id) VALUES (2, 1)")
        Sql("INSERT INTO rol (id, nombre) VALUES (1, 'VENDEDOR')")
        Sql("INSERT INTO usuario_rol (usuario_id, rol_id) VALUES (2, 1)")
        ClsEnumerados.Instancia = New ClsEnumerados
    End Sub

    ''' <summary>The seller's visits of the day: a client's sales of that day in one row.</summary>
    <Fact>
    Public Sub VisitasVendedor_VentasDelDiaPorCliente()
        Vendedora()
        Sql("INSERT INTO factura (entidad_id, usuario_id, fecha, tipo_factura) VALUES (50, 2, '2024-03-05 10:00', 'VENTA'), (50, 2, '2024-03-05 12:00', 'VENTA'), (50, 2, '2024-03-06', 'VENTA')")
        Assert.Contains("ana | PEREZ JUAN | 5/3/2024 10:00:00 a. m. | 5/3/2024 12:00:00 p. m. | 2", Listar("VisitasVendedor", #2024-03-05#))
    End Sub

    ''' <summary>The balance of the current accounts up to the day, of the clients of the provinces ticked (all at the start).</summary>
    <Fact>
    Public Sub CtaCteMayorista_SaldoHastaLaFecha()
        Sql("INSERT INTO provincia (id, nombre) VALUES (5, 'CORDOBA')")
        Sql("INSERT INTO localidad (id, nombre, provincia_id) VALUES (50, 'RIO CUARTO', 5)")
        Sql("INSERT INTO entidad (id, apellido, nombre, localidad_id) VALUES (50, 'PEREZ', 'JUAN', 50)")
        Sql("INSERT INTO forma_pago (id, nombre, tipo, cuenta_id) VALUES (1, 'CUENTA CORRIENTE', 'CTA CTE', 11310000)")
        Sql("INSERT INTO proceso (id, sucursal_id, usuario_id, fechahora) VALUES (1, 1, 1, '2024-03-05'), (2, 1, 1, '2024-04-05')")
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, debe, haber) VALUES (1, 11310000, 50, 1000, 0), (2, 11310000, 50, 0, 400)")
        Assert.Contains("PEREZ JUAN | RIO CUARTO | CORDOBA | 1000,0000 | 0,0000 | 1000,0000", Listar("CtaCteMayorista"))
    End Sub

    ''' <summary>The units marked in the period, by day and category.</summary>
    <Fact>
    Public Sub ReporteResumenMarcacion_UnidadesDelPeriodoPorDiaYRubro()
        Datos()
        Sql("INSERT INTO producto_stk (producto_id, cantidad, fecha_alta) VALUES (9700, 3, '2024-03-05 10:00'), (9700, 2, '2024-03-05 11:00'), (9700, 1, '2024-04-05')")
        Assert.Contains("5/3/2024 12:00:00 a. m. | BEBIDAS | 2 | 5,000", Listar("ReporteResumenMarcacion"))
    End Sub

    ''' <summary>The flat price list opens with no filters: each product with its retail price.</summary>
    <Fact>
    Public Sub ListaPreciosProductosPlana_ProductosConSuPrecio()
        Datos()
        Sql("INSERT INTO tipo_producto_calculo (id, tipo) VALUES (9700, 'COSTO BRUTO'), (9701, 'UTILIDAD')")
        Sql("INSERT INTO producto_calculo (producto_id, tipo_producto_calculo_id, importe) VALUES (9700, 9700, 100), (9700, 9701, 50)")
        Assert.Contains("G1 | GASEOSA | 150,00", AlAbrir("ListaPreciosProductosPlana"))
    End Sub

    ''' <summary>The counts of the day up to the hour chosen, with their difference.</summary>
    <Fact>
    Public Sub ControlDiarioStock_ConteosDelDiaHastaLaHora()
        Datos()
        Sql("INSERT INTO control_deposito (id, fecha, confirmado, deposito_id, grupo_dep_id, usuario_id, sistema, fisico) VALUES (9700, '2024-03-05 10:00', '2024-03-05 10:30', 9700, 9700, 1, 5, 4), (9701, '2024-03-05 20:00', NULL, 9700, 9700, 1, 1, 1), (9702, '2024-03-04 10:00', NULL, 9700, 9700, 1, 1, 1)")
        Dim Texto = Listar("ControlDiarioStock", #2024-03-05 12:00#)
        Assert.Contains("G1 | D1 | 10:00 a. m. | admin | 5,000 | 4,000 | 0,000 | -1,000 | True", Texto)
        Assert.Equal(1, Texto.Split(CChar(vbLf)).Count(Function(l) l.Contains("| D1 |")))
    End Sub

    ''' <summary>The inventory errors by day of the user responsible: the session's own, or the one picked among the branch's users.</summary>
    <Fact>
    Public Sub ReporteErroresInventarioUsuario_ErroresPorDiaDelResponsable()
        Vendedora()
        Sql("INSERT INTO error_stock (id, descripcion, tipo) VALUES (3, 'Falta (u.)', 'CONTEO'), (4, 'Sobra', 'CONTEO')")
        Sql("INSERT INTO inventario_diferencia (fechahora, tipo, error_stock_id, usuario_diferencia_id) VALUES ('2024-03-05 10:00', 'INVENTARIO', 3, 1), ('2024-03-05 11:00', 'SERVICIO', 3, 1), ('2024-03-06', 'INVENTARIO', 4, 2), ('2024-04-06', 'INVENTARIO', 4, 1)")
        Dim Propios = Listar("ReporteErroresInventarioUsuario")
        Assert.Contains("5/3/2024 12:00:00 a. m. |  | 2", Propios)
        Assert.DoesNotContain("Sobra", Propios)
        Dim DeAna = Listar("ReporteErroresInventarioVendedores", Filtrar:=Sub(f) CType(Formulario.Control(f, "cbxUsuarios"), ComboBox).SelectedIndex = 1)
        Assert.Contains("Responsable Error: GOMEZ, ANA", DeAna)
        Assert.Contains("id | fecha_correccion | vNotificacionDiferencia | v_total_4Sobra", DeAna)
        Assert.Contains("6/3/2024 12:00:00 a. m. |  | 1", DeAna)
    End Sub

    ''' <summary>
    ''' The delivery notes of the period that moved goods out of or into the first deposit (D1); a line given only by its
    ''' stock unit shows the unit's product.
    ''' </summary>
    <Fact>
    Public Sub ResumenMovimientoReposicion_EgresosEIngresosDelDeposito()
        Datos()
        Unidades()
        Sql("INSERT INTO remito (id, num_remito, fechahora) VALUES (1, 'R-1', '2024-03-05'), (2, 'R-2', '2024-03-06'), (3, 'R-3', '2024-04-06')")
        Sql("INSERT INTO remito_linea (id, remito_id, producto_id, deposito_origen_id, deposito_destino_id, cantidad) VALUES (1, 1, 9700, 9700, 9701, 3), (2, 2, 9700, 9701, 9700, 2), (3, 3, 9700, 9700, 9701, 7)")
        Sql("INSERT INTO remito_linea (id, remito_id, producto_stk_id, deposito_origen_id, deposito_destino_id, cantidad) VALUES (4, 1, 9700, 9700, 9701, 1)")
        Dim Texto = Listar("ResumenMovimientoReposicion")
        Assert.Contains("9700 | EGRESO | 1 | 1 | 9700 | 9700 | 9701 | D2 | D1 | R-1 | G1 | GASEOSA | 0 | 3,000", Texto)
        Assert.Contains("9700 | INGRESO | 2 | 2 | 9700 |", Texto)
        Assert.Contains("9700 | EGRESO | 4 | 1 | 9701 | 9700 | 9701 | D2 | D1 | R-1 | A1 | AGUA | 0 | 1,000", Texto)
        Assert.DoesNotContain("R-3", Texto)
    End Sub

    ''' <summary>The seller's units sold and returned (credit notes of a return) by product, in columns of seven days.</summary>
    <Fact>
    Public Sub ReporteCantidadDeProductosVendidosYDevueltos_VendidosYDevueltosDelVendedor()
        Datos()
        Vendedora()
        Sql("INSERT INTO zona (id, codigo, nombre) VALUES (1, 'Z1', 'CENTRO')")
        Sql("INSERT INTO cliente_sucursal (id, cliente_id, nombre, zona_id) VALUES (1, 50, 'LOCAL', 1)")
        Sql("INSERT INTO factura (id, entidad_id, cliente_sucursal_id, usuario_id, fecha, tipo_factura) VALUES (1, 50, 1, 2, '2024-03-05', 'VENTA'), (2, 50, 1, 2, '2024-03-06', 'NOTA DE CREDITO'), (3, 50, 1, 2, '2024-04-06', 'VENTA')")
        Sql("INSERT INTO factura_linea (factura_id, producto_id, cantidad) VALUES (1, 9700, 5), (2, 9700, 2), (3, 9700, 9)")
        Sql("INSERT INTO cred_deb_origen (id, tipo, factura_id) VALUES (1, 'DEVOLUCION', 1)")
        Sql("INSERT INTO cred_deb (factura_id, cred_deb_origen_id, vendedor_id) VALUES (2, 1, 2)")
        Dim Texto = Listar("ReporteCantidadDeProductosVendidosYDevueltos")
        Assert.Contains("Vendedor: ana - GOMEZ, ANA", Texto)
        Assert.Contains("9700 | G1 - GASEOSA | 5 | 2 | 0 | 1/3/2024 - 8/3/2024", Texto)
    End Sub

    ''' <summary>The price list by brand opens with no filters: each product's price in each active list.</summary>
    <Fact>
    Public Sub ListaPreciosProductosDinamico_PrecioDeCadaListaActiva()
        Datos()
        Sql("INSERT INTO lista_precio (id, nombre, baja) VALUES (1, 'MINORISTA', 0), (2, 'VIEJA', 1)")
        Sql("INSERT INTO tipo_producto_calculo (id, tipo) VALUES (9700, 'COSTO BRUTO'), (9701, 'UTILIDAD')")
        Sql("INSERT INTO producto_calculo (producto_id, tipo_producto_calculo_id, importe) VALUES (9700, 9700, 100), (9700, 9701, 50)")
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Texto = AlAbrir("ListaPreciosProductosDinamico")
        Assert.Contains("9700 | 0 |  | 1 | MINORISTA | 150,00 | G1 | GASEOSA", Texto)
        Assert.DoesNotContain("VIEJA", Texto)
    End Sub

    ''' <summary>GASEOSA of brand COLA (bar code 7790, flavour LIMA) with 12 units in D1 (a wholesale deposit) and AGUA with 3.</summary>
    Private Shared Sub Existencias()
        Datos()
        Sql("INSERT INTO producto (id, cod_bar, descripcion, rubro_id) VALUES (9701, 'A1', 'AGUA', 9701)")
        Sql("INSERT INTO marca (id, descripcion) VALUES (9700, 'COLA')")
        Sql("UPDATE producto SET marca_id = 9700, cod_barra = '7790' WHERE id = 9700")
        Sql("INSERT INTO propiedad (id, nombre, orden, muestra_masivo) VALUES (9700, 'SABOR', 2, 1)")
        Sql("INSERT INTO propiedad_valor (id, propiedad_id, valor) VALUES (9700, 9700, 'LIMA')")
        Sql("INSERT INTO propiedad_producto (producto_id, propiedad_id, propiedad_valor_id, valor) VALUES (9700, 9700, 9700, 'LIMA')")
        Sql("UPDATE deposito SET adicional = '{""seleccionar_mayorista"": ""1""}' WHERE id = 9700")
        Sql("INSERT INTO producto_cantidad (producto_id, deposito_id, cantidad) VALUES (9700, 9700, 12), (9701, 9700, 3)")
        Sql("INSERT INTO lista_precio (id, nombre) VALUES (1, 'MINORISTA'), (2, 'OTRA')")
        Sql("INSERT INTO tipo_producto_calculo (id, tipo) VALUES (9700, 'COSTO BRUTO'), (9701, 'UTILIDAD'), (9702, 'UTILIDAD MAYORISTA')")
        Sql("INSERT INTO producto_calculo (producto_id, tipo_producto_calculo_id, importe, lista_precio_id) VALUES (9700, 9700, 100, 0), (9700, 9701, 50, 1), (9700, 9701, 20, 2), (9701, 9700, 10, 0), (9701, 9701, 100, 1), (9700, 9702, 10, 2)")
        ClsEnumerados.Instancia = New ClsEnumerados
    End Sub

    ''' <summary>The listing of a price report rendered again with no price list chosen (the first one stands).</summary>
    Private Shared Function DeNuevo(ByVal Nombre As String) As String
        Dim Frm = Formulario.Abrir(Nombre, #2024-03-01#, #2024-03-01#)
        CType(Frm.Controls.Find("ReportViewer1", True).Single, Telerik.ReportViewer.WinForms.ReportViewer).RefreshReport()
        Dim Texto = Formulario.Listado(Frm)
        Frm.Close()
        Return Texto
    End Function

    ''' <summary>The listing a report with no filters opens with.</summary>
    Private Shared Function AlAbrir(ByVal Nombre As String) As String
        Dim Frm = Formulario.Abrir(Nombre, #2024-03-01#, #2024-03-01#)
        Dim Texto = Formulario.Listado(Frm)
        Frm.Close()
        Return Texto
    End Function

    ''' <summary>Wholesale: the products with at least 10 units in the wholesale deposits, one row a deposit, with the sale price of the list, brand and bar code, and their properties.</summary>
    <Fact>
    Public Sub PrecioPorRubroMayorista_ProductosConStockMayorista()
        Existencias()
        Dim Texto = DeNuevo("PrecioPorRubroMayorista")
        Assert.Contains("9700 | 12,000 | 9700 | 9700 | 0 | 150,00 | 0,000 | GASEOSA |  | 7790 |  | 0 | 0,0000 | False | False | 0 | 150,00 | 7790 | COLA", Texto)
        Assert.Contains("| LIMA | GASEOSA | 2 | 150,00 | 7790 | COLA", Texto)
        Assert.DoesNotContain("AGUA", Texto)
    End Sub

    ''' <summary>
    ''' Retail, and retail with the wholesale column for the brand list: the first listing has no prices; with the list OTRA
    ''' chosen in the viewer's parameter area, Vista previa lists under the company's name every product of the categories with its stock, OTRA's
    ''' sale and wholesale prices, brand and bar code. A text that is no number in a parameter of the promotions' report gives a message.
    ''' </summary>
    <Fact>
    Public Sub PrecioPorRubroMinorista_TodosLosProductosDeLosRubros()
        Existencias()
        For Each Nombre In {"PrecioPorRubroMinorista", "PreciosProductosPorMarca"}
            Dim Frm = Formulario.Abrir(Nombre, #2024-03-01#, #2024-03-01#)
            Assert.DoesNotContain("GASEOSA", Formulario.Listado(Frm))
            CType(Formulario.Control(Frm, "ListaDePrecio"), ComboBox).SelectedItem = "OTRA"
            Assert.Empty(Formulario.Pulsar(Frm, "btnVistaPrevia"))
            Dim Texto = Formulario.Listado(Frm)
            Assert.Contains("txtRazonSocial: Empresa: EMPRESA", Texto)
            Assert.Contains("0 | 12,000 | 9700 | 9700 | 0 | 120,00 | 0,000 | GASEOSA |  | 7790 |  | 0 | 0,0000 | False | False | 0 | 120,00 | 7790 | COLA | 110,00", Texto)
            Assert.Contains("0 | 3,000 | 9701 | 0 | 0 | 10,00 | 0,000 | AGUA |  |  |  | 0 | 0,0000 | False | False | 0 | 10,00 |  |  | 10,00", Texto)
            Frm.Close()
        Next
        Dim Promociones = Formulario.Abrir("PromocionesVentas", #2024-03-01#, #2024-03-31#)
        CType(Formulario.Control(Promociones, "clbSucuraless"), CheckedListBox).SetItemChecked(0, True)
        Assert.Empty(Formulario.Pulsar(Promociones))
        Formulario.Control(Promociones, "parValor").Text = "abc"
        Assert.Equal({"'abc' no es un valor válido para Bonificación mínima (%)."}, Formulario.Pulsar(Promociones, "btnVistaPrevia"))
        Promociones.Close()
    End Sub

End Class
