' Builds sales, commission, promotion, credit-note, stock-movement, delivery-note and activity
' reports inside FrmReportes. Each public report method runs in two phases: while the shared
' inicializar flag is true it only adds its filter controls to the left panel, sets the caption
' and clears the flag. On a later call it reads and checks those filters, stopping with a message
' box on bad input. A valid run builds a Telerik report, loads it with the filters and shows it in
' ReportViewer1, except that the detailed-sales report can export to Excel through a temporary
' grid instead.
Imports modReportes.ClsPdf
Imports modEntities
Imports modEntities.ClsEnumerados.TipoPDF
Imports modFunciones.FuncUtiles
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports modEntidad
Imports modEstilos.frmEstilos
Imports modWebServices.ClsPagoElectronico.ClsPE_helpers

Partial Public Class FrmReportes
    Inherits Form

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this button's events; ReporteVentasDetallada makes
    ''' it visible while setting up its filters.
    ''' </summary>
    Protected WithEvents btnExcel As Button


    ''' <summary> Informe de Ventas del Vendedor, valores anuales por categorías de productos por mes Mensual </summary>
    Public Sub InfoTotalAnualVentaMensual()
        ' First call only builds the filters and returns, so the report itself is produced on the
        ' next call, after the user has set them.
        If inicializar Then

            ' The comparison year defaults to one year before today, which already passes the year
            ' check below.
            AgrFechaAnio(1, "Año a Comparar:", FechaHoy.AddYears(-1))
            ' The field is replaced by the combo that ClsRep returns, so later reads use that
            ' instance.
            cbxUsuarios = ClsRep.ComboboxVendedores(X, Y, spcIzq.Panel1, cbxUsuarios, lblVendedor, True)
            FiltroByCliente()
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2()
        ' Only the year of fecha1 matters. If today is in year N, choosing N is rejected and N-1
        ' or earlier is accepted.
        If fecha1.Year >= FechaHoy.Year Then
            MessageBox.Show("Para realizar el Comparativo de Venta debe seleccionar un año menor al actual", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' A client is required only while the client checkbox is ticked. An id of 0 counts the
        ' same as no client.
        If chkCliente.Checked Then
            If Cliente Is Nothing OrElse Cliente.id = 0 Then
                MessageBox.Show("No se ha selecionado un cliente.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        End If
        Dim rpt = New rptInformeTotalAnualVentasporMes
        rpt.CargarDatos(fecha1, cbxUsuarios.SelectedItem, Cliente)
        ReportViewer1.Report = rpt
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Variant without a user filter: lstDeComisiones gets its defaults, UsuarioID 0 and
    ''' permitirDetalle False.
    ''' </summary>
    Public Sub ListadoDeComisionesUsu()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboSucursales()
            ComboConciliados()
            Me.Text = "Listado de Comisiones"
            inicializar = False
            Exit Sub
        End If
        lstDeComisiones()
    End Sub

    Public Sub ListadoDeComisiones()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboSucursales()
            ComboboxUsuariosTelerik()
            Me.Text = "Listado de Comisiones"
            inicializar = False
            Exit Sub
        End If
        ' Passes the chosen user's value and turns on detail, which the variant without a user
        ' filter leaves off.
        lstDeComisiones(cbxRadUsuarios.SelectedValue, True)
    End Sub
    ''' <summary>
    ''' Shared loader for both commission listings; the branch combo's selected value is passed
    ''' straight to the report.
    ''' </summary>
    Private Sub lstDeComisiones(Optional UsuarioID As Integer = 0, Optional permitirDetalle As Boolean = False)
        CargarFecha1Fecha2()
        ' Equal dates pass, so a single-day range is allowed.
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim rpt As New rptListadoComisiones
        rpt.CargarDatos(fecha1, fecha2, Nothing, cbxSucursal.SelectedValue, UsuarioID, permitirDetalle)
        ReportViewer1.Report = rpt
        ReportViewer1.RefreshReport()
    End Sub

    Public Sub PromocionesVentas()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados()
            CheckedListBoxSucursales()
            Me.Text = "Promociones"
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2()
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim rpt As New RptPromociones
        ' Keeps only the applicable promotion lines whose text contains "CLIENTE" in any letter
        ' case and joins them with commas. For example, {"Cliente A", "Producto"} gives "Cliente
        ' A", and no match gives an empty string.
        Dim Lineas As String = String.Join(",", ClsEnumerados.Instancia.LstPromocionLineaAplicable.FindAll(Function(linea As String) linea.ToUpper.Contains("CLIENTE")))
        ' Branch selection is enforced only when the checklist is visible. This check runs after
        ' the date check, so a bad range is reported first.
        If clbSucurales.Visible AndAlso (clbSucurales.CheckedItems.Count = 0) Then
            MessageBox.Show("Indique las sucursales", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        rpt.CargarDatos(fecha1, fecha2, Lineas, getSucursales, 0, getConciliado)
        ReportViewer1.Report = rpt
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Same filters and caption as the quantity variant below; only the report class differs.
    ''' </summary>
    Public Sub ReporteInformeMotivosNCporVendedor()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Informe de Motivos de NC por Vendedores"
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2()
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim rpt = New rptInformeMotivosNCporVendedor
        rpt.CargarDatos(fecha1, fecha2)
        ReportViewer1.Report = rpt
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Same two-date flow as ReporteInformeMotivosNCporVendedor, but it loads the quantity-based
    ''' report.
    ''' </summary>
    Public Sub ReporteInformeMotivosNCporVendedorCantidad()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Informe de Motivos de NC por Vendedores"
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2()
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim rpt = New rptInformeMotivosNCporVendedorCantidad
        rpt.CargarDatos(fecha1, fecha2)
        ReportViewer1.Report = rpt
        ReportViewer1.RefreshReport()
    End Sub

    Public Sub ReporteVentasDetallada()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ' Showing the Excel button is what gives the user a way to request an export run of
            ' this report.
            btnExcel.Visible = True
            ComboConciliados()
            Me.Text = "Total de Ventas Detallada"
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2()
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' ExportaExcel picks the path: a temporary grid offered as an Excel export, or the usual
        ' viewer.
        If Me.ExportaExcel Then
            ' The grid is kept hidden and sized to its content before it is bound.
            dgvExportarExcel.Dock = DockStyle.Fill
            dgvExportarExcel.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            dgvExportarExcel.Visible = False
            dgvExportarExcel.AutoGenerateColumns = True
            ' Adding the grid to the form gives it a binding context, so setting DataSource fills
            ' Rows and the count below sees them.
            Me.Controls.Add(dgvExportarExcel)

            Dim rpt = New rptVentasDetallada
            ' True asks the report for export data; the viewer path passes False.
            rpt.CargarDatos(fecha1, fecha2, getConciliado, True)
            dgvExportarExcel.DataSource = rpt.exportarExcel

            ' With no rows the user gets no prompt and nothing is exported.
            If dgvExportarExcel.Rows.Count > 0 Then
                If MessageBox.Show("¿Exportar a Excel?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    DataGridView2Excel(dgvExportarExcel)
                End If
            End If
            ' Unbinding, disposing and removing the grid keeps it from lingering on the form after
            ' the export.
            dgvExportarExcel.DataSource = Nothing
            dgvExportarExcel.Dispose()
            Me.Controls.Remove(dgvExportarExcel)
        Else
            Dim rpt = New rptVentasDetallada
            rpt.CargarDatos(fecha1, fecha2, getConciliado, False)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()

        End If
    End Sub

    ''' <summary>Este reporte agrupa y totaliza toda la categoria que se le indique. Y todos los productos que no pertenecen a esa categoria aparecen al final sin ningun tipo de agrupación de producto.</summary>
    Public Sub ReportePreVentasProductosSinRefinanciacionSinImportes()
        ' No wholesale and no amounts.
        RptPreVentasProductosSinRefinanciacion(False, False)
    End Sub

    ''' <summary>Este reporte agrupa y totaliza toda la categoria que se le indique. Y todos los productos que no pertenecen a esa categoria aparecen al final sin ningun tipo de agrupación de producto.</summary>
    Public Sub ReportePreVentasProductosSinRefinanciacionMay()
        ' Wholesale with amounts.
        RptPreVentasProductosSinRefinanciacion(True, True)
    End Sub

    ''' <summary>Este reporte agrupa y totaliza toda la categoria que se le indique. Y todos los productos que no pertenecen a esa categoria aparecen al final sin ningun tipo de agrupación de producto.</summary>
    Public Sub ReportePreVentasProductosSinRefinanciacion()
        ' Retail with amounts.
        RptPreVentasProductosSinRefinanciacion(False, True)
    End Sub
    ''' <summary>
    ''' Shared by the three pre-sales entry points, which differ only in the mayorista and
    ''' visualizarImprtes flags.
    ''' </summary>
    Private Sub RptPreVentasProductosSinRefinanciacion(mayorista As Boolean, visualizarImprtes As Boolean)
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ' Adds a two-option pre-sales combo: all, or only those pending invoicing.
            ComboGenerico("Pre Ventas", {"(TODAS)", "PENDIENTES DE FACTURACION"})
            ' Creates the client-category checklist with index 1, which is later found by the name
            ' "clbClienteCat1".
            ClsRep.ListaCategoriasCliente(X, Y, spcIzq.Panel1, 1)
            Me.Text = "Pre Ventas Refinanciacion Productos"
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2()
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Looks up the checklist by name. If it is missing or nothing is checked, an empty
        ' category list is passed.
        Dim clb As CheckedListBox = ClsRep.getControl(spcIzq.Panel1, "clbClienteCat1", GetType(CheckedListBox))
        Dim lstClienteCategorias As New List(Of cliente_categoria)
        If clb IsNot Nothing AndAlso clb.CheckedItems.Count > 0 Then
            ' Every checked item must be a cliente_categoria, or the cast throws.
            lstClienteCategorias = clb.CheckedItems.Cast(Of Object).Select(Function(item) CType(item, cliente_categoria)).ToList
        End If
        Dim rpt = New rptPreVentasYProductosSinRefinanciacion(ClsVariablesSesion.Instancia)
        ' The branch comes from the session's current branch, not from a filter on the form.
        rpt.CargarDatos(fecha1, fecha2, ClsVariablesSesion.Instancia.Sucursal.id, mayorista, visualizarImprtes, lstClienteCategorias)
        ReportViewer1.Report = rpt
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>Este reporte agrupa y totaliza toda la categoria que se le indique. Y todos los productos que no pertenecen a esa categoria aparecen al final sin ningun tipo de agrupación de producto.</summary>
    Public Sub ReporteVentasProductosSinRefinanciacionSinImportes()
        RptVentasProductosSinRefinanciacion(False, False)
    End Sub

    ''' <summary>Este reporte agrupa y totaliza toda la categoria que se le indique. Y todos los productos que no pertenecen a esa categoria aparecen al final sin ningun tipo de agrupación de producto.</summary>
    Public Sub ReporteVentasProductosSinRefinanciacionMay()
        RptVentasProductosSinRefinanciacion(True, True)
    End Sub

    ''' <summary>Este reporte agrupa y totaliza toda la categoria que se le indique. Y todos los productos que no pertenecen a esa categoria aparecen al final sin ningun tipo de agrupación de producto.</summary>
    Public Sub ReporteVentasProductosSinRefinanciacion()
        RptVentasProductosSinRefinanciacion(False, True)
    End Sub
    ''' <summary>
    ''' Same flow as the pre-sales loader, but it adds the reconciled filter and passes 0 as the
    ''' branch.
    ''' </summary>
    Private Sub RptVentasProductosSinRefinanciacion(mayorista As Boolean, cargarImportes As Boolean)
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados()
            ClsRep.ListaCategoriasCliente(X, Y, spcIzq.Panel1, 1)
            Me.Text = "Ventas Refinanciacion Productos"
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2()
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Same lookup as the pre-sales loader: no checklist or no ticks gives an empty category
        ' list.
        Dim clb As CheckedListBox = ClsRep.getControl(spcIzq.Panel1, "clbClienteCat1", GetType(CheckedListBox))
        Dim lstClienteCategorias As New List(Of cliente_categoria)
        If clb IsNot Nothing AndAlso clb.CheckedItems.Count > 0 Then
            lstClienteCategorias = clb.CheckedItems.Cast(Of Object).Select(Function(item) CType(item, cliente_categoria)).ToList
        End If
        Dim rpt = New rptVentasYProductosSinRefinanciacion
        ' cargarImportes carries the with-or-without-amounts choice from the entry points.
        rpt.CargarDatos(fecha1, fecha2, getConciliado, 0, mayorista, cargarImportes, lstClienteCategorias)
        ReportViewer1.Report = rpt
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>Reporte de movimientos de productos que ingresaron y egresaron de un deposito a lo largo de un tiempo.
    ''' Dado un tiempo pedido (Fecha Desde, o Fecha Hasta). Cuantos Productos quedaron en Stock de un Deposito.</summary>
    Public Sub MovimientosDeposito()
        ' Same filters and checks as MovimientosDepositoAgr; only the report class differs.
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboDepositos()
            Me.Text = "Movimientos de un Depósito"
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2()
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' A depot is required, because the selected depot object goes straight to the report.
        If cbxDepositos.SelectedItem Is Nothing Then
            MessageBox.Show("Debe seleccionar un depósito.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim rpt = New rptMovimientosProductos(ClsVariablesSesion.Instancia)
        ' The third argument is left as Nothing, and the depot goes in as the whole selected item.
        rpt.CargarDatos(fecha1, fecha2, Nothing, cbxDepositos.SelectedItem)
        ReportViewer1.Report = rpt
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>Reporte de movimientos de productos que ingresaron y egresaron de un deposito a lo largo de un tiempo, agrupados por categoria.
    ''' Dado un tiempo pedido (Fecha Desde, o Fecha Hasta). Cuantos Productos quedaron en Stock de un Deposito.</summary>
    Public Sub MovimientosDepositoAgr()
        ' Grouped variant: same depot requirement and arguments as MovimientosDeposito.
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboDepositos()
            Me.Text = "Movimientos de un Depósito"
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2()
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If cbxDepositos.SelectedItem Is Nothing Then
            MessageBox.Show("Debe seleccionar un depósito.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim rpt = New rptMovimientosProductosAgr(ClsVariablesSesion.Instancia)
        rpt.CargarDatos(fecha1, fecha2, Nothing, cbxDepositos.SelectedItem)
        ReportViewer1.Report = rpt
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Has no dates. It relies on Me.remito, set through the search control that AgrBuscarRemito
    ''' adds.
    ''' </summary>
    Public Sub ReporteRemitosEmitidos()
        If inicializar Then
            AgrBuscarRemito()
            Me.Text = "Remitos Emitidos"
            inicializar = False
            Exit Sub
        End If
        If Me.remito IsNot Nothing Then
            Dim rpt = New rptRemito
            ' A delivery note without lines shows a warning instead of an empty report.
            If remito.lst_RemitoLinea.Count > 0 Then
                rpt.DataSource = remito.lst_RemitoLinea
                rpt.ReportParameters("razonsocial").Value = Me.remito.Sucursal_origen.Empresa.razonsocial
                rpt.ReportParameters("num_remito").Value = Me.remito.num_remito
                rpt.ReportParameters("fechahora").Value = Me.remito.fechahora
                rpt.ReportParameters("entidad_AyN").Value = Me.remito.v_EntidadDestino_AyN
                rpt.ReportParameters("transporte_AyN").Value = Me.remito.Transporte.AyN
                ' IIf evaluates both branches, so both the destination branch and the destination
                ' entity name are read. The branch name is shown only when its id is above 0;
                ' otherwise the entity name is used.
                rpt.ReportParameters("sucursal_Destino").Value = IIf(Me.remito.Sucursal_destino.id > 0, Me.remito.Sucursal_destino.v_EmpresaSucursal, Me.remito.v_EntidadDestino_AyN)
                ' The total is the number of lines on the delivery note, not a sum of quantities.
                rpt.ReportParameters("total").Value = Me.remito.lst_RemitoLinea.Count
                rpt.ReportParameters("impresion").Value = ClsMain.FechaHora
                rpt.ReportParameters("origen").Value = Me.remito.v_EmpresaSucursalOrigen
                ' ajustes runs after every parameter is set and before the report is assigned to
                ' the viewer.
                rpt.ajustes()
                ReportViewer1.Report = rpt
                ReportViewer1.RefreshReport()
            Else
                MessageBox.Show("No se encontraron líneas del remito.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            MessageBox.Show("Debe elegir un remito. Utilice el botón 'Buscar'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>Reporte de Errores cargados a tal vendedor</summary>
    Public Sub ReporteErroresPorVendedor()
        ' No caption is set here. The user combo must have a selection before the report loads.
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            AgrComboboxUsuariosEmpresa()
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2()
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' The whole selected user object is passed, so an empty selection is rejected first.
        If cbxUsuarios.SelectedItem Is Nothing Then
            MessageBox.Show("Debe seleccionar un usuario.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim rpt = New rptErroresStkMensual(ClsVariablesSesion.Instancia)
        rpt.CargarDatos(fecha1, fecha2, Nothing, cbxUsuarios.SelectedItem)
        ReportViewer1.Report = rpt
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Filters are a date range, a date-type combo, a user checklist and log categories.
    ''' </summary>
    Public Sub ReporteMonitoreoOperaciones()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboTipoFecha()
            RadCheckUsuariosTelerik(False, True)
            CheckLogCategoria(True)
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2()
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' At least one user must be checked; categories may be left empty.
        If radCheckedUsuarios.CheckedItems.Count = 0 Then
            MessageBox.Show("Debe seleccionar un usuario.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim Usuarios As New List(Of usuario)
        ' Each checked item's bound object must be a usuario, since it is added to a typed list.
        For Each ri As Telerik.WinControls.UI.RadCheckedListDataItem In radCheckedUsuarios.CheckedItems
            Usuarios.Add(ri.DataBoundItem)
        Next
        ' No category chosen lists every category.
        Dim rpt As New rptMonitoreoOperacion
        ' The selected date type is passed through as chosen in its combo.
        rpt.CargarDatos(fecha1, fecha2, cbxTipoFecha.SelectedValue, Usuarios, If(lstLogCategorias, New List(Of log_categoria)))
        ReportViewer1.Report = rpt
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Same date and user-checklist setup as the monitoring report, but it has no category or
    ''' date-type filters.
    ''' </summary>
    Public Sub ReporteListadoRecibosPendientes()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            RadCheckUsuariosTelerik(True, True)
            inicializar = False
            Exit Sub
        End If
        CargarFecha1Fecha2()
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If radCheckedUsuarios.CheckedItems.Count = 0 Then
            MessageBox.Show("Debe seleccionar un usuario.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim Usuarios As New List(Of usuario)
        For Each ri As Telerik.WinControls.UI.RadCheckedListDataItem In radCheckedUsuarios.CheckedItems
            Usuarios.Add(ri.DataBoundItem)
        Next
        ' Only user ids reach the report, and duplicates collapse, so {3, 5, 3} becomes {3, 5}.
        Dim UsersIDs As List(Of Integer) = Usuarios.Select(Function(u) u.id).Distinct.Distinct.ToList
        Dim rpt As New rptListadoRecibosPendientes
        rpt.CargarDatos(fecha1, fecha2, UsersIDs)
        ReportViewer1.Report = rpt
        ReportViewer1.RefreshReport()
    End Sub

End Class
