' Builds and displays the stock, inventory-control and price reports of the reports form. Most
' report methods run in two phases that share the form's inicializar flag. While the flag is True,
' a call adds filter controls (date pickers, combos, a rubro tree), sets the window title and
' clears the flag. The next call then reads the filters back (fecha1 and fecha2 through
' CargarFecha1Fecha2), builds a report object, loads it with CargarDatos and gives it to
' ReportViewer1. Several public entry points are thin wrappers that choose a variant of one
' private or protected builder by its arguments, while the price lists skip the filter phase and
' render at once; Option Compare Text makes string comparisons in this file case-insensitive.
Option Compare Text
Imports modEntities
Imports modFiscal
Imports modFunciones
Imports modWebServices
Imports System
Imports Telerik.ReportViewer.WinForms

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

    'Parametros 

    Public Sub ReporteErroresInventario(Optional ByVal usuarioLogueado As Boolean = False)

        ' The first phase adds the two date pickers and a user combo. With usuarioLogueado the
        ' combo is limited to users whose id equals the session user's id; otherwise it lists all
        ' of lst_Usuario.
        If inicializar = True Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            If (usuarioLogueado = True) Then
                AgrComboboxUsuariosEmpresa(ClsEnumerados.Instancia.lst_Usuario.FindAll(Function(u As usuario) u.id = ClsVariablesSesion.Instancia.Usuario.id))
            Else
                AgrComboboxUsuariosEmpresa(ClsEnumerados.Instancia.lst_Usuario)
            End If


            AgrComboboxUsuariosEmpresa()
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            ' A range is rejected only when Desde is strictly later than Hasta, so equal dates
            ' pass and give a one-day range. The same check recurs in each ranged report below.
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'",
                            "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If


            ' The report needs a usuario, so with nothing selected the method returns before
            ' building it, and the viewer keeps whatever it showed before.
            If cbxUsuarios.SelectedItem Is Nothing Then
                MessageBox.Show("Debe seleccionar un usuario.",
                            "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' A new report object is built on each run and replaces ReportViewer1.Report.
            ' RefreshReport is called after the assignment so the viewer renders the freshly
            ' loaded data.
            Dim Reporte As New rptErroresInventario(ClsVariablesSesion.Instancia)
            Reporte.CargarDatos(fecha1, fecha2, CType(cbxUsuarios.SelectedItem, usuario))
            ReportViewer1.Report = Reporte
            ReportViewer1.RefreshReport()
        End If

    End Sub

    ''' <summary>
    ''' Entry point that lists every user in the combo, because usuarioLogueado keeps its default of
    ''' False.
    ''' </summary>
    Public Sub ReporteErroresInventarioVendedores()
        ReporteErroresInventario()
    End Sub

    ''' <summary>
    ''' Entry point that limits the user combo to the logged-in user.
    ''' </summary>
    Public Sub ReporteErroresInventarioUsuario()
        ReporteErroresInventario(True)
    End Sub

#Region " Reportes Stock "

    ''' <summary>
    ''' This list takes no filters: the first call only sets the title, and the second loads and
    ''' shows the report.
    ''' </summary>
    Public Sub ReporteRubros()
        If inicializar = True Then
            Me.Text = "Listado de Rubros y Propiedades"
            inicializar = False
        Else
            Dim Reporte As New rptListaRubroPropiedades
            Reporte.CargarDatos()
            ReportViewer1.Report = Reporte
            ReportViewer1.RefreshReport()
        End If
    End Sub

	''' <summary>
	''' Same no-filter, two-phase shape as ReporteRubros, but the report object is built with the
	''' session instance.
	''' </summary>
	Public Sub ReporteArbolRubros()
		If inicializar Then
			Text = "Listado de Rubros"
			inicializar = False
		Else

			Dim Reporte As New rptRubros(ClsVariablesSesion.Instancia)
			Reporte.CargarDatos()
			ReportViewer1.Report = Reporte
			ReportViewer1.RefreshReport()
		End If
	End Sub

	''' <summary>
	''' Needs a deposit group as well as the date range. ComboGruposDepositos fills the group combo
	''' during the first phase, and its selection is later cast to grupo_dep.
	''' </summary>
	Public Sub CargaControlDiario()
        If Me.inicializar = True Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            ComboGruposDepositos()
            Me.Text = "Cargar Control Diario"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'",
                            "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            If cbxGruposDep.SelectedItem Is Nothing Then
                MessageBox.Show("Debe elegir un grupo para poder listar los controles diarios.",
                            "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return
            End If

            Dim Reporte As New rptCargaControlDiario(ClsVariablesSesion.Instancia)
            Reporte.CargarDatos(fecha1, fecha2, CType(cbxGruposDep.SelectedItem, grupo_dep))
            ReportViewer1.Report = Reporte
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same filters and validation as CargaControlDiario; only the report class differs.
    ''' </summary>
    Public Sub ControlesDiarios()
        If Me.inicializar = True Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            ComboGruposDepositos()
            Me.Text = "Controles Diarios de Depósitos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'",
                            "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            If cbxGruposDep.SelectedItem Is Nothing Then
                MessageBox.Show("Debe elegir un grupo para poder listar los controles diarios.",
                            "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return
            End If

            Dim Reporte As New rptConteosDiarios(ClsVariablesSesion.Instancia)
            Reporte.CargarDatos(fecha1, fecha2, CType(cbxGruposDep.SelectedItem, grupo_dep))
            ReportViewer1.Report = Reporte
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Shared builder for the two stock-control entry points. usuario_id goes straight to the
    ''' report, and there is no combo to validate after the date-order check.
    ''' </summary>
    Private Sub rptControlesStock(ByVal usuario_id As Integer)

        If Me.inicializar = True Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            Me.Text = "Controles Diarios de Depósitos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'",
                            "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            Dim Reporte As New rptControlesDepositos()
            Reporte.CargarDatos(fecha1, fecha2, usuario_id)
            ReportViewer1.Report = Reporte
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub ControlesStockUsuarios()

        ' Passes 0 as usuario_id, whereas ControlesStock passes the logged-in user's id.
        rptControlesStock(0)

    End Sub

    Public Sub ControlesStock()
        rptControlesStock(ClsVariablesSesion.Instancia.Usuario.id)
    End Sub

    Public Sub ControlDiarioStock()

        ' A single date-time picker is added directly through ClsRep at the current X, Y position
        ' of the left panel. It is pre-filled with FuncUtiles.FechaHoraHastaFin applied to the
        ' session's FechaHoy.
        If inicializar Then
            Dim fechahora = FuncUtiles.FechaHoraHastaFin(ClsVariablesSesion.Instancia.FechaHoy)
            Me.ClsRep.AgrFechahora(X, Y, Me.spcIzq.Panel1, 1, "Fecha:", fechahora)
            Me.Text = "Control Diario de Stock"
            inicializar = False
        Else
            ' CargarFecha1Fecha2 is called with False here, unlike the ranged reports, and only
            ' fecha1 is passed on. With a single date there is no order check.
            CargarFecha1Fecha2(False)
            Dim Reporte As New rptControlStockDiario
            Reporte.CargarDatos(fecha1)
            ReportViewer1.Report = Reporte
            ReportViewer1.RefreshReport()
        End If

    End Sub

    ''' <summary>
    ''' Report filtered by date range only, so nothing else needs validating after the order check.
    ''' </summary>
    Public Sub ResumenErroresStock()

        If inicializar = True Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            Me.Text = "Resumen de Errores de Control de Stock"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'",
                            "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            Dim Reporte As New rptResumenErrores(ClsVariablesSesion.Instancia)
            Reporte.CargarDatos(fecha1, fecha2)
            ReportViewer1.Report = Reporte
            ReportViewer1.RefreshReport()
        End If

    End Sub

    ''' <summary>
    ''' The three public variants differ only in the two flags they pass: SinCosto passes
    ''' (sucursales False, costo False), the plain variant (False, True) and Sucursales (True,
    ''' True).
    ''' </summary>
    Public Overridable Sub StockProductosRubroSinCosto()
        Me.rptStockProductosRubro(False, False)
    End Sub

    Public Overridable Sub StockProductosRubro()
        Me.rptStockProductosRubro(False, True)
    End Sub

    Public Overridable Sub StockProductosRubroSucursales()
        rptStockProductosRubro(True, True)
    End Sub

    ''' <summary>
    ''' Declared Protected Overridable, so a derived form can replace the whole two-phase flow. The
    ''' first phase adds a SI/NO combo named Propiedades and the rubro tree, and the second phase
    ''' reads both back.
    ''' </summary>
    Protected Overridable Sub rptStockProductosRubro(mostrarSucursales As Boolean, mostrarCosto As Boolean)
        If Me.inicializar = True Then
            Me.Text = "Stock Productos por Rubro"
            ' Each Booleano pairs a value with the label shown. getValorCombo later returns the
            ' bound value, which is cast to Boolean for the report.
            Dim listBox As New List(Of Booleano)
            listBox.Add(New Booleano(True, "SI"))
            listBox.Add(New Booleano(False, "NO"))
            Me.CrearCombo("Propiedades", "id", "valor", listBox, False)
            Me.SelectorRubros(False, True, 200)
            inicializar = False
        Else
            Dim rubs As New List(Of rubro)
            rubs = ClsRubro.getRubrosSeleccionados(Me.tvRubros)

            Dim Reporte As New rptProductosXRubroGarsania(ClsVariablesSesion.Instancia)
            ' With no rubro ticked the report still runs and receives Nothing instead of a list.
            ' The stock-minimum builders below show nothing in that case instead.
            If rubs.Count > 0 Then
                Reporte.CargarDatos(rubs, False, mostrarSucursales, CType(Me.getValorCombo("Propiedades"), Boolean), mostrarCosto)
            Else
                Reporte.CargarDatos(Nothing, False, mostrarSucursales, CType(Me.getValorCombo("Propiedades"), Boolean), mostrarCosto)
            End If

            ReportViewer1.Report = Reporte
            ReportViewer1.RefreshReport()
        End If
    End Sub
    ''' <summary>
    ''' Works like StockMinimo, but first adds a branch combo and passes its selection to
    ''' rptStockMinimo instead of the session branch.
    ''' </summary>
    Public Sub StockMinimoSelSuc()

        If Me.inicializar = True Then
            ComboSucursales(True)

            Dim listBox As New List(Of Booleano)
            listBox.Add(New Booleano(True, "SI"))
            listBox.Add(New Booleano(False, "NO"))
            Me.CrearCombo("Propiedades", "id", "valor", listBox, False)
            Me.SelectorRubros(False, True, 200)
            Me.Text = "Stock Mínimo"
            inicializar = False
        Else
            Me.rptStockMinimo(CType(cbxSucursal.SelectedItem, sucursal))
        End If

    End Sub

    ''' <summary>
    ''' Filters are a deposit combo and the rubro tree. The branch passed on is the session's and is
    ''' not chosen by the user.
    ''' </summary>
    Public Sub AnalisisDeStock()
        If Me.inicializar = True Then
            ComboDepositos(True, True)
            Me.SelectorRubros(False, True, 200)
            Me.Text = "Analisis de Stock"
            inicializar = False
        Else
            Me.rptAnalisisStock(ClsVariablesSesion.Instancia.Sucursal)
        End If
    End Sub

    ''' <summary>
    ''' Runs only when at least one rubro is ticked; otherwise the viewer is left as it was. The
    ''' deposit is the combo selection cast to deposito, which is Nothing when nothing is selected.
    ''' </summary>
    Private Sub rptAnalisisStock(ByVal Suc As sucursal)
        Dim rubs As New List(Of rubro)
        rubs = ClsRubro.getRubrosSeleccionados(Me.tvRubros)
        Dim dep = CType(cbxDepositos.SelectedItem, deposito)
        Dim Reporte As New rptAnalisisDeStock(ClsVariablesSesion.Instancia)
        If rubs.Count > 0 Then
            Reporte.CargarDatos(rubs, Suc, dep)
            ReportViewer1.Report = Reporte
            ReportViewer1.RefreshReport()
        End If
    End Sub
    Public Sub StockMinimo()

        If Me.inicializar = True Then
            Dim listBox As New List(Of Booleano)
            listBox.Add(New Booleano(True, "SI"))
            listBox.Add(New Booleano(False, "NO"))
            Me.CrearCombo("Propiedades", "id", "valor", listBox, False)
            Me.SelectorRubros(False, True, 200)
            Me.Text = "Stock Mínimo"
            inicializar = False
        Else
            Me.rptStockMinimo(ClsVariablesSesion.Instancia.Sucursal)
        End If

    End Sub

    ''' <summary>
    ''' Shared by StockMinimo and StockMinimoSelSuc, which supply the branch. With no rubro ticked,
    ''' no report is assigned.
    ''' </summary>
    Private Sub rptStockMinimo(ByVal Suc As sucursal)
        Dim rubs As New List(Of rubro)
        rubs = ClsRubro.getRubrosSeleccionados(Me.tvRubros)

        Dim Reporte As New rptStockMinimoPropiedades(ClsVariablesSesion.Instancia)
        If rubs.Count > 0 Then
            Reporte.CargarDatos(rubs, Suc)
            ReportViewer1.Report = Reporte
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub StockMinimoCompras()

        If inicializar Then
            ' The pickers default to the whole previous month. With today in month M, Desde is day
            ' 1 of M-1 and Hasta is the day before day 1 of M, which is the last day of M-1. In
            ' January, AddMonths moves back into December of the prior year.
            Dim primerDiaMesActua = New Date(ClsMain.FechaHoy.Year, ClsMain.FechaHoy.Month, 1)
            Me.ClsRep.AgrFecha(X, Y, Me.spcIzq.Panel1, 1, "Desde:", primerDiaMesActua.AddMonths(-1))
            Me.ClsRep.AgrFecha(X, Y, Me.spcIzq.Panel1, 2, "Hasta:", primerDiaMesActua.AddDays(-1))

            Dim listBox As New List(Of Booleano)
            listBox.Add(New Booleano(True, "SI"))
            listBox.Add(New Booleano(False, "NO"))
            Me.CrearCombo("Propiedades", "id", "valor", listBox, False)
            Me.SelectorRubros(False, True, 200)
            Me.Text = "Stock Mínimo y Compras"
            inicializar = False
        Else
            Me.CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'",
                 "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If


            Dim rubs As New List(Of rubro)
            rubs = ClsRubro.getRubrosSeleccionados(Me.tvRubros)

            Dim Reporte As New rptStockMinimoCompras(ClsVariablesSesion.Instancia)
            If rubs.Count > 0 Then
                ' The branch is always the session's, and the chosen dates bound the period. As in
                ' the other stock-minimum reports, nothing is shown when no rubro is ticked.
                Reporte.CargarDatos(rubs, ClsVariablesSesion.Instancia.Sucursal, fecha1, fecha2)
                ReportViewer1.Report = Reporte
                ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    Public Sub StockMinimoPropiedades()
        rptStockMinimoPropiedades(False)
    End Sub

    Public Sub StockMinimoPropiedadesSuc()
        rptStockMinimoPropiedades(True)
    End Sub

    ''' <summary>
    ''' Shared by the two entry points. When elegirSucursal is True, a branch combo is added in the
    ''' first phase, and in the second phase the branch is taken from it instead of the session.
    ''' </summary>
    Private Sub rptStockMinimoPropiedades(elegirSucursal As Boolean)
        If Me.inicializar = True Then

            If elegirSucursal Then
                ComboSucursales(True)
            End If

            Dim listBox As New List(Of Booleano)
            listBox.Add(New Booleano(True, "SI"))
            listBox.Add(New Booleano(False, "NO"))
            Me.CrearCombo("Propiedades", "id", "valor", listBox, False)

            ' The configuration is looked up by form name, ignoring case. When none exists, an
            ' empty formulario_configuracion is used instead, so GetPrimerPropiedad is still
            ' called and its result still sets up the supplier list.
            Dim fc As formulario_configuracion = ClsEnumerados.Instancia.lstFormularioConfiguracion.Find(Function(cfg) cfg.nombre_form.ToUpper() = "rptStockMinimo".ToUpper())
            If fc Is Nothing Then fc = New formulario_configuracion
            Dim prop As String = fc.GetPrimerPropiedad("Ver Proveedor", "v_ProveedorAyN")
            Me.cbxProveedoresTelerik(True, prop)
            Me.SelectorRubros(False, True, 200)
            Me.Text = "Stock Mínimo"
            inicializar = False
        Else
            Dim rubs As New List(Of rubro)
            rubs = ClsRubro.getRubrosSeleccionados(Me.tvRubros)

            Dim Reporte As New rptStockMinimoPropiedades()
            If rubs.Count > 0 Then
                ' suc starts as the session branch and is replaced only when elegirSucursal is
                ' True. If the branch combo has no selection at that point, suc becomes Nothing.
                Dim suc As sucursal
                suc = ClsVariablesSesion.Instancia.Sucursal
                If elegirSucursal Then
                    suc = cbxSucursal.SelectedItem
                End If
                ' The supplier is read only when the supplier list is visible and has a
                ' selection; otherwise Nothing is passed on.
                Reporte.CargarDatos(rubs, suc, CBool(Me.getValorCombo("Propiedades")), CType(If(Me.cbxRadProveedores.Visible AndAlso Me.cbxRadProveedores.SelectedItem IsNot Nothing, Me.cbxRadProveedores.SelectedItem.DataBoundItem, Nothing), proveedor))
                ReportViewer1.Report = Reporte
                ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Product-marking summary filtered by date range only, with the usual order check.
    ''' </summary>
    Public Sub ReporteResumenMarcacion()
        If Me.inicializar = True Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            Me.Text = "Resumen de la Marcacion de Productos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'",
                            "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If


            Dim Reporte As New rptResumenMarcacion(ClsVariablesSesion.Instancia)
            Reporte.CargarDatos(fecha1, fecha2)
            ReportViewer1.Report = Reporte
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Adds only a Hasta picker, next to a checked province list preset to the province of the
    ''' session branch's locality. Only fecha2 reaches CargarDatos, while the province selection
    ''' goes to the report's constructor.
    ''' </summary>
    Public Sub CtaCteMayorista()
        If Me.inicializar = True Then
            Me.AgrFecha(2, "Hasta:")
            ClsRep.CheckComboProvincia(Me.X, Me.Y, Me.spcIzq.Panel1, 1, "Provincia:", ClsVariablesSesion.Instancia.Sucursal.Localidad.provincia_id, True, True)
            Me.Text = "Cta Cte Mayorista"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'",
                            "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            Dim provs As String = ""
            ' The province list is found by its control name in the left panel. If it is not
            ' found, provs keeps its initial value and is passed on unchanged.
            Dim cbx As Telerik.WinControls.UI.RadCheckedDropDownList = ClsRep.getControl(spcIzq.Panel1, "cbxProvincia1", GetType(Telerik.WinControls.UI.RadCheckedDropDownList))
            If cbx IsNot Nothing Then provs = ClsRep.ObtenerSeleccionadosComoTexto(cbx)
            Dim Reporte As New rptCtaCteMayorista(ClsVariablesSesion.Instancia, provs)
            Reporte.CargarDatos(fecha2)
            ReportViewer1.Report = Reporte
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' One-day report: it has a single picker, and fecha1 is passed as both bounds.
    ''' </summary>
    Public Sub VisitasVendedor()
        If Me.inicializar = True Then
            Me.AgrFecha(1, "Día:")
            Me.Text = "Visitas Vendedor"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            Dim Reporte As New rptVisitasPorVendedor()
            Reporte.CargarDatos(fecha1, fecha1)
            ReportViewer1.Report = Reporte
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' The price reports have no filter phase. Each one sets the title, clears inicializar itself,
    ''' collapses the filter panel and renders in a single call.
    ''' </summary>
    Public Sub PreciosProductosPorMarca()
        Me.Text = "Precio de productos"
        inicializar = False

        SplitContainer1.Panel1Collapsed = True

        Dim Reporte As New rptPrecioProductos(ClsVariablesSesion.Instancia)
        ' The two flags are the only difference between the three rptPrecioProductos variants:
        ' (True, True) here, (False, True) and (True, False) in the next two methods.
        Reporte.CargarDatos(True, True)
        ReportViewer1.Report = Reporte
        ReportViewer1.RefreshReport()
    End Sub

    Public Sub PrecioPorRubroMayorista()
        Me.Text = "Precio de productos"
        inicializar = False

        SplitContainer1.Panel1Collapsed = True

        Dim Reporte As New rptPrecioProductos(ClsVariablesSesion.Instancia)
        Reporte.CargarDatos(False, True)
        ReportViewer1.Report = Reporte
        ReportViewer1.RefreshReport()
    End Sub

    Public Sub PrecioPorRubroMinorista()
        Me.Text = "Precio de productos"
        inicializar = False

        SplitContainer1.Panel1Collapsed = True

        Dim Reporte As New rptPrecioProductos(ClsVariablesSesion.Instancia)
        Reporte.CargarDatos(True, False)
        ReportViewer1.Report = Reporte
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Same immediate, filterless pattern, with a CargarDatos call that takes no arguments.
    ''' </summary>
    Public Sub ListaPreciosProductos()
        Me.Text = "Lista de Precios de Productos"
        inicializar = False

        SplitContainer1.Panel1Collapsed = True

        Dim Reporte As New rptListaPreciosProductos(ClsVariablesSesion.Instancia)
        Reporte.CargarDatos()
        ReportViewer1.Report = Reporte
        ReportViewer1.RefreshReport()
    End Sub

    Public Sub ListaPreciosProductosDinamico()
        Me.Text = "Lista de Precios de Productos por Marca"
        inicializar = False

        SplitContainer1.Panel1Collapsed = True

        Dim Reporte As New rptListaPreciosProductosDinamico(ClsVariablesSesion.Instancia)
        Reporte.CargarDatos()
        ReportViewer1.Report = Reporte
        ReportViewer1.RefreshReport()
    End Sub

    Public Sub ResumenMovimientoReposicion()
        If Me.inicializar = True Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            ' The deposit combo is created with ComboDepositos(False, False); its selection is
            ' read in the second phase.
            ComboDepositos(False, False)
            Me.Text = "Resumen de Remitos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'",
                            "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            Dim Reporte As New rptResumenReposiciones()
            ' The report runs only when the deposit combo field is set. The selection is passed
            ' together with the dates and may be Nothing.
            If cbxDepositos IsNot Nothing Then
                Reporte.CargarDatos(CType(cbxDepositos.SelectedItem, deposito), fecha1, fecha2)
                ReportViewer1.Report = Reporte
                ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Flat price list, also rendered at once without filters.
    ''' </summary>
    Public Sub ListaPreciosProductosPlana()
        Me.Text = "Precio de productos"
        inicializar = False

        SplitContainer1.Panel1Collapsed = True

        Dim Reporte As New rptPrecioProductosPlana(ClsVariablesSesion.Instancia)
        Reporte.CargarDatos()
        ReportViewer1.Report = Reporte
        ReportViewer1.RefreshReport()
    End Sub


    Public Sub ReporteCantidadDeProductosVendidosYDevueltos()
        If Me.inicializar = True Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            ' The user combo here is filled from the sellers list lstVendedor rather than from all
            ' users.
            AgrComboboxUsuariosEmpresa(ClsEnumerados.Instancia.lstVendedor)
            Me.Text = "Productos devueltos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'",
                            "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            Dim Reporte As New rptProductosDevueltosPorVendedor()
            Reporte.CargarDatos(fecha1, fecha2, CType(cbxUsuarios.SelectedItem, usuario))
            ReportViewer1.Report = Reporte
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub BajaStock()
        If Me.inicializar = True Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            ' ComboConciliados adds the conciliation combo in the first phase, and getConciliado
            ' reads the choice back for the report together with the date range.
            ComboConciliados("", "AMBAS")
            Me.Text = "Listado Baja de Stock"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'",
                            "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If
            Dim Reporte As New rptBajaStock()
            Reporte.CargarDatos(fecha1, fecha2, getConciliado())
            ReportViewer1.Report = Reporte
            ReportViewer1.RefreshReport()
        End If
    End Sub

End Class
