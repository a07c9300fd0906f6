' Builds the FrmReportes reports for stock, inventory, remitos and user activity, and shows them
' in the ReportViewer1 control. Most report methods run in two phases driven by the shared
' inicializar flag. The first call adds the filter controls (date pickers, combos, rubro tree,
' user lists), sets the form title and clears the flag. Each later call reads those controls into
' fecha1, fecha2 and the selected items, validates them, creates a Telerik report, loads it with
' CargarDatos, assigns it to the viewer and calls RefreshReport. A failed check shows a warning
' box and leaves the report already on screen untouched. Option Compare Text makes string
' comparisons with = in this file case-insensitive.
Option Compare Text

Imports Newtonsoft.Json.Bson
Imports modEntities
Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting
Imports modEmpresa
Imports modEntidad
Imports modEstilos
Imports modFunciones
Imports System.Drawing.Printing
Imports Telerik.Reporting.Drawing
Imports modRecursos
Imports Telerik.WinControls.UI

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

    'Parámetros de Búsqueda
    '-----Usuarios----- 
    '----proveedor----
    '-----Depósitos-----
    '----grupo_dep-----

    Public Sub MovimientosDepositoAgr()
        ' The first call only builds the filter controls. The report is produced on a later call
        ' once inicializar is False, so clearing the flag is what moves the method into its
        ' reporting phase.
        If Me.inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboDepositos(False, False)
            Me.Text = "Movimientos de un Depósito"
            Me.inicializar = False
        Else
            ' CargarFecha1Fecha2(True) fills the shared fecha1 and fecha2 fields from the date
            ' pickers added above. The checks below read those fields, so it must run first.
            CargarFecha1Fecha2(True)
            ' Only a strictly later 'Desde' is rejected. Equal dates, such as both set to the same
            ' day, pass and give a one-day range.
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ElseIf cbxDepositos.SelectedItem Is Nothing Then
                MessageBox.Show("Debe seleccionar un depósito.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim rptMovimientosProductosAgr As New rptMovimientosProductosAgr(ClsVariablesSesion.Instancia)
                ' The third argument is Nothing, and the selected combo item is cast to deposito.
                ' CType raises InvalidCastException if the combo holds any other type.
                rptMovimientosProductosAgr.CargarDatos(fecha1, fecha2, Nothing, CType(cbxDepositos.SelectedItem, deposito))
                Me.ReportViewer1.Report = rptMovimientosProductosAgr
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the date-based reports, this one takes its input from the remito field set through
    ''' the search control added by AgrBuscarRemito.
    ''' </summary>
    Public Sub ReporteRemitosEmitidos()
        If Me.inicializar Then
            AgrBuscarRemito()
            Text = "Remitos Emitidos"
            Me.inicializar = False
            Exit Sub
        End If
        ' remito stays Nothing until the user picks one with the 'Buscar' button, which is what
        ' the message in the Else branch asks for.
        If remito IsNot Nothing Then
            Dim rptRemito As New rptRemito
            ' A remito with zero lines shows a warning instead of an empty report.
            If remito.lst_RemitoLinea.Count > 0 Then
                rptRemito.DataSource = remito.lst_RemitoLinea
                ' The header values come from the remito's related objects, so Sucursal_origen,
                ' its Empresa and Transporte must be loaded. A Nothing among them raises
                ' NullReferenceException here.
                rptRemito.ReportParameters("razonsocial").Value = remito.Sucursal_origen.Empresa.razonsocial
                rptRemito.ReportParameters("num_remito").Value = remito.num_remito
                rptRemito.ReportParameters("fechahora").Value = remito.fechahora
                rptRemito.ReportParameters("entidad_AyN").Value = remito.v_EntidadDestino_AyN
                rptRemito.ReportParameters("transporte_AyN").Value = remito.Transporte.AyN
                ' IIf evaluates both branches before choosing, so both names are read. A
                ' destination sucursal with id 0 makes the report show v_EntidadDestino_AyN; an id
                ' of 5 shows v_EmpresaSucursal.
                rptRemito.ReportParameters("sucursal_Destino").Value = IIf(remito.Sucursal_destino.id > 0, remito.Sucursal_destino.v_EmpresaSucursal, remito.v_EntidadDestino_AyN)
                ' total is the number of lines, not a sum of quantities: a remito with 12 lines
                ' prints 12.
                rptRemito.ReportParameters("total").Value = remito.lst_RemitoLinea.Count
                rptRemito.ReportParameters("impresion").Value = ClsMain.FechaHora
                rptRemito.ReportParameters("origen").Value = remito.v_EmpresaSucursalOrigen
                ' ajustes runs after every parameter is set and before the report is handed to the
                ' viewer.
                rptRemito.ajustes()
                Me.ReportViewer1.Report = rptRemito
                Me.ReportViewer1.RefreshReport()
            Else
                MessageBox.Show("No se encontraron líneas del remito.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Else
            MessageBox.Show("Debe elegir un remito. Utilice el botón 'Buscar'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub
    ''' <summary>
    ''' No form title is set here, unlike the other date-range reports.
    ''' </summary>
    Public Sub ReporteErroresPorVendedor()
        If Me.inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            AgrComboboxUsuariosEmpresa()
            Me.inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ElseIf cbxUsuarios.SelectedItem Is Nothing Then
                MessageBox.Show("Debe seleccionar un usuario.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim rptErroresStkMensual As New rptErroresStkMensual(ClsVariablesSesion.Instancia)
                rptErroresStkMensual.CargarDatos(fecha1, fecha2, Nothing, cbxUsuarios.SelectedItem)
                Me.ReportViewer1.Report = rptErroresStkMensual
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Holds the categories chosen in the selection dialog. It stays Nothing until the dialog is
    ''' first confirmed, and a cancel empties it rather than setting it back to Nothing.
    ''' </summary>
    Private Property lstLogCategorias As List(Of log_categoria)
    ''' <summary>
    ''' The check box acts as a button: checking it opens the tree dialog, and the handler unchecks
    ''' it at the end, so it never stays checked.
    ''' </summary>
    Private Sub CheckLogCategoria_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLogCategoria.CheckedChanged
        If chkLogCategoria.Checked Then
            ' The dialog receives the current tvLogCategoria, so a previous selection is reopened
            ' as the starting point; after a cancel that tree is Nothing.
            Dim DlgArbolSeleccion As New DlgArbolSeleccion(ClsVariablesSesion.Instancia, tvLogCategoria)

            DlgArbolSeleccion.Text = "Seleccione uno o más categorías, o cancele para listar todas"
            If DlgArbolSeleccion.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The dialog returns the edited tree through its Tag, and the selected categories
                ' are then extracted from that tree.
                tvLogCategoria = DlgArbolSeleccion.Tag
                lstLogCategorias = DlgArbolSeleccion.clsArbol.getLogCategoriasSeleccionadas(tvLogCategoria)
            Else
                tvLogCategoria = Nothing
                If lstLogCategorias IsNot Nothing Then
                    lstLogCategorias.Clear()
                End If
            End If
            ' Setting Checked to False raises CheckedChanged again. The If above makes that second
            ' run do nothing, so the dialog does not reopen.
            chkLogCategoria.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' The setup phase adds a date-type combo, a multi-select user list and the category check box
    ''' handled by CheckLogCategoria_Changed.
    ''' </summary>
    Public Sub ReporteMonitoreoOperaciones()
        If Me.inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboTipoFecha()
            RadCheckUsuariosTelerik(False, True, 0)
            CheckLogCategoria(True)

            Me.inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2(True)

        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' At least one user must be checked; an empty selection stops here with a warning.
        If radCheckedUsuarios.CheckedItems.Count = 0 Then
            MessageBox.Show("Debe seleccionar un usuario.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim lstVendedos As New List(Of usuario)


        ' Each checked item's DataBoundItem is the usuario object bound to that row of the list.
        For Each item In radCheckedUsuarios.CheckedItems
            lstVendedos.Add(item.DataBoundItem)
        Next
    End Sub

    ''' <summary>
    ''' Users are chosen from a multi-select list instead of a single combo, so the report receives
    ''' a list of ids.
    ''' </summary>
    Public Sub ReporteListadoRecibosPendientes()
        If Me.inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            RadCheckUsuariosTelerik(True, True, 0)

            Me.inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2(True)

        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If radCheckedUsuarios.CheckedItems.Count = 0 Then
            MessageBox.Show("Debe seleccionar un usuario.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim lstVendedos As New List(Of usuario)


        For Each item In radCheckedUsuarios.CheckedItems
            lstVendedos.Add(item.DataBoundItem)
        Next
        ' Checked users are reduced to their distinct ids, so users 3, 7 and 3 give the list 3, 7,
        ' which is passed as the third CargarDatos argument.
        Dim lstVend As List(Of Integer) = lstVendedos.Select(Function(u) u.id).Distinct.Distinct.ToList
        Dim rptListadoRecibosPendientes As New rptListadoRecibosPendientes
        rptListadoRecibosPendientes.CargarDatos(fecha1, fecha2, lstVend, Nothing)
        Me.ReportViewer1.Report = rptListadoRecibosPendientes
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' usuarioLogueado limits the user combo to the session user. The Vendedores and Usuario
    ''' wrappers below choose between the two variants.
    ''' </summary>
    Public Sub ReporteErroresInventario(Optional usuarioLogueado As Boolean = False)
        If Me.inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            If usuarioLogueado Then
                ' FindAll keeps only the entry whose id equals the session user's id. That gives a
                ' one-element list when the user is in lst_Usuario and an empty list otherwise.
                AgrComboboxUsuariosEmpresa(ClsEnumerados.Instancia.lst_Usuario.FindAll(Function(x) x.id = ClsVariablesSesion.Instancia.Usuario.id))
            Else
                AgrComboboxUsuariosEmpresa(ClsEnumerados.Instancia.lst_Usuario)
            End If

            AgrComboboxUsuariosEmpresa()

            Me.inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ElseIf cbxUsuarios.SelectedItem Is Nothing Then
                MessageBox.Show("Debe seleccionar un usuario.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim rptErroresInventario As New rptErroresInventario(ClsVariablesSesion.Instancia)
                ' The selected user is passed as the third argument; this report takes no
                ' depósito.
                rptErroresInventario.CargarDatos(fecha1, fecha2, cbxUsuarios.SelectedItem)
                Me.ReportViewer1.Report = rptErroresInventario
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the same two-phase report with the full user list.
    ''' </summary>
    Public Sub ReporteErroresInventarioVendedores()
        ReporteErroresInventario(False)
    End Sub

    ''' <summary>
    ''' Runs the same report with the combo restricted to the logged-in user.
    ''' </summary>
    Public Sub ReporteErroresInventarioUsuario()
        ReporteErroresInventario(True)
    End Sub

    ''' <summary>
    ''' Needs no filters: the first call only sets the title, and the second builds the report.
    ''' </summary>
    Public Sub ReporteRubros()
        If Me.inicializar Then
            Me.Text = "Listado de Rubros y Propiedades"
            Me.inicializar = False
            Exit Sub
        End If
        Dim rptListaRubroPropiedades As New rptListaRubroPropiedades
        rptListaRubroPropiedades.CargarDatos()
        Me.ReportViewer1.Report = rptListaRubroPropiedades
        Me.ReportViewer1.RefreshReport()
    End Sub
    Public Sub ReporteArbolRubros()
        If Me.inicializar Then
            Me.Text = "Listado de Rubros"
            Me.inicializar = False
            Exit Sub
        End If
        Dim rptRubros As New rptRubros(ClsVariablesSesion.Instancia)
        rptRubros.CargarDatos()
        Me.ReportViewer1.Report = rptRubros
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' CargaControlDiario and ControlesDiarios share the same filters and validation and differ
    ''' only in the report they build.
    ''' </summary>
    Public Sub CargaControlDiario()
        If Me.inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboGruposDepositos()
            Me.Text = "Cargar Control Diario"
            Me.inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ElseIf cbxGruposDep.SelectedItem Is Nothing Then
                MessageBox.Show("Debe elegir un grupo para poder listar los controles diarios.", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim rptCargaControlDiario As New rptCargaControlDiario(ClsVariablesSesion.Instancia)
                ' The selected depósito group is the third argument; without one, the Else branch
                ' is never reached.
                rptCargaControlDiario.CargarDatos(fecha1, fecha2, cbxGruposDep.SelectedItem)
                Me.ReportViewer1.Report = rptCargaControlDiario
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    Public Sub ControlesDiarios()
        If Me.inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboGruposDepositos()
            Me.Text = "Controles Diarios de Depósitos"
            Me.inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ElseIf cbxGruposDep.SelectedItem Is Nothing Then
                MessageBox.Show("Debe elegir un grupo para poder listar los controles diarios.", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim rptConteosDiarios As New rptConteosDiarios(ClsVariablesSesion.Instancia)
                rptConteosDiarios.CargarDatos(fecha1, fecha2, cbxGruposDep.SelectedItem)
                Me.ReportViewer1.Report = rptConteosDiarios
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by ControlesStockUsuarios, which passes 0, and ControlesStock, which passes the
    ''' session user's id. The value goes unchanged to CargarDatos.
    ''' </summary>
    Private Sub rptControlesStock(usuario_id As Integer)
        If Me.inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Controles Diarios de Depósitos"
            Me.inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim rptControlesDepositos As New rptControlesDepositos
                rptControlesDepositos.CargarDatos(fecha1, fecha2, usuario_id)
                Me.ReportViewer1.Report = rptControlesDepositos
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub
    Public Sub ControlesStockUsuarios()
        rptControlesStock(0)
    End Sub
    Public Sub ControlesStock()
        ' The id is read when the method is called, so it reflects the user logged in at that
        ' moment.
        rptControlesStock(ClsVariablesSesion.Instancia.Usuario.id)
    End Sub
    Public Sub ControlDiarioStock()
        If Me.inicializar Then
            ' The single date picker starts at the value FuncUtiles.FechaHoraHastaFin derives from
            ' the session's FechaHoy. It is added directly through ClsRep.AgrFechahora at the
            ' form's current X, Y position.
            Dim hoy As DateTime = FuncUtiles.FechaHoraHastaFin(ClsVariablesSesion.Instancia.FechaHoy)
            ClsRep.AgrFechahora(X, Y, spcIzq.Panel1, 1, "Fecha:", hoy)
            Me.Text = "Control Diario de Stock"
            Me.inicializar = False
        Else
            ' Called with False, unlike the range reports. No range check follows, and only fecha1
            ' is passed on.
            CargarFecha1Fecha2(False)

            Dim rptControlStockDiario As New rptControlStockDiario
            rptControlStockDiario.CargarDatos(fecha1)
            Me.ReportViewer1.Report = rptControlStockDiario
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub ResumenErroresStock()
        If Me.inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Resumen de Errores de Control de Stock"
            Me.inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim rptResumenErrores As New rptResumenErrores(ClsVariablesSesion.Instancia)
                rptResumenErrores.CargarDatos(fecha1, fecha2)
                Me.ReportViewer1.Report = rptResumenErrores
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The three public wrappers differ only in the two flags: sucursales off and costs off;
    ''' sucursales off and costs on; and both on.
    ''' </summary>
    Public Overridable Sub StockProductosRubroSinCosto()
        rptStockProductosRubro(False, False)
    End Sub
    Public Overridable Sub StockProductosRubro()
        rptStockProductosRubro(False, True)
    End Sub
    Public Overridable Sub StockProductosRubroSucursales()
        rptStockProductosRubro(True, True)
    End Sub

    ''' <summary>
    ''' mostrarSucursales and mostrarCosto are forwarded to CargarDatos. The rubro selector and the
    ''' SI/NO combo are built only during the first call.
    ''' </summary>
    Protected Overridable Sub rptStockProductosRubro(mostrarSucursales As Boolean, mostrarCosto As Boolean)
        If Me.inicializar Then
            Me.Text = "Stock Productos por Rubro"
            Dim lstValor As New List(Of Booleano)
            lstValor.Add(New Booleano(True, "SI"))
            lstValor.Add(New Booleano(False, "NO"))
            ' The 'Propiedades' combo offers SI and NO as Booleano values, and getValorCombo reads
            ' the chosen one on the report call.
            CrearCombo("Propiedades", "id", "valor", lstValor, False)
            SelectorRubros(False, True, 200)
            Me.inicializar = False
        Else

            Dim lstRubro As New List(Of rubro)

            ' Collects the rubros checked in tvRubros, the tree added by SelectorRubros.
            lstRubro = ClsRubro.getRubrosSeleccionados(Me.tvRubros)

            Dim rptProductosXRubro As New rptProductosXRubro(ClsVariablesSesion.Instancia)
            ' Unlike the stock-minimum reports, an empty rubro selection still produces a report
            ' here, with Nothing passed in place of the list.
            If lstRubro.Count > 0 Then
                rptProductosXRubro.CargarDatos(lstRubro, False, mostrarSucursales, getValorCombo("Propiedades"), mostrarCosto)
            Else
                rptProductosXRubro.CargarDatos(Nothing, False, mostrarSucursales, getValorCombo("Propiedades"), mostrarCosto)
            End If
            Me.ReportViewer1.Report = rptProductosXRubro
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same filters as StockMinimo plus a sucursal combo, and the report then uses the
    ''' chosen sucursal instead of the session one.
    ''' </summary>
    Public Sub StockMinimoSelSuc()
        If Me.inicializar Then
            ComboSucursales(True)
            Dim lstValor As New List(Of Booleano)
            lstValor.Add(New Booleano(True, "SI"))
            lstValor.Add(New Booleano(False, "NO"))
            CrearCombo("Propiedades", "id", "valor", lstValor, False)
            SelectorRubros(False, True, 200)
            Me.Text = "Stock Mínimo"
            Me.inicializar = False
        Else
            ' SelectedItem is converted to sucursal for the call; with nothing chosen, Nothing is
            ' passed.
            rptStockMinimo(cbxSucursal.SelectedItem)
        End If
    End Sub
    Public Sub AnalisisDeStock()
        If Me.inicializar Then
            ComboDepositos(True, True)
            SelectorRubros(False, True, 200)
            Me.Text = "Analisis de Stock"
            Me.inicializar = False
        Else
            ' The sucursal always comes from the session, while the depósito is read from the
            ' combo inside rptAnalisisStock.
            rptAnalisisStock(ClsVariablesSesion.Instancia.Sucursal)
        End If
    End Sub
    ''' <summary>
    ''' With no rubro checked, nothing is loaded and the viewer keeps the report it was already
    ''' showing, with no message.
    ''' </summary>
    Private Sub rptAnalisisStock(Suc As sucursal)
        Dim lstRubros As New List(Of rubro)
        lstRubros = ClsRubro.getRubrosSeleccionados(Me.tvRubros)
        ' Assigning SelectedItem to a deposito variable converts it implicitly; an empty combo
        ' gives Nothing.
        Dim depSelect As deposito = cbxDepositos.SelectedItem

        Dim rptAnalisisODeStock As New rptAnalisisDeStock(ClsVariablesSesion.Instancia)
        If lstRubros.Count > 0 Then
            rptAnalisisODeStock.CargarDatos(lstRubros, Suc, depSelect)
            Me.ReportViewer1.Report = rptAnalisisODeStock
            Me.ReportViewer1.RefreshReport()
        End If

    End Sub
    Public Sub StockMinimo()
        If Me.inicializar Then
            Dim lstValor As New List(Of Booleano)
            lstValor.Add(New Booleano(True, "SI"))
            lstValor.Add(New Booleano(False, "NO"))
            CrearCombo("Propiedades", "id", "valor", lstValor, False)
            SelectorRubros(False, True, 200)
            Me.Text = "Stock Mínimo"
            Me.inicializar = False
        Else
            rptStockMinimo(ClsVariablesSesion.Instancia.Sucursal)
        End If
    End Sub
    ''' <summary>
    ''' Follows the same rule as rptAnalisisStock: rubros must be selected, or no report is shown.
    ''' </summary>
    Private Sub rptStockMinimo(Suc As sucursal)
        Dim lstRubros As New List(Of rubro)
        lstRubros = ClsRubro.getRubrosSeleccionados(Me.tvRubros)
        Dim rptStockMinimo As New rptStockMinimo(ClsVariablesSesion.Instancia)
        If lstRubros.Count > 0 Then
            rptStockMinimo.CargarDatos(lstRubros, Suc)
            Me.ReportViewer1.Report = rptStockMinimo
            Me.ReportViewer1.RefreshReport()
        End If

    End Sub

    Public Sub StockMinimoPropiedades()
        rptStockMinimoPropiedades(False)
    End Sub

    Public Sub StockMinimoPropiedadesSuc()
        rptStockMinimoPropiedades(True)
    End Sub
    ''' <summary>
    ''' elegirSucursal adds the sucursal combo during setup. On the report call, it replaces the
    ''' session sucursal with the selected one.
    ''' </summary>
    Private Sub rptStockMinimoPropiedades(elegirSucursal As Boolean)
        If Me.inicializar Then
            If elegirSucursal Then
                ComboSucursales(True)
            End If
            Dim lstValor As New List(Of Booleano)
            lstValor.Add(New Booleano(True, "SI"))
            lstValor.Add(New Booleano(False, "NO"))
            CrearCombo("Propiedades", "id", "valor", lstValor, False)
            ' The configuration record named rptStockMinimo is looked up case-insensitively. When
            ' none exists, a new formulario_configuracion is used so the property lookup below
            ' still runs, and the property name it returns is passed to cbxProveedoresTelerik.
            Dim formconf As formulario_configuracion = ClsEnumerados.Instancia.lstFormularioConfiguracion.Find(Function(x) x.nombre_form.ToUpper = "rptStockMinimo".ToUpper)
            If formconf Is Nothing Then
                formconf = New formulario_configuracion
            End If
            Dim prop As String = formconf.GetPrimerPropiedad("Ver Proveedor", "v_ProveedorAyN")
            cbxProveedoresTelerik(True, prop)

            SelectorRubros(False, True, 200)
            Me.Text = "Stock Mínimo"
            Me.inicializar = False
        Else
            Dim lstRubros As New List(Of rubro)

            lstRubros = ClsRubro.getRubrosSeleccionados(Me.tvRubros)

            Dim rptStockMinimoPropiedades As New rptStockMinimoPropiedades
            If lstRubros.Count > 0 Then

                Dim sucursal As sucursal = ClsVariablesSesion.Instancia.Sucursal
                If elegirSucursal Then
                    sucursal = cbxSucursal.SelectedItem
                End If
                ' The provider is sent only while the provider combo is visible. The ?. operator
                ' yields Nothing when no row is selected, so an unselected combo sends no provider
                ' either.
                rptStockMinimoPropiedades.CargarDatos(lstRubros, sucursal, getValorCombo("Propiedades"), If(cbxRadProveedores.Visible, cbxRadProveedores.SelectedItem?.DataBoundItem, Nothing))
                Me.ReportViewer1.Report = rptStockMinimoPropiedades
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same date-range pattern as ResumenErroresStock, with rptResumenMarcacion as the
    ''' report.
    ''' </summary>
    Public Sub ReporteResumenMarcacion()
        If Me.inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Resumen de la Marcacion de Productos"
            Me.inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim rptResumenMarcacion As New rptResumenMarcacion(ClsVariablesSesion.Instancia)
                rptResumenMarcacion.CargarDatos(fecha1, fecha2)
                Me.ReportViewer1.Report = rptResumenMarcacion
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub


End Class
