Imports System.Windows.Forms
Imports modEntities
Imports modReportes

''' <summary>
''' The reports of FrmReportes.ComisionesYVentas as the start runs them: the form opened with the report's name (its setup
''' phase), its filters set, Aceptar, then the listing its viewer shows. Rows of March 2018 for the client 990011.
''' </summary>
Public Class FrmReportesComisionesYVentasTests

    Private Const Cliente As Integer = 990011

    Private Shared Function Sql(Texto As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores))
    End Function

    ''' <summary>Clears the client's documents and opens the session on the start's rows.</summary>
    Private Shared Sub Preparar()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("DELETE hrc FROM hoja_ruta_comprobante hrc JOIN factura f ON f.id IN (hrc.factura_id, hrc.nota_credito_id) WHERE f.entidad_id = @p0", Cliente)
        Sql("DELETE p FROM pago p JOIN factura f ON f.id = p.factura_id WHERE f.entidad_id = @p0", Cliente)
        Sql("DELETE fl FROM factura_linea fl JOIN factura f ON f.id = fl.factura_id WHERE f.entidad_id = @p0", Cliente)
        Sql("DELETE FROM factura WHERE entidad_id = @p0", Cliente)
        Sql("DELETE FROM prefactura WHERE entidad_id = @p0", Cliente)
        Sql("DELETE rl FROM recibo_linea rl JOIN recibo r ON r.id = rl.recibo_id WHERE r.cliente_id = @p0", Cliente)
        Sql("DELETE FROM recibo WHERE cliente_id = @p0", Cliente)
        Sql("DELETE FROM cliente_sucursal WHERE cliente_id = @p0", Cliente)
        Sql("DELETE rl FROM remito_linea rl JOIN remito r ON r.id = rl.remito_id WHERE r.entidad_destino_id = @p0", Cliente)
        Sql("DELETE FROM remito WHERE entidad_destino_id = @p0", Cliente)
        Sql("DELETE FROM entidad WHERE id = @p0", Cliente)
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (@p0, 'GOMEZ', 'ANA')", Cliente)
        Sql("INSERT IGNORE INTO cliente (entidad_id) VALUES (@p0)", Cliente)
    End Sub

    Private Shared Function Factura(fecha As Date, tipo As String, descripcion As String, cantidad As Decimal, precio As Decimal, Optional conciliado As Boolean = True, Optional observacion As String = "", Optional clienteSucursal As Integer = 0) As Integer
        Dim id = Sql("INSERT INTO factura (entidad_id, usuario_id, sucursal_id, cliente_sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado, observacion) VALUES (@p0, 1, 1, @p1, @p2, @p3, 'B', @p4, @p5, @p6)",
                     Cliente, clienteSucursal, fecha, tipo, "0001-" & fecha.Day, conciliado, observacion)
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cantidad, precio) VALUES (@p0, @p1, @p2, @p3)", id, descripcion, cantidad, precio)
        Return id
    End Function

    ''' <summary>The form of the report Nombre after its setup phase, with the dates of March 2018 where it has them.</summary>
    Private Shared Function Abrir(Nombre As String) As FrmReportes
        Dim frm As New FrmReportes With {.NombreFuncion = Nombre}
        Dialogos.Mensajes(AddressOf frm.Show)
        For Each Fecha In {("Fecha1", #2018-03-01#), ("Fecha2", #2018-03-31#)}
            Dim c = Filtros(frm).Find(Fecha.Item1, False)
            If c.Length > 0 Then CType(c(0), DateTimePicker).Value = Fecha.Item2
        Next
        Return frm
    End Function

    Private Shared Function Filtros(frm As FrmReportes) As Control.ControlCollection
        Return CType(frm.Controls.Find("spcIzq", True).Single, SplitContainer).Panel1.Controls
    End Function

    ''' <summary>The filter control of type T named Nombre, or the only one of its type when Nombre is "".</summary>
    Private Shared Function Filtro(Of T As Control)(frm As FrmReportes, Optional Nombre As String = "") As T
        Return Filtros(frm).OfType(Of T).Single(Function(c) Nombre = "" OrElse c.Name = Nombre)
    End Function

    ''' <summary>Clicks the button Boton (Aceptar by default) and returns the messages it showed; Atender answers another dialog.</summary>
    Private Shared Function Pulsar(frm As FrmReportes, Optional Boton As String = "btnAceptar", Optional Atender As Func(Of Form, Boolean) = Nothing) As List(Of String)
        Return Dialogos.Mensajes(AddressOf Filtro(Of Button)(frm, Boton).PerformClick, Atender)
    End Function

    Private Shared Function Listado(frm As FrmReportes) As String
        Return CType(frm.Controls.Find("ReportViewer1", True).Single, Telerik.ReportViewer.WinForms.ReportViewer).Listado
    End Function

    Private Shared Sub Marcar(Lista As CheckedListBox, Texto As String)
        For i = 0 To Lista.Items.Count - 1
            If Lista.GetItemText(Lista.Items(i)) = Texto Then Lista.SetItemChecked(i, True)
        Next
    End Sub

    ' Credit notes are counted per seller and reason; a sale is not.
    <Fact>
    Public Sub MotivosNCporVendedorCuentaPorMotivo()
        Preparar()
        Factura(#2018-03-05#, "NOTA DE CREDITO", "MESA", 1, 40, observacion:="ROTURA")
        Factura(#2018-03-06#, "NOTA DE CREDITO", "SILLA", 2, 10, observacion:="ROTURA")
        Factura(#2018-03-06#, "VENTA", "SILLA", 1, 99, observacion:="ROTURA")
        Dim frm = Abrir("ReporteInformeMotivosNCporVendedor")
        Pulsar(frm)
        Assert.Contains("admin | ROTURA | 2 | 60,0000", Listado(frm))
        frm.Close()
    End Sub

    ' A route sheet with two invoices of a zone and one credit note: one returned of two to deliver.
    <Fact>
    Public Sub MotivosNCporVendedorCantidadPorChoferYZona()
        Preparar()
        Dim Zona = Sql("INSERT INTO zona (nombre) VALUES ('NORTE')")
        Dim CliSuc = Sql("INSERT INTO cliente_sucursal (cliente_id, zona_id) VALUES (@p0, @p1)", Cliente, Zona)
        Dim Hoja = Sql("INSERT INTO hoja_ruta (nro, chofer_id, fecha_despachada) VALUES ('HR1', 1, '2018-03-10')")
        Dim F1 = Factura(#2018-03-09#, "VENTA", "MESA", 1, 40, clienteSucursal:=CliSuc)
        Dim F2 = Factura(#2018-03-09#, "VENTA", "SILLA", 1, 20, clienteSucursal:=CliSuc)
        Dim NC = Factura(#2018-03-10#, "NOTA DE CREDITO", "SILLA", 1, 20, observacion:="AUSENTE", clienteSucursal:=CliSuc)
        Sql("INSERT INTO hoja_ruta_comprobante (hoja_ruta_id, factura_id) VALUES (@p0, @p1), (@p0, @p2)", Hoja, F1, F2)
        Sql("INSERT INTO hoja_ruta_comprobante (hoja_ruta_id, nota_credito_id) VALUES (@p0, @p1)", Hoja, NC)
        Dim frm = Abrir("ReporteInformeMotivosNCporVendedorCantidad")
        Pulsar(frm)
        Dim d = rptInformeMotivosNCporVendedorCantidad.lstDevoluciones.Single
        Assert.Equal({"NORTE", "AUSENTE", "1"}, {d.nombre_zona, d.motivos, CStr(d.cantidadDevuelta)})
        Assert.Equal(0.5D, rptInformeMotivosNCporVendedorCantidad.getPorcentajeEntregado(Zona, 1, d.cantidadDevuelta))
        frm.Close()
    End Sub

    ' The chosen year is compared month by month with the current one; the current year itself is refused,
    ' and so is the client filter with no client.
    <Fact>
    Public Sub TotalAnualVentasPorMesDelAnioElegido()
        Preparar()
        Factura(#2018-03-05#, "VENTA", "MESA", 2, 50)
        Factura(#2016-03-05#, "VENTA", "MESA", 1, 999)
        Dim frm = Abrir("InfoTotalAnualVentaMensual")
        Dim Anio = Filtro(Of DateTimePicker)(frm, "AgrFechaAnio")
        Anio.Value = ClsVariablesSesion.Instancia.FechaHoy
        Assert.Equal({"Para realizar el Comparativo de Venta debe seleccionar un año menor al actual"}, Pulsar(frm))
        Anio.Value = #2018-01-01#
        Filtro(Of CheckBox)(frm, "chkBuscarCliente").Checked = True
        Assert.Equal({"No se ha selecionado un cliente."}, Pulsar(frm))
        Filtro(Of CheckBox)(frm, "chkBuscarCliente").Checked = False
        Pulsar(frm)
        Dim Texto = Listado(frm)
        Assert.Contains(" | 2018 | 0,00 | 0,00 | 100,00 |", Texto)
        Assert.DoesNotContain("2016", Texto)
        frm.Close()
    End Sub

    ' Only the receipts of the checked users not yet handed in are pending; with no user checked, none.
    <Fact>
    Public Sub RecibosPendientesSinEntregar()
        Preparar()
        Dim R1 = Sql("INSERT INTO recibo (nro_recibo, cliente_id, usuario_id, fechahora, entregado) VALUES (71, @p0, 1, '2018-03-05', 0)", Cliente)
        Sql("INSERT INTO recibo (nro_recibo, cliente_id, usuario_id, fechahora, entregado) VALUES (72, @p0, 1, '2018-03-06', 1)", Cliente)
        Sql("INSERT INTO recibo_linea (recibo_id, importe) VALUES (@p0, 35)", R1)
        Dim frm = Abrir("ReporteListadoRecibosPendientes")
        Assert.Equal({"Debe seleccionar un usuario."}, Pulsar(frm))
        Marcar(Filtro(Of CheckedListBox)(frm, "cbxRadUsuarios"), "ADMINISTRADOR")
        Pulsar(frm)
        Dim Texto = Listado(frm)
        Assert.Contains("| 71 | GOMEZ ANA | admin | 35,0000", Texto)
        Assert.DoesNotContain("| 72 |", Texto)
        frm.Close()
    End Sub

    ' The conciliated filter drops the other sale's lines; Excel offers the same rows for export.
    <Fact>
    Public Sub VentasDetalladaConciliadasYExportacion()
        Preparar()
        Factura(#2018-03-05#, "VENTA", "LAMPARA", 3, 20)
        Factura(#2018-03-06#, "VENTA", "ESPEJO", 1, 10, conciliado:=False)
        Dim frm = Abrir("ReporteVentasDetallada")
        Pulsar(frm)
        Dim Texto = Listado(frm)
        Assert.Contains("| GOMEZ ANA | admin |  | LAMPARA | 3,0000 | 20,0000 | 0,0000 | 60,0000", Texto)
        Assert.DoesNotContain("ESPEJO", Texto)
        Assert.Equal({"¿Exportar a Excel?"}, Pulsar(frm, "btnExcel"))
        frm.Close()
    End Sub

    ''' <summary>A deposit of the branch with units of the product M11 (rubro MUEBLES 11) that came in or went out on each date.</summary>
    Private Shared Function Deposito(ParamArray Movimientos() As (Date, String)) As (Dep As Integer, Prod As Integer)
        Dim Id = Mapeo.Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT id FROM deposito WHERE nombre = 'DEP PRUEBA 11'")
        Dim Dep = If(Id Is Nothing, Sql("INSERT INTO deposito (nombre, sector_id) VALUES ('DEP PRUEBA 11', @p0)", Sql("INSERT INTO sector (nombre, sucursal_id) VALUES ('SECTOR 11', 1)")), CInt(Id))
        Sql("DELETE FROM movimiento WHERE deposito_id = @p0", Dep)
        Sql("DELETE FROM movimiento_cantidad WHERE deposito_id = @p0", Dep)
        Dim Rubro = Sql("INSERT INTO rubro (descripcion) VALUES ('MUEBLES 11')")
        Dim Prod = Sql("INSERT INTO producto (descripcion, cod_bar, rubro_id) VALUES ('MESA', 'M11', @p0)", Rubro)
        For Each Mov In Movimientos
            Dim Estado = Mapeo.Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT id FROM movimiento_estado WHERE nombre = @p0", Mov.Item2)
            If Estado Is Nothing Then Estado = Sql("INSERT INTO movimiento_estado (nombre, efecto) VALUES (@p0, @p0)", Mov.Item2)
            Dim Stk = Sql("INSERT INTO producto_stk (producto_id) VALUES (@p0)", Prod)
            Sql("INSERT INTO movimiento (fechahora, producto_stk_id, deposito_id, usuario_id, movimiento_estado_id) VALUES (@p0, @p1, @p2, 1, @p3)", Mov.Item1, Stk, Dep, Estado)
        Next
        ClsEnumerados.Instancia = New ClsEnumerados
        Return (Dep, Prod)
    End Function

    ' Per category, the units and quantities in and out of the deposit in the period and its stock at the end; with no deposit chosen, none.
    <Fact>
    Public Sub MovimientosDepositoAgrPorCategoria()
        Preparar()
        Dim D = Deposito((#2018-02-01#, "INGRESO"), (#2018-03-05#, "INGRESO"), (#2018-03-06#, "INGRESO"), (#2018-03-07#, "EGRESO"), (#2018-04-01#, "EGRESO"))
        Dim Pintura = Sql("INSERT INTO producto (descripcion, rubro_id) SELECT 'PINTURA', rubro_id FROM producto WHERE id = @p0", D.Prod)
        For Each Mov In {(#2018-02-10#, "INGRESO", 5D, D.Dep), (#2018-03-10#, "INGRESO", 20D, D.Dep), (#2018-03-12#, "EGRESO", 6D, D.Dep), (#2018-03-12#, "INGRESO", 9D, 0)}
            Sql("INSERT INTO movimiento_cantidad (fechahora, producto_id, deposito_id, cantidad, movimiento_estado_id) SELECT @p0, @p1, @p2, @p3, id FROM movimiento_estado WHERE nombre = @p4", Mov.Item1, Pintura, Mov.Item4, Mov.Item3, Mov.Item2)
        Next
        Dim frm = Abrir("MovimientosDepositoAgr")
        Dim Combo = Filtro(Of ComboBox)(frm)
        Combo.SelectedIndex = -1
        Assert.Equal({"Debe seleccionar un depósito."}, Pulsar(frm))
        Combo.SelectedIndex = Combo.FindStringExact("DEP PRUEBA 11")
        Pulsar(frm)
        Dim Texto = Listado(frm)
        Assert.Contains("MUEBLES 11 | 22,000 | 7,000 | 21,000", Texto)
        frm.Close()
    End Sub

    ' Each movement of the deposit in the period is a row, a unit's counting one and a quantity's its amount, with
    ' its kind, user, where it came from and went, and the deposit it was in before.
    <Fact>
    Public Sub MovimientosDepositoUnaFilaPorMovimiento()
        Preparar()
        Dim D = Deposito((#2018-02-01#, "INGRESO"), (#2018-04-01#, "EGRESO"))
        Sql("INSERT INTO movimiento (fechahora, producto_stk_id, deposito_id, usuario_id, movimiento_estado_id) SELECT '2018-03-07 10:00', producto_stk_id, deposito_id, 1, (SELECT id FROM movimiento_estado WHERE nombre = 'EGRESO') FROM movimiento WHERE deposito_id = @p0 AND fechahora < '2018-03-01'", D.Dep)
        Sql("INSERT INTO movimiento_cantidad (fechahora, producto_id, deposito_id, usuario_id, cantidad, movimiento_estado_id) VALUES ('2018-03-06 10:00', @p0, @p1, 1, 5, (SELECT id FROM movimiento_estado WHERE nombre = 'INGRESO'))", D.Prod, D.Dep)
        Dim frm = Abrir("MovimientosDeposito")
        Dim Combo = Filtro(Of ComboBox)(frm)
        Combo.SelectedIndex = Combo.FindStringExact("DEP PRUEBA 11")
        Assert.Empty(Pulsar(frm))
        Dim Texto = Listado(frm)
        Assert.Matches("1 \| EGRESO \| \d+ \| admin \| DEP PRUEBA 11 \|  \| 7/3/2018 10:00:00 a. m. \| EGRESO \| M11 \| MESA \|  \| \d+ \| \d+ \|  \| DEP PRUEBA 11 \| Ninguno", Texto)
        Assert.Matches("5,000 \| INGRESO \| \d+ \| admin \|  \| DEP PRUEBA 11 \| 6/3/2018 10:00:00 a. m. \| INGRESO \| M11 \| MESA \| DEP PRUEBA 11 \| \d+ \| 0 \|  \|  \| Ninguno", Texto)
        Assert.DoesNotContain("| 1/2/2018 ", Texto)
        frm.Close()
    End Sub

    ' A unit moved twice before the period: the deposit it was in before its move of the period is the one of its last move.
    <Fact>
    Public Sub MovimientosDepositoAnteriorEsElDelUltimoMovimiento()
        Preparar()
        Dim D = Deposito((#2018-02-01#, "INGRESO"))
        Dim Otro = Sql("INSERT INTO deposito (nombre, sector_id) SELECT 'DEP OTRO 11', sector_id FROM deposito WHERE id = @p0", D.Dep)
        For Each Mov In {("2018-02-15 10:00", Otro), ("2018-03-07 10:00", D.Dep)}
            Sql("INSERT INTO movimiento (fechahora, producto_stk_id, deposito_id, usuario_id, movimiento_estado_id) SELECT @p0, producto_stk_id, @p1, 1, movimiento_estado_id FROM movimiento WHERE deposito_id = @p2 AND fechahora = '2018-02-01'", Mov.Item1, Mov.Item2, D.Dep)
        Next
        Dim frm = Abrir("MovimientosDeposito")
        Dim Combo = Filtro(Of ComboBox)(frm)
        Combo.SelectedIndex = Combo.FindStringExact("DEP PRUEBA 11")
        Assert.Empty(Pulsar(frm))
        Dim Texto = Listado(frm)
        Assert.Matches("\| 7/3/2018 10:00:00 a. m. \| INGRESO \| M11 \| MESA \| DEP PRUEBA 11 \| \d+ \| \d+ \|  \| DEP OTRO 11 \| Ninguno", Texto)
        frm.Close()
    End Sub

    ' Each payment of a sale is a row of the sales crosstab, counting its amount.
    <Fact>
    Public Sub VentasProductosSinRefinanciacionUnaFilaPorPago()
        Preparar()
        Dim F = Factura(#2018-03-05#, "VENTA", "MESA", 1, 70)
        Sql("INSERT INTO pago (factura_id, forma_pago_id, importe) VALUES (@p0, 1, 70)", F)
        Dim frm = Abrir("ReporteVentasProductosSinRefinanciacion")
        Pulsar(frm)
        Dim Texto = Listado(frm)
        Assert.Contains("| 5/3/2018 12:00:00 a. m. | 0 |  | 0 | 1 | 1 | 70,0000", Texto)
        frm.Close()
    End Sub

    ' A load that fails (the wholesale category setting is no number) still closes the progress window it opened.
    <Fact>
    Public Sub VentasProductosSinRefinanciacionMayCierraElProgresoSiFalla()
        Preparar()
        Sql("INSERT INTO pago (factura_id, forma_pago_id, importe) VALUES (@p0, 1, 70)", Factura(#2018-03-05#, "VENTA", "MESA", 1, 70))
        Sql("INSERT INTO cliente_categoria (categoria) VALUES ('MAYORISTA PRUEBA')")
        Sql("INSERT INTO parametro (nombre, valor) VALUES ('ID CATEGORIA MAYORISTA', 'X')")
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim frm = Abrir("ReporteVentasProductosSinRefinanciacionMay")
        Try
            Assert.ThrowsAny(Of Exception)(Sub() Pulsar(frm))
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) f.Controls.OfType(Of ProgressBar).Any)
        Finally
            frm.Close()
            Sql("DELETE FROM parametro WHERE nombre = 'ID CATEGORIA MAYORISTA'")
        End Try
    End Sub

    ' A pre-sale of the session's branch with its line and payment.
    <Fact>
    Public Sub PreVentasProductosSinRefinanciacion()
        Preparar()
        Dim P = Sql("INSERT INTO prefactura (nro_prefactura, tipo_factura, entidad_id, usuario_id, sucursal_id, fecha) VALUES ('0001-00000071', 'VENTA', @p0, 1, 1, '2018-03-05')", Cliente)
        Sql("INSERT INTO prefactura_linea (prefactura_id, descripcion, cantidad, precio) VALUES (@p0, 'MESA', 2, 30)", P)
        Sql("INSERT INTO prefactura_pago (prefactura_id, forma_pago_id, importe) VALUES (@p0, 1, 60)", P)
        Dim frm = Abrir("ReportePreVentasProductosSinRefinanciacion")
        Assert.Empty(Pulsar(frm))
        Dim Texto = Listado(frm)
        Assert.Contains("txtFechas: EMPRESA CASA CENTRAL", Texto)
        Assert.Contains("| 0001-00000071 |  | GOMEZ, ANA () |  |  | 60,00000000 | admin | 71", Texto)
        frm.Close()
    End Sub

    ' A pre-sale paid in two parts: its line's amount is shared among the payments by their amounts, not repeated in full for each.
    <Fact>
    Public Sub PreVentasProductosSinRefinanciacionEnDosPagos()
        Preparar()
        Dim P = Sql("INSERT INTO prefactura (nro_prefactura, tipo_factura, entidad_id, usuario_id, sucursal_id, fecha) VALUES ('0001-00000072', 'VENTA', @p0, 1, 1, '2018-03-05')", Cliente)
        ' The line sells a stock unit: it counts once among the payments too, two thirds and one third.
        Dim Stk = Sql("INSERT INTO producto_stk (producto_id, cantidad) VALUES (0, 1)")
        Sql("INSERT INTO prefactura_linea (prefactura_id, producto_stk_id, descripcion, cantidad, precio) VALUES (@p0, @p1, 'MESA', 2, 30)", P, Stk)
        ' The first payment's form 1 has no row; the card is 2, whatever id the table would give next.
        Const Tarjeta As Integer = 2
        Sql("INSERT INTO forma_pago (id, nombre, tipo) VALUES (@p0, 'TARJETA PRUEBA', 'TARJETA')", Tarjeta)
        Sql("INSERT INTO prefactura_pago (prefactura_id, forma_pago_id, importe) VALUES (@p0, 1, 40), (@p0, @p1, 20)", P, Tarjeta)
        Dim frm = Abrir("ReportePreVentasProductosSinRefinanciacion")
        Assert.Empty(Pulsar(frm))
        Dim Texto = Listado(frm)
        Assert.Contains("| GOMEZ, ANA (, TARJETA PRUEBA) |  |  | 40,00000000 | admin | 72", Texto)
        Assert.Contains("| GOMEZ, ANA (, TARJETA PRUEBA) |  | TARJETA PRUEBA | 20,00000000 | admin | 72", Texto)
        Assert.Contains("| 1 | 1 | 0,6666666666666666666666666667" & vbCr, Texto)
        Assert.Contains("| 1 | " & Tarjeta & " | 0,3333333333333333333333333333" & vbCr, Texto)
        frm.Close()
    End Sub

    ' The stock errors charged to the chosen user, counted per day and kind; with no user chosen, none.
    <Fact>
    Public Sub ErroresPorVendedorCuentaPorDiaYTipo()
        Preparar()
        Sql("DELETE FROM control_deposito_diferencia WHERE fecha_correccion BETWEEN '2018-03-01' AND '2018-03-31'")
        Dim E = Sql("INSERT INTO error_stock (descripcion, tipo) VALUES ('MAL UBICADO', 'DEPOSITO')")
        Dim C = Sql("INSERT INTO control_deposito (fecha) VALUES ('2018-03-05')")
        Sql("INSERT INTO control_deposito_diferencia (control_deposito_id, error_stock_id, usuario_diferencia_id, fecha_correccion) VALUES (@p0, @p1, 1, '2018-03-05 10:00'), (@p0, @p1, 1, '2018-03-05 11:00')", C, E)
        Dim frm = Abrir("ReporteErroresPorVendedor")
        Dim Combo = Filtro(Of ComboBox)(frm, "cbxUsuarios")
        Combo.SelectedIndex = -1
        Assert.Equal({"Debe seleccionar un usuario."}, Pulsar(frm))
        Combo.SelectedIndex = Combo.FindStringExact("ADMINISTRADOR")
        Pulsar(frm)
        Dim Texto = Listado(frm)
        Assert.Contains("txtE2MALUBICADO: MAL UBICADO".Replace("2", E.ToString), Texto)
        Assert.Contains("| 5/3/2018 12:00:00 a. m. |  | 2", Texto)
        frm.Close()
    End Sub

    ' A remito found by its number through Buscar shows its lines; before one is chosen, Aceptar asks for it.
    <Fact>
    Public Sub RemitosEmitidosDelRemitoBuscado()
        Preparar()
        Dim R = Sql("INSERT INTO remito (num_remito, fechahora, sucursal_origen_id, entidad_destino_id) VALUES ('R-0071', '2018-03-05', 1, @p0)", Cliente)
        Sql("INSERT INTO remito_linea (remito_id, descripcion, cantidad) VALUES (@p0, 'MESA', 2), (@p0, 'SILLA', 4)", R)
        Dim frm = Abrir("ReporteRemitosEmitidos")
        Assert.Equal({"Debe elegir un remito. Utilice el botón 'Buscar'"}, Pulsar(frm))
        Pulsar(frm, "btnBuscarRemito", Function(f)
                                           f.Controls.OfType(Of TextBox).Single.Text = "R-0071"
                                           f.DialogResult = DialogResult.OK
                                           Return True
                                       End Function)
        Pulsar(frm)
        Dim Texto = Listado(frm)
        Assert.Equal("Remito R-0071", Filtro(Of Label)(frm, "lblremito").Text)
        Assert.Contains("Destino: GOMEZ, ANA", Texto)
        Assert.Contains("| 2,000 | 0,0000 | 0,0000 | MESA |", Texto)
        Assert.Contains("Total de líneas: 2", Texto)
        frm.Close()
    End Sub

    ' Monitoring, in cajero's session (not a superuser, so no layout file is written on the desktop), asks for a
    ' user, then lists the operations of March of the checked users (admin and cajero) in every category: two sales of 1 point and a collection of 2; the unchecked seller's and April's are left out.
    <Fact>
    Public Sub MonitoreoOperacionesDeLosUsuariosTildados()
        Preparar()
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (2, 'CAJERO', 'LUIS'), (3, 'VENDEDOR', 'EVA')")
        Sql("INSERT INTO usuario (id, entidad_id, usuario) VALUES (2, 2, 'cajero'), (3, 3, 'vendedor')")
        Sql("INSERT INTO usuario_sucursal (usuario_id, sucursal_id) VALUES (2, 1), (3, 1)")
        Sql("INSERT INTO log_categoria (id, descripcion, puntos) VALUES (3, 'VENTAS', 1), (4, 'COBROS', 2)")
        Sql("INSERT INTO log (fechahora, log, log_categoria_id, usuario_id) VALUES ('2018-03-05', 'VENTA', 3, 1), ('2018-03-06', 'COBRO', 4, 2), ('2018-03-07', 'VENTA', 3, 2), ('2018-03-08', 'VENTA', 3, 3), ('2018-04-02', 'COBRO', 4, 1)")
        ClsVariablesSesion.Instancia.Iniciar(2, 1)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim frm = Abrir("ReporteMonitoreoOperaciones")
        Assert.Equal({"Debe seleccionar un usuario."}, Pulsar(frm))
        Marcar(Filtro(Of CheckedListBox)(frm, "cbxRadUsuarios"), "ADMINISTRADOR")
        Marcar(Filtro(Of CheckedListBox)(frm, "cbxRadUsuarios"), "CAJERO, LUIS")
        Assert.Empty(Pulsar(frm))
        Dim Filas = Listado(frm).Split({vbLf}, StringSplitOptions.None)
        Assert.Contains(Filas, Function(l) l.Contains("Usuarios: admin, cajero"))
        Assert.Equal(2, Filas.Count(Function(l) l.Contains("| 3 | VENTAS | 1,00 |")))
        Assert.Equal(1, Filas.Count(Function(l) l.Contains("| 4 | COBROS | 2,00 |")))
        frm.Close()
    End Sub

    ' The lines of the checked branches' sales with a client promotion, a discounted one marked and one without promotion
    ' outside the filter; with no branch checked, none.
    <Fact>
    Public Sub PromocionesVentasLineasConPromocionDeCliente()
        Preparar()
        Sql("DELETE FROM promocion_linea WHERE descripcion = 'CLIENTE NUEVO 11'")
        Dim Promo = Sql("INSERT INTO promocion (descripcion, aplicable, fecha_inicio) VALUES ('PROMO 11', 'CLIENTE', '2018-01-01')")
        Dim Linea = Sql("INSERT INTO promocion_linea (promocion_id, descripcion) VALUES (@p0, 'CLIENTE NUEVO 11')", Promo)
        Dim F = Factura(#2018-03-05#, "VENTA", "MESA", 2, 50)
        Sql("UPDATE factura_linea SET promocion_linea_id = @p0, bonificacion = 10 WHERE factura_id = @p1", Linea, F)
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cantidad, precio) VALUES (@p0, 'SILLA', 1, 30)", F)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim frm = Abrir("PromocionesVentas")
        Dim Sucursales = Filtro(Of CheckedListBox)(frm, "clbSucuraless")
        For i = 0 To Sucursales.Items.Count - 1
            Sucursales.SetItemChecked(i, False)
        Next
        Assert.Equal({"Indique las sucursales"}, Pulsar(frm))
        Marcar(Sucursales, "CASA CENTRAL")
        Assert.Empty(Pulsar(frm))
        Dim Texto = Listado(frm)
        Assert.Contains("Promociones: CLIENTE NUEVO 11", Texto)
        Assert.Contains("| GOMEZ, ANA | admin | CASA CENTRAL | 1 | 5/3/2018 12:00:00 a. m. |", Texto)
        Assert.Contains("| 120,00 | 130,00000000 | 2,0000 |  | MESA | 50,0000 | 10,0000 | True | False | 130,00000000 |", Texto)
        Assert.Contains("| CLIENTE NUEVO 11 | BON |", Texto)
        Assert.Contains("| SILLA | 30,0000 | 0,0000 | False | True | 130,00000000 |", Texto)
        frm.Close()
    End Sub

    ' A conciliated sale of a stock unit of a product of a rubro with an accrued commission: the rubro's row sums the
    ' sale's entries under the rubro's income account and the commission accrued. The chosen seller's sale of February,
    ' another seller's sale of March and a sale of March with no commission accrued are left out.
    <Fact>
    Public Sub ListadoDeComisionesPorRubro()
        Preparar()
        Sql("DELETE FROM libro_diario WHERE proceso_id = 99110")
        Sql("DELETE FROM comision_devengada WHERE proceso_id = 99110")
        Sql("DELETE FROM cuenta WHERE id IN (99110000, 99111000, 99112000)")
        Sql("INSERT INTO cuenta (id, madre_id, descripcion, ingreso) VALUES (99110000, 0, 'VENTAS 11', 0), (99111000, 99110000, 'VENTAS MUEBLES 11', 0), (99112000, 0, 'STOCK MUEBLES 11', 99111000)")
        Dim Rubro = Sql("INSERT INTO rubro (descripcion, cuenta_id) VALUES ('MUEBLES 11', 99112000)")
        Dim Prod = Sql("INSERT INTO producto (descripcion, rubro_id) VALUES ('MESA', @p0)", Rubro)
        Dim Comision = Sql("INSERT INTO comision (descripcion, porcentaje) VALUES ('VENDEDORES 11', 5)")
        Sql("INSERT INTO comision_rubro (comision_id, rubro_id) VALUES (@p0, @p1)", Comision, Rubro)
        Dim Iva = Sql("INSERT INTO condicion_iva (descripcion, afip_id) VALUES ('RESPONSABLE INSCRIPTO', 1)")
        Dim Tipo = Sql("INSERT INTO tipo_comprobante (descripcion, letra) VALUES ('FACTURA B', 'B')")
        Dim Pv = Sql("INSERT INTO pto_vta (sucursal_id, nro, factura_electronica_tipo_id) VALUES (1, 11, 2)")
        Sql("INSERT INTO entidad (id, apellido) VALUES (2, 'CAJERO')")
        Sql("INSERT INTO usuario (id, entidad_id, usuario) VALUES (2, 2, 'cajero')")
        Dim Lista = Sql("INSERT INTO lista_precio (nombre) VALUES ('MINORISTA')")
        For Each Venta In {(#2018-03-05#, 1, 99110, 200), (#2018-02-20#, 1, 99111, 300), (#2018-03-06#, 2, 99112, 400), (#2018-03-07#, 1, 99113, 500)}
            Dim F = Factura(Venta.Item1, "VENTA", "MESA", 1, Venta.Item4)
            Sql("UPDATE factura SET condicion_iva_id = @p0, tipo_comprobante_id = @p1, pto_vta_id = @p2, proceso_id = @p3, usuario_id = @p4, lista_precio_id = @p6 WHERE id = @p5", Iva, Tipo, Pv, Venta.Item3, Venta.Item2, F, Lista)
            Sql("UPDATE factura_linea SET producto_id = @p0 WHERE factura_id = @p1", Prod, F)
            ' The first sells a stock unit of the product: the unit's category is the product's.
            If Venta.Item3 = 99110 Then Sql("UPDATE factura_linea SET producto_stk_id = @p0 WHERE factura_id = @p1", Sql("INSERT INTO producto_stk (producto_id, cantidad) VALUES (@p0, 1)", Prod), F)
            Sql("INSERT IGNORE INTO proceso (id, sucursal_id, usuario_id, fechahora) VALUES (@p0, 1, @p1, @p2)", Venta.Item3, Venta.Item2, Venta.Item1)
            Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, haber) VALUES (@p0, 99111000, @p1)", Venta.Item3, Venta.Item4)
            If Venta.Item3 <> 99113 Then Sql("INSERT INTO comision_devengada (comision_id, factura_id, usuario_id, proceso_id, importe, total_calculo) VALUES (@p0, @p1, @p2, @p3, @p4, @p4 / 20)", Comision, F, Venta.Item2, Venta.Item3, Venta.Item4)
        Next
        Dim frm = Abrir("ListadoDeComisiones")
        Assert.Empty(Pulsar(frm))
        Dim Texto = Listado(frm)
        Assert.Contains("| MUEBLES 11 | 5,00 | 5/3/2018 12:00:00 a. m. |  | 1 | admin | " & Lista & " | MINORISTA | 200 | 10,0000", Texto)
        Assert.DoesNotContain("| 20/2/2018 ", Texto)
        Assert.DoesNotContain("| 6/3/2018 ", Texto)
        Assert.DoesNotContain("| 7/3/2018 ", Texto)
        frm.Close()
        ' The seller's point of sale commissions its sales on the product MESA: its sale of the 5th, under MESA's rubro.
        Sql("UPDATE usuario SET punto_venta_id = @p0 WHERE id = 1", Sql("INSERT INTO pto_vta (sucursal_id, nro, factura_electronica_tipo_id, producto_comision_id) VALUES (1, 12, 3, @p0)", Prod))
        Try
            frm = Abrir("ListadoDeComisiones")
            Assert.Empty(Pulsar(frm))
            Assert.Contains("| MUEBLES 11 | 5,00 | 5/3/2018 12:00:00 a. m. |  | 1 | admin | " & Lista & " | MINORISTA | 200 | 0" & vbCr, Listado(frm))
            frm.Close()
        Finally
            Sql("UPDATE usuario SET punto_venta_id = 0 WHERE id = 1")
        End Try
    End Sub

End Class
