' Builds the filter panels for the tax books, cash sheets and sales and account listings of this
' report form, and renders each one into ReportViewer1. Most public methods are called twice.
' While inicializar is True, a call adds the date pickers, combos and lists, sets the caption and
' clears the flag. A later call reads those controls into fecha1 and fecha2 and the combo fields,
' creates a Telerik report, fills it with CargarDatos, assigns it to the viewer and refreshes.
' Many public entry points only pass flags to a few private routines that hold the shared logic.
#Const debug = False

Imports Telerik.Reporting
Imports Telerik.Reporting.ObjectModel
Imports Telerik.ReportViewer.WinForms
Imports MySql.Data.MySqlClient
Imports modRecursos.ClsRecursos
Imports modEntities.ClsEnumerados
Imports modEntities
Imports modFunciones
Imports modEntities.ClsVariablesSesion
Imports modPermisos.ClsPermisos
Imports modFiscal.ClsFiscal
Imports modEstilos.ClsEstilos
Imports modEstilos
Imports Newtonsoft.Json
Imports modWebServices.clsWebServices

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

#Region " LIBROS "
    ''' <summary>
    ''' Pickers 1 and 2 feed fecha1 and fecha2. The report is rebuilt on every call after setup, so
    ''' changing the dates and calling again shows the new range.
    ''' </summary>
    Public Sub LibroComprasDetallado()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Libro Compras Detallado"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            ' A reversed range stops before any report is created, so the viewer keeps showing
            ' whatever it had before.
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim rpt As New RptLibroIVACompraDetallado(ClsVariablesSesion.Instancia)
            rpt.CargarDatos(fecha1, fecha2)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub
    ''' <summary>
    ''' Same flow as LibroComprasDetallado. Only the report class differs, rptLibroIvaCompraResumen.
    ''' </summary>
    Public Sub LibroComprasResumido()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")

            Me.Text = "Libro Compras Resumido"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim rpt As New rptLibroIvaCompraResumen(ClsVariablesSesion.Instancia)
            rpt.CargarDatos(fecha1, fecha2)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If

    End Sub
    ''' <summary>
    ''' Unlike LibroIvaVenta, this always uses the session's branch and shows no branch selector,
    ''' and it renders with RptLibroIVAVentaCrossPrestamos.
    ''' </summary>
    Public Sub LibroIvaVentaGenerico()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Libro Iva Venta"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim rpt As New RptLibroIVAVentaCrossPrestamos(ClsVariablesSesion.Instancia)
            rpt.CargarDatos(fecha1, fecha2, ClsVariablesSesion.Instancia.Sucursal)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If

    End Sub
    ''' <summary>
    ''' Has no setup branch. The callers build the filters and call this only after inicializar is
    ''' False. A Nothing branch is passed on to CargarDatos unchanged.
    ''' </summary>
    Public Sub LibroIvaVenta(ByVal Sucursal As sucursal)
        CargarFecha1Fecha2(True)

        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim rpt As New RptLibroIVAVentaCross(ClsVariablesSesion.Instancia)

        rpt.CargarDatos(fecha1, fecha2, Sucursal, Nothing)
        ReportViewer1.Report = rpt
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' The setup step ends with Exit Sub, so the first call never renders. Later calls render the
    ''' book with no branch, Nothing.
    ''' </summary>
    Public Sub LibroIvaVentaEmpresa()
        If inicializar = True Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")

            Me.Text = "Libro Iva Venta"
            inicializar = False
            Exit Sub
        End If

        LibroIvaVenta(Nothing)
    End Sub
    ''' <summary>
    ''' The branch combo is built during setup, so cbxSucursal exists when its selected item is
    ''' passed to LibroIvaVenta on later calls.
    ''' </summary>
    Public Sub LibroIvaVentaSuc()
        If inicializar = True Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboSucursales(True)
            Me.Text = "Libro Iva Venta"
            inicializar = False
            Exit Sub
        End If
        LibroIvaVenta(cbxSucursal.SelectedItem)
    End Sub

#End Region
#Region " LISTADOS Y PLANILLAS "
    ''' <summary>
    ''' Adds only picker 1, and the branch selector is added only for users with the "VER PLANILLA
    ''' DE CAJA EMPRESA" permission.
    ''' </summary>
    Public Sub ReportePlanillaCaja()

        If inicializar = True Then
            AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Short, "")
            ComboConciliados("", "AMBAS")
            If EstaAutorizadoPara(ClsVariablesSesion.Instancia.Usuario, "VER PLANILLA DE CAJA EMPRESA", False, "", "Creado dinamicamente, agregar descripcion") Then
                ComboSucursales(True)
            End If

            Me.Text = "Planilla de Caja"
            inicializar = False

            Exit Sub
        End If

        ' The same range check is kept here although setup adds only picker 1.
        CargarFecha1Fecha2(True)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim Rep As New rptPlanillaCaja(ClsVariablesSesion.Instancia)
        ' The permission is checked again when rendering. A user who holds it gets the branch
        ' picked in cbxSucursal. Any other user gets Nothing, and the combo is not read.
        If EstaAutorizadoPara(ClsVariablesSesion.Instancia.Usuario, "VER PLANILLA DE CAJA EMPRESA", False, "", "Creado dinamicamente, agregar descripcion") Then
            Rep.CargarDatos(fecha1, fecha2, getConciliado(), cbxSucursal.SelectedItem)
        Else
            Rep.CargarDatos(fecha1, fecha2, getConciliado(), Nothing)
        End If
        ReportViewer1.Report = Rep
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Always shows the branch combo. The picker format follows filtrarPorHoraCaja: with the flag
    ''' set it shows day and time ("dd/MM/yy HH:mm"), otherwise a short date.
    ''' </summary>
    Public Sub ReportePlanillaCajaColapsableSuc()
        If inicializar = True Then
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Short, "")
            End If
            ComboSucursales(True)
            ' When box control is in use, the branch combo's change event is wired to the
            ' box-refresh handler. The handler is also called once right away, with no sender or
            ' arguments, so its work runs for the branch already selected before any change event
            ' fires.
            If usaControlDeCaja Then
                AddHandler cbxSucursal.SelectedValueChanged, AddressOf cbxSucursal_SelectedValueChanged_ActualizarCajas
                cbxSucursal_SelectedValueChanged_ActualizarCajas(Nothing, Nothing)
            End If
            ComboConciliados("", "AMBAS")
            Me.Text = "Planilla de Caja"
            inicializar = False
            Exit Sub
        End If
        RptPlanillaCajaColap(filtrarPorHoraCaja)
    End Sub
    ''' <summary>
    ''' Permitted users get a branch combo, and a box list that follows it. Other users get no
    ''' branch combo, and their box combo is fixed to the session's branch.
    ''' </summary>
    Public Sub ReportePlanillaCajaColapsable()

        If inicializar = True Then
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Short, "")
            End If

            If EstaAutorizadoPara(ClsVariablesSesion.Instancia.Usuario, "VER PLANILLA DE CAJA EMPRESA", False, "", "Creado dinamicamente, agregar descripcion") Then
                ComboSucursales(True)
                If usaControlDeCaja Then
                    AddHandler cbxSucursal.SelectedValueChanged, AddressOf cbxSucursal_SelectedValueChanged_ActualizarCajas
                    cbxSucursal_SelectedValueChanged_ActualizarCajas(Nothing, Nothing)

                End If
            Else
                If usaControlDeCaja Then
                    AgrComboboxCajas(ClsVariablesSesion.Instancia.Sucursal.id, True)

                End If

            End If

            ComboConciliados("", "AMBAS")
            Me.Text = "Planilla de Caja"
            inicializar = False

            Exit Sub
        End If

        RptPlanillaCajaColap(filtrarPorHoraCaja)

    End Sub
    ''' <summary>
    ''' Same setup as ReportePlanillaCajaColapsable, except for users without the permission.
    ''' </summary>
    Public Sub ReportePlanillaCajaColapsableCaja()

        If inicializar = True Then
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Short, "")
            End If

            If EstaAutorizadoPara(ClsVariablesSesion.Instancia.Usuario, "VER PLANILLA DE CAJA EMPRESA", False, "", "Creado dinamicamente, agregar descripcion") Then
                ComboSucursales(True)
                If usaControlDeCaja Then
                    AddHandler cbxSucursal.SelectedValueChanged, AddressOf cbxSucursal_SelectedValueChanged_ActualizarCajas
                    cbxSucursal_SelectedValueChanged_ActualizarCajas(Nothing, Nothing)
                End If
            Else
                ' For those users the box combo is built and then hidden with its label. It is
                ' preset to the session's operating box, so the sheet renders for that box and the
                ' user cannot change it.
                If usaControlDeCaja Then
                    AgrComboboxCajas(ClsVariablesSesion.Instancia.Sucursal.id, True)
                    If cbxCajas IsNot Nothing Then
                        cbxCajas.Visible = False
                        lblCaja.Visible = False
                        cbxCajas.SelectedValue = ClsVariablesSesion.Instancia.CajaOperacion.caja_id

                    End If
                End If
            End If


            ComboConciliados("", "AMBAS")
            Me.Text = "Planilla de Caja"
            inicializar = False

            Exit Sub
        End If

        RptPlanillaCajaColap(filtrarPorHoraCaja)

    End Sub
    ''' <summary>
    ''' Shared render step for the three collapsible cash-sheet entry points. No date-order check is
    ''' made here.
    ''' </summary>
    Private Sub RptPlanillaCajaColap(ByVal filtrarPorHora As Boolean)
        ' The argument is the inverse of the hour flag, matching how the picker was built. It is
        ' True when only a short date is shown and False when hours and minutes are.
        CargarFecha1Fecha2(Not filtrarPorHora)

        Dim Rep As New rptPlanillaCajaColapsable(ClsVariablesSesion.Instancia)
        ' idCaja stays 0 when no box combo was built. Otherwise it takes the combo's
        ' SelectedValue, converted to the integer type inferred from the literal 0.
        Dim idCaja = 0
        If cbxCajas IsNot Nothing Then
            idCaja = cbxCajas.SelectedValue
        End If
        ' Each path that reaches this step either creates cbxSucursal or does not. When it is
        ' Nothing, the report receives no branch.
        If cbxSucursal IsNot Nothing Then

            Rep.CargarDatos(fecha1, fecha2, getConciliado(), cbxSucursal.SelectedItem, idCaja, filtrarPorHora)
        Else
            Rep.CargarDatos(fecha1, fecha2, getConciliado(), Nothing, idCaja, filtrarPorHora)

        End If
        ReportViewer1.Report = Rep
        ReportViewer1.RefreshReport()
    End Sub


    ''' <summary>
    ''' The six wrappers below combine three settings: costs shown or not, the session's branch or a
    ''' selectable one, and box filtering that follows usaControlDeCaja.
    ''' </summary>
    Public Sub ResumenComprobantes()
        rptComprobantesAgrupado(False, ClsVariablesSesion.Instancia.Sucursal, usaControlDeCaja)
    End Sub
    Public Sub ResumenComprobantesSuc()
        rptComprobantesAgrupado(False, Nothing, usaControlDeCaja)
    End Sub
    Public Sub ResumenComprobantesCostosCaja()

        rptComprobantesAgrupado(True, ClsVariablesSesion.Instancia.Sucursal, usaControlDeCaja)
    End Sub
    Public Sub ResumenComprobantesSucCostosCaja()

        rptComprobantesAgrupado(True, Nothing, usaControlDeCaja)
    End Sub

    ''' <summary>
    ''' The form-of-payment variants pass True as the last argument. This switches both the caption
    ''' and the report class in rptComprobantesAgrupado.
    ''' </summary>
    Public Sub ResumenComprobantesFormasPago()
        rptComprobantesAgrupado(False, ClsVariablesSesion.Instancia.Sucursal, usaControlDeCaja, True)
    End Sub
    Public Sub ResumenComprobantesFormasPagoSuc()
        rptComprobantesAgrupado(False, Nothing, usaControlDeCaja, True)
    End Sub

    ''' <summary>
    ''' The two Agrupado variants show costs and leave mostrarCajas at False, so their setup builds
    ''' no box combo.
    ''' </summary>
    Public Sub ResumenComprobantesAgrupado()
        rptComprobantesAgrupado(True, ClsVariablesSesion.Instancia.Sucursal)

    End Sub
    Public Sub ResumenComprobantesAgrupadoSuc()
        rptComprobantesAgrupado(True)

    End Sub
    ''' <summary>
    ''' A Nothing sucursal means the user picks the branch. A given one fixes it and no branch combo
    ''' is built. For example, ResumenComprobantesFormasPagoSuc passes (False, Nothing,
    ''' usaControlDeCaja, True), which builds the branch combo, wires the box list when box control
    ''' is on, sets the form-of-payment caption and renders rptResumenComprobantesFormasPago without
    ''' costs.
    ''' </summary>
    Private Sub rptComprobantesAgrupado(ByVal mostrarCostosRemitos As Boolean, Optional ByVal sucursal As sucursal = Nothing,
                                        Optional ByVal mostrarCajas As Boolean = False, Optional ByVal porFormaPago As Boolean = False)
        If inicializar Then
            If filtrarPorHoraCaja Then
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
            Else
                AgrFechaAmigable(1, "Seleccionar Fecha", DateTimePickerFormat.Short, "")
            End If

            If sucursal Is Nothing Then
                ComboSucursales(True)
            End If
            ' With a selectable branch, the box list follows the branch combo through its change
            ' handler. With a fixed branch, the box combo is built once for that branch's id.
            If mostrarCajas Then
                If sucursal Is Nothing Then
                    AddHandler cbxSucursal.SelectedValueChanged, AddressOf cbxSucursal_SelectedValueChanged_ActualizarCajas
                    cbxSucursal_SelectedValueChanged_ActualizarCajas(Nothing, Nothing)
                Else
                    AgrComboboxCajas(sucursal.id, True)
                End If
            End If
            ComboConciliados("", "AMBAS")
            ' The "USA REG_REAL" parameter is read with default "0". The real/fictitious selector
            ' is added only when the parameter evaluates as true.
            If parametro.GetValor("USA REG_REAL", "0", "Si el sistema usa operaciones ficticias (con reg_real=0)", Acceso.Administrador, "SISTEMA") Then
                ComboReal()
            End If

            Me.Text = If(porFormaPago, "Resumen de Comprobantes por Forma de Pago", "Resumen de Comprobantes")
            inicializar = False
            Exit Sub
        End If

        CargarFecha1Fecha2(Not filtrarPorHoraCaja)
        If fecha1 > fecha2 Then
            MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' sucursal is a ByVal parameter, so this assignment holds only for the current call. The
        ' next call gets the fixed argument again from its wrapper.
        If sucursal Is Nothing Then
            sucursal = cbxSucursal.SelectedItem
        End If
        Dim idCaja = 0
        If cbxCajas IsNot Nothing Then
            idCaja = cbxCajas.SelectedValue
        End If
        ' Both report classes take the same argument list. porFormaPago only decides which one is
        ' created and given to the viewer through the common Report type.
        Dim Rep As Report
        If porFormaPago Then
            Dim rptAgrupFormaPago As New rptResumenComprobantesFormasPago
            rptAgrupFormaPago.CargarDatos(fecha1, fecha2, mostrarCostosRemitos, getConciliado(), getReal(), sucursal, filtrarPorHoraCaja, idCaja)
            Rep = rptAgrupFormaPago
        Else
            Dim rptAgrup As New rptResumenComprobantesCross
            rptAgrup.CargarDatos(fecha1, fecha2, mostrarCostosRemitos, getConciliado(), getReal(), sucursal, filtrarPorHoraCaja, idCaja)
            Rep = rptAgrup
        End If

        ReportViewer1.Report = Rep
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Renders with no entity filter, entidad:=Nothing, and makes no date-order check.
    ''' </summary>
    Public Sub RetirosPersonales()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Retiros Personales"
            inicializar = False
        Else

            CargarFecha1Fecha2(True)

            Dim Rep As New rptRetirosPersonales(ClsVariablesSesion.Instancia)
            Rep.CargarDatos(fecha1, fecha2, entidad:=Nothing)

            ReportViewer1.Report = Rep
            ReportViewer1.RefreshReport()
        End If

    End Sub
    ''' <summary>
    ''' The four flags are CtaCte, senia, credFavor and suc. The Suc wrappers set the last one to
    ''' get a branch checklist instead of the session branch alone.
    ''' </summary>
    Public Sub SaldoCreditoCtaCteSuc()
        ReporteCtaCteSeniasCredito(True, False, False, True)
    End Sub
    Public Sub SaldoCreditoCtaCte()
        ReporteCtaCteSeniasCredito(True, False, False, False)
    End Sub
    ''' <summary>
    ''' The first of CtaCte, senia and credFavor that is True picks the caption. The three flags
    ''' also go unchanged to rptSaldoCtaCtes.
    ''' </summary>
    Private Sub ReporteCtaCteSeniasCredito(ByVal CtaCte As Boolean, ByVal senia As Boolean, ByVal credFavor As Boolean, ByVal suc As Boolean)
        If inicializar = True Then

            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")

            ComboConciliados("", "AMBAS")
            If suc Then
                CheckedListBoxSucursales()
            End If
            ' Adds the client-category checklist. The render step finds it again by the literal
            ' name "clbClienteCat1".
            ClsRep.ListaCategoriasCliente(X, Y, spcIzq.Panel1, 1, "Clientes de Categoría:", False, True)
            ' Called after every filter control is added, so the buttons are placed below the last
            ' one.
            UbicarBotonesDebajoDeFiltros()

            If CtaCte = True Then

                Me.Text = "Saldo de Credito en Cuenta Corriente"
            ElseIf senia = True Then
                Me.Text = "Señas a Favor del Cliente"
            Else
                Me.Text = "Crédito a Favor del Cliente"
            End If
            inicializar = False

            Exit Sub
        End If


        CargarFecha1Fecha2(True)

        Dim rpt As New rptSaldoCtaCtes(ClsVariablesSesion.Instancia)
        ' The lookup depends on the control created in the setup step. The categories checked in
        ' it become the category filter.
        Dim checklistBox As CheckedListBox = ClsRep.getControl(spcIzq.Panel1, "clbClienteCat1", GetType(CheckedListBox))
        Dim miListaCategorias = getCategoriasClienteFiltro(checklistBox)
        Dim ListaSucursales As List(Of sucursal) = New List(Of sucursal)
        ' With suc set, the branches come from the checklist. Otherwise the list holds just the
        ' session's branch, so the report always receives a list and never Nothing.
        If suc Then
            ListaSucursales = getSucursales()
        Else
            ListaSucursales.Add(ClsVariablesSesion.Instancia.Sucursal)

        End If

        rpt.CargarDatos(fecha1, fecha2, ListaSucursales, getConciliado(), CtaCte, senia, credFavor, miListaCategorias)
        ReportViewer1.Report = rpt
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' The only caller of the weekly variant. With (True, False, False, False) the caption is the
    ''' current-account one and only the session branch is used.
    ''' </summary>
    Public Sub SaldoCreditoCtaCteSemana()
        ReporteCreditoCtaCteSeniasSemana(True, False, False, False)
    End Sub
    ''' <summary>
    ''' Same setup and filter reading as ReporteCtaCteSeniasCredito. Only the report differs:
    ''' rptSaldoCtaCteSemana, created without the session instance.
    ''' </summary>
    Private Sub ReporteCreditoCtaCteSeniasSemana(ByVal CtaCte As Boolean, ByVal senia As Boolean, ByVal credFavor As Boolean, ByVal suc As Boolean)
        If inicializar = True Then

            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")

            ComboConciliados("", "AMBAS")
            If suc Then
                CheckedListBoxSucursales()
            End If
            ClsRep.ListaCategoriasCliente(X, Y, spcIzq.Panel1, 1, "Clientes de Categoría:", False, True)
            UbicarBotonesDebajoDeFiltros()

            If CtaCte = True Then

                Me.Text = "Saldo de Credito en Cuenta Corriente"
            ElseIf senia = True Then
                Me.Text = "Señas a Favor del Cliente"
            Else
                Me.Text = "Crédito a Favor del Cliente"
            End If
            inicializar = False

            Exit Sub
        End If


        CargarFecha1Fecha2(True)

        Dim rpt As New rptSaldoCtaCteSemana
        Dim checklistBox As CheckedListBox = ClsRep.getControl(spcIzq.Panel1, "clbClienteCat1", GetType(CheckedListBox))
        Dim miListaCategorias = getCategoriasClienteFiltro(checklistBox)
        Dim ListaSucursales As List(Of sucursal) = New List(Of sucursal)
        If suc Then
            ListaSucursales = getSucursales()
        Else
            ListaSucursales.Add(ClsVariablesSesion.Instancia.Sucursal)

        End If

        rpt.CargarDatos(fecha1, fecha2, ListaSucursales, getConciliado(), CtaCte, senia, credFavor, miListaCategorias)
        ReportViewer1.Report = rpt
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Sets no caption, and renders the collection listing for the range and the reconciled choice
    ''' without a date-order check.
    ''' </summary>
    Public Sub ListadoCobranzas()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            inicializar = False
        Else

            CargarFecha1Fecha2(True)

            Dim Rep As New rptListadodeCobranzas
            Rep.CargarDatos(fecha1, fecha2, getConciliado())

            ReportViewer1.Report = Rep
            ReportViewer1.RefreshReport()
        End If

    End Sub
    ''' <summary>
    ''' Only picker 2 ("Hasta:") is added, and only fecha2 reaches the report together with the
    ''' reconciled choice.
    ''' </summary>
    Public Sub DeudasVencidas()
        If inicializar Then
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            Me.Text = "Deudas Vencidas"
            inicializar = False
        Else

            CargarFecha1Fecha2(True)

            Dim Rep As New rptDeudasVencidas
            Rep.CargarDatos(getConciliado(), fecha2)

            ReportViewer1.Report = Rep
            ReportViewer1.RefreshReport()
        End If

    End Sub
    ''' <summary>
    ''' The report is built by the ClsReportes helper method rather than by a report class's
    ''' CargarDatos.
    ''' </summary>
    Public Sub ClientesMovimientoCtaCte()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboSucursales(True)
            Me.Text = "Clientes con Moviminentos en Cta. Cte."
            inicializar = False
        Else

            CargarFecha1Fecha2(True)

            Dim Rep As New ClsReportes
            ReportViewer1.Report = Rep.MoviminetoClietnesCtaCte(fecha1, fecha2, getConciliado(), cbxSucursal.SelectedItem)
            ReportViewer1.RefreshReport()
        End If

    End Sub
    ''' <summary>
    ''' These four wrappers reuse ReporteCtaCteSeniasCredito. With senia set the captions read
    ''' "Señas a Favor del Cliente", and with credFavor set they read "Crédito a Favor del Cliente".
    ''' </summary>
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
        If inicializar = True Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboboxUsuariosEmpresa(True)
            ComboConciliados("", "AMBAS")
            Me.Text = "Reporte General de Ventas"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim Rep As New rptGralVentas(ClsVariablesSesion.Instancia)
            ' IIf evaluates both arguments, so cbxUsuarios.SelectedItem is read even when the
            ' combo is hidden. Visibility only decides whether that item or Nothing is passed.
            Rep.CargarDatos(fecha1, fecha2, IIf(cbxUsuarios.Visible, cbxUsuarios.SelectedItem, Nothing), getConciliado())
            ReportViewer1.Report = Rep
            ReportViewer1.RefreshReport()
        End If
    End Sub
    ''' <summary>
    ''' Uses the Telerik user combo. Its bound object, not the list item itself, is what reaches
    ''' rptGralVentasDet.
    ''' </summary>
    Public Sub ReporteGeneralVentasDetalle()
        If inicializar = True Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboboxUsuariosTelerik(True, True, 0)
            ComboConciliados("", "AMBAS")
            Me.Text = "Reporte General de Ventas"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim Rep As New rptGralVentasDet(ClsVariablesSesion.Instancia)
            ' Because IIf evaluates both sides, cbxRadUsuarios.SelectedItem must be set even when
            ' the combo is hidden, or reading DataBoundItem fails.
            Rep.CargarDatos(fecha1, fecha2, IIf(cbxRadUsuarios.Visible, cbxRadUsuarios.SelectedItem.DataBoundItem, Nothing), getConciliado())
            ReportViewer1.Report = Rep
            ReportViewer1.RefreshReport()
        End If
    End Sub
    ''' <summary>
    ''' Differs from ReporteGeneralVentasDetalle only in the arguments that build the user combo,
    ''' which here include the session user's id. The render step is identical.
    ''' </summary>
    Public Sub ReporteGeneralVentasDetalleVendedor()
        If inicializar = True Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboboxUsuariosTelerik(True, False, ClsVariablesSesion.Instancia.Usuario.id)
            ComboConciliados("", "AMBAS")
            Me.Text = "Reporte General de Ventas"
            inicializar = False
        Else

            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim Rep As New rptGralVentasDet(ClsVariablesSesion.Instancia)
            Rep.CargarDatos(fecha1, fecha2, IIf(cbxRadUsuarios.Visible, cbxRadUsuarios.SelectedItem.DataBoundItem, Nothing), getConciliado())
            ReportViewer1.Report = Rep
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Same filters and caption as ReporteGeneralVentas, but renders rptGeneralVentas instead of
    ''' rptGralVentas.
    ''' </summary>
    Public Sub FacturadoRecaudado()
        If inicializar = True Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboboxUsuariosEmpresa(True)
            ComboConciliados("", "AMBAS")
            Me.Text = "Reporte General de Ventas"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim Rep As New rptGeneralVentas(ClsVariablesSesion.Instancia)
            Rep.CargarDatos(fecha1, fecha2, IIf(cbxUsuarios.Visible, cbxUsuarios.SelectedItem, Nothing), getConciliado())
            ReportViewer1.Report = Rep
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub VariacionVentasCtaCte()
        If inicializar = True Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            Me.Text = "Reporte de Variación de Ventas en Cuenta Corriente"
            inicializar = False
        Else

            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim Rep As New rptVariacionMensualVentaCtaCte(ClsVariablesSesion.Instancia)
            ' Passes the reconciled combo's text directly rather than getConciliado(). When the
            ' combo is hidden, the literal "SI" is sent.
            Rep.CargarDatos(fecha1, fecha2, IIf(cbxConciliados.Visible, cbxConciliados.Text, "SI"))
            ReportViewer1.Report = Rep
            ReportViewer1.RefreshReport()
        End If
    End Sub

#End Region

End Class
