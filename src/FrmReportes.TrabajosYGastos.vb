Option Compare Text

Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting.Interfaces

Imports modFunciones.ClsFunciones
Imports modEntities
Imports modEntities.ClsEntidades
Imports modFiscal
Imports modRecursos.ClsRecursos
Imports modEstilos

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form


#Region "COMPANIA"

#Region "RESUMEN DE LIQUIDACIONES"
    ''' <summary>
    ''' While inicializar is True the method only builds its filters and clears the flag. The next
    ''' call reads those filters back and loads the report, so every screen in this form needs two
    ''' calls before anything is shown. Here the filters are the Desde/Hasta pickers and the card
    ''' combo.
    ''' </summary>
    Public Sub ReporteResumenLiquidaciones()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ' The second pass reads the card choice from cbxTarjetas, so this combo has to be
            ' built in the first pass, before any report call.
            ComboboxTarjetas(True)
            Me.Text = "Resumen de Liquidaciones"
            inicializar = False
        Else
            ' The True argument is used wherever both Desde and Hasta pickers exist, so fecha1 and
            ' fecha2 are both filled before they are compared.
            CargarFecha1Fecha2(True)
            ' The single-line If runs both the message and Exit Sub only when the dates are
            ' reversed. Equal dates pass, so a one-day range is allowed.
            If fecha1 > fecha2 Then MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning) : Exit Sub
            ' The report gets the session object in its constructor and the filters through
            ' CargarDatos. The viewer is changed only after both steps have run, so a failed load
            ' leaves the previous report on screen.
            Dim report As New rptResumenLiquidaciones(ClsVariablesSesion.Instancia)
            ' SelectedItem is passed as is, and it is Nothing when no card is selected.
            report.CargarDatos(fecha1, fecha2, cbxTarjetas.SelectedItem)
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

#End Region

#Region "Reportes Book Hoja de Tareas"
    Public Sub ReporteTrabajosMecanicos()
        ' The cursor is reset at the end on both branches, including the branch that only adds
        ' filters.
        Me.Cursor = Windows.Forms.Cursors.WaitCursor
        ' First pass: only the title and the two date pickers. No report is built until the next
        ' call.
        If inicializar Then
            Me.Text = "Reporte - Desempeño de mecánicos"
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            ' Unlike the one-line checks elsewhere, the report here is built only in the Else
            ' branch.
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                ' ClsReportBook assembles the whole mechanics book for the date range, so this
                ' screen has no report of its own.
                Dim cls As New ClsReportBook
                Dim report As New Telerik.Reporting.ReportBook
                ' This assignment replaces the empty ReportBook created just above. Only the book
                ' returned by getRptTrabajosGarantiaMecanicos reaches the viewer.
                report = cls.getRptTrabajosGarantiaMecanicos(fecha1, fecha2)
                ReportViewer1.Report = report
                ReportViewer1.RefreshReport()
            End If
        End If
        ' No path in this method returns early, so the cursor is reset after the filter pass,
        ' after the date warning and after a successful load.
        Me.Cursor = Windows.Forms.Cursors.Default
    End Sub
#End Region

#Region "LISTADO COMPUESTO DE TRABAJOS"
    ''' <summary>
    ''' There are no filters. The first call only sets the title, and the next call loads the full
    ''' job list by category through a CargarDatos call that takes no arguments.
    ''' </summary>
    Public Sub ReporteTrabajos()
        If inicializar Then
            Me.Text = "Listado de Trabajos por Rubros"
            inicializar = False
        Else
            Dim report As New rptListaRubroTrabajos
            report.CargarDatos()
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

#End Region

#Region "LISTADO DE TRABAJOS"
    ''' <summary>
    ''' Same two-pass shape as ReporteTrabajos. The price list of jobs is loaded with no filters at
    ''' all.
    ''' </summary>
    Public Sub ReporteTrabajosGrupos()
        If inicializar Then
            Me.Text = "Listado de Trabajos"
            inicializar = False
        Else
            Dim report As New rptListaPreciosTrabajos()
            report.CargarDatos()
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

