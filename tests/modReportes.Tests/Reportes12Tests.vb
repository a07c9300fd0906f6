Imports System.Windows.Forms
Imports modEntities
Imports modReportes

''' <summary>The stock, control, price-list and category reports of frmReportes.12 through the form as the start opens it, on rows in MariaDB.</summary>
Public Class Reportes12Tests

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
        Assert.True(Controles.All(Function(c) c.deposito_id = 9700))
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
        Assert.Contains("9700 | 03/05/2024 10:00:00 | 01/01/0001 00:00:00 | 9700 | G1 | 1 | 3", Listado(Frm))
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

    ''' <summary>Stock and minimum and purchases: the units bought in the period and what is missing to the minimum, for the categories ticked; none ticked, no report.</summary>
    <Fact>
    Public Sub StockMinimoCompras_StockMinimoCompradoYFaltante()
        Datos()
        Sql("INSERT INTO producto_cantidad (producto_id, deposito_id, cantidad) VALUES (9700, 9700, 4)")
        Sql("INSERT INTO factura (id, tipo_factura, fecha, sucursal_id) VALUES (9700, 'COMPRA', '2024-03-05', 1), (9701, 'COMPRA', '2024-05-05', 1)")
        Sql("INSERT INTO factura_linea (factura_id, producto_id, cantidad) VALUES (9700, 9700, 6), (9701, 9700, 1)")
        Dim Frm = Abrir("StockMinimoCompras")
        Aceptar(Frm)
        Assert.Null(Reporte(Frm))
        TildarRubro(Frm, "BEBIDAS")
        Aceptar(Frm)
        Dim Fila = Datos(Frm, "tblDatos").Cast(Of DataRow).Single
        Assert.Equal({"4", "10", "6", "6"}, {"Stock", "StockMinimo", "Comprado", "Faltante"}.Select(Function(c) CDec(Fila(c)).ToString("0")))
        Frm.Close()
    End Sub

    ''' <summary>Stock analysis of the categories ticked: a product counted once, its stock against its minimum.</summary>
    <Fact>
    Public Sub AnalisisDeStock_ProductoUnaVezConSuFaltante()
        Datos()
        Sql("INSERT INTO producto_cantidad (producto_id, deposito_id, cantidad) VALUES (9700, 9700, 4)")
        Dim Frm = Abrir("AnalisisDeStock")
        TildarRubro(Frm, "ALMACEN")
        Aceptar(Frm)
        Dim Fila = Datos(Frm, "Crosstab1").Single
        Assert.Equal({"GASEOSA", "4", "10", "6"}, {Fila.descripcion, CDec(Fila.TotCantidad).ToString("0"), CDec(Fila.stockminimo).ToString("0"), CDec(Fila.cantidadFaltante).ToString("0")})
        Frm.Close()
    End Sub

    ''' <summary>Stock minimum of the session's branch: a stock unit and a product without units (its whole minimum missing) in one list.</summary>
    <Fact>
    Public Sub StockMinimo_UnidadesYProductosSinStock()
        Datos()
        Sql("INSERT INTO producto (id, cod_bar, descripcion, rubro_id, stock_minimo, es_producto_stk) VALUES (9701, 'A1', 'AGUA', 9701, 5, 1)")
        Sql("INSERT INTO producto_stk (id, producto_id, cantidad) VALUES (9700, 9701, 2)")
        Sql("INSERT INTO movimiento_estado (id, nombre, efecto) VALUES (9700, 'COMPRA', 'INGRESO')")
        Sql("INSERT INTO movimiento (fechahora, producto_stk_id, deposito_id, movimiento_estado_id) VALUES ('2024-03-01', 9700, 9700, 9700)")
        Dim Frm = Abrir("StockMinimo")
        TildarRubro(Frm, "BEBIDAS")
        Aceptar(Frm)
        Assert.Equal({"AGUA 2 3", "GASEOSA 0 10"}, Datos(Frm, "ctbStock").Select(Function(f) f.descripcion & " " & CDec(f.cantidad).ToString("0") & " " & CDec(f.faltante).ToString("0")).OrderBy(Function(x) x))
        Frm.Close()
    End Sub

End Class
