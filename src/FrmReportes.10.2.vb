' Builds and runs the sales, commission, promotion, credit-note and deposit-movement reports of
' the report form. Each public method is called twice. On the first call, while inicializar is
' True, it adds its filter controls, sets the window title and clears inicializar. On later calls
' it reads those controls, refills the shared fecha1 and fecha2 through CargarFecha1Fecha2,
' rejects a range whose start is after its end, loads a report object through CargarDatos and
' shows it in ReportViewer1. Optional controls such as cbxCajas are checked for Nothing and
' replaced by defaults. Private helpers hold the shared run step for entry points that differ only
' in flags.
Imports System.Windows.Forms.DataVisualization.Charting
Imports Telerik.WinControls.UI
Imports Telerik.Reporting
Imports UC_FechaAmigable
Imports modEntities
Imports modFunciones
Imports modPermisos
Imports Newtonsoft.Json

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Start and end of the range the user picked. Every run refills both through
    ''' CargarFecha1Fecha2 before comparing or passing them, so their values only hold for the
    ''' current run.
    ''' </summary>
    Protected fecha1,
        fecha2 As DateTime

    'seteo los datos para el reporte de facturas de vta
    Public Sub ReporteVentasResUsu()
        If inicializar Then 'Se mandó a inicializar
            ' With filtering by cash-register time, a single friendly-date picker showing hours
            ' and minutes replaces the Desde and Hasta pickers.
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFecha(1, "Desde:")
                AgrFecha(2, "Hasta:")
            End If
            ' The cash-register combo is created only under cash control. The run step checks
            ' cbxCajas for Nothing and sends 0 when there is no combo.
            If usaControlDeCaja Then
                AgrComboboxCajas(ClsVariablesSesion.Instancia.Sucursal.id, True)
            End If
            ComboConciliados("", "AMBAS")
            Me.Text = "Ventas"
            inicializar = False
        Else
            ' Passes True when the plain Desde/Hasta pickers were built and False when the
            ' friendly-date picker with time was built, matching the branch taken in the first
            ' call.
            CargarFecha1Fecha2(Not filtrarPorHoraCaja)
            ' Only a start strictly after the end is rejected, so equal values pass. On rejection
            ' no report is built and the viewer keeps what it showed before.
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Dim rpt As New rptVentas(ClsVariablesSesion.Instancia)
                Dim cajaId As Integer = 0
                If cbxCajas IsNot Nothing Then
                    ' CInt of a Nothing SelectedValue yields 0, the same value used when the combo
                    ' does not exist.
                    cajaId = CInt(cbxCajas.SelectedValue)
                End If
                rpt.CargarDatos(fecha1, fecha2, getConciliado, 0, cajaId, filtrarPorHoraCaja)
                ReportViewer1.Report = rpt
                ReportViewer1.RefreshReport()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Follows the flow of ReporteVentasResUsu, but always builds two date-time pickers. They are
    ''' preset from the session's FechaHora through FuncUtiles.FechaHoraDesdeInicio and
    ''' FechaHoraHastaFin, and the report is rptVentasRepartidor.
    ''' </summary>
    Public Sub ReporteVentasRepartidor()
        If inicializar Then 'Se mandó a inicializar
            AgrFechahora(1, "Desde:", FuncUtiles.FechaHoraDesdeInicio(ClsVariablesSesion.Instancia.FechaHora))
            AgrFechahora(2, "Hasta:", FuncUtiles.FechaHoraHastaFin(ClsVariablesSesion.Instancia.FechaHora))
            If usaControlDeCaja Then
                AgrComboboxCajas(ClsVariablesSesion.Instancia.Sucursal.id, True)
            End If
            ComboConciliados("", "AMBAS")
            Me.Text = "Ventas"
            inicializar = False
        Else
            CargarFecha1Fecha2(Not filtrarPorHoraCaja)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Dim rpt As New rptVentasRepartidor(ClsVariablesSesion.Instancia)
                Dim cajaId As Integer = 0
                If cbxCajas IsNot Nothing Then
                    cajaId = CInt(cbxCajas.SelectedValue)
                End If
                rpt.CargarDatos(fecha1, fecha2, getConciliado, 0, cajaId, filtrarPorHoraCaja)
                ReportViewer1.Report = rpt
                ReportViewer1.RefreshReport()
            End If
        End If
    End Sub
    Public Sub ReporteControlReservas()
        If inicializar Then 'Se mandó a inicializar
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            Me.Text = "Control de Reservas"
            inicializar = False
        Else
            ' Only the two plain date pickers are built for this report, so True is passed
            ' unconditionally.
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Dim rpt As New rptControlReservas
                rpt.CargarDatos(fecha1, fecha2, getConciliado)
                ReportViewer1.Report = rpt
                ReportViewer1.RefreshReport()
            End If
        End If
    End Sub
    Public Sub ResumenVenta()
        If inicializar Then 'Se mandó a inicializar
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            Me.Text = "Ventas"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Dim rpt As New rptResumenVenta(ClsVariablesSesion.Instancia)
                ' rptResumenVenta receives only the date range.
                rpt.CargarDatos(fecha1, fecha2)
                ReportViewer1.Report = rpt
                ReportViewer1.RefreshReport()
            End If
        End If
    End Sub
    Public Sub ResumenVentaDetalladoSelSuc()
        If inicializar Then
            'si no esta habilitado en modo Json,los detallados usan como filtro la FechaAmistosa
            'pero si está habilitado, las ventas usan la fecha de la Caja
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Short, "")
            End If
            ' ComboSucursales(True) creates cbxSucursal, which the handler and the run step below
            ' both read.
            ComboSucursales(True)
            If usaControlDeCaja Then
                ' The handler reloads the cash-register list whenever another branch is picked.
                ' Calling it once by hand with Nothing arguments fills the list for the initially
                ' selected branch, since no change event has fired yet.
                AddHandler cbxSucursal.SelectedValueChanged, AddressOf cbxSucursal_SelectedValueChanged_ActualizarCajas
                cbxSucursal_SelectedValueChanged_ActualizarCajas(Nothing, Nothing)
            End If
            ComboConciliados("", "AMBAS")
            Me.Text = "Resumen de Ventas Detallado"
            inicializar = False
        Else
            ' The branch comes from the user's combo, whereas ResumenVentaDetallado uses the
            ' session branch. Both user filters are off.
            rptResumenVentaDetallado(cbxSucursal.SelectedItem, False, False)
        End If
    End Sub
    Public Sub ResumenVentaDetallado()
        If inicializar Then
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Short, "")
            End If
            If usaControlDeCaja Then
                AgrComboboxCajas(ClsVariablesSesion.Instancia.Sucursal.id, True)
            End If
            ComboConciliados("", "AMBAS")
            Me.Text = "Resumen de Ventas Detallado"
            inicializar = False
        Else
            rptResumenVentaDetallado(ClsVariablesSesion.Instancia.Sucursal, False, False)
        End If
    End Sub

    ''' <summary>
    ''' Same setup as ResumenVentaDetalladoSelSuc; only the run step differs, turning both user
    ''' filters on.
    ''' </summary>
    Public Sub ResumenVentaDetalladoSelSucUsuarios()
        If inicializar Then
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Short, "")
            End If
            ComboSucursales(True)
            If usaControlDeCaja Then
                AddHandler cbxSucursal.SelectedValueChanged, AddressOf cbxSucursal_SelectedValueChanged_ActualizarCajas
                cbxSucursal_SelectedValueChanged_ActualizarCajas(Nothing, Nothing)
            End If
            ComboConciliados("", "AMBAS")
            Me.Text = "Resumen de Ventas Detallado"
            inicializar = False
        Else
            rptResumenVentaDetallado(cbxSucursal.SelectedItem, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Same setup as ResumenVentaDetallado, with both user filters turned on in the run step.
    ''' </summary>
    Public Sub ResumenVentaDetalladoUsuarios()
        If inicializar Then
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Short, "")
            End If
            If usaControlDeCaja Then
                AgrComboboxCajas(ClsVariablesSesion.Instancia.Sucursal.id, True)
            End If


            ComboConciliados("", "AMBAS")
            Me.Text = "Resumen de Ventas Detallado"
            inicializar = False
        Else
            rptResumenVentaDetallado(ClsVariablesSesion.Instancia.Sucursal, True, True)
        End If
    End Sub
    ''' <summary>
    ''' Shared run step of the four detailed-summary entry points. Suc selects the branch, and both
    ''' flags reach CargarDatos unchanged, together with filtrarPorHoraCaja and the cash-register
    ''' id.
    ''' </summary>
    Private Sub rptResumenVentaDetallado(ByVal Suc As sucursal,
                                         Optional ByVal filtrarUsuarioProceso As Boolean = False,
                                         Optional ByVal filtrarUsuarioPrefactura As Boolean = False)
        CargarFecha1Fecha2(Not filtrarPorHoraCaja)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Dim rpt As New rptResumenVentaDetallada(ClsVariablesSesion.Instancia)
            Dim cajaId As Integer = 0
            If cbxCajas IsNot Nothing Then
                cajaId = CInt(cbxCajas.SelectedValue)
            End If
            ' A hidden reconciliation combo sends the fixed text "SI" instead of its own text. IIf
            ' evaluates both branches, so cbxConciliados must exist in either case.
            rpt.CargarDatos(fecha1, fecha2, Suc, IIf(cbxConciliados.Visible, cbxConciliados.Text, "SI"), 0,
                            filtrarUsuarioProceso, filtrarUsuarioPrefactura, filtrarPorHoraCaja, cajaId)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub
    Public Sub ResumenProductosVendidos()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            AgrTexto("Marca:")
            Me.Text = "Productos Vendidos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                ' txtTexto is created by AgrTexto in the first call. If it is not found, an error
                ' message replaces the report.
                If txtTexto IsNot Nothing Then
                    ' A brand made only of spaces counts as empty. The check trims, but the report
                    ' receives the text as typed, surrounding spaces included.
                    If txtTexto.Text.Trim.Length = 0 Then
                        MessageBox.Show("Debe indicar una marca.")
                        ' Leaving here keeps the previous report in the viewer.
                        Exit Sub
                    End If
                    Dim rpt As New rptProductosVendidos(ClsVariablesSesion.Instancia)
                    rpt.CargarDatos(fecha1, fecha2, txtTexto.Text)
                    ReportViewer1.Report = rpt
                    ReportViewer1.RefreshReport()
                Else
                    MessageBox.Show("Ha ocurrido un error al generar el reporte." & vbNewLine & "No se encontró el control txtTexto.")
                End If
            End If
        End If
    End Sub
    Public Sub InfoTotalAnualVentaMensual()
        If inicializar Then
            ' The year picker starts at last year, a value the run check below accepts.
            AgrFechaAnio(1, "Año a Comparar:", ClsMain.FechaHoy.AddYears(-1))
            ' The returned combo replaces cbxUsuarios, which the run step reads for the seller.
            Me.cbxUsuarios = ClsRep.ComboboxVendedores(X, Y, spcIzq.Panel1, Me.cbxUsuarios, Me.lblVendedor, True)
            FiltroByCliente(True, "")
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            ' Only years before the current one pass. If today is in year N, picking N or later
            ' shows the notice, while N-1 goes through. There is no start/end comparison here
            ' because only fecha1 reaches the report.
            If fecha1.Year >= ClsMain.FechaHoy.Year Then
                MessageBox.Show("Para realizar el Comparativo de Venta debe seleccionar un año menor al actual", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' A client is required only when the client box is ticked. A missing client, or
                ' one with id 0, stops the run.
                If chkCliente.Checked Then
                    If Me.Cliente Is Nothing OrElse Me.Cliente.id = 0 Then
                        MessageBox.Show("No se ha selecionado un cliente.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If
                End If
                Dim rpt As New rptInformeTotalAnualVentasporMes
                ' With no seller selected, CType of Nothing yields Nothing for the usuario
                ' argument.
                rpt.CargarDatos(fecha1, CType(cbxUsuarios.SelectedItem, usuario), Me.Cliente)
                ReportViewer1.Report = rpt
                ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    Public Sub ListadoDeComisionesUsu()
        If inicializar Then 'Se mandó a inicializar
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboSucursales(True)
            ComboConciliados("", "AMBAS")
            Me.Text = "Listado de Comisiones"
            inicializar = False
        Else
            ' Sends user 0 with detail disabled. ListadoDeComisiones sends the chosen user with
            ' detail enabled.
            lstDeComisiones(0, False)
        End If
    End Sub
    Public Sub ListadoDeComisiones()
        If inicializar Then 'Se mandó a inicializar
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboSucursales(True)
            ComboboxUsuariosTelerik(True, True, 0)
            Me.Text = "Listado de Comisiones"
            inicializar = False
        Else
            ' CInt of an empty Telerik selection gives 0, the same user value that
            ' ListadoDeComisionesUsu sends.
            lstDeComisiones(CInt(cbxRadUsuarios.SelectedValue), True)
        End If
    End Sub
    Private Sub lstDeComisiones(Optional ByVal UsuarioID As Integer = 0, Optional ByVal permitirDetalle As Boolean = False)
        CargarFecha1Fecha2(True)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Dim rpt As New rptListadoComisiones
            ' The branch is passed as the raw SelectedValue of cbxSucursal, without conversion.
            rpt.CargarDatos(fecha1, fecha2, Nothing, cbxSucursal.SelectedValue, UsuarioID, permitirDetalle, Nothing)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub
    Public Sub PromocionesVentas()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            CheckedListBoxSucursales()
            Me.Text = "Promociones"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Dim rpt As New RptPromociones
                ' Joins with commas the applicable promotion lines whose upper-cased text contains
                ' "CLIENTE". For example, lines "Cliente Final" and "Producto" give "Cliente
                ' Final". The match ignores case because each line is upper-cased first.
                Dim strLstPromlinea = String.Join(",", ClsEnumerados.Instancia.LstPromocionLineaAplicable.FindAll(Function(linea) linea.ToUpper.Contains("CLIENTE")))
                ' The branch list is required only while it is visible. When it is hidden,
                ' getSucursales is passed without this check.
                If clbSucurales.Visible Then
                    If clbSucurales.CheckedItems.Count = 0 Then
                        MessageBox.Show("Indique las sucursales", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    End If
                End If
                rpt.CargarDatos(fecha1, fecha2, strLstPromlinea, getSucursales, 0, getConciliado)
                ReportViewer1.Report = rpt
                ReportViewer1.RefreshReport()
            End If
        End If
    End Sub
    Public Sub ReporteInformeMotivosNCporVendedor()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Informe de Motivos de NC por Vendedores"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Dim rpt As New rptInformeMotivosNCporVendedor
                rpt.CargarDatos(fecha1, fecha2)
                ReportViewer1.Report = rpt
                ReportViewer1.RefreshReport()
            End If
        End If
    End Sub
    Public Sub ReporteInformeMotivosNCporVendedorCantidad()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Informe de Motivos de NC por Vendedores"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Dim rpt As New rptInformeMotivosNCporVendedorCantidad
                rpt.CargarDatos(fecha1, fecha2)
                ReportViewer1.Report = rpt
                ReportViewer1.RefreshReport()
            End If
        End If
    End Sub
    Public Sub ReporteVentasDetallada()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ' btnExcel is shown only for this report, giving access to the export path below.
            btnExcel.Visible = True
            ComboConciliados("", "AMBAS")
            Me.Text = "Total de Ventas Detallada"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                ' ExportaExcel selects between spreadsheet export and the viewer. Both paths load
                ' rptVentasDetallada and differ only in the last CargarDatos flag.
                If ExportaExcel Then
                    ' The grid is hidden and added to the form only so the export helper has rows
                    ' to read. It is unbound, disposed and removed once the export ends, whether
                    ' or not the user exported.
                    dgvExportarExcel.Dock = DockStyle.Fill
                    dgvExportarExcel.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                    dgvExportarExcel.Visible = False
                    dgvExportarExcel.AutoGenerateColumns = True
                    Me.Controls.Add(dgvExportarExcel)
                    Dim rpt As New rptVentasDetallada
                    rpt.CargarDatos(fecha1, fecha2, getConciliado, True)
                    dgvExportarExcel.DataSource = rpt.exportarExcel
                    ' The export question is asked only when the report produced at least one row.
                    If dgvExportarExcel.Rows.Count > 0 Then
                        If MessageBox.Show("¿Exportar a Excel?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            FuncUtiles.DataGridView2Excel(dgvExportarExcel)
                        End If
                    End If
                    dgvExportarExcel.DataSource = Nothing
                    dgvExportarExcel.Dispose()
                    Me.Controls.Remove(dgvExportarExcel)
                Else
                    Dim rpt As New rptVentasDetallada
                    rpt.CargarDatos(fecha1, fecha2, getConciliado, False)
                    ReportViewer1.Report = rpt
                    ReportViewer1.RefreshReport()
                End If
            End If
        End If
    End Sub
    Public Sub ReportePreVentasProductosSinRefinanciacionSinImportes()
        RptPreVentasProductosSinRefinanciacion(False, False)
    End Sub
    Public Sub ReportePreVentasProductosSinRefinanciacionMay()
        RptPreVentasProductosSinRefinanciacion(True, True)
    End Sub
    Public Sub ReportePreVentasProductosSinRefinanciacion()
        RptPreVentasProductosSinRefinanciacion(False, True)
    End Sub
    ''' <summary>
    ''' Shared body of the three pre-sale entry points, which map to (mayorista, visualizarImprtes)
    ''' as follows: without amounts (False, False), wholesale (True, True) and with amounts (False,
    ''' True).
    ''' </summary>
    Private Sub RptPreVentasProductosSinRefinanciacion(ByVal mayorista As Boolean, ByVal visualizarImprtes As Boolean)
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ClsRep.ListaCategoriasCliente(X, Y, spcIzq.Panel1, 1, "Clientes de Categoría:", False, False)
            Me.Text = "Pre Ventas Refinanciacion Productos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                ' Finds the category list by its name in the left panel. If the control is missing
                ' or nothing is ticked, an empty list is sent, not Nothing.
                Dim clbCatCliente = CType(ClsRep.getControl(spcIzq.Panel1, "clbClienteCat1", GetType(System.Windows.Forms.CheckedListBox)), System.Windows.Forms.CheckedListBox)
                Dim LstCatCliente As New List(Of cliente_categoria)
                If clbCatCliente IsNot Nothing AndAlso clbCatCliente.CheckedItems.Count > 0 Then
                    ' Each checked item is cast to cliente_categoria, so the list must hold those
                    ' objects or the cast throws.
                    LstCatCliente = clbCatCliente.CheckedItems.Cast(Of Object).Select(Function(item) CType(item, cliente_categoria)).ToList
                End If
                Dim rpt As New rptPreVentasYProductosSinRefinanciacion(ClsVariablesSesion.Instancia)
                ' The branch is always the session branch, not a user choice.
                rpt.CargarDatos(fecha1, fecha2, ClsVariablesSesion.Instancia.Sucursal.id, mayorista, visualizarImprtes, LstCatCliente)
                ReportViewer1.Report = rpt
                ReportViewer1.RefreshReport()
            End If
        End If
    End Sub
    Public Sub ReporteVentasProductosSinRefinanciacionSinImportes()
        RptVentasProductosSinRefinanciacion(False, False)
    End Sub
    Public Sub ReporteVentasProductosSinRefinanciacionMay()
        RptVentasProductosSinRefinanciacion(True, True)
    End Sub
    Public Sub ReporteVentasProductosSinRefinanciacion()
        RptVentasProductosSinRefinanciacion(False, True)
    End Sub

    ''' <summary>
    ''' Shared body of the three sale entry points, with the same flag mapping as the pre-sale
    ''' version. It adds the reconciliation combo and passes getConciliado and 0 where the pre-sale
    ''' version passes the session branch id.
    ''' </summary>
    Private Sub RptVentasProductosSinRefinanciacion(ByVal mayorista As Boolean, ByVal cargarImportes As Boolean)
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ClsRep.ListaCategoriasCliente(X, Y, spcIzq.Panel1, 1, "Clientes de Categoría:", False, False)
            Me.Text = "Ventas Refinanciacion Productos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Dim clbCatCliente = CType(ClsRep.getControl(spcIzq.Panel1, "clbClienteCat1", GetType(System.Windows.Forms.CheckedListBox)), System.Windows.Forms.CheckedListBox)
                Dim LstCatCliente As New List(Of cliente_categoria)
                If clbCatCliente IsNot Nothing AndAlso clbCatCliente.CheckedItems.Count > 0 Then
                    LstCatCliente = clbCatCliente.CheckedItems.Cast(Of Object).Select(Function(item) CType(item, cliente_categoria)).ToList
                End If
                Dim rpt As New rptVentasYProductosSinRefinanciacion
                rpt.CargarDatos(fecha1, fecha2, getConciliado, 0, mayorista, cargarImportes, LstCatCliente)
                ReportViewer1.Report = rpt
                ReportViewer1.RefreshReport()
            End If
        End If
    End Sub
    Public Sub MovimientosDeposito()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboDepositos(False, False)
            Me.Text = "Movimientos de un Depósito"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf cbxDepositos.SelectedItem Is Nothing Then
                MessageBox.Show("Debe seleccionar un depósito.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Dim rpt As New rptMovimientosProductos(ClsVariablesSesion.Instancia)
                ' The selected deposit object itself is passed, with Nothing in the third
                ' position.
                rpt.CargarDatos(fecha1, fecha2, Nothing, cbxDepositos.SelectedItem)
                ReportViewer1.Report = rpt
                ReportViewer1.RefreshReport()
            End If
        End If
    End Sub


End Class