#End Region

#End Region

#Region "COMPOSTURAS"
    ''' <summary>
    ''' The only filter is the date range, which is checked with the same one-line reversed-date
    ''' guard used throughout this file.
    ''' </summary>
    Public Sub ResumenComposturas()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Resumen de Composturas"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning) : Exit Sub
            Dim report As New rptResumenComposturas(ClsVariablesSesion.Instancia)
            report.CargarDatos(fecha1, fecha2)
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' There are no filters. The pending workshop orders are loaded from the session object alone.
    ''' </summary>
    Public Sub OrdenesEnTalleres()
        If inicializar Then
            Me.Text = "Pendientes de Taller"
            inicializar = False
        Else
            Dim report As New rptOrdenesEnProveedor(ClsVariablesSesion.Instancia)
            report.CargarDatos()
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' rptForniturasOrdenes serves three screens. The CargarDatos* method that is called decides
    ''' which rows the report loads.
    ''' </summary>
    Public Sub ForniturasEnTalleres()
        If inicializar Then
            Me.Text = "Pendientes de Fornituras de Talleres"
            inicializar = False
        Else
            ' CargarDatosEnProveedor takes no arguments, so this screen needs no filter controls.
            ' Only the title is set in the first pass.
            Dim report As New rptForniturasOrdenes(ClsVariablesSesion.Instancia)
            report.CargarDatosEnProveedor()
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub ForniturasEnOrdenes()
        If inicializar Then
            Me.Text = "Fornituras Asociadas a Órdenes de Trabajo"
            inicializar = False
        Else
            ' This uses the same report class as ForniturasEnTalleres. Only the loader differs,
            ' and it also takes no filters.
            Dim report As New rptForniturasOrdenes(ClsVariablesSesion.Instancia)
            report.CargarDatosAsignadas()
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Of the three screens that use rptForniturasOrdenes, this is the only one with filters: a
    ''' date range plus the reconciled-state combo.
    ''' </summary>
    Public Sub ForniturasEntregadas()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            Me.Text = "Baja de Fornituras"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning) : Exit Sub
            Dim report As New rptForniturasOrdenes(ClsVariablesSesion.Instancia)
            ' getConciliado reads the combo built by ComboConciliados in the first pass, so both
            ' calls must stay paired in this method.
            report.CargarDatosEntregadas(fecha1, fecha2, getConciliado)
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' There are no filters. The branch is taken from the session when the report loads, not when
    ''' the screen opens.
    ''' </summary>
    Public Sub ProductosPrestados()
        If inicializar Then
            Me.Text = "Informe de Productos prestados por composturas"
            inicializar = False
        Else
            Dim report As New rptProductosPrestados(ClsVariablesSesion.Instancia)
            ' The report is limited to the session's current branch, and no branch filter is
            ' offered.
            report.CargarDatos(ClsVariablesSesion.Instancia.Sucursal.id)
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

#End Region

#Region "GASTOS"
    ''' <summary>
    ''' Overridable, so a derived form can replace this report while keeping the same entry point.
    ''' </summary>
    Public Overridable Sub Gastos()
        ' The first pass builds the range, the reconciled combo and the real/fictitious combo. The
        ' second pass reads the last two back through getConciliado and getReal.
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()
            Me.Text = "Gastos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning) : Exit Sub
            Dim report As New RptGastos(ClsVariablesSesion.Instancia)
            ' The fourth argument is always Nothing here and in GastosCentroCosto, so neither
            ' screen sets that filter.
            report.CargarDatos(fecha1, fecha2, getConciliado, Nothing, getReal)
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Unlike Gastos, this screen has no ComboReal, and its report takes only the range and the
    ''' reconciled state.
    ''' </summary>
    Public Overridable Sub ResumenGastos()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            Me.Text = "Gastos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning) : Exit Sub
            ' This is a different class from the rptResumenGastos used by
            ' ResumenGastosCentroCosto. That class takes an extra real/fictitious argument.
            Dim report As New rptResumenGastosCopia(ClsVariablesSesion.Instancia)
            report.CargarDatos(fecha1, fecha2, getConciliado)
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' This builds the same filters and loads the same RptGastos call as Gastos.
    ''' </summary>
    Public Sub GastosCentroCosto()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()
            Me.Text = "Gastos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning) : Exit Sub
            Dim report As New RptGastos(ClsVariablesSesion.Instancia)
            report.CargarDatos(fecha1, fecha2, getConciliado, Nothing, getReal)
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' The filters match ResumenGastos, except that the real/fictitious combo depends on a system
    ''' parameter.
    ''' </summary>
    Public Sub ResumenGastosCentroCosto()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ' The real/fictitious combo is added only when the USA REG_REAL parameter converts to
            ' True. The report is loaded with getReal either way.
            If CBool(parametro.GetValor("USA REG_REAL", 0, "Si el sistema usa operaciones ficticias (con reg_real=0)")) Then ComboReal()
            Me.Text = "Gastos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning) : Exit Sub
            ' The summary report receives the range, the reconciled state and getReal, in that
            ' order.
            Dim report As New rptResumenGastos(ClsVariablesSesion.Instancia)
            report.CargarDatos(fecha1, fecha2, getConciliado, getReal)
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub
#End Region


    ''' <summary>
    ''' The first pass builds the date-kind combo, the range, the reconciled combo and the supplier
    ''' search. The second pass turns the date kind into a Boolean and the supplier into an optional
    ''' proveedor.
    ''' </summary>
    Public Sub ChequesEmitidos()
        If inicializar Then
            ComboEmitido()
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ' This sets up the supplier search that the second pass reads through
            ' btnBuscaProveedor.
            Proveedor("")
            Me.Text = "Cheques Emitidos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning) : Exit Sub
            Dim report As New rptChequesEmitidos(ClsVariablesSesion.Instancia)
            ' Option Compare Text makes this match case-insensitive. The supplier filter applies
            ' only while the search button is visible, and the chosen supplier is read from its
            ' Tag.
            report.CargarDatos(fecha1, fecha2, (cbxEmitido.Text = "Fecha Cobro"), If(btnBuscaProveedor.Visible, CType(btnBuscaProveedor.Tag, modEntities.proveedor), Nothing))
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Only the range reaches rptChequesMovimientos. Its CargarDatos takes no other filter.
    ''' </summary>
    Public Sub MovimientosCheques()
        If inicializar Then
            ComboEmitido()
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Movimientos de Cheques"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning) : Exit Sub
            Dim report As New rptChequesMovimientos(ClsVariablesSesion.Instancia)
            report.CargarDatos(fecha1, fecha2)
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub


#Region "OPERACIONES MONEDAS"

    ''' <summary>
    ''' The Suc variants pass no fixed branch, so the user picks branches from a checked list. The
    ''' variants without Suc are fixed to the session branch and show no list.
    ''' </summary>
    Public Sub OperacionesMonedasSuc()
        ' With no arguments, tipo is "" and sucursal is Nothing, so both operation kinds are
        ' listed and the branch list is shown.
        OperacionesMonedasParametros()
    End Sub

    Public Sub OperacionesMonedasVentaSuc()
        OperacionesMonedasParametros("VENTA")
    End Sub

    Public Sub OperacionesMonedasCompraSuc()
        OperacionesMonedasParametros("COMPRA")
    End Sub

    Public Sub OperacionesMonedas()
        ' This passes the session branch, so no branch list is built and the report is tied to
        ' that one branch.
        OperacionesMonedasParametros("", ClsVariablesSesion.Instancia.Sucursal)
    End Sub

    Public Sub OperacionesMonedasVenta()
        OperacionesMonedasParametros("VENTA", ClsVariablesSesion.Instancia.Sucursal)
    End Sub

    Public Sub OperacionesMonedasCompra()
        OperacionesMonedasParametros("COMPRA", ClsVariablesSesion.Instancia.Sucursal)
    End Sub

    ''' <summary>
    ''' tipo is "", "VENTA" or "COMPRA" in the shown callers. It sets the title and goes to the
    ''' report unchanged. A non-Nothing sucursal fixes the branch.
    ''' </summary>
    Private Sub OperacionesMonedasParametros(Optional tipo As String = "", Optional sucursal As sucursal = Nothing)
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ' The branch list is added only when no branch is fixed, which keeps the check at load
            ' time consistent.
            If sucursal Is Nothing Then CheckedListBoxSucursales()
            ' For example, tipo "VENTA" gives the title "VENTA de Moneda Extranjera", while ""
            ' gives the combined purchase/sale title.
            If tipo <> "" Then
                Me.Text = tipo + " de Moneda Extranjera"
            Else
                Me.Text = "Compra/Venta de Moneda Extranjera"
            End If
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning) : Exit Sub
            ' Example: OperacionesMonedasVenta fixes the session branch, so sucs holds just that
            ' branch. OperacionesMonedasSuc leaves sucursal Nothing, so sucs comes from the
            ' checked list.
            Dim sucs As New List(Of sucursal)
            ' A fixed branch is sent as a one-element list, so the report always receives a list.
            If sucursal IsNot Nothing Then
                sucs.Add(sucursal)
            Else
                ' The "at least one branch" rule applies only while the list is visible. Otherwise
                ' getSucursales is used as it stands.
                If clbSucurales.Visible AndAlso clbSucurales.CheckedItems.Count = 0 Then MessageBox.Show("Indique las sucursales", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning) : Exit Sub
                ' This replaces the empty list created above. It is reached only after the
                ' empty-selection check has passed or been skipped.
                sucs = getSucursales()
            End If
            ' This report is built without the session object. Everything it needs comes through
            ' CargarDatos.
            Dim report As New rptOperacionesMonedas
            report.CargarDatos(fecha1, fecha2, tipo, sucs, getConciliado)
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' There are no filters and no data call. The report is shown as its constructor leaves it.
    ''' </summary>
    Public Sub ClaveCredencial()
        If inicializar Then
            Me.Text = "Impresion de Clave Credencial"
            inicializar = False
        Else
            ' There is no CargarDatos call here, so the report is shown as constructed.
            Dim report As New rptCredencialClave()
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' The process log uses the shared range guard. Note that its loader is called as cargardatos,
    ''' in lower case.
    ''' </summary>
    Public Sub Logs()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Logs de Procesos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning) : Exit Sub
            Dim report As New rptLog(ClsVariablesSesion.Instancia)
            report.cargardatos(fecha1, fecha2)
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' The flow runs through the range check, then at least one checked user, then a modal category
    ''' tree. The report loads only if the tree is confirmed.
    ''' </summary>
    Public Sub MonitoreoDeOperaciones()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ' This builds radCheckedUsuarios, which the second pass requires to have at least one
            ' checked item.
            RadCheckUsuariosTelerik(True, True, 0)
            Me.Text = "Monitoreo de Operaciones"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning) : Exit Sub

            ' At least one user must be checked. Each checked item's DataBoundItem is expected to
            ' be a usuario.
            If radCheckedUsuarios.CheckedItems.Count = 0 Then MessageBox.Show("Debe seleccionar un usuario.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning) : Exit Sub
            Dim u As New List(Of usuario)
            ' Each checked item's DataBoundItem is added as is, so the list holds one usuario per
            ' checked row.
            For Each item In radCheckedUsuarios.CheckedItems
                u.Add(item.DataBoundItem)
            Next

            ' The empty list is replaced at once by the list held by ClsEnumerados.Instancia, so
            ' the dialog works on that list and not on a copy made here.
            Dim categorias = New List(Of log_categoria)
            categorias = ClsEnumerados.Instancia.lstLogCategoria

            Dim catSel = New List(Of log_categoria)

            ' The member names go in as plain strings, so renaming a log_categoria member is not
            ' caught by the compiler. catSel starts empty.
            Dim dlg As New modFunciones.DlgArbol("Seleccionar Categoría", categorias, "id", "vDescripcionMostrarBaja", "log_categoria_padre_id", "LogCategoriaPadre", "orden", "baja", catSel, False, Nothing, Nothing)
            modEstilos.ClsEstilo.AplicarEstilo(dlg, ClsVariablesSesion.Instancia)
            ' The parent is cleared after styling and before ShowDialog, because Windows Forms
            ' will not show an MDI child form modally.
            dlg.MdiParent = Nothing

            ' Cancelling the category tree shows no report, and the viewer keeps whatever it
            ' showed before. On OK the selection replaces catSel.
            If dlg.ShowDialog() = DialogResult.OK Then
                catSel = New List(Of log_categoria)
                ' After OK, dlg.Tag holds the chosen categories. AddRange needs it to be a
                ' sequence of log_categoria.
                catSel.AddRange(dlg.Tag)

                Dim report As New rptMonitoreoOperacion
                report.CargarDatos(fecha1, fecha2, "FECHAHORA", u, catSel)
                ReportViewer1.Report = report
                ReportViewer1.RefreshReport()
            End If
            ' This sits outside the If, so the dialog is disposed after both OK and Cancel. A form
            ' shown with ShowDialog is not disposed when it closes.
            dlg.Dispose()
        End If
    End Sub

#Region "Impuestos"

#Region "Reporte Ventas"
#End Region

#Region "Reporte Compras"
    Public Sub ReporteCompras()
        ' Unlike the other screens, the first pass returns early instead of using an Else, and no
        ' title is set.
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2(True)
        ' The dates are copied into locals right after loading, and the check and the report use
        ' the copies.
        Dim fchDesde As Date = fecha1
        Dim fchHasta As Date = fecha2

        If fchDesde > fchHasta Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim report As New rptCompras
        report.CargarDatos(fchDesde, fchHasta)
        ReportViewer1.Report = report
        ReportViewer1.RefreshReport()
    End Sub

#End Region

#Region "Actualizacion de precios"

    ''' <summary>
    ''' Only the "Desde" picker is added, and only fecha1 is used. With a single date, no order
    ''' check applies.
    ''' </summary>
    Public Sub ReporteActualizacionPrecios()

        If inicializar Then
            AgrFecha(1, "Desde:")
            Me.Text = "Actualización de Precios"
            inicializar = False
        Else
            ' The second pass passes fecha1 alone to the report. No Hasta value is involved.
            CargarFecha1Fecha2(True)

            Dim report As New rptActualizacionPrecios(ClsVariablesSesion.Instancia)
            report.CargarDatos(fecha1)
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub
#End Region

#End Region

#Region "Reporte de Libro IVA Compras"
    ''' <summary>
    ''' The filters are the range, a province defaulting to the session branch's province, the
    ''' reconciled state and the real/fictitious choice. No order check runs here, so a reversed
    ''' range goes straight to the report.
    ''' </summary>
    Public Sub ReporteFacturasCompras()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ' The starting province is that of the session branch's locality. Index 1 is what
            ' makes the control findable later as cbxProvincia1.
            ClsRep.ComboProvincia(X, Y, spcIzq.Panel1, 1, "Provincia:", ClsVariablesSesion.Instancia.Sucursal.Localidad.provincia_id, False)
            ComboConciliados("", "AMBAS")
            ComboReal()
            Me.Text = "Facturas de Compra"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            Dim pcio As provincia = Nothing

            ' The combo is looked up by name. The trailing 1 pairs with the index 1 passed to
            ' ComboProvincia above.
            Dim cbx As Telerik.WinControls.UI.RadDropDownList = ClsRep.getControl(spcIzq.Panel1, "cbxProvincia1", GetType(Telerik.WinControls.UI.RadDropDownList))
            ' A selected value of 0 or less means no province filter, so Nothing goes to the
            ' report.
            If cbx IsNot Nothing AndAlso cbx.SelectedValue > 0 Then
                pcio = cbx.SelectedItem.DataBoundItem
            End If
            Dim report As New rptFacturasCompra(ClsVariablesSesion.Instancia)
            ' The province is Nothing unless a positive value was selected, and the other filters
            ' come from the combos built in the first pass.
            report.CargarDatos(fecha1, fecha2, getConciliado, pcio, getReal)
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub
#End Region

#Region "Reporte de Libro IVA Ventas"

#End Region

    Public Sub DiferenciaOrdenCompra()
        ' False is forwarded as mostrarComboSuc, and DiferenciaOrdenCompraSuc forwards True. Both
        ' build the same filter panel.
        ReporteDiferenciaOrdenCompra(False)
    End Sub
    Public Sub DiferenciaOrdenCompraSuc()
        ReporteDiferenciaOrdenCompra(True)
    End Sub
    ''' <summary>
    ''' The flag is only forwarded to the report, and no extra control is added for it.
    ''' DiferenciaOrdenCompraSuc passes True.
    ''' </summary>
    Private Sub ReporteDiferenciaOrdenCompra(mostrarComboSuc As Boolean)
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Diferencias en Órdenes de Compra"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            Dim report As New rptDiferenciasEntreCompraEfectivaYOrdenCompra(ClsVariablesSesion.Instancia)
            report.CargarDatos(fecha1, fecha2, mostrarComboSuc)
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub PresupuestosOtorgados()
        ' True, Nothing and False map to the three loan/budget titles and are passed to the report
        ' as a nullable flag.
        PrestamosYPresupuestos(True)
    End Sub
    Public Sub PresupuestosYAyudasOtorgados()
        PrestamosYPresupuestos(Nothing)
    End Sub
    Public Sub AyudasEconomicas()
        PrestamosYPresupuestos(False)
    End Sub
    ''' <summary>
    ''' Nothing means both kinds, True means presupuestos only, and False means préstamos only. For
    ''' example, False gives the title "Préstamos Otorgados".
    ''' </summary>
    Public Sub PrestamosYPresupuestos(presupuestos As Boolean?)
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ' Example: Nothing sets "Presupuestos y Préstamos", and the suffix below makes the
            ' title "Presupuestos y Préstamos Otorgados".
            If presupuestos Is Nothing Then
                Me.Text = "Presupuestos y Préstamos"
            ElseIf presupuestos Then
                Me.Text = "Presupuestos"
            Else
                Me.Text = "Préstamos"
            End If
            ' The suffix is added after the branch, so each of the three cases ends in "
            ' Otorgados".
            Me.Text = Me.Text + " Otorgados"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            Dim report As New rptAyudasEconomicas(ClsVariablesSesion.Instancia)
            ' The nullable flag goes to the report unchanged, so Nothing still means both kinds at
            ' load time.
            report.CargarDatos(fecha1, fecha2, presupuestos)
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub
    ''' <summary>
    ''' Because of the Obsolete attribute, callers still compile but get a warning that points them
    ''' to PrestamosYPresupuestos.
    ''' </summary>
    <Obsolete("Creo que este reporte quedó antiguo y no se lo debe usar. Conviene 'PrestamosYPresupuestos'")>
    Public Sub ControlAyudasEconomicas()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Control de Préstamos Emitidos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' This uses its own report class and only the date range, with no presupuestos flag.
            Dim report As New rptControlAyudaEconomica(ClsVariablesSesion.Instancia)
            report.CargarDatos(fecha1, fecha2)
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

End Class
