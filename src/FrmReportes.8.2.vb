' Builds and runs the filter screens for many reports on this form. Each public report method is
' called twice. On the first call, while inicializar is True, it adds filter controls to
' spcIzq.Panel1, sets the window title and clears inicializar. On later calls it reads those
' controls (fecha1/fecha2 through CargarFecha1Fecha2, cbxSucursal, cbxCajas, conciliado and real
' choices), builds a report object, loads it through CargarDatos, then assigns it to ReportViewer1
' and refreshes it. filtrarPorHoraCaja and usaControlDeCaja are form state that choose the
' date-picker format and whether cash-box filters appear. Option Compare Text makes string
' comparisons in this file case-insensitive.
Option Compare Text
Imports System.Windows.Forms.DataVisualization.Charting
Imports modEntidad
Imports modEntities
Imports modFunciones.FuncUtiles
Imports modFiscal
Imports modRecursos
Imports Telerik.WinControls.UI
Imports modWebServices
Imports Newtonsoft.Json
Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form


#Region ""

    ''' <summary>
    ''' Lists customers for the AFIP report, filtered by date range, VAT condition and the checked
    ''' points of sale.
    ''' </summary>
    Public Sub clientesAFIP()
        ' The first call only builds the date pickers, the point-of-sale list and the VAT combo.
        ' Clearing inicializar at the end sends every later call to the report branch.
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Listado de Clientes para AFIP"

            CheckedListBoxPuntosVenta()

            Dim clsR As New ClsReportes
            Dim ListIvas As New List(Of datoCadena)
            ListIvas.AddRange(ClsEnumerados.Instancia.lst_iva(True).Select(AddressOf ClsEnumerados.enumToString))
            ' The combo is created with index 1, so its control name ends in 1. The lookup in the
            ' report branch rebuilds that name as "cbxCadena" & 1, so both must keep the same
            ' index.
            clsR.ComboCadena(X, Y, Me.spcIzq.Panel1, 1, "Iva", ListIvas, "21", True, False)
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            ' Equal dates pass, so Desde = Hasta = the 5th gives a one-day range. The report is
            ' also refused when no point of sale is checked, because the list handed to
            ' CargarDatos would be empty.
            If fecha1 > fecha2 Or Me.getPuntosVentaSeleccionados.Count = 0 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta' o NO tiene Puntos de Venta seleccionados para filtrar.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Dim cmbIva As System.Windows.Forms.ComboBox
                cmbIva = CType(ClsRep.getControl(Me.spcIzq.Panel1, "cbxCadena" & 1, GetType(System.Windows.Forms.ComboBox)), ComboBox)

                ' The fourth CargarDatos argument is passed as Nothing. The combo's SelectedValue
                ' is passed untyped, as the VAT filter.
                Dim rpt As New rptClienteAFIP(modEntities.ClsVariablesSesion.Instancia)
                ' Fecha, ivas
                rpt.CargarDatos(Me.fecha1, Me.fecha2, cmbIva.SelectedValue, Nothing, Me.getPuntosVentaSeleccionados)

                Me.ReportViewer1.Report = rpt
                Me.ReportViewer1.RefreshReport()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Comprobante and cobranza report filtered by date range, conciliado state and an optional
    ''' province. Unlike most methods here, it does not check that Desde is before Hasta.
    ''' </summary>
    Public Sub InformeContadorZentanix()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ' The province combo starts on the province of the session branch's locality. Its
            ' index 1 produces the control name "cbxProvincia1" read back in the report branch.
            Me.ClsRep.ComboProvincia(X, Y, Me.spcIzq.Panel1, 1, "Provincia:", modEntities.ClsVariablesSesion.Instancia.Sucursal.Localidad.provincia_id, False)
            ComboConciliados("", "AMBAS")
            Me.Text = "Informe de Comprobante y Cobranza"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            Dim prov As modEntities.provincia = Nothing

            Dim cbx = CType(Me.ClsRep.getControl(Me.spcIzq.Panel1, "cbxProvincia1", GetType(RadDropDownList)), RadDropDownList)
            ' A province is passed only when a combo item with an id above 0 is selected.
            ' Otherwise prov stays Nothing, so a selected value of 0 means no province filter.
            If cbx IsNot Nothing AndAlso cbx.SelectedValue > 0 Then prov = DirectCast(cbx.SelectedItem.DataBoundItem, modEntities.provincia)
            Dim rpt As New rptInformeContador(modEntities.ClsVariablesSesion.Instancia)
            ' The fourth argument is always 0 in this call.
            rpt.CargarDatos(Me.fecha1, Me.fecha2, Me.getConciliado, 0, prov)
            Me.ReportViewer1.Report = rpt
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Receipt list filtered by receipt date; the shared ListadoRecibos does the setup and the run.
    ''' </summary>
    Public Overridable Sub ListadoRecibosFechaRecibo()
        ListadoRecibos(False)
    End Sub

    ''' <summary>
    ''' Same list, but the flag makes the date range apply to the invoice date.
    ''' </summary>
    Public Overridable Sub ListadoRecibosFechaFact()
        ListadoRecibos(True)
    End Sub

    ''' <summary>
    ''' Shared by the two receipt entry points; filtrarFechaFact only reaches CargarDatos and does
    ''' not change the controls built.
    ''' </summary>
    Public Sub ListadoRecibos(ByVal filtrarFechaFact As Boolean)
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.ComboConciliados("", "AMBAS")
            ' Index 1 gives the category list its name "clbClienteCat1", which the report branch
            ' uses to find it again.
            Me.ClsRep.ListaCategoriasCliente(X, Y, Me.spcIzq.Panel1, 1, "Clientes de Categoría:", False, True)
            Me.Text = "Listado de Recibos"
            Me.inicializar = False
        Else
            CargarFecha1Fecha2(True)
            Dim clb As CheckedListBox = DirectCast(Me.ClsRep.getControl(Me.spcIzq.Panel1, "clbClienteCat1", GetType(CheckedListBox)), CheckedListBox)
            Dim catSel As New List(Of modEntities.cliente_categoria)
            ' When no category is checked, catSel stays an empty list rather than Nothing, so
            ' CargarDatos always gets a list.
            If clb IsNot Nothing AndAlso clb.CheckedItems.Count > 0 Then
                catSel = clb.CheckedItems.Cast(Of modEntities.cliente_categoria).ToList
            End If
            Dim rpt As New rptListadoRecibos(modEntities.ClsVariablesSesion.Instancia)
            rpt.CargarDatos(Me.fecha1, Me.fecha2, Me.getConciliado, filtrarFechaFact, catSel)
            Me.ReportViewer1.Report = rpt
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' The four purchase VAT book methods share one pattern: a date range only, with the report
    ''' refused when Desde is after Hasta. They differ only in the report class they build.
    ''' </summary>
    Public Sub LibroIvaCompra()
        If inicializar Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            Me.Text = "Libro Iva Compra"
            Me.inicializar = False
        Else
            Me.CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                ' Only the two dates go to this report; the session object goes to the
                ' constructor.
                Dim rpt As New RptLibroIVACompra(modEntities.ClsVariablesSesion.Instancia)
                rpt.CargarDatos(Me.fecha1, Me.fecha2)
                Me.ReportViewer1.Report = rpt
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    Public Sub LibroIvaCompraNetos()
        If inicializar Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            Me.Text = "Libro Iva Compra Netos"
            Me.inicializar = False
        Else
            Me.CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Dim rpt As New RptLibroIVACompraNetos(modEntities.ClsVariablesSesion.Instancia)
                rpt.CargarDatos(Me.fecha1, Me.fecha2)
                Me.ReportViewer1.Report = rpt
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    Public Sub LibroComprasDetallado()
        If inicializar Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            Me.Text = "Libro Compras Detallado"
            Me.inicializar = False
        Else
            Me.CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Dim rpt As New RptLibroIVACompraDetallado(modEntities.ClsVariablesSesion.Instancia)
                rpt.CargarDatos(Me.fecha1, Me.fecha2)
                Me.ReportViewer1.Report = rpt
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    Public Sub LibroComprasResumido()
        If inicializar Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            Me.Text = "Libro Compras Resumido"
            Me.inicializar = False
        Else
            Me.CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Dim rpt As New rptLibroIvaCompraResumen(modEntities.ClsVariablesSesion.Instancia)
                rpt.CargarDatos(Me.fecha1, Me.fecha2)
                Me.ReportViewer1.Report = rpt
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sales VAT book for the session's own branch, using a different report class from
    ''' LibroIvaVenta.
    ''' </summary>
    Public Sub LibroIvaVentaGenerico()
        If inicializar Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            Me.Text = "Libro Iva Venta"
            Me.inicializar = False
        Else
            Me.CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Dim rpt As New RptLibroIVAVentaCrossPrestamos(modEntities.ClsVariablesSesion.Instancia)
                rpt.CargarDatos(Me.fecha1, Me.fecha2, modEntities.ClsVariablesSesion.Instancia.Sucursal)
                Me.ReportViewer1.Report = rpt
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Helper with no setup branch. Callers must have built the date pickers first. A Sucursal of
    ''' Nothing is passed straight to the report, and the fourth argument is always Nothing.
    ''' </summary>
    Public Sub LibroIvaVenta(ByVal Sucursal As modEntities.sucursal)
        Me.CargarFecha1Fecha2(True)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Dim rpt As New RptLibroIVAVentaCross(modEntities.ClsVariablesSesion.Instancia)
            rpt.CargarDatos(Me.fecha1, Me.fecha2, Sucursal, Nothing)
            Me.ReportViewer1.Report = rpt
            Me.ReportViewer1.RefreshReport()
        End If

    End Sub

    ''' <summary>
    ''' Company-wide sales VAT book: no branch combo is built, and Nothing goes to LibroIvaVenta as
    ''' the branch.
    ''' </summary>
    Public Sub LibroIvaVentaEmpresa()

        If inicializar Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            Me.Text = "Libro Iva Venta"
            Me.inicializar = False
        Else
            Me.LibroIvaVenta(Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Per-branch sales VAT book. The branch combo built on the first call supplies the branch on
    ''' later calls.
    ''' </summary>
    Public Sub LibroIvaVentaSuc()

        If inicializar Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            Me.ComboSucursales(True)
            Me.Text = "Libro Iva Venta"
            Me.inicializar = False
        Else
            Me.LibroIvaVenta(cbxSucursal.SelectedItem)
        End If
    End Sub

    ''' <summary>
    ''' Cash sheet for one picked date. Only one picker is added here, and fecha1 and fecha2 are
    ''' then filled by CargarFecha1Fecha2.
    ''' </summary>
    Public Sub ReportePlanillaCaja()
        If inicializar Then
            AgrFechaAmigable(1, "Seleccionar Fecha", System.Windows.Forms.DateTimePickerFormat.Short, "")
            ComboConciliados("", "AMBAS")
            ' The branch combo exists only for users holding the company-wide cash-sheet
            ' permission. The run branch repeats the same check before it reads cbxSucursal, so
            ' the two checks must stay identical.
            If modPermisos.ClsPermisos.EstaAutorizadoPara(modEntities.ClsVariablesSesion.Instancia.Usuario, "VER PLANILLA DE CAJA EMPRESA", False, "", "Creado dinamicamente, agregar descripcion") Then Me.ComboSucursales(True)
            Me.Text = "Planilla de Caja"
            Me.inicializar = False
        Else
            Me.CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Dim rpt As New rptPlanillaCaja(modEntities.ClsVariablesSesion.Instancia)
                If modPermisos.ClsPermisos.EstaAutorizadoPara(modEntities.ClsVariablesSesion.Instancia.Usuario, "VER PLANILLA DE CAJA EMPRESA", False, "", "Creado dinamicamente, agregar descripcion") Then
                    rpt.CargarDatos(fecha1, fecha2, Me.getConciliado(), DirectCast(Me.cbxSucursal.SelectedItem, modEntities.sucursal))
                Else
                    ' Users without that permission get Nothing as the branch.
                    rpt.CargarDatos(fecha1, fecha2, Me.getConciliado(), Nothing)
                End If
                Me.ReportViewer1.Report = rpt
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Collapsible cash sheet where the branch combo is always shown, whatever the user's
    ''' permissions.
    ''' </summary>
    Public Sub ReportePlanillaCajaColapsableSuc()
        If inicializar Then
            ' With filtrarPorHoraCaja the picker shows date and time (dd/MM/yy HH:mm); otherwise
            ' it shows the short date only.
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", System.Windows.Forms.DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFechaAmigable(1, "Seleccionar Fecha", System.Windows.Forms.DateTimePickerFormat.Short, "")
            End If
            ComboSucursales(True)
            If usaControlDeCaja Then
                ' The handler refreshes the cash-box list whenever the branch changes. It is
                ' called once directly so the list is filled for the branch selected at start,
                ' with no change event.
                AddHandler Me.cbxSucursal.SelectedValueChanged, AddressOf Me.cbxSucursal_SelectedValueChanged_ActualizarCajas
                cbxSucursal_SelectedValueChanged_ActualizarCajas(Nothing, Nothing)
            End If
            ComboConciliados("", "AMBAS")
            Me.Text = "Planilla de Caja"
            Me.inicializar = False
        Else
            RptPlanillaCajaColap(filtrarPorHoraCaja)
        End If
    End Sub
    ''' <summary>
    ''' Collapsible cash sheet where only authorized users pick a branch. Other users with cash
    ''' control get the cash boxes of the session branch.
    ''' </summary>
    Public Sub ReportePlanillaCajaColapsable()
        If inicializar Then
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", System.Windows.Forms.DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFechaAmigable(1, "Seleccionar Fecha", System.Windows.Forms.DateTimePickerFormat.Short, "")
            End If

            If modPermisos.ClsPermisos.EstaAutorizadoPara(modEntities.ClsVariablesSesion.Instancia.Usuario, "VER PLANILLA DE CAJA EMPRESA", False, "", "Creado dinamicamente, agregar descripcion") Then
                ComboSucursales(True)
                If usaControlDeCaja Then
                    AddHandler Me.cbxSucursal.SelectedValueChanged, AddressOf Me.cbxSucursal_SelectedValueChanged_ActualizarCajas
                    cbxSucursal_SelectedValueChanged_ActualizarCajas(Nothing, Nothing)
                End If
            ElseIf usaControlDeCaja Then
                ' No branch combo exists on this path, so RptPlanillaCajaColap will see
                ' cbxSucursal as Nothing and pass Nothing as the branch.
                AgrComboboxCajas(ClsVariablesSesion.Instancia.Sucursal.id, True)
            End If

            ComboConciliados("", "AMBAS")
            Me.Text = "Planilla de Caja"
            Me.inicializar = False
        Else
            RptPlanillaCajaColap(filtrarPorHoraCaja)
        End If
    End Sub
    ''' <summary>
    ''' Like ReportePlanillaCajaColapsable, except that users without the permission are fixed to
    ''' the session's operating cash box.
    ''' </summary>
    Public Sub ReportePlanillaCajaColapsableCaja()
        If inicializar Then
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", System.Windows.Forms.DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFechaAmigable(1, "Seleccionar Fecha", System.Windows.Forms.DateTimePickerFormat.Short, "")
            End If

            If modPermisos.ClsPermisos.EstaAutorizadoPara(modEntities.ClsVariablesSesion.Instancia.Usuario, "VER PLANILLA DE CAJA EMPRESA", False, "", "Creado dinamicamente, agregar descripcion") Then
                ComboSucursales(True)
                If usaControlDeCaja Then
                    AddHandler Me.cbxSucursal.SelectedValueChanged, AddressOf Me.cbxSucursal_SelectedValueChanged_ActualizarCajas
                    cbxSucursal_SelectedValueChanged_ActualizarCajas(Nothing, Nothing)
                End If
            ElseIf usaControlDeCaja Then
                AgrComboboxCajas(ClsVariablesSesion.Instancia.Sucursal.id, True)
                ' The combo is kept but hidden and preset to the session's operating caja_id.
                ' RptPlanillaCajaColap then reads that value as if the user had picked it.
                If Me.cbxCajas IsNot Nothing Then
                    Me.cbxCajas.Visible = False
                    Me.lblCaja.Visible = False
                    Me.cbxCajas.SelectedValue = ClsVariablesSesion.Instancia.CajaOperacion.caja_id
                End If
            End If

            ComboConciliados("", "AMBAS")
            Me.Text = "Planilla de Caja"
            Me.inicializar = False
        Else
            RptPlanillaCajaColap(filtrarPorHoraCaja)
        End If
    End Sub
    ''' <summary>
    ''' Shared run step of the three collapsible cash-sheet methods. It uses whichever controls
    ''' their setup created.
    ''' </summary>
    Private Sub RptPlanillaCajaColap(filtrarPorHora As Boolean)
        ' Si se selecciona filtrar por hora de caja no se puede filtrar por dia porque puede cruzarse el filtrado.
        CargarFecha1Fecha2(Not filtrarPorHora)
        Dim rpt As New rptPlanillaCajaColapsable(modEntities.ClsVariablesSesion.Instancia)
        ' caja_id stays 0 when no cash-box combo was created, such as when usaControlDeCaja is
        ' off.
        Dim caja_id = 0
        If Me.cbxCajas IsNot Nothing Then
            caja_id = CInt(Me.cbxCajas.SelectedValue)
        End If
        ' When the branch combo was not built, the branch argument is Nothing.
        If Me.cbxSucursal IsNot Nothing Then
            rpt.CargarDatos(fecha1, fecha2, Me.getConciliado(), DirectCast(Me.cbxSucursal.SelectedItem, modEntities.sucursal), caja_id, filtrarPorHora)
        Else
            rpt.CargarDatos(fecha1, fecha2, Me.getConciliado(), Nothing, caja_id, filtrarPorHora)
        End If

        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' These wrappers map entry points to flags for RptComprobantesAgrupado: costs, fixed branch or
    ''' branch combo, cash boxes per usaControlDeCaja, and grouping by payment method. Passing
    ''' Nothing as the branch makes the method build a branch combo.
    ''' </summary>
    Public Sub ResumenComprobantes()
        rptComprobantesAgrupado(False, ClsVariablesSesion.Instancia.Sucursal, usaControlDeCaja, False)
    End Sub
    Public Sub ResumenComprobantesSuc()
        rptComprobantesAgrupado(False, Nothing, usaControlDeCaja, False)
    End Sub
    Public Sub ResumenComprobantesCostosCaja()
        rptComprobantesAgrupado(True, ClsVariablesSesion.Instancia.Sucursal, usaControlDeCaja, False)
    End Sub
    Public Sub ResumenComprobantesSucCostosCaja()
        rptComprobantesAgrupado(True, Nothing, usaControlDeCaja, False)
    End Sub
    Public Sub ResumenComprobantesFormasPago()
        rptComprobantesAgrupado(False, ClsVariablesSesion.Instancia.Sucursal, usaControlDeCaja, True)
    End Sub
    Public Sub ResumenComprobantesFormasPagoSuc()
        rptComprobantesAgrupado(False, Nothing, usaControlDeCaja, True)
    End Sub

    ''' <summary>
    ''' The Agrupado pair always shows costs and never shows cash boxes, whatever usaControlDeCaja
    ''' says.
    ''' </summary>
    Public Sub ResumenComprobantesAgrupado()
        RptComprobantesAgrupado(True, ClsVariablesSesion.Instancia.Sucursal, False, False)
    End Sub

    Public Sub ResumenComprobantesAgrupadoSuc()
        RptComprobantesAgrupado(True, Nothing, False, False)
    End Sub

    ''' <summary>
    ''' Builds one of two receipt summary reports. porFormaPago picks the class, and both receive
    ''' the same arguments. The setup branch returns early, so the run code below only runs once
    ''' inicializar is False.
    ''' </summary>
    Private Sub RptComprobantesAgrupado(ByVal mostrarCostosRemitos As Boolean, Optional ByVal sucursal As modEntities.sucursal = Nothing, Optional mostrarCajas As Boolean = False, Optional ByVal porFormaPago As Boolean = False)
        If inicializar Then
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", System.Windows.Forms.DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFechaAmigable(1, "Seleccionar Fecha", System.Windows.Forms.DateTimePickerFormat.Short, "")
            End If
            ' A given sucursal fixes the branch and skips the combo. Nothing means the user picks
            ' it.
            If sucursal Is Nothing Then ComboSucursales(True)
            If mostrarCajas Then
                ' With a branch combo, the cash-box list must follow the selected branch through
                ' the handler. With a fixed branch, its cash boxes are loaded once.
                If sucursal Is Nothing Then
                    AddHandler Me.cbxSucursal.SelectedValueChanged, AddressOf Me.cbxSucursal_SelectedValueChanged_ActualizarCajas
                    cbxSucursal_SelectedValueChanged_ActualizarCajas(Nothing, Nothing)
                Else
                    Me.AgrComboboxCajas(sucursal.id, True)
                End If
            End If
            Me.ComboConciliados("", "AMBAS")
            ' The real/ficticious filter combo is added only when the "USA REG_REAL" parameter is
            ' true. The parameter is read with a default of "0", so it stays off unless it is
            ' configured.
            If CBool(parametro.GetValor("USA REG_REAL", "0", "Si el sistema usa operaciones ficticias (con reg_real=0)", ClsEnumerados.Acceso.Administrador, "SISTEMA")) Then
                ComboReal()
            End If
            Me.Text = If(porFormaPago, "Resumen de Comprobantes por Forma de Pago", "Resumen de Comprobantes")
            Me.inicializar = False
            Return
        End If

        ' Passes Not filtrarPorHoraCaja, the same way RptPlanillaCajaColap does, so the hour-based
        ' range is not widened to whole days.
        CargarFecha1Fecha2(Not filtrarPorHoraCaja)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        ' sucursal is ByVal, so filling it from the combo here affects only this call. On each run
        ' it is read again from the combo when the caller passed Nothing.
        If sucursal Is Nothing Then sucursal = DirectCast(Me.cbxSucursal.SelectedItem, modEntities.sucursal)
        Dim caja_id = 0
        If Me.cbxCajas IsNot Nothing Then
            caja_id = CInt(Me.cbxCajas.SelectedValue)
        End If

        ' Typed as the common Telerik.Reporting.Report base so that either report class can be
        ' handed to the viewer.
        Dim rptComprobantes As Telerik.Reporting.Report
        If porFormaPago Then
            Dim rpt As New rptResumenComprobantesFormasPago
            rpt.CargarDatos(fecha1, fecha2, mostrarCostosRemitos, getConciliado, getReal, sucursal, filtrarPorHoraCaja, caja_id)
            rptComprobantes = rpt
        Else
            Dim rpt As New rptResumenComprobantesCross
            rpt.CargarDatos(fecha1, fecha2, mostrarCostosRemitos, getConciliado, getReal, sucursal, filtrarPorHoraCaja, caja_id)
            rptComprobantes = rpt
        End If

        Me.ReportViewer1.Report = rptComprobantes
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Personal withdrawals over a date range. There is no date-order check, and the third
    ''' CargarDatos argument is Nothing.
    ''' </summary>
    Public Sub RetirosPersonales()
        If inicializar Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            Me.Text = "Retiros Personales"
            Me.inicializar = False
        Else
            Me.CargarFecha1Fecha2(True)
            Dim rpt As New rptRetirosPersonales(modEntities.ClsVariablesSesion.Instancia)
            rpt.CargarDatos(Me.fecha1, Me.fecha2, Nothing)
            Me.ReportViewer1.Report = rpt
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub SaldoCreditoCtaCteSuc()
        'saldo de cta cte de todas las sucursales
        ReporteCtaCteSeniasCredito(True, False, False, True)
    End Sub

    Public Sub SaldoCreditoCtaCte()
        ReporteCtaCteSeniasCredito(True, False, False, False)
    End Sub

    ''' <summary>
    ''' Builds the account balance, deposit or credit report; the three flags are passed through to
    ''' rptSaldoCtaCtes. suc adds a checked list of branches, and without it only the session branch
    ''' is used.
    ''' </summary>
    Private Sub ReporteCtaCteSeniasCredito(ByVal CtaCte As Boolean, ByVal senia As Boolean, ByVal credFavor As Boolean, ByVal suc As Boolean)
        If inicializar Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            Me.ComboConciliados("", "AMBAS")
            If suc Then Me.CheckedListBoxSucursales()
            ClsRep.ListaCategoriasCliente(X, Y, Me.spcIzq.Panel1, 1, "Clientes de Categoría:", False, False)
            ' The title is set one flag at a time, so if several are true the last one wins
            ' (credFavor over senia over CtaCte). With none true, the title is left as it was.
            If CtaCte Then Me.Text = "Saldo de Credito en Cuenta Corriente"
            If senia Then Me.Text = "Señas a Favor del Cliente"
            If credFavor Then Me.Text = "Crédito a Favor del Cliente"
            Me.inicializar = False
        Else
            Me.CargarFecha1Fecha2(True)
            Dim rpt As New rptSaldoCtaCtes(modEntities.ClsVariablesSesion.Instancia)
            Dim clb As CheckedListBox = DirectCast(Me.ClsRep.getControl(Me.spcIzq.Panel1, "clbClienteCat1", GetType(CheckedListBox)), CheckedListBox)
            Dim catSel As New List(Of modEntities.cliente_categoria)
            ' An empty catSel is passed when no category is checked.
            If clb IsNot Nothing AndAlso clb.CheckedItems.Count > 0 Then
                catSel.AddRange(clb.CheckedItems.Cast(Of modEntities.cliente_categoria).ToList)
            End If
            Dim suclist As New List(Of modEntities.sucursal)
            ' With suc the checked branches from getSucursales are used. Otherwise the list has
            ' exactly one item, the session branch.
            If suc Then suclist = Me.getSucursales Else suclist.Add(ClsVariablesSesion.Instancia.Sucursal)
            rpt.CargarDatos(Me.fecha1, Me.fecha2, suclist, Me.getConciliado, CtaCte, senia, credFavor, catSel)
            Me.ReportViewer1.Report = rpt
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Weekly variant: it forwards the same flag set as SaldoCreditoCtaCte to
    ''' ReporteCreditoCtaCteSeniasSemana.
    ''' </summary>
    Public Sub SaldoCreditoCtaCteSemana()
        ReporteCreditoCtaCteSeniasSemana(True, False, False, False)

    End Sub

#End Region

End Class
