' Each public method here drives one report on this shared form and is called twice. On the first
' call, while inicializar is True, it adds the filter controls it needs (date pickers, combos,
' checkboxes, a rubro tree), sets the caption and clears inicializar. On the next call it reads
' those controls, mostly through CargarFecha1Fecha2 into fecha1 and fecha2 and through
' getConciliado. It then builds a Telerik report, loads its data and shows it in ReportViewer1.
' Several product and sales-summary reports hand the final load to shared private helpers, and
' filtrarPorHoraCaja and usaControlDeCaja decide which controls appear and what is passed on.
Imports modEntities
Imports modFunciones
Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting
Imports Telerik.WinControls.UI
Imports UC_FechaAmigable
Imports System.Security.Cryptography
Imports modEstilos
Imports modPermisos
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports modWebServices
Imports modFiscal
Imports modRecursos

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Setup adds a Desde/Hasta pair, the conciliation combo and the ComboReal selector; the run
    ''' branch passes Nothing as the third CargarDatos argument and getReal as the last, so both
    ''' combos feed the report.
    ''' </summary>
    Public Sub FlujoFondos()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()
            Me.Text = "Flujo de Fondos"
            inicializar = False
        Else
            ' CargarFecha1Fecha2 must run before the report is built, because CargarDatos reads
            ' the fecha1 and fecha2 fields it fills.
            CargarFecha1Fecha2()
            Dim f As New rptFlujoFondos(ClsVariablesSesion.Instancia)
            f.CargarDatos(fecha1, fecha2, Nothing, getConciliado, getReal)
            Me.ReportViewer1.Report = f
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub
    ''' <summary>
    ''' Follows FlujoFondos step for step, with the same controls and arguments, but builds
    ''' rptEstadoResultados.
    ''' </summary>
    Public Sub EstadoResultados()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()
            Me.Text = "Estado de Resultados"
            inicializar = False
        Else
            CargarFecha1Fecha2()
            Dim f As New rptEstadoResultados(ClsVariablesSesion.Instancia)
            f.CargarDatos(fecha1, fecha2, Nothing, getConciliado, getReal)
            Me.ReportViewer1.Report = f
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Follows the same two-call pattern as FlujoFondos, building rptPresupuestoProyectado2.
    ''' </summary>
    Public Sub PresupuestoProyectado()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()
            Me.Text = "Presupuesto Proyectado"
            inicializar = False
        Else
            CargarFecha1Fecha2()
            Dim f As New rptPresupuestoProyectado2(ClsVariablesSesion.Instancia)
            f.CargarDatos(fecha1, fecha2, Nothing, getConciliado, getReal)
            Me.ReportViewer1.Report = f
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Setup skips ComboReal, so the run branch passes a literal False where the other financial
    ''' reports pass getReal.
    ''' </summary>
    Public Sub ReporteSemestral()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            Me.Text = "Reporte Semestral"
            inicializar = False
        Else
            CargarFecha1Fecha2()
            Dim f As New rptReporteSemestral(ClsVariablesSesion.Instancia)
            f.CargarDatos(fecha1, fecha2, Nothing, getConciliado, False)
            Me.ReportViewer1.Report = f
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' The flag is set before ComboConciliados runs, so it is already in place when the combo is
    ''' built with its bank-specific label.
    ''' </summary>
    Public Sub Bancos()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            _siempreVisibleConciliado = True
            ComboConciliados("Conciliadas con el Banco", "AMBAS")
            Me.Text = "Bancos"
            inicializar = False
        Else
            CargarFecha1Fecha2()
            ' rptFlujoBancos takes no session instance and only receives the range and the
            ' conciliation value.
            Dim f As New rptFlujoBancos()
            f.CargarDatos(fecha1, fecha2, getConciliado)
            Me.ReportViewer1.Report = f
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Setup adds no filter controls, so the run branch loads the report with no arguments.
    ''' </summary>
    Public Sub ServiciosVendidos()
        If inicializar Then
            Me.Text = "Servicios Vendidos"
            inicializar = False
        Else
            Dim f As New rptContratosVendidos(ClsVariablesSesion.Instancia)
            f.CargarDatos()
            Me.ReportViewer1.Report = f
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub


    ''' <summary>
    ''' Setup adds a single friendly date control in Short format instead of a Desde/Hasta pair; the
    ''' run branch still reads the range through the same CargarFecha1Fecha2 call and passes a
    ''' literal 0 as the last argument.
    ''' </summary>
    Public Sub ReporteVentas()
        If inicializar Then
            AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Short)
            ComboConciliados("", "AMBAS")
            Me.Text = "Ventas"
            inicializar = False
        Else
            CargarFecha1Fecha2()
            Dim f As New rptVentasGarsania(ClsVariablesSesion.Instancia)
            f.CargarDatos(fecha1, fecha2, getConciliado, 0)
            Me.ReportViewer1.Report = f
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub ReporteVentasPorHorario()
        ' This is a static local, so its value from the setup call survives to the call that
        ' runs the report.
        Static FechahoraFinal As UC_FechaAmigable.UcFechaAmigable
        If inicializar Then
            FechahoraFinal = AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom)
            ComboConciliados("", "AMBAS")
            ' The run branch reads the chosen user from cbxRadUsuarios, so this combo must be
            ' created during setup.
            ComboboxUsuariosTelerik()

            Me.Text = "Ventas"
            inicializar = False
        Else
            ' Passes False, the same value the other methods pass when filtrarPorHoraCaja is on,
            ' matching the Custom-format picker added during setup.
            CargarFecha1Fecha2(False)
            Dim usuarioSeleccionado As usuario
            ' Precondition: a row must be selected, since SelectedItem is dereferenced directly;
            ' its DataBoundItem is taken as the usuario to filter by.
            usuarioSeleccionado = cbxRadUsuarios.SelectedItem.DataBoundItem
            ' usarHoraFinal stays True unless the picker exists and its combo text, lowercased,
            ' lacks "personalizar"; for example "Personalizar" keeps True, while any other preset
            ' gives False and the report ignores the end time.
            Dim usarHoraFinal As Boolean = True
            If FechahoraFinal IsNot Nothing Then
                If Not FechahoraFinal.Combo.Text.ToLower.Contains("personalizar") Then
                    usarHoraFinal = False
                End If
            End If
            Dim f As New rptVentasGarsania(ClsVariablesSesion.Instancia)
            f.CargarDatos(fecha1, fecha2, getConciliado, 0, usuarioSeleccionado, usarHoraFinal)
            Me.ReportViewer1.Report = f
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub


    ''' <summary>
    ''' Adds a sucursal combo whose SelectedItem, not SelectedValue, is passed to the report.
    ''' </summary>
    Public Sub VentasProductoServicios()

        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboSucursales(True)
            ComboConciliados("", "AMBAS")
            Me.Text = "Ventas Productos y Servicios"
            inicializar = False
        Else
            CargarFecha1Fecha2()
            ' When fecha1 is later than fecha2 only the message appears, and ReportViewer1 keeps
            ' whatever report it showed before.
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim f As New rptProductoServiciosVendidos()
                f.CargarDatos(fecha1, fecha2, cbxSucursal.SelectedItem, getConciliado)
                Me.ReportViewer1.Report = f
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Unlike VentasProductoTrabajos, it offers no sucursal or vendor combo; the run branch pins
    ''' the report to the session's sucursal and user.
    ''' </summary>
    Public Sub VentasProductoTrabajosUsu()
        If inicializar Then

            ' With filtrarPorHoraCaja on, one friendly picker with a "dd/MM/yy HH:mm" format lets
            ' the range carry hours; otherwise two plain date pickers are added.
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFecha(1, "Desde:")
                AgrFecha(2, "Hasta:")
            End If

            ComboConciliados("", "AMBAS")
            ' The shared helper reads this option through chkTotalSinPromo and stores it as a
            ' preference on each run.
            AgrCheckTotalSinPromo()
            SelectorRubros(False, True)
            Me.Text = "Ventas Productos y Trabajos"
            inicializar = False
        Else
            ' Not filtrarPorHoraCaja is passed so the way the range is read matches the kind of
            ' date control added during setup.
            CargarFecha1Fecha2(Not filtrarPorHoraCaja)

            Dim rubros As New List(Of rubro)
            ' The rubros checked in tvRubros become the lstRubros filter handed to the helper.
            rubros = ClsRubro.getRubrosSeleccionados(tvRubros)

            ' The helper repeats this range check, so a report is only built when fecha1 is not
            ' after fecha2 in either path.
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                VentasProductoTrabajos(fecha1, fecha2, ClsVariablesSesion.Instancia.Sucursal, getConciliado, ClsVariablesSesion.Instancia.Usuario, Me.filtrarPorHoraCaja, rubros)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The general variant, where sucursal and vendor come from combos rather than from the
    ''' session.
    ''' </summary>
    Public Sub VentasProductoTrabajos()
        If inicializar Then

            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFecha(1, "Desde:")
                AgrFecha(2, "Hasta:")
            End If

            ' The returned combo is stored back into cbxUsuarios, and the run branch reads its
            ' SelectedItem as the usuario filter.
            cbxUsuarios = ClsRep.ComboboxVendedores(X, Y, spcIzq.Panel1, cbxUsuarios, lblVendedor, True)
            ComboSucursales(True)
            ComboConciliados("", "AMBAS")
            AgrCheckTotalSinPromo()
            SelectorRubros(False, True)
            Me.Text = "Ventas Productos y Trabajos"
            inicializar = False
        Else
            Dim rubros As New List(Of rubro)
            rubros = ClsRubro.getRubrosSeleccionados(tvRubros)

            CargarFecha1Fecha2(Not filtrarPorHoraCaja)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso")
            Else
                VentasProductoTrabajos(fecha1, fecha2, cbxSucursal.SelectedItem, getConciliado, cbxUsuarios.SelectedItem, Me.filtrarPorHoraCaja, rubros)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by both product-and-work entry points, which differ only in where Suc and Usu come
    ''' from.
    ''' </summary>
    Private Sub VentasProductoTrabajos(Fecha1 As Date, Fecha2 As Date, Suc As sucursal, Conci As Boolean?, Usu As usuario, conHora As Boolean, Optional lstRubros As List(Of rubro) = Nothing)
        If Fecha1 > Fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso")
        Else
            Dim f As New rptProductoServiciosTrabajos()
            ' Reads False when the checkbox was never added, so callers without
            ' AgrCheckTotalSinPromo still work.
            f.MostrarTotalSinPromo = chkTotalSinPromo IsNot Nothing AndAlso chkTotalSinPromo.Checked
            ' Runs before CargarDatos on every accepted range, so the stored preference follows
            ' the last report run.
            GuardarPreferenciaTotalSinPromo()
            f.CargarDatos(Fecha1, Fecha2, Suc, Conci, Usu, conHora, lstRubros)
            Me.ReportViewer1.Report = f
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Adds the same controls as VentasProductoTrabajos except the promo-total checkbox, and uses
    ''' the same caption.
    ''' </summary>
    Public Sub VentasProductosFabricados()
        If inicializar Then
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFecha(1, "Desde:")
                AgrFecha(2, "Hasta:")
            End If
            cbxUsuarios = ClsRep.ComboboxVendedores(X, Y, spcIzq.Panel1, cbxUsuarios, lblVendedor, True)
            ComboSucursales(True)
            ComboConciliados("", "AMBAS")
            SelectorRubros(False, True)
            Me.Text = "Ventas Productos y Trabajos"
            inicializar = False
        Else
            Dim rubros As New List(Of rubro)
            rubros = ClsRubro.getRubrosSeleccionados(tvRubros)

            CargarFecha1Fecha2(Not filtrarPorHoraCaja)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso")
            Else
                VentasProductosFabricados(fecha1, fecha2, cbxSucursal.SelectedItem, getConciliado, cbxUsuarios.SelectedItem, Me.filtrarPorHoraCaja, rubros)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the product-and-work helper but builds rptVentasProductosFabricados and sets no
    ''' promo-total option.
    ''' </summary>
    Private Sub VentasProductosFabricados(Fecha1 As Date, Fecha2 As Date, Suc As sucursal, Conci As Boolean?, Usu As usuario, conHora As Boolean, Optional lstRubros As List(Of rubro) = Nothing)
        If Fecha1 > Fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso")
        Else
            Dim f As New rptVentasProductosFabricados()
            f.CargarDatos(Fecha1, Fecha2, Suc, Conci, Usu, conHora, lstRubros)
            Me.ReportViewer1.Report = f
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Plain date-range report whose CargarDatos receives the range, the conciliation value and a
    ''' literal 0.
    ''' </summary>
    Public Sub ReporteVentasProductos()

        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            Me.Text = "Ventas y Productos"
            inicializar = False
        Else
            CargarFecha1Fecha2()
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim f As New rptVentasYProductos(ClsVariablesSesion.Instancia)
                f.CargarDatos(fecha1, fecha2, getConciliado, 0)
                Me.ReportViewer1.Report = f
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Passes cbxSucursal.SelectedValue rather than the item, followed by 0 and filtrarPorHoraCaja.
    ''' </summary>
    Public Sub ReporteVentasResUsuSucursal()

        If inicializar Then
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFecha(1, "Desde:")
                AgrFecha(2, "Hasta:")
            End If
            ComboSucursales(True)
            ComboConciliados("", "AMBAS")
            Me.Text = "Ventas"
            inicializar = False
        Else
            CargarFecha1Fecha2(Not filtrarPorHoraCaja)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim f As New rptVentas(ClsVariablesSesion.Instancia)
                f.CargarDatos(fecha1, fecha2, getConciliado, cbxSucursal.SelectedValue, 0, Me.filtrarPorHoraCaja)
                Me.ReportViewer1.Report = f
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The cash-register combo is offered only when usaControlDeCaja is set, and it is limited to
    ''' the session's sucursal.
    ''' </summary>
    Public Sub ReporteVentasResUsu()

        If inicializar Then
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFecha(1, "Desde:")
                AgrFecha(2, "Hasta:")
            End If
            If usaControlDeCaja Then
                AgrComboboxCajas(ClsVariablesSesion.Instancia.Sucursal.id)
            End If
            ComboConciliados("", "AMBAS")
            Me.Text = "Ventas"
            inicializar = False
        Else
            CargarFecha1Fecha2(Not filtrarPorHoraCaja)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim f As New rptVentas(ClsVariablesSesion.Instancia)

                ' fkCaja is 0 whenever cbxCajas is Nothing; otherwise it takes the combo's
                ' SelectedValue.
                Dim fkCaja As Integer = 0
                If cbxCajas IsNot Nothing Then
                    fkCaja = cbxCajas.SelectedValue
                End If

                f.CargarDatos(fecha1, fecha2, getConciliado, 0, fkCaja, Me.filtrarPorHoraCaja)

                Me.ReportViewer1.Report = f
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Setup pre-fills both pickers from the session's FechaHora through FuncUtiles, giving a
    ''' start-of-period and end-of-period default.
    ''' </summary>
    Public Sub ReporteVentasRepartidor()

        If inicializar Then
            AgrFechahora(1, "Desde:", FuncUtiles.FechaHoraDesdeInicio(ClsVariablesSesion.Instancia.FechaHora))
            AgrFechahora(2, "Hasta:", FuncUtiles.FechaHoraHastaFin(ClsVariablesSesion.Instancia.FechaHora))
            If usaControlDeCaja Then
                AgrComboboxCajas(ClsVariablesSesion.Instancia.Sucursal.id)
            End If
            ComboConciliados("", "AMBAS")
            Me.Text = "Ventas"
            inicializar = False
        Else
            CargarFecha1Fecha2(Not filtrarPorHoraCaja)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim f As New rptVentasRepartidor(ClsVariablesSesion.Instancia)

                ' fkCaja defaults to 0 when cbxCajas is Nothing, as in ReporteVentasResUsu.
                Dim fkCaja As Integer = 0
                If cbxCajas IsNot Nothing Then
                    fkCaja = cbxCajas.SelectedValue
                End If

                f.CargarDatos(fecha1, fecha2, getConciliado, 0, fkCaja, Me.filtrarPorHoraCaja)

                Me.ReportViewer1.Report = f
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Plain range report; rptControlReservas receives only the range and the conciliation value.
    ''' </summary>
    Public Sub ReporteControlReservas()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")

            ComboConciliados("", "AMBAS")
            Me.Text = "Control de Reservas"
            inicializar = False
        Else
            CargarFecha1Fecha2()
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim f As New rptControlReservas()
                f.CargarDatos(fecha1, fecha2, getConciliado)
                Me.ReportViewer1.Report = f
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The run branch passes only the range; the conciliation combo added during setup is not read
    ''' here.
    ''' </summary>
    Public Sub ResumenVenta()

        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            Me.Text = "Ventas"
            inicializar = False
        Else
            CargarFecha1Fecha2()
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim f As New rptResumenVenta(ClsVariablesSesion.Instancia)
                f.CargarDatos(fecha1, fecha2)
                Me.ReportViewer1.Report = f
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Variant where the user picks the sucursal and, with cash control on, the cajas list follows
    ''' that choice.
    ''' </summary>
    Public Sub ResumenVentaDetalladoSelSuc()
        If inicializar Then

            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Short)
            End If

            ComboSucursales(True)
            If usaControlDeCaja Then
                ' The handler keeps the cajas in step with later sucursal changes; the direct call
                ' with Nothing arguments runs it once for the sucursal selected at setup.
                AddHandler cbxSucursal.SelectedValueChanged, AddressOf cbxSucursal_SelectedValueChanged_ActualizarCajas
                cbxSucursal_SelectedValueChanged_ActualizarCajas(Nothing, Nothing)
            End If


            ComboConciliados("", "AMBAS")
            Me.Text = "Resumen de Ventas Detallado"
            inicializar = False
        Else
            rptResumenVentaDetallado(cbxSucursal.SelectedItem)
        End If
    End Sub

    ''' <summary>
    ''' Fixed to the session's sucursal, so cajas are loaded once for that sucursal id and no
    ''' sucursal combo is shown.
    ''' </summary>
    Public Sub ResumenVentaDetallado()

        If inicializar Then

            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Short)
            End If

            If usaControlDeCaja Then
                AgrComboboxCajas(ClsVariablesSesion.Instancia.Sucursal.id)
            End If

            ComboConciliados("", "AMBAS")
            Me.Text = "Resumen de Ventas Detallado"
            inicializar = False
        Else
            rptResumenVentaDetallado(ClsVariablesSesion.Instancia.Sucursal)
        End If
    End Sub
    ''' <summary>
    ''' Same controls as ResumenVentaDetalladoSelSuc, but the run branch also turns on both user
    ''' filters.
    ''' </summary>
    Public Sub ResumenVentaDetalladoSelSucUsuarios()
        If inicializar Then

            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Short)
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
    ''' Same as ResumenVentaDetallado, with both user filters turned on.
    ''' </summary>
    Public Sub ResumenVentaDetalladoUsuarios()
        If inicializar Then

            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Short)
            End If

            If usaControlDeCaja Then
                AgrComboboxCajas(ClsVariablesSesion.Instancia.Sucursal.id)
            End If
            ComboConciliados("", "AMBAS")
            Me.Text = "Resumen de Ventas Detallado"
            inicializar = False
        Else
            rptResumenVentaDetallado(ClsVariablesSesion.Instancia.Sucursal, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Shared by all four detailed-summary entry points; Suc and the two user flags are the only
    ''' differences among them.
    ''' </summary>
    Private Sub rptResumenVentaDetallado(Suc As sucursal, Optional filtrarUsuarioProceso As Boolean = False, Optional filtrarUsuarioPrefactura As Boolean = False)
        CargarFecha1Fecha2(Not filtrarPorHoraCaja)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            Dim reporte As New rptResumenVentaDetallada(ClsVariablesSesion.Instancia)

            Dim fkCaja As Integer = 0
            If cbxCajas IsNot Nothing Then
                fkCaja = cbxCajas.SelectedValue
            End If

            ' IIf evaluates both branches, so cbxConciliados must exist even when hidden; a hidden
            ' combo sends "SI", a visible one sends its text, such as "AMBAS".
            reporte.CargarDatos(fecha1, fecha2, Suc, IIf(Me.cbxConciliados.Visible, cbxConciliados.Text, "SI"),
                                0, filtrarUsuarioProceso, filtrarUsuarioPrefactura, filtrarPorHoraCaja, fkCaja)
            Me.ReportViewer1.Report = reporte
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Setup adds a free-text brand box next to the range; the brand is required before the report
    ''' runs.
    ''' </summary>
    Public Sub ResumenProductosVendidos()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            AgrTexto("Marca:")
            Me.Text = "Productos Vendidos"
            inicializar = False
        Else
            CargarFecha1Fecha2()
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                ' A blank or whitespace-only brand such as "  " is rejected after Trim, but the
                ' untrimmed text is what reaches CargarDatos.
                If Me.txtTexto IsNot Nothing Then
                    If Me.txtTexto.Text.Trim.Length = 0 Then
                        MessageBox.Show("Debe indicar una marca.")
                    Else
                        Dim reporte As New rptProductosVendidos(ClsVariablesSesion.Instancia)
                        reporte.CargarDatos(fecha1, fecha2, Me.txtTexto.Text)
                        Me.ReportViewer1.Report = reporte
                        Me.ReportViewer1.RefreshReport()
                    End If
                Else
                    MessageBox.Show("Ha ocurrido un error al generar el reporte." & vbCrLf & "No se encontró el control txtTexto.")
                End If

            End If
        End If
    End Sub

#Region "Controles comunes"

    ' Custom Controls 

#End Region

End Class
