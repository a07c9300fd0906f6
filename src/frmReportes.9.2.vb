Imports modFunciones.ContentAlignment
Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting.Processing
Imports Telerik.Reporting
Imports modEntities
Imports Telerik.WinControls.UI
Imports modEstilos
Imports modFunciones


Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

    'COORDENADAS DE LOS CONTROLES PARA REPORTES
    'Combos Checks etc..
    '''<summary>
    ''' ================================================================================
    ''' REPORTES DE COBRANZAS
    ''' ================================================================================
    ''' </summary>
    Private Sub ReporteCreditoCtaCteSeniasSemana(CtaCte As Boolean, senia As Boolean, credFavor As Boolean, suc As Boolean)
        ' Each report method runs twice. While inicializar is True it only builds the filter
        ' controls on spcIzq.Panel1 and sets the title. Every later call reads those controls and
        ' renders the report.
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            If suc Then CheckedListBoxSucursales()

            ClsRep.ListaCategoriasCliente(X, Y, spcIzq.Panel1, 1, "Clientes de Categoría:", False, True)


            ' The title follows flag priority: CtaCte wins over senia. Any other combination gets
            ' the credit title, even when credFavor is False.
            If CtaCte = True Then
                Me.Text = "Saldo de Credito en Cuenta Corriente"
            ElseIf senia = True Then
                Me.Text = "Señas a Favor del Cliente"
            Else
                Me.Text = "Crédito a Favor del Cliente"
            End If

            inicializar = False
        Else
            ' fecha1 and fecha2 are form fields. They are read right after CargarFecha1Fecha2,
            ' which must run first on every render.
            CargarFecha1Fecha2(True)
            Dim report As New rptSaldoCtaCteSemana
            ' The control is looked up by name, so this name must match the one
            ' ListaCategoriasCliente gives its list.
            Dim clbClienteCat1 As System.Windows.Forms.CheckedListBox = ClsRep.getControl(spcIzq.Panel1, "clbClienteCat1", GetType(System.Windows.Forms.CheckedListBox))
            Dim lstCats As New List(Of cliente_categoria)
            ' With no category checked, lstCats stays an empty list, never Nothing. A missing
            ' control is treated the same way.
            If clbClienteCat1 IsNot Nothing AndAlso clbClienteCat1.CheckedItems.Count > 0 Then
                ' Every checked item is cast to cliente_categoria, so the list may only hold that
                ' type.
                lstCats = clbClienteCat1.CheckedItems.Cast(Of Object).Select(Function(c) CType(c, cliente_categoria)).ToList
            End If

            Dim lstSucs As New List(Of sucursal)
            ' Without the branch flag, the report is limited to the session's current branch. It
            ' still gets a list, so CargarDatos always receives one or more branches.
            If suc Then
                lstSucs = getSucursales()
            Else
                lstSucs.Add(ClsVariablesSesion.Instancia.Sucursal)
            End If

            report.CargarDatos(fecha1, fecha2, lstSucs, getConciliado(), CtaCte, senia, credFavor, lstCats)
            ' The new report is assigned before RefreshReport, so the refresh renders this
            ' instance and not the previous one.
            Me.ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub ListadoCobranzas()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")

            inicializar = False 'cambiamos la variable inicializar para que pribevex vez no ejecute el reporte sin definir bien los parametros
        Else
            'Defino la fecha1 y la fecha2 en las que se va a buscar la info del formulario.
            CargarFecha1Fecha2(True)
            'mientras las fechas son DAteTimePicker, tienen propiedades Date disponibles en el sender.
            Dim report As New rptListadodeCobranzas
            report.CargarDatos(fecha1, fecha2, getConciliado)
            Me.ReportViewer1.Report = report
            ReportViewer1.RefreshReport()

        End If
    End Sub

    Public Sub DeudasVencidas()
        If inicializar Then
            AgrFecha(2, "Hasta:")

            ComboConciliados("", "AMBAS")

            Me.Text = "Deudas Vencidas"
            inicializar = False 'Para que no entre en la recursividad por el combobox Salon del panel1
        Else
            'Defino la fecha1 y la fecha2 en las que se va a buscar la info del formulario.
            CargarFecha1Fecha2(True)
            'mientras las fechas son DAteTimePicker, tienen propiedades Date disponibles en el sender.
            Dim report As New rptDeudasVencidas
            report.CargarDatos(getConciliado, fecha2)
            Me.ReportViewer1.Report = report
            ReportViewer1.RefreshReport()

        End If
    End Sub

    Public Sub ClientesMovimientoCtaCte()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboSucursales(True)

            Me.Text = "Clientes con Moviminentos en Cta. Cte."
            inicializar = False 'Para que no entre en la recursividad por el combobox Salon del panel1
        Else
            'Defino la fecha1 y la fecha2 en las que se va a buscar la info del formulario.
            CargarFecha1Fecha2(True)
            Dim cReportes As New ClsReportes

            ' DirectCast lets a Nothing selection through as Nothing. A selected item of any other
            ' type than sucursal throws InvalidCastException.
            Me.ReportViewer1.Report = cReportes.MoviminetoClietnesCtaCte(fecha1, fecha2, getConciliado, DirectCast(cbxSucursal.SelectedItem, sucursal))
            ReportViewer1.RefreshReport()

        End If
    End Sub

    Public Sub SeniasClientesSuc()
        ReporteCtaCteSeniasCredito(False, True, False, True)
    End Sub
    Public Sub SeniasClientes()
        ReporteCtaCteSeniasCredito(False, True, False, False)
    End Sub

    Public Sub CreditoAFavorClientesSuc()
        ReporteCtaCteSeniasCredito(False, False, True, True)
    End Sub
    Public Sub CreditoAFavorClientes()
        ReporteCtaCteSeniasCredito(False, False, True, False)
    End Sub


    Public Sub ReporteGeneralVentas()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboboxUsuariosEmpresa(True)
            ComboConciliados("", "AMBAS")
            Me.Text = "Reporte General de Ventas"
            inicializar = False 'Para que no entre en la recursividad por el combobox Salon del panel1
        Else
            'Defino la fecha1 y la fecha2 en las que se va a buscar la info del formulario.
            CargarFecha1Fecha2(True)

            ' fecha1 may equal fecha2. Only a Desde later than Hasta stops the report, and the
            ' previous report stays in the viewer.
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            'mientras las fechas son DAteTimePicker, tienen propiedades Date disponibles en el sender.
            Dim report As New rptGralVentas(ClsVariablesSesion.Instancia)
            ' IIf is a function and evaluates both arguments, so cbxUsuarios.SelectedItem is read
            ' even when the combo is hidden. cbxUsuarios must therefore exist whenever this runs.
            report.CargarDatos(fecha1, fecha2, IIf(cbxUsuarios.Visible, cbxUsuarios.SelectedItem, Nothing), getConciliado)
            Me.ReportViewer1.Report = report
            ReportViewer1.RefreshReport()

        End If
    End Sub
    Public Sub ReporteGeneralVentasDetalle()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboboxUsuariosTelerik(True, True, 0)
            ComboConciliados("", "AMBAS")
            Me.Text = "Reporte General de Ventas"
            inicializar = False 'Para que no entre en la recursividad por el combobox Salon del panel1
        Else
            'Defino la fecha1 y la fecha2 en las que se va a buscar la info del formulario.
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            'mientras las fechas son DAteTimePicker, tienen propiedades Date disponibles en el sender.
            Dim report As New rptGralVentasDet(ClsVariablesSesion.Instancia)
            ' IIf evaluates both arguments, so SelectedItem.DataBoundItem is read even when
            ' cbxRadUsuarios is hidden. The Telerik list must exist and have a selected item, or
            ' this throws.
            report.CargarDatos(fecha1, fecha2, IIf(cbxRadUsuarios.Visible, cbxRadUsuarios.SelectedItem.DataBoundItem, Nothing), getConciliado)
            Me.ReportViewer1.Report = report

            ReportViewer1.RefreshReport()

        End If
    End Sub
    Public Sub ReporteGeneralVentasDetalleVendedor()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ' This differs from ReporteGeneralVentasDetalle only in these arguments: the second is
            ' False, and the current user's id is passed instead of 0.
            ComboboxUsuariosTelerik(True, False, ClsVariablesSesion.Instancia.Usuario.id)
            ComboConciliados("", "AMBAS")
            Me.Text = "Reporte General de Ventas"
            inicializar = False 'Para que no entre en la recursividad por el combobox Salon del panel1
        Else
            'Defino la fecha1 y la fecha2 en las que se va a buscar la info del formulario.
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            'mientras las fechas son DAteTimePicker, tienen propiedades Date disponibles en el sender.
            Dim report As New rptGralVentasDet(ClsVariablesSesion.Instancia)
            report.CargarDatos(fecha1, fecha2, IIf(cbxRadUsuarios.Visible, cbxRadUsuarios.SelectedItem.DataBoundItem, Nothing), getConciliado)
            Me.ReportViewer1.Report = report

            ReportViewer1.RefreshReport()

        End If
    End Sub

    Public Sub FacturadoRecaudado()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboboxUsuariosEmpresa(True)
            ComboConciliados("", "AMBAS")
            Me.Text = "Reporte General de Ventas"
            inicializar = False 'Para que no entre en la recursividad por el combobox Salon del panel1
        Else
            'Defino la fecha1 y la fecha2 en las que se va a buscar la info del formulario.
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            'mientras las fechas son DAteTimePicker, tienen propiedades Date disponibles en el sender.
            Dim report As New rptGeneralVentas(ClsVariablesSesion.Instancia)
            report.CargarDatos(fecha1, fecha2, IIf(cbxUsuarios.Visible, cbxUsuarios.SelectedItem, Nothing), getConciliado)
            Me.ReportViewer1.Report = report
            ReportViewer1.RefreshReport()

        End If
    End Sub

    Public Sub VariacionVentasCtaCte()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            Me.Text = "Reporte de Variación de Ventas en Cuenta Corriente"
            inicializar = False 'Para que no entre en la recursividad por el combobox Salon del panel1
        Else
            'Defino la fecha1 y la fecha2 en las que se va a buscar la info del formulario.
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            'mientras las fechas son DAteTimePicker, tienen propiedades Date disponibles en el sender.
            Dim report As New rptVariacionMensualVentaCtaCte(ClsVariablesSesion.Instancia)
            ' This report takes the combo's text instead of getConciliado. When the combo is
            ' hidden the fixed text "SI" is sent.
            report.CargarDatos(fecha1, fecha2, IIf(cbxConciliados.Visible, cbxConciliados.Text, "SI"))
            Me.ReportViewer1.Report = report
            ReportViewer1.RefreshReport()

        End If
    End Sub

    Public Sub FlujoFondos()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()
            Me.Text = "Flujo de Fondos"
            inicializar = False 'Para que no entre en la recursividad por el combobox Salon del panel1
        Else
            'Defino la fecha1 y la fecha2 en las que se va a buscar la info del formulario.
            CargarFecha1Fecha2(True)
            'mientras las fechas son DAteTimePicker, tienen propiedades Date disponibles en el sender.
            Dim report As New rptFlujoFondos(ClsVariablesSesion.Instancia)

            report.CargarDatos(fecha1, fecha2, 0, getConciliado, getReal)
            Me.ReportViewer1.Report = report
            ReportViewer1.RefreshReport()

        End If
    End Sub
    Public Sub EstadoResultados()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()
            Me.Text = "Estado de Resultados"

            inicializar = False 'Para que no entre en la recursividad por el combobox Salon del panel1
        Else

            'Defino la fecha1 y la fecha2 en las que se va a buscar la info del formulario.
            CargarFecha1Fecha2(True)
            'mientras las fechas son DAteTimePicker, tienen propiedades Date disponibles en el sender.
            Dim report As New rptEstadoResultados(ClsVariablesSesion.Instancia)

            report.CargarDatos(fecha1, fecha2, 0, getConciliado, getReal)
            Me.ReportViewer1.Report = report
            ReportViewer1.RefreshReport()

        End If
    End Sub


    Public Sub PresupuestoProyectado()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()
            Me.Text = "Presupuesto Proyectado"

            inicializar = False 'Para que no entre en la recursividad por el combobox Salon del panel1
        Else

            'Defino la fecha1 y la fecha2 en las que se va a buscar la info del formulario.
            CargarFecha1Fecha2(True)
            'mientras las fechas son DAteTimePicker, tienen propiedades Date disponibles en el sender.
            Dim report As New rptPresupuestoProyectado2(ClsVariablesSesion.Instancia)

            report.CargarDatos(fecha1, fecha2, 0, getConciliado, getReal)
            Me.ReportViewer1.Report = report
            ReportViewer1.RefreshReport()

        End If
    End Sub
    Public Sub ReporteSemestral()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            Me.Text = "Reporte Semestral"

            inicializar = False 'Para que no entre en la recursividad por el combobox Salon del panel1
        Else

            'Defino la fecha1 y la fecha2 en las que se va a buscar la info del formulario.
            CargarFecha1Fecha2(True)
            'mientras las fechas son DAteTimePicker, tienen propiedades Date disponibles en el sender.
            Dim report As New rptReporteSemestral(ClsVariablesSesion.Instancia)
            ' No ComboReal is built for this report, so the last argument is fixed at False
            ' instead of getReal.
            report.CargarDatos(fecha1, fecha2, 0, getConciliado, False)
            Me.ReportViewer1.Report = report
            ReportViewer1.RefreshReport()

        End If
    End Sub

    Public Sub Bancos()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ' Bancos is the only report in this file that sets this flag, and it does so before
            ' the conciliation combo is built.
            _siempreVisibleConciliado = True
            ComboConciliados("Conciliadas con el Banco", "AMBAS")
            Me.Text = "Bancos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            Dim report As New rptFlujoBancos
            report.CargarDatos(fecha1, fecha2, getConciliado)
            Me.ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If

    End Sub

    Public Sub ServiciosVendidos()
        If inicializar Then
            Me.Text = "Servicios Vendidos"
            inicializar = False
        Else
            Dim report As New rptContratosVendidos(ClsVariablesSesion.Instancia)
            report.CargarDatos()
            Me.ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub ReporteVentas()
        If inicializar Then
            AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Short, "")
            ComboConciliados("", "AMBAS")
            Me.Text = "Ventas"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            Dim report As New rptVentasGarsania(ClsVariablesSesion.Instancia)
            ' Same report class as ReporteVentasPorHorario, but with no user filter (Nothing) and
            ' no hour range (False).
            report.CargarDatos(fecha1, fecha2, getConciliado, 0, Nothing, False)
            Me.ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub ReporteVentasPorHorario()
        Static ucFecha As UC_FechaAmigable.UcFechaAmigable
        If inicializar Then
            ucFecha = AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "")
            ComboConciliados("", "AMBAS")
            ComboboxUsuariosTelerik(False, True, 0)
            Me.Text = "Ventas"
            inicializar = False
        Else
            ' False is passed here, as with the hour filter, because setup built one custom-format
            ' picker instead of Desde/Hasta.
            CargarFecha1Fecha2(False)
            ' The user comes straight from the Telerik list's selected item, so a selection must
            ' exist when the report runs.
            Dim cUsu As usuario = cbxRadUsuarios.SelectedItem.DataBoundItem

            Dim conHorario As Boolean = True
            ' ucFecha is a static local assigned only in the setup branch, so this later call
            ' still reads the picker built then.
            If ucFecha IsNot Nothing AndAlso Not ucFecha.Combo.Text.ToLower.Contains("personalizar") Then conHorario = False

            Dim report As New rptVentasGarsania(ClsVariablesSesion.Instancia)
            report.CargarDatos(fecha1, fecha2, getConciliado, 0, cUsu, conHorario)
            Me.ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub VentasProductoServicios()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboSucursales(True)
            ComboConciliados("", "AMBAS")

            Me.Text = "Ventas Productos y Servicios"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            Dim report As New rptProductoServiciosVendidos
            ' SelectedItem is passed as Object. It reaches CargarDatos as Nothing when no branch
            ' is selected.
            report.CargarDatos(fecha1, fecha2, cbxSucursal.SelectedItem, getConciliado)
            Me.ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub VentasProductoTrabajosUsu()
        If inicializar Then
            ' With the hour filter on, one picker with format dd/MM/yy HH:mm is built instead of
            ' two date-only pickers. The run branch must use the matching CargarFecha1Fecha2
            ' argument.
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFecha(1, "Desde:")
                AgrFecha(2, "Hasta:")
            End If

            ComboConciliados("", "AMBAS")
            SelectorRubros(False, True, 100)
            Me.Text = "Ventas Productos y Trabajos"
            inicializar = False
        Else
            ' The argument is the inverse of filtrarPorHoraCaja. It is True for the two-picker
            ' Desde/Hasta layout and False for the single picker that includes hours and minutes.
            CargarFecha1Fecha2(Not filtrarPorHoraCaja)

            Dim lstRubrosSeleccionados As New List(Of rubro)
            lstRubrosSeleccionados = ClsRubro.getRubrosSeleccionados(tvRubros)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' This variant takes branch and user from the session, not from controls. That is why
            ' its setup builds no branch or seller combo.
            VentasProductoTrabajos(fecha1, fecha2, ClsVariablesSesion.Instancia.Sucursal, getConciliado, ClsVariablesSesion.Instancia.Usuario, filtrarPorHoraCaja, lstRubrosSeleccionados)
        End If
    End Sub
    Public Sub VentasProductoTrabajos()
        If inicializar Then
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFecha(1, "Desde:")
                AgrFecha(2, "Hasta:")
            End If
            ' The returned combo replaces the field, so later reads of cbxUsuarios.SelectedItem
            ' use the control that was just built.
            cbxUsuarios = ClsRep.ComboboxVendedores(X, Y, spcIzq.Panel1, cbxUsuarios, lblVendedor, True)
            ComboSucursales(True)
            ComboConciliados("", "AMBAS")
            SelectorRubros(False, True, 100)
            Me.Text = "Ventas Productos y Trabajos"
            inicializar = False 'Para que no entre en la recursividad por el combobox Salon del panel1
        Else
            Dim lstRubrosSeleccionados As New List(Of rubro)
            lstRubrosSeleccionados = ClsRubro.getRubrosSeleccionados(tvRubros)
            'Defino la fecha1 y la fecha2 en las que se va a buscar la info del formulario.
            CargarFecha1Fecha2(Not filtrarPorHoraCaja)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            'mientras las fechas son DAteTimePicker, tienen propiedades Date disponibles en el sender.
            VentasProductoTrabajos(fecha1, fecha2, cbxSucursal.SelectedItem, getConciliado, cbxUsuarios.SelectedItem, filtrarPorHoraCaja, lstRubrosSeleccionados)

        End If
    End Sub
    Private Sub VentasProductoTrabajos(ByVal Fecha1 As Date, ByVal Fecha2 As Date, ByVal Suc As sucursal, ByVal Conci As Boolean?, ByVal Usu As usuario, conHora As Boolean,
                                       Optional ByVal lstRubros As List(Of rubro) = Nothing)
        ' The overload repeats the Desde/Hasta check so it holds on its own, whoever calls it.
        If Fecha1 > Fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim report As New rptProductoServiciosTrabajos


        report.CargarDatos(Fecha1, Fecha2, Suc, Conci, Usu, conHora, lstRubros)
        Me.ReportViewer1.Report = report
        ReportViewer1.RefreshReport()
    End Sub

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
            SelectorRubros(False, True, 100)
            Me.Text = "Ventas Productos y Trabajos"
            inicializar = False 'Para que no entre en la recursividad por el combobox Salon del panel1
        Else
            Dim lstRubrosSeleccionados As New List(Of rubro)
            lstRubrosSeleccionados = ClsRubro.getRubrosSeleccionados(tvRubros)
            'Defino la fecha1 y la fecha2 en las que se va a buscar la info del formulario.
            CargarFecha1Fecha2(Not filtrarPorHoraCaja)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            'mientras las fechas son DAteTimePicker, tienen propiedades Date disponibles en el sender.
            VentasProductosFabricados(fecha1, fecha2, cbxSucursal.SelectedItem, getConciliado, cbxUsuarios.SelectedItem, filtrarPorHoraCaja, lstRubrosSeleccionados)

        End If
    End Sub
    Private Sub VentasProductosFabricados(ByVal Fecha1 As Date, ByVal Fecha2 As Date, ByVal Suc As sucursal, ByVal Conci As Boolean?, ByVal Usu As usuario, conHora As Boolean,
                                       Optional ByVal lstRubros As List(Of rubro) = Nothing)
        If Fecha1 > Fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim report As New rptVentasProductosFabricados


        report.CargarDatos(Fecha1, Fecha2, Suc, Conci, Usu, conHora, lstRubros)
        Me.ReportViewer1.Report = report
        ReportViewer1.RefreshReport()
    End Sub

    Public Sub ReporteVentasProductos()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            Me.Text = "Ventas y Productos"
            inicializar = False 'Para que no entre en la recursividad por el combobox Salon del panel1
        Else

            'Defino la fecha1 y la fecha2 en las que se va a buscar la info del formulario.
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            'mientras las fechas son DAteTimePicker, tienen propiedades Date disponibles en el sender.

            Dim report As New rptVentasYProductos(ClsVariablesSesion.Instancia)
            report.CargarDatos(fecha1, fecha2, getConciliado, 0)
            Me.ReportViewer1.Report = report
            ReportViewer1.RefreshReport()

        End If
    End Sub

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
            inicializar = False 'Para que no entre en la recursividad por el combobox Salon del panel1
        Else

            'Defino la fecha1 y la fecha2 en las que se va a buscar la info del formulario.
            CargarFecha1Fecha2(Not filtrarPorHoraCaja)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            'mientras las fechas son DAteTimePicker, tienen propiedades Date disponibles en el sender.

            Dim report As New rptVentas(ClsVariablesSesion.Instancia)
            ' The branch is passed as its id. CInt turns a Nothing SelectedValue into 0, so with
            ' no branch selected this sends 0 rather than throwing.
            report.CargarDatos(fecha1, fecha2, getConciliado, CInt(cbxSucursal.SelectedValue), 0, filtrarPorHoraCaja)
            Me.ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        End If
    End Sub
End Class
