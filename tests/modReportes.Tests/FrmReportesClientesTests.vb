Imports System.Windows.Forms
Imports modEntities
Imports modReportes

''' <summary>
''' The reports of FrmReportes.Clientes as the start runs them: the form opened with the report's name (its setup
''' phase), its filters set, Aceptar, then the rows the report holds. Clients PEREZ ANA (9700) and GOMEZ LUIS (9701).
''' </summary>
Public Class FrmReportesClientesTests

    Private Shared Sub Sql(ByVal Texto As String, ByVal ParamArray Valores() As Object)
        Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores)
    End Sub

    ''' <summary>
    ''' Seeds two localities and two clients of branch 1. PEREZ has no assigned user and a wedding
    ''' date of 15 March; GOMEZ has user 1 and no wedding date. ClientesSinVendedorAsignado and
    ''' ReporteAniversarios rely on that split.
    ''' </summary>
    Private Shared Sub Clientes()
        ' Started here because Sql needs the session's connection, and tests call this helper
        ' before Abrir.
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("INSERT INTO localidad (id, nombre) VALUES (9700, 'CORDOBA'), (9701, 'ALTA GRACIA')")
        Sql("INSERT INTO entidad (id, apellido, nombre, domicilio, localidad_id, fecha_nacimiento) VALUES (9700, 'PEREZ', 'ANA', 'SAN MARTIN 10', 9700, '1980-03-10'), (9701, 'GOMEZ', 'LUIS', 'MITRE 20', 9701, '1990-06-01')")
        Sql("INSERT INTO cliente (entidad_id, sucursal_id, usuario_id, fecha_casamiento) VALUES (9700, 1, NULL, '2005-03-15'), (9701, 1, 1, NULL)")
    End Sub

    ''' <summary>A sale document of the session's branch and user with one line of Importe (of a stock unit when given).</summary>
    Private Shared Sub Factura(ByVal id As Integer, ByVal entidad_id As Integer, ByVal fecha As Date, ByVal tipo_factura As String, ByVal Importe As Decimal,
                               Optional ByVal producto_stk_id As Integer = 0, Optional ByVal Cantidad As Decimal = 1)
        ' The id is also used as the process, the document number and the single line's id. So
        ' each document made here has exactly one line, and a test can reach that line through the
        ' invoice's id.
        Sql("INSERT INTO factura (id, proceso_id, entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura) VALUES (@p0, @p0, @p1, 1, 1, @p2, @p3, 'B', @p0)", id, entidad_id, fecha, tipo_factura)
        ' The unit price is Importe / Cantidad, so quantity times price gives back Importe: 300
        ' over 3 units stores a price of 100. With no stock unit given, producto_stk_id is 0.
        Sql("INSERT INTO factura_linea (id, factura_id, producto_stk_id, descripcion, cantidad, precio) VALUES (@p0, @p0, @p1, 'ARTICULO', @p2, @p3)", id, producto_stk_id, Cantidad, Importe / Cantidad)
    End Sub

    ''' <summary>
    ''' Each stock unit shares its product's id, so passing 9700 to Factura sells YERBA (code Y1)
    ''' and 9701 sells AZUCAR (code A1).
    ''' </summary>
    Private Shared Sub Productos()
        Sql("INSERT INTO producto (id, cod_bar, descripcion) VALUES (9700, 'Y1', 'YERBA'), (9701, 'A1', 'AZUCAR')")
        Sql("INSERT INTO producto_stk (id, producto_id) VALUES (9700, 9700), (9701, 9701)")
    End Sub

    ''' <summary>Opens the form as the start does (its Load runs the setup phase) and sets the period in its date filters.</summary>
    Private Shared Function Abrir(ByVal Nombre As String, Optional ByVal Desde As Date = #2024-03-01#, Optional ByVal Hasta As Date = #2024-03-31#) As FrmReportes
        ' The session is restarted and ClsEnumerados replaced by a new instance, so each form
        ' opened in a test gets the same starting state.
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Frm As New FrmReportes With {.NombreFuncion = Nombre}
        ' Shown through Mensajes, like the clicks, so message boxes raised while Load builds the
        ' filters are gathered instead of waiting for a user; their texts are dropped here.
        Mensajes(AddressOf Frm.Show)
        ' Only the direct children of the left panel are checked. A report without Fecha1 or
        ' Fecha2 keeps its own dates, and unlike Formulario.Abrir, a FechaAmigable1 filter is left
        ' alone.
        For Each C As Control In Panel(Frm).Controls
            If C.Name = "Fecha1" Then CType(C, DateTimePicker).Value = Desde
            If C.Name = "Fecha2" Then CType(C, DateTimePicker).Value = Hasta
        Next
        Return Frm
    End Function

    ''' <summary>
    ''' Single throws unless exactly one spcIzq exists anywhere in the form, so a missing panel
    ''' fails the test at once.
    ''' </summary>
    Private Shared Function Panel(ByVal Frm As Form) As Control
        Return CType(Frm.Controls.Find("spcIzq", True).Single, SplitContainer).Panel1
    End Function

    ''' <summary>Clicks Aceptar; returns the texts of the message boxes it opened.</summary>
    Private Shared Function Aceptar(ByVal Frm As Form) As List(Of String)
        ' Like Formulario.Pulsar but fixed to btnAceptar. Single makes a missing or duplicated
        ' button fail the test instead of yielding Nothing.
        Return Mensajes(AddressOf CType(Frm.Controls.Find("btnAceptar", True).Single, Button).PerformClick)
    End Function

    ''' <summary>
    ''' The viewer's Report stays Nothing until a click loads one, which the refusal tests assert.
    ''' </summary>
    Private Shared Function Viewer(ByVal Frm As Form) As Telerik.ReportViewer.WinForms.ReportViewer
        Return CType(Frm.Controls.Find("ReportViewer1", True).Single, Telerik.ReportViewer.WinForms.ReportViewer)
    End Function

    ''' <summary>The values of a column of the rows of the report's data item Item (of the report itself when Nothing).</summary>
    Private Shared Function Columna(ByVal Frm As Form, ByVal Nombre As String, Optional ByVal Item As String = "tblDatos") As List(Of String)
        ' Read on each call, so after a second Aceptar the values come from the report that click
        ' left in the viewer.
        Dim Rpt = CType(Viewer(Frm).Report, Telerik.Reporting.Report)
        ' When Item is Nothing, the report's own DataSource is read (as in CuponesPendientesLiq).
        ' Otherwise exactly one item of that name must exist, searched recursively.
        Dim Origen = If(Item Is Nothing, Rpt.DataSource, CType(Rpt.Items.Find(Item, True).Single, Telerik.Reporting.DataItem).DataSource)
        ' A DataTable is swapped for its rows, so both kinds of source go through one enumeration.
        If TypeOf Origen Is DataTable Then Origen = CType(Origen, DataTable).Rows
        ' DataRows are read by column name and other objects by a public property found through
        ' reflection. InvariantCulture writes 1000.50 as "1000.50" with a point separator, which
        ' Importes parses back.
        Return CType(Origen, IEnumerable).Cast(Of Object).Select(Function(o) Convert.ToString(If(TypeOf o Is DataRow, CType(o, DataRow)(Nombre), o.GetType.GetProperty(Nombre).GetValue(o)), Globalization.CultureInfo.InvariantCulture)).ToList
    End Function

    ''' <summary>
    ''' Parses with the same invariant culture Columna wrote with, so "-150" becomes -150D. A text
    ''' that is not a number throws FormatException and fails the test.
    ''' </summary>
    Private Shared Function Importes(ByVal Valores As List(Of String)) As Decimal()
        Return Valores.Select(Function(v) Decimal.Parse(v, Globalization.CultureInfo.InvariantCulture)).ToArray
    End Function

    ''' <summary>
    ''' The default period is March 2024. PEREZ has a 1000 sale and a 150 credit note; GOMEZ has a
    ''' 300 sale in March and a 9999 one in April. The expected rows put PEREZ first, show credit
    ''' notes as negative and give 0 to a client with none.
    ''' </summary>
    <Fact>
    Public Sub RankingCliente_VentasDelPeriodoNetasDeNotasDeCredito()
        Clientes()
        Factura(9700, 9700, #2024-03-05#, "VENTA", 1000)
        Factura(9701, 9700, #2024-03-10#, "NOTA DE CREDITO", 150)
        Factura(9702, 9701, #2024-03-06#, "VENTA", 300)
        ' Dated 2 April, after Hasta, so it stays out of GOMEZ's total of 300.
        Factura(9703, 9701, #2024-04-02#, "VENTA", 9999)
        Dim Frm = Abrir("RankingCliente")
        Aceptar(Frm)
        Assert.Equal({"PEREZ, ANA", "GOMEZ, LUIS"}, Columna(Frm, "cliente"))
        Assert.Equal({1000D, 300D}, Importes(Columna(Frm, "totalFc")))
        Assert.Equal({-150D, 0D}, Importes(Columna(Frm, "totalNC")))
        Frm.Close()
    End Sub

    ''' <summary>
    ''' YERBA is sold twice and AZUCAR once, so the ranking reads 2 then 1. Once only the MAYORISTA
    ''' category, held by PEREZ alone, is checked, only PEREZ's YERBA sale remains.
    ''' </summary>
    <Fact>
    Public Sub RankingProductos_VentasPorProductoDeLasCategoriasTildadas()
        Clientes()
        Productos()
        Sql("INSERT INTO cliente_categoria (id, categoria) VALUES (9700, 'MAYORISTA')")
        Sql("INSERT INTO cliente_cliente_cat (entidad_id, cliente_categoria_id) VALUES (9700, 9700)")
        Factura(9700, 9700, #2024-03-05#, "VENTA", 100, 9700)
        ' Six in the evening of the period's last day, so the expected count of 2 needs Hasta to
        ' cover all of 31 March and not just its midnight.
        Factura(9701, 9701, #2024-03-31 18:00#, "VENTA", 50, 9700)
        Factura(9702, 9701, #2024-03-07#, "VENTA", 20, 9701)
        Dim Frm = Abrir("RankingProductos")
        Aceptar(Frm)
        Assert.Equal({"YERBA", "AZUCAR"}, Columna(Frm, "Producto"))
        Assert.Equal({"2", "1"}, Columna(Frm, "Ventas"))
        ' Checking the node changes only the filter; the second Aceptar rebuilds the report from
        ' it.
        CType(Panel(Frm).Controls("tvCategoriaClientes"), TreeView).Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = "MAYORISTA").Checked = True
        Aceptar(Frm)
        Assert.Equal({"YERBA 1"}, Columna(Frm, "Producto").Zip(Columna(Frm, "Ventas"), Function(p, v) p & " " & v))
        Frm.Close()
    End Sub

    ''' <summary>Each client's last sale of the period, with its lines' products.</summary>
    <Fact>
    Public Sub ClientesConVentas_UltimaVentaDeCadaClienteConSusProductos()
        Clientes()
        Productos()
        Factura(9700, 9700, #2024-03-05#, "VENTA", 100, 9700)
        ' Dated in February, outside the period, so its AZUCAR line must not appear, and PEREZ's
        ' row shows the March YERBA sale.
        Factura(9701, 9700, #2024-02-05#, "VENTA", 100, 9701)
        Dim Frm = Abrir("ClientesConVentas")
        Aceptar(Frm)
        ' The data item's name appears in brackets in the listing, which shows it was rendered.
        Assert.Contains("[ctbClientes]", Viewer(Frm).Listado)
        ' The three columns are zipped row by row, so the single expected string asserts one row
        ' and the pairing of name, bar code and description.
        Assert.Equal({"PEREZ, ANA Y1 YERBA"}, Columna(Frm, "AyN", "ctbClientes").Zip(Columna(Frm, "v_CodigoBarra", "ctbClientes"), Function(a, c) a & " " & c).Zip(Columna(Frm, "descripcion", "ctbClientes"), Function(a, d) a & " " & d))
        Frm.Close()
    End Sub

    ''' <summary>A CTA CTE payment form, a salesperson (user 1) and GOMEZ owing 500 of a sale.</summary>
    Private Shared Sub CuentaCorriente()
        ' The account and the CTA CTE payment form it belongs to are where the current-account
        ' entries below post.
        Sql("INSERT INTO cuenta (id, descripcion) VALUES (9700, 'DEUDORES')")
        Sql("INSERT INTO forma_pago (id, nombre, tipo, aplicable, cuenta_id) VALUES (9700, 'CUENTA CORRIENTE', 'CTA CTE', 'CLIENTE', 9700)")
        Sql("INSERT INTO rol (id, nombre) VALUES (9700, 'VENDEDOR')")
        Sql("INSERT INTO usuario_rol (usuario_id, rol_id) VALUES (1, 9700)")
        Sql("INSERT INTO proceso (id, fechahora) VALUES (9702, '2024-03-06')")
        Factura(9702, 9701, #2024-03-06#, "VENTA", 500)
        ' One instalment of 500 with no credit against it, so GOMEZ's balance stays at 500 and he
        ' never counts as a client without debt.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, debe, cuota, cuotas, vencimiento) VALUES (9702, 9700, 9701, 1, 500, 1, 1, '2024-04-06')")
    End Sub

    ''' <summary>A client whose current account nets to zero is listed with its last invoice; one that owes is not.</summary>
    <Fact>
    Public Sub ClientesSinDeuda_ClientesConSaldoCero()
        Clientes()
        CuentaCorriente()
        ' Two processes: the 1000 debit on 5 March and a 1000 credit on 20 March, which bring
        ' PEREZ's account to zero.
        Sql("INSERT INTO proceso (id, fechahora) VALUES (9700, '2024-03-05'), (9701, '2024-03-20')")
        Factura(9700, 9700, #2024-03-05#, "VENTA", 1000)
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, cuota, cuotas, vencimiento) VALUES" &
            " (9700, 9700, 9700, 1, 1000, 0, 1, 1, '2024-04-05'), (9701, 9700, 9700, 1, 0, 1000, 1, 1, '2024-04-05')")
        Dim Frm = Abrir("ClientesSinDeuda")
        ' Empty because a successful run shows no message box.
        Assert.Empty(Aceptar(Frm))
        ' CantidadFilas of the typed report is 1: PEREZ only, with GOMEZ's 500 keeping him out.
        Assert.Equal(1, CType(Viewer(Frm).Report, rptClientesSinDeuda).CantidadFilas)
        ' The pipes around the name check it as a whole cell of the listing.
        Assert.Contains("| PEREZ, ANA |", Viewer(Frm).Listado)
        Assert.DoesNotContain("GOMEZ", Viewer(Frm).Listado)
        Frm.Close()
    End Sub

    ''' <summary>With no salesperson checked the form stops at validation; with no client at zero it tells so. Neither loads a report.</summary>
    <Fact>
    Public Sub ClientesSinDeuda_SinVendedorTildadoOSinClientes()
        Clientes()
        CuentaCorriente()
        Dim Frm = Abrir("ClientesSinDeuda")
        ' Found by name among the left panel's direct children. Item 0 is user 1, which the test
        ' expects to be checked after Load.
        Dim Vendedores = CType(Panel(Frm).Controls("clbVendedoresBelvitix"), CheckedListBox)
        Vendedores.SetItemChecked(0, False)
        ' Unlike the empty-result case, this refusal opens no message box, so the missing report
        ' is its only trace.
        Assert.Empty(Aceptar(Frm))
        Assert.Null(Viewer(Frm).Report)
        Vendedores.SetItemChecked(0, True)
        ' With the salesperson checked again, PEREZ has no entries and GOMEZ owes 500. No client
        ' qualifies, so the form says so instead of loading a report.
        Assert.Equal({"No hay clientes sin deuda con los filtros elegidos."}, Aceptar(Frm))
        Assert.Null(Viewer(Frm).Report)
        Frm.Close()
    End Sub

    <Fact>
    Public Sub ClientesSinVendedorAsignado_ClientesDeLaSucursalSinVendedor()
        Clientes()
        Dim Frm = Abrir("ClientesSinVendedorAsignado")
        Aceptar(Frm)
        Assert.Equal({"PEREZ, ANA"}, Columna(Frm, "Cliente"))
        Frm.Close()
    End Sub

    ''' <summary>
    ''' Birthdays and wedding anniversaries of the period, of the clients assigned to the session's branch, as the viewer
    ''' lists them; with no salesperson checked in its parameter area, Vista previa lists none.
    ''' </summary>
    <Fact>
    Public Sub Salutaciones_CumpleanosYAniversariosDelPeriodo()
        Clientes()
        ' LOPEZ exists only as PEREZ's partner (PAREJA), so her birthday row can show LOPEZ, JUAN
        ' beside her.
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (9702, 'LOPEZ', 'JUAN')")
        Sql("INSERT INTO relacion (entidad_id_Origen, entidad_id_Destino, relacion) VALUES (9700, 9702, 'PAREJA')")
        ' Assigns both clients to user 1 in branch 1, the session's branch.
        Sql("INSERT INTO cliente_usuario_sucursal (cliente_id, usuario_id, sucursal_id, empresa_id) VALUES (9700, 1, 1, 1), (9701, 1, 1, 1)")
        ' The rows that the listing shows under the header of the report's own data source.
        Dim Filas = Function(F As Form) Viewer(F).Listado.Split(CChar(vbLf)).Select(Function(l) l.Trim).SkipWhile(Function(l) Not l.StartsWith("vendedor | ")).Skip(1).TakeWhile(Function(l) l.Contains(" | ")).ToList
        ' PEREZ was born on 10 March 1980 and GOMEZ on 1 June, so only PEREZ falls in March, aged
        ' 44 in 2024.
        Dim Frm = Abrir("ReporteCumpleanos")
        Aceptar(Frm)
        ' The whole row is compared as the listing prints it, date included. The empty cell comes
        ' right after the partner's name.
        Assert.Equal({"ADMINISTRADOR | 9700 | 10/3/2024 12:00:00 a. m. | 44 | PEREZ, ANA | SAN MARTIN 10 | CORDOBA | LOPEZ, JUAN |  | 1 | 1"}, Filas(Frm))
        ' Searched across the whole form rather than the left panel, since this salesperson list
        ' sits in the parameter area.
        CType(Frm.Controls.Find("vendedor", True).Single, CheckedListBox).SetItemChecked(0, False)
        ' Vista previa with no salesperson shows no message and refreshes with no rows listed.
        Assert.Empty(Mensajes(AddressOf CType(Frm.Controls.Find("btnVistaPrevia", True).Single, Button).PerformClick))
        Assert.Empty(Filas(Frm))
        Frm.Close()
        ' June holds neither client's wedding date: PEREZ's is 15 March and GOMEZ has none.
        Frm = Abrir("ReporteAniversarios", #2024-06-01#, #2024-06-30#)
        Assert.Equal({"No se han encontrado cumpleaños de clientes en este período de tiempo."}, Aceptar(Frm))
        Frm.Close()
        ' Back to March, where PEREZ's wedding of 15 March 2005 falls.
        Frm = Abrir("ReporteAniversarios")
        Aceptar(Frm)
        ' Cell 2 of each row is the anniversary date, the only cell asserted.
        Assert.Equal({"15/3/2024 12:00:00 a. m."}, Filas(Frm).Select(Function(f) f.Split({" | "}, StringSplitOptions.None)(2)))
        Frm.Close()
    End Sub

    ''' <summary>The clients assigned to the chosen salesperson in the session's branch.</summary>
    <Fact>
    Public Sub ReporteClientesPorVendedor_ClientesDelVendedorElegido()
        Clientes()
        ' A second user with entity 9703, allowed in branch 1. GOMEZ is assigned to this user,
        ' while PEREZ stays with user 1.
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (9703, 'VENDEDOR', 'DOS')")
        Sql("INSERT INTO usuario (id, entidad_id, usuario) VALUES (9703, 9703, 'vdos')")
        Sql("INSERT INTO usuario_sucursal (usuario_id, sucursal_id) VALUES (9703, 1)")
        Sql("INSERT INTO cliente_usuario_sucursal (cliente_id, usuario_id, sucursal_id, empresa_id) VALUES (9700, 1, 1, 1), (9701, 9703, 1, 1)")
        Dim Frm = Abrir("ReporteClientesPorVendedor")
        Dim Usuarios = CType(Panel(Frm).Controls("cbxUsuarios"), ComboBox)
        ' The combo holds usuario objects. Picking the one whose entidad_id is 9703 selects the
        ' second seller, so only GOMEZ is expected.
        Usuarios.SelectedItem = Usuarios.Items.Cast(Of usuario).Single(Function(u) u.entidad_id = 9703)
        Aceptar(Frm)
        Assert.Equal({"GOMEZ, LUIS"}, Columna(Frm, "Cliente"))
        Frm.Close()
    End Sub

    ''' <summary>No filter phase: the form opens with the report loaded.</summary>
    <Fact>
    Public Sub ReporteListadoClientesPorLocalidad_ClientesPorLocalidad()
        Clientes()
        Dim Frm = Abrir("ReporteListadoClientesPorLocalidad")
        ' No Aceptar is clicked. Rows come ordered by locality name, so ALTA GRACIA comes before
        ' CORDOBA even though CORDOBA has the lower id.
        Assert.Equal({"ALTA GRACIA GOMEZ, LUIS", "CORDOBA PEREZ, ANA"}, Columna(Frm, "Localidad").Zip(Columna(Frm, "Cliente"), Function(l, c) l & " " & c))
        Frm.Close()
    End Sub

    ''' <summary>
    ''' Only day and month of a profession's date count. CONTADOR's 20 March falls in March 2024
    ''' though its year is 2000; MEDICO's 3 December does not.
    ''' </summary>
    <Fact>
    Public Sub ReporteProfesion_ClientesCuyaProfesionSeCelebraEnElPeriodo()
        Clientes()
        Sql("INSERT INTO profesion (id, profesion, fecha_celebracion) VALUES (9700, 'CONTADOR', '2000-03-20'), (9701, 'MEDICO', '2000-12-03')")
        ' Matches each client to the profession with the same id: PEREZ to CONTADOR, GOMEZ to
        ' MEDICO.
        Sql("UPDATE cliente SET profesion_id = entidad_id")
        Dim Frm = Abrir("ReporteProfesion")
        Aceptar(Frm)
        Assert.Equal({"CONTADOR PEREZ, ANA"}, Columna(Frm, "Profesion").Zip(Columna(Frm, "Cliente"), Function(p, c) p & " " & c))
        Frm.Close()
    End Sub

    ''' <summary>A period across the year's end holds the professions celebrated in its December days.</summary>
    <Fact>
    Public Sub ReporteProfesion_PeriodoQueCruzaElFinDeAnio()
        Clientes()
        Sql("INSERT INTO profesion (id, profesion, fecha_celebracion) VALUES (9700, 'CONTADOR', '2000-03-20'), (9701, 'MEDICO', '2000-12-03')")
        Sql("UPDATE cliente SET profesion_id = entidad_id")
        Dim Frm = Abrir("ReporteProfesion", #2024-11-30#, #2025-01-05#)
        Aceptar(Frm)
        ' Of the two dates, only 3 December lies between 30 November and 5 January; 20 March does
        ' not, so CONTADOR is left out.
        Assert.Equal({"MEDICO GOMEZ, LUIS"}, Columna(Frm, "Profesion").Zip(Columna(Frm, "Cliente"), Function(p, c) p & " " & c))
        Frm.Close()
    End Sub

    ''' <summary>A period whose start comes after its end is refused before any report is built.</summary>
    <Fact>
    Public Sub FechaDesdePosteriorAHasta_AvisaYNoCargaReporte()
        Clientes()
        Dim Frm = Abrir("ReporteProfesion", #2024-03-31#, #2024-03-01#)
        Assert.Equal({"La fecha 'Desde' debe ser anterior a la fecha 'Hasta'"}, Aceptar(Frm))
        Assert.Null(Viewer(Frm).Report)
        Frm.Close()
    End Sub

    ''' <summary>
    ''' A sale line of 3 units, 2 of them in a delivery order of which 1 was picked up: 1 left to deliver; and a sale
    ''' of 1 unit, with no delivery order yet, by the seller 2, whose entity is 9705.
    ''' </summary>
    <Fact>
    Public Sub RemitosPendientesARemitirCliente_LineasConUnidadesPorEntregar()
        Clientes()
        Productos()
        ' Three units at a unit price of 100 on one YERBA line, whose line id is 9700 like the
        ' invoice's.
        Factura(9700, 9700, #2024-03-05#, "VENTA", 300, 9700, 3)
        Sql("INSERT INTO orden_entrega (id, nro_orden, fechahora, entidad_id) VALUES (9700, '1', '2024-03-06', 9700)")
        ' The order takes 2 of the line's 3 units; the next row records 1 of them picked up.
        Sql("INSERT INTO orden_entrega_linea (id, orden_entrega_id, factura_linea_id, cantidad) VALUES (9700, 9700, 9700, 2)")
        Sql("INSERT INTO orden_entrega_retiro_linea (orden_entrega_linea_id, cantidad) VALUES (9700, 1)")
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (9705, 'SOSA', 'LUIS')")
        Sql("INSERT INTO usuario (id, entidad_id, usuario) VALUES (2, 9705, 'lsosa')")
        Factura(9701, 9701, #2024-03-06#, "VENTA", 50, 9701)
        ' Moves the second sale to user 2, so its seller shows as SOSA, LUIS instead of
        ' ADMINISTRADOR for user 1.
        Sql("UPDATE factura SET usuario_id = 2 WHERE id = 9701")
        Dim Frm = Abrir("RemitosPendientesARemitirCliente")
        Aceptar(Frm)
        Assert.Equal({"PEREZ, ANA", "GOMEZ, LUIS"}, Columna(Frm, "ApeyNom", "ctbFacturas"))
        Assert.Equal({"ADMINISTRADOR", "SOSA, LUIS"}, Columna(Frm, "vVendedor", "ctbFacturas"))
        ' PEREZ's row is expected with 1 unit pending and a subtotal of 1 × 100 = 100. GOMEZ's
        ' 1-unit sale, with no delivery order at all, is expected with 0 and 0.
        Assert.Equal({1D, 0D}, Importes(Columna(Frm, "vCantPendiente", "ctbFacturas")))
        Assert.Equal({100D, 0D}, Importes(Columna(Frm, "vSubTotalP", "ctbFacturas")))
        Frm.Close()
    End Sub

    ''' <summary>Sales of 15 March and 20 February: February first, though "15/03/2024" sorts before "20/02/2024" as text.</summary>
    <Fact>
    Public Sub RemitosPendientesARemitirCliente_FacturasEnOrdenDeFecha()
        Clientes()
        Productos()
        Factura(9700, 9700, #2024-03-15#, "VENTA", 300, 9700, 3)
        Factura(9701, 9701, #2024-02-20#, "VENTA", 50, 9701)
        ' Desde moved to 1 February so both sales fall in the period.
        Dim Frm = Abrir("RemitosPendientesARemitirCliente", #2024-02-01#)
        Aceptar(Frm)
        ' GOMEZ's 20 February sale comes before PEREZ's 15 March one, so the rows are expected
        ' sorted by the date itself.
        Assert.Equal({"GOMEZ, LUIS", "PEREZ, ANA"}, Columna(Frm, "ApeyNom", "ctbFacturas"))
        Frm.Close()
    End Sub

    ''' <summary>A purchase invoice line of 5 units that no supplier's delivery note has received yet.</summary>
    <Fact>
    Public Sub RemitosPendientesARemitirProveedores_ComprasConUnidadesPorRecibir()
        Clientes()
        Productos()
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (9704, 'DISTRIBUIDORA', 'SUR')")
        Sql("INSERT INTO proveedor (entidad_id, razon_social) VALUES (9704, 'DISTRIBUIDORA SUR SA')")
        ' Same helper as for sales, with tipo_factura COMPRA and the supplier as the entity: 5
        ' units at 100 each.
        Factura(9700, 9704, #2024-03-05#, "COMPRA", 500, 9700, 5)
        Dim Frm = Abrir("RemitosPendientesARemitirProveedores")
        Aceptar(Frm)
        ' The pending quantity is formatted with "0", so 5.00 and 5 both read as 5.
        Assert.Equal({"DISTRIBUIDORA, SUR 5"}, Columna(Frm, "ApeyNom", "ctbFacturas").Zip(Columna(Frm, "vCantPendiente", "ctbFacturas"), Function(c, p) c & " " & Decimal.Parse(p, Globalization.CultureInfo.InvariantCulture).ToString("0")))
        Frm.Close()
    End Sub

    ''' <summary>
    ''' Three delivery notes. R-1 has factura_id 0, R-2 is linked to invoice 9700, and R-3 has
    ''' origin entity 0. Only R-1 is expected, with a cost of 2 × 10 + 1 × 5 = 25; R-2's 4 × 10 is
    ''' not counted.
    ''' </summary>
    <Fact>
    Public Sub RemitosProveedoresConFacturasPendientes_RemitosDeProveedorSinFactura()
        Clientes()
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (9704, 'DISTRIBUIDORA', 'SUR')")
        Sql("INSERT INTO remito (id, num_remito, fechahora, entidad_origen_id, sucursal_destino_id, factura_id) VALUES (9700, 'R-1', '2024-03-05', 9704, 1, 0), (9701, 'R-2', '2024-03-06', 9704, 1, 9700), (9702, 'R-3', '2024-03-07', 0, 1, 0)")
        Sql("INSERT INTO remito_linea (remito_id, cantidad, costo) VALUES (9700, 2, 10), (9700, 1, 5), (9701, 4, 10)")
        Dim Frm = Abrir("RemitosProveedoresConFacturasPendientes")
        Aceptar(Frm)
        Assert.Equal({"R-1 25"}, Columna(Frm, "Remito").Zip(Columna(Frm, "Costo"), Function(r, c) r & " " & Decimal.Parse(c, Globalization.CultureInfo.InvariantCulture).ToString("0")))
        Frm.Close()
    End Sub

    ''' <summary>The card coupons of the period not settled yet.</summary>
    <Fact>
    Public Sub CuponesPendientesLiq_CuponesSinLiquidar()
        Clientes()
        ' Two payments, on processes of 5 and 6 March, each paid by card on the same plan and in
        ' batch 7.
        Sql("INSERT INTO proceso (id, fechahora, sucursal_id) VALUES (9700, '2024-03-05', 1), (9701, '2024-03-06', 1)")
        Sql("INSERT INTO pago (id, proceso_id, importe) VALUES (9700, 9700, 500), (9701, 9701, 200)")
        Sql("INSERT INTO tarjeta (id, nombre) VALUES (9700, 'VISA')")
        Sql("INSERT INTO tarjeta_cobro (id, tarjeta_id, nombre, cuota) VALUES (9700, 9700, 'VISA 3 CUOTAS', 3)")
        Sql("INSERT INTO pago_tarjeta (id, pago_id, pago_tarjeta_id, importe, cupon, lote) VALUES (9700, 9700, 9700, 500, '123', 7), (9701, 9701, 9700, 200, '124', 7)")
        ' Coupon 124 is on a settlement line, which leaves 123 as the only one pending.
        Sql("INSERT INTO tarjeta_liquidacion_linea (tarjeta_liquidacion_id, pago_tarjeta_id, importe) VALUES (1, 9701, 200)")
        Dim Frm = Abrir("CuponesPendientesLiq")
        Aceptar(Frm)
        ' Item Nothing, because this report binds its rows straight to its own DataSource.
        Assert.Equal({"123"}, Columna(Frm, "cupon", Nothing))
        ' The source is a List(Of pago_tarjeta); Single also asserts that exactly one coupon is
        ' listed.
        Dim Cupon = CType(CType(Viewer(Frm).Report, Telerik.Reporting.Report).DataSource, List(Of pago_tarjeta)).Single
        ' v_cuponLote joins lot and coupon as "7/123", and the date is that of the payment's
        ' process, 5 March.
        Assert.Equal({"VISA", "VISA 3 CUOTAS", "7/123", "05/03/2024"}, {Cupon.v_TarjetaNombre, Cupon.v_plan, Cupon.v_cuponLote, Cupon.fecha.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)})
        Frm.Close()
    End Sub

    ''' <summary>The coupon formulas of the card's charge plans and its settlement formulas, in their subreports.</summary>
    <Fact>
    Public Sub FormulasTarjetas_FormulasDeCuponesYLiquidacion()
        Clientes()
        Sql("INSERT INTO tarjeta (id, nombre) VALUES (9700, 'VISA')")
        Sql("INSERT INTO tarjeta_cobro (id, tarjeta_id, nombre, cuota) VALUES (9700, 9700, 'VISA 3 CUOTAS', 3)")
        ' One row is tied to charge plan 9700 with coefficient 1.1, the other has plan id 0 with
        ' 0.97. The listing is expected to hold both subreports and both coefficients.
        Sql("INSERT INTO tarjeta_cuenta (tarjeta_id, tarjeta_cobro_id, cuenta_id, plan_cuotas, coeficiente) VALUES (9700, 9700, 9700, 3, 1.1), (9700, 0, 9701, 1, 0.97)")
        Dim Frm = Abrir("FormulasTarjetas")
        Aceptar(Frm)
        Dim Listado = Viewer(Frm).Listado
        Assert.Contains("txtTitulo: Fórmulas de VISA", Listado)
        Assert.Contains("[rptFormulasCupones]", Listado)
        ' Coefficients are expected with six decimals and a comma separator, so 1.1 reads
        ' "1,100000".
        Assert.Contains("1,100000", Listado)
        Assert.Contains("[rptFormulasLiquidacion]", Listado)
        Assert.Contains("0,970000", Listado)
        Frm.Close()
    End Sub

    ''' <summary>
    ''' With no card seeded, the form refuses with one message and loads no report.
    ''' </summary>
    <Fact>
    Public Sub FormulasTarjetas_SinTarjetaAvisa()
        Clientes()
        Dim Frm = Abrir("FormulasTarjetas")
        Assert.Equal({"Debe seleccionar una tarjeta."}, Aceptar(Frm))
        Assert.Null(Viewer(Frm).Report)
        Frm.Close()
    End Sub

    ''' <summary>Card coupons due in the period: the settled ones with "SI", all of them with "TODOS".</summary>
    <Fact>
    Public Sub ReporteCuponesACobrar_CuponesLiquidadosOTodos()
        Clientes()
        Sql("INSERT INTO cuenta (id, descripcion) VALUES (9705, 'TARJETAS A COBRAR')")
        Sql("INSERT INTO forma_pago (id, nombre, tipo, aplicable, cuenta_id) VALUES (9705, 'VISA', 'TARJETA', 'CLIENTE', 9705)")
        Sql("INSERT INTO proceso (id, fechahora, sucursal_id) VALUES (9700, '2024-03-05', 1), (9701, '2024-03-06', 1)")
        ' Card-account debits of 300 (PEREZ, due 10 March) and 200 (GOMEZ, due 11 March). Only the
        ' 200 one has a payment whose card coupon is settled.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, debe, vencimiento) VALUES (9700, 9705, 9700, 1, 300, '2024-03-10'), (9701, 9705, 9701, 1, 200, '2024-03-11')")
        Sql("INSERT INTO pago (id, proceso_id, importe) VALUES (9701, 9701, 200)")
        Sql("INSERT INTO pago_tarjeta (id, pago_id, importe) VALUES (9701, 9701, 200)")
        Sql("INSERT INTO tarjeta_liquidacion_linea (tarjeta_liquidacion_id, pago_tarjeta_id, importe) VALUES (1, 9701, 200)")
        Dim Frm = Abrir("ReporteCuponesACobrar")
        Aceptar(Frm)
        ' With the combo at its starting value, only the settled 200 is expected in the crosstab.
        Assert.Equal({200D}, Importes(Columna(Frm, "debe", "Crosstab2")))
        CType(Panel(Frm).Controls.OfType(Of ComboBox).Single(Function(c) c.Items.Contains("TODOS")), ComboBox).SelectedItem = "TODOS"
        Aceptar(Frm)
        Assert.Equal({300D, 200D}, Importes(Columna(Frm, "debe", "Crosstab2")))
        Frm.Close()
    End Sub

End Class
