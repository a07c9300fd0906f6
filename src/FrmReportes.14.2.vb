' Report launcher methods for a form that shows one report at a time in ReportViewer1. Each public
' report method is called twice. The first call, while the shared inicializar flag is True, adds
' that report's filter controls and sets the caption, then clears the flag and returns. The next
' call reads the filters, checks them, builds the report object, loads its data and hands it to
' the viewer. The shared fields fecha1 and fecha2, the filter controls and the session singleton
' are the state these methods pass between the two calls. Option Compare Text makes every string
' "=" below case-insensitive, including the control-name and combo-text checks.
Option Compare Text

Imports modEntities
Imports modFunciones
Imports modEntidad
Imports modRecursos
Imports modEstilos
Imports Telerik.Reporting
Imports modFiscal
Imports modPermisos
Imports Newtonsoft.Json
Imports modWebServices
Imports ENT = modEntities
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient
Imports Telerik.WinControls

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

#Region "Reportes"

    ''' <summary>
    ''' Has no filters. The setup pass only sets the caption, so the second call builds the report
    ''' straight away.
    ''' </summary>
    Public Sub ClientesSinVendedorAsignado()
        If inicializar Then
            Me.Text = "Clientes sin Vendedor Asignado"
            inicializar = False
            Exit Sub
        End If
        ' Like most reports here, this one is built with the session singleton and then told to
        ' load its own data before being assigned to the viewer.
        Dim rpt As New rptClientesSinVendedor(clsVariablesSesion.Instancia)
        rpt.CargarDatos()
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Date-range pattern used by most methods below: the setup pass adds "Desde:" as picker 1 and
    ''' "Hasta:" as picker 2; the run pass loads them and rejects an inverted range.
    ''' </summary>
    Public Sub ReporteProfesion()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Profesiones de Clientes"
            inicializar = False
            Exit Sub
        End If
        ' fecha1 and fecha2 are compared right after this call, so it must run before the check;
        ' otherwise they would hold values from an earlier run.
        CargarFecha1Fecha2(True)
        ' The comparison is strict, so equal dates are accepted. For example, Desde 10/05 with
        ' Hasta 10/05 runs a one-day report, while Desde 11/05 with Hasta 10/05 shows the warning
        ' and builds nothing.
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim rpt As New rptClienteProfesion
        rpt.CargarDatos(fecha1, fecha2)
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' The card combo is added with False here but with True in ReporteResumenLiquidaciones. This
    ''' report also refuses to run without a selected card.
    ''' </summary>
    Public Sub FormulasTarjetas()
        If inicializar Then
            ComboboxTarjetas(False)
            Me.Text = "Fórmulas de Tarjetas"
            inicializar = False
            Exit Sub
        End If


        ' Stops before the report is built, so the viewer keeps whatever it showed before.
        If cbxTarjetas.SelectedItem Is Nothing Then
            MessageBox.Show("Debe seleccionar una tarjeta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim rpt As New rptFormulasTarjetas
        rpt.CargarDatos(cbxTarjetas.SelectedItem)
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()

    End Sub
    ''' <summary>
    ''' Same date-range flow as the other period reports. The range is passed unchanged to the
    ''' report's loader.
    ''' </summary>
    Public Sub CuponesPendientesLiq()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Cupones Pendientes de Liquidación"
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2(True)

        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim rpt As New rptCuponesPendientesLiq(clsVariablesSesion.Instancia)
        rpt.CargarDatos(fecha1, fecha2)
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    Public Sub ReporteCuponesACobrar()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ' The flag is set before ComboConciliados runs, so the combo is built with it already
            ' in place.
            Me._siempreVisibleConciliado = True
            ComboConciliados("Cupones liquidados", "TODOS")
            Me.Text = "Cupones A Cobrar"
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2(True)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim rpt As New rptCuponesPendientesCobro(clsVariablesSesion.Instancia)
        ' The conciliation choice is read through getConciliado() when the report runs, not when
        ' the combo is created.
        rpt.CargarDatos(fecha1, fecha2, getConciliado())
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Adds the card combo next to the date range. No selection is required here.
    ''' </summary>
    Public Sub ReporteResumenLiquidaciones()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboboxTarjetas(True)
            Me.Text = "Resumen de Liquidaciones"
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2(True)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim rpt As New rptResumenLiquidaciones(clsVariablesSesion.Instancia)
        ' SelectedItem is passed as is, so it may be Nothing when the user has not picked a card.
        rpt.CargarDatos(fecha1, fecha2, cbxTarjetas.SelectedItem)
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Unlike the other methods, this one uses If/Else instead of Exit Sub. Every path that returns
    ''' normally therefore reaches the cursor reset at the end.
    ''' </summary>
    Public Sub ReporteTrabajosMecanicos()
        ' The wait cursor is set before the branch, so it also shows during the setup pass.
        Cursor = Cursors.WaitCursor
        If inicializar Then
            Me.Text = "Reporte - Desempeño de mecánicos"
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                ' The viewer receives a ReportBook produced by ClsReportBook rather than a single
                ' report class.
                Dim reportBook As New ClsReportBook
                Dim reportSource As New ReportBook
                reportSource = reportBook.getRptTrabajosGarantiaMecanicos(fecha1, fecha2)
                Me.ReportViewer1.Report = reportSource
                Me.ReportViewer1.RefreshReport()
            End If
        End If
        ' Reached after the setup pass, after the range warning and after a successful render.
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Parameterless listing: no filters are added and CargarDatos takes no arguments.
    ''' </summary>
    Public Sub ReporteTrabajos()
        If inicializar Then
            Me.Text = "Listado de Trabajos por Rubros"
            inicializar = False
            Exit Sub
        End If

        Dim rpt = New rptListaRubroTrabajos
        rpt.CargarDatos()
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Same flow as ReporteTrabajos but with a different report class.
    ''' </summary>
    Public Sub ReporteTrabajosGrupos()
        If inicializar Then
            Me.Text = "Listado de Trabajos"
            inicializar = False
            Exit Sub
        End If

        Dim rpt = New rptListaPreciosTrabajos
        rpt.CargarDatos()
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Date-range report built with the session singleton.
    ''' </summary>
    Public Sub ResumenComposturas()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Resumen de Composturas"
            inicializar = False
            Exit Sub
        End If

        CargarFecha1Fecha2(True)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim rpt = New rptResumenComposturas(clsVariablesSesion.Instancia)
        rpt.CargarDatos(fecha1, fecha2)
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' No filters: the second call loads the report with no arguments.
    ''' </summary>
    Public Sub OrdenesEnTalleres()

        If inicializar Then
            Me.Text = "Pendientes de Taller"
            inicializar = False
            Exit Sub
        End If
        Dim rpt = New rptOrdenesEnProveedor(clsVariablesSesion.Instancia)
        rpt.CargarDatos()
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' rptForniturasOrdenes backs three methods. Each picks a different loader: items at suppliers
    ''' here, items assigned to orders in ForniturasEnOrdenes, and delivered items by date in
    ''' ForniturasEntregadas.
    ''' </summary>
    Public Sub ForniturasEnTalleres()

        If inicializar Then
            Me.Text = "Pendientes de Fornituras de Talleres"
            inicializar = False
            Exit Sub
        End If
        Dim rpt = New rptForniturasOrdenes(clsVariablesSesion.Instancia)
        rpt.CargarDatosEnProveedor()
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Same report class as ForniturasEnTalleres, filled through CargarDatosAsignadas and with no
    ''' filters.
    ''' </summary>
    Public Sub ForniturasEnOrdenes()

        If inicializar Then
            Me.Text = "Fornituras Asociadas a Órdenes de Trabajo"
            inicializar = False
            Exit Sub
        End If
        Dim rpt = New rptForniturasOrdenes(clsVariablesSesion.Instancia)
        rpt.CargarDatosAsignadas()
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' The only fornituras variant with filters: a date range plus the conciliation combo.
    ''' </summary>
    Public Sub ForniturasEntregadas()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            Me.Text = "Baja de Fornituras"
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2(True)

        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim rpt = New rptForniturasOrdenes(clsVariablesSesion.Instancia)
        rpt.CargarDatosEntregadas(fecha1, fecha2, getConciliado())
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' No user filters. The scope comes from the session instead.
    ''' </summary>
    Public Sub ProductosPrestados()
        If inicializar Then
            Me.Text = "Informe de Productos prestados por composturas"
            inicializar = False
            Exit Sub
        End If
        Dim rpt = New rptProductosPrestados(clsVariablesSesion.Instancia)
        ' Limits the report to the branch stored in the current session.
        rpt.CargarDatos(clsVariablesSesion.Instancia.Sucursal.id)
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Adds the date range, the conciliation combo and the combo read through getReal. The fourth
    ''' loader argument is always passed as Nothing.
    ''' </summary>
    Public Overridable Sub Gastos()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()
            Me.Text = "Gastos"
            inicializar = False
            Exit Sub
        End If

        CargarFecha1Fecha2(True)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim rpt = New RptGastos(clsVariablesSesion.Instancia)

        ' getReal is passed without parentheses, which VB treats as a call, so its value at run
        ' time is what is sent.
        rpt.CargarDatos(fecha1, fecha2, getConciliado(), Nothing, getReal)
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Same filters as Gastos except the getReal combo, and uses rptResumenGastosCopia.
    ''' </summary>
    Public Overridable Sub ResumenGastos()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            Me.Text = "Gastos"
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2(True)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim rpt = New rptResumenGastosCopia(clsVariablesSesion.Instancia)
        rpt.CargarDatos(fecha1, fecha2, getConciliado())
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Its setup and run steps match Gastos line for line, including the report class and the
    ''' arguments.
    ''' </summary>
    Public Sub GastosCentroCosto()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()
            Me.Text = "Gastos"
            inicializar = False
            Exit Sub
        End If

        CargarFecha1Fecha2(True)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim rpt = New RptGastos(clsVariablesSesion.Instancia)

        rpt.CargarDatos(fecha1, fecha2, getConciliado(), Nothing, getReal)
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Shows the getReal combo only when the system parameter allows it, but always passes getReal
    ''' to the loader.
    ''' </summary>
    Public Sub ResumenGastosCentroCosto()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ' The parameter is looked up with a default of 0 and a description of its meaning. A
            ' zero value leaves the combo hidden.
            If parametro.GetValor("USA REG_REAL", 0, "Si el sistema usa operaciones ficticias (con reg_real=0)") Then
                ComboReal()
            End If
            Me.Text = "Gastos"
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2(True)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim rpt = New rptResumenGastos(clsVariablesSesion.Instancia)
        rpt.CargarDatos(fecha1, fecha2, getConciliado(), getReal)
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Builds four filters: the emitted/collection date mode, the date range, the conciliation
    ''' combo and a supplier picker.
    ''' </summary>
    Public Sub ChequesEmitidos()
        If inicializar Then
            ComboEmitido()
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            Proveedor("")
            Me.Text = "Cheques Emitidos"
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2(True)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim rpt = New rptChequesEmitidos(clsVariablesSesion.Instancia)

        ' The third argument is True only when the combo text is "Fecha Cobro", compared without
        ' regard to case. IIf evaluates both branches and returns Object. The supplier Tag is sent
        ' only while the supplier button is visible; otherwise Nothing is sent.
        rpt.CargarDatos(fecha1, fecha2, cbxEmitido.Text = "Fecha Cobro", IIf(btnBuscaProveedor.Visible, btnBuscaProveedor.Tag, Nothing))
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Date-range report for cheque movements. The loader receives only the two dates.
    ''' </summary>
    Public Sub MovimientosCheques()
        If inicializar Then
            ComboEmitido()
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Movimientos de Cheques"
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2(True)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim rpt = New rptChequesMovimientos(clsVariablesSesion.Instancia)
        rpt.CargarDatos(fecha1, fecha2)
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' The six OperacionesMonedas* methods only vary two arguments. The "Suc" ones pass no branch,
    ''' so the user chooses branches from a checked list. The others fix the branch to the session's
    ''' branch.
    ''' </summary>
    Public Sub OperacionesMonedasSuc()
        OperacionesMonedasParametros("", Nothing)
    End Sub

    Public Sub OperacionesMonedasVentaSuc()
        OperacionesMonedasParametros("VENTA", Nothing)
    End Sub

    Public Sub OperacionesMonedasCompraSuc()
        OperacionesMonedasParametros("COMPRA", Nothing)
    End Sub

    ''' <summary>
    ''' Passing the session branch skips the branch list entirely, both at setup and at run.
    ''' </summary>
    Public Sub OperacionesMonedas()
        OperacionesMonedasParametros("", clsVariablesSesion.Instancia.Sucursal)
    End Sub

    Public Sub OperacionesMonedasVenta()
        OperacionesMonedasParametros("VENTA", clsVariablesSesion.Instancia.Sucursal)
    End Sub

    Public Sub OperacionesMonedasCompra()
        OperacionesMonedasParametros("COMPRA", clsVariablesSesion.Instancia.Sucursal)
    End Sub

    ''' <summary>
    ''' tipo is "", "VENTA" or "COMPRA" as sent by the wrappers. Nothing for sucursal means the user
    ''' picks branches.
    ''' </summary>
    Private Sub OperacionesMonedasParametros(Optional tipo As String = "", Optional sucursal As ENT.sucursal = Nothing)
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")

            ComboConciliados("", "AMBAS")
            ' The branch list is only added when no branch is fixed. The run pass relies on the
            ' same condition.
            If sucursal Is Nothing Then
                CheckedListBoxSucursales()
            End If
            ' Builds the caption from tipo. For example, "VENTA" gives "VENTA de Moneda
            ' Extranjera", while "" gives the combined compra/venta caption.
            If tipo <> "" Then
                Me.Text = tipo & " de Moneda Extranjera"
            Else
                Me.Text = "Compra/Venta de Moneda Extranjera"
            End If
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2(True)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub

        End If

        ' The report always gets a list, with either the one fixed branch or the user's selection.
        Dim sucurales As New List(Of ENT.sucursal)
        If sucursal IsNot Nothing Then
            sucurales.Add(sucursal)
        Else
            ' Only blocks an empty selection while the list is visible. If the list is hidden,
            ' getSucursales is still called.
            If clbSucurales.Visible AndAlso clbSucurales.CheckedItems.Count = 0 Then
                MessageBox.Show("Indique las sucursales", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            ' Replaces the empty list created above with the checked branches.
            sucurales = getSucursales()
        End If
        Dim rpt = New rptOperacionesMonedas()
        rpt.CargarDatos(fecha1, fecha2, tipo, sucurales, getConciliado())
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' No filters and no data load. The report is shown exactly as constructed.
    ''' </summary>
    Public Sub ClaveCredencial()
        If inicializar Then
            Me.Text = "Impresion de Clave Credencial"
            inicializar = False
            Exit Sub
        End If
        Dim rpt As New rptCredencialClave()
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Date-range log report. Note that its loader is called as cargardatos, in lowercase.
    ''' </summary>
    Public Sub Logs()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Logs de Procesos"
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2(True)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim rpt As New rptLog(clsVariablesSesion.Instancia)
        rpt.cargardatos(fecha1, fecha2)
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' After the date and user checks, a category tree dialog opens. The report is built only if
    ''' that dialog is accepted.
    ''' </summary>
    Public Sub MonitoreoDeOperaciones()

        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            RadCheckUsuariosTelerik(True, True, 0)
            Me.Text = "Monitoreo de Operaciones"
            inicializar = False
            Exit Sub
        End If

        CargarFecha1Fecha2(True)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' At least one user must be checked. A single user is enough.
        If radCheckedUsuarios.CheckedItems.Count = 0 Then
            MessageBox.Show("Debe seleccionar un usuario.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim usuarios As New List(Of ENT.usuario)
        ' Each checked entry contributes the usuario object it is bound to, not its display text.
        For Each u As Telerik.WinControls.UI.RadCheckedListDataItem In radCheckedUsuarios.CheckedItems
            usuarios.Add(u.DataBoundItem)
        Next
        Dim categorias As New List(Of log_categoria)
        ' The list created on the line above is replaced by the shared category list, which
        ' becomes the dialog's data.
        categorias = clsEnumerados.Instancia.lstLogCategoria

        Dim lCategoriasPadre As New List(Of log_categoria)
        ' The empty lCategoriasPadre is handed to the dialog. The chosen categories are read back
        ' from dlg.Tag, not from this list.
        Dim dlg As New DlgArbol("Seleccionar Categoría", categorias, "id", "vDescripcionMostrarBaja", "log_categoria_padre_id", "LogCategoriaPadre", "orden", "baja", lCategoriasPadre, False, Nothing, Nothing)
        ClsEstilo.AplicarEstilo(dlg, clsVariablesSesion.Instancia)

        ' WinForms does not allow an MDI child to be shown with ShowDialog, so MdiParent is
        ' cleared before the modal call.
        dlg.MdiParent = Nothing
        If (dlg.ShowDialog() = DialogResult.OK) Then
            lCategoriasPadre = New List(Of log_categoria)
            ' The selection is copied into a fresh list, so the list passed to the dialog's
            ' constructor is not what the report receives.
            lCategoriasPadre.AddRange(dlg.Tag)

            Dim rpt As New rptMonitoreoOperacion()

            rpt.CargarDatos(fecha1, fecha2, "FECHAHORA", usuarios, lCategoriasPadre)
            Me.ReportViewer1.Report = rpt
            Me.ReportViewer1.RefreshReport()
        End If
        ' Runs whether the dialog was accepted or cancelled.
        dlg.Dispose()
    End Sub

    ''' <summary>
    ''' On the inicializar call this method adds its date pickers; on the next call it reads the
    ''' pickers by name from the filter panel's controls.
    ''' </summary>
    Public Sub ReporteCompras()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Compras"
            inicializar = False
            Exit Sub
        End If
        ' If a picker with the expected name is not found, the variable keeps the DateTime default
        ' value.
        Dim fIni As DateTime, fHast As DateTime
        ' Matches the pickers by name, ignoring case under Option Compare Text, instead of using
        ' the shared fecha1 and fecha2.
        For Each c As Control In spcIzq.Panel1.Controls
            If c.Name = "Fecha1" Then
                fIni = DirectCast(c, DateTimePicker).Value
            ElseIf c.Name = "Fecha2" Then
                fHast = DirectCast(c, DateTimePicker).Value
            End If
        Next
        ' Equal dates pass this check. Only a start date later than the end date is refused.
        If fIni > fHast Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim rpt As New rptCompras
        rpt.CargarDatos(fIni, fHast)
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Only a "Desde:" picker is added, so there is no range to check.
    ''' </summary>
    Public Sub ReporteActualizacionPrecios()
        If inicializar Then
            AgrFecha(1, "Desde:")
            Me.Text = "Actualización de Precios"
            inicializar = False
            Exit Sub
        End If
        ' Only fecha1 is used afterwards. No comparison with fecha2 is made because this report
        ' has no end date.
        CargarFecha1Fecha2(True)

        Dim rpt As New rptActualizacionPrecios(clsVariablesSesion.Instancia)
        rpt.CargarDatos(fecha1)
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub


#End Region

End Class
