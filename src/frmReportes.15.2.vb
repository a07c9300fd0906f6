' Builds parameter panels and renders Telerik reports for purchase invoices, purchase order
' differences, loans and budgets, credit adjustments, delivery orders, portfolio drop, valued
' stock and attendance, and controls who may print or export them. Each report routine runs in two
' phases driven by the shared inicializar flag: while it is true, the routine adds its date
' pickers and combos to spcIzq.Panel1, sets the window title and clears the flag. Later calls read
' those controls, build a report object, fill it through CargarDatos, assign it to ReportViewer1
' and refresh the viewer. The authorization region shows or hides the viewer's print and export
' buttons, using a name built from NombreFuncion. Option Compare Text makes string comparisons in
' this file case-insensitive, including the "CREAR" Tag test.
Option Compare Text
Imports System.Data.Odbc
Imports MySql.Data.MySqlClient
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports Telerik.WinControls.UI
Imports Newtonsoft.Json
Imports modRecursos.My.Resources
Imports modEntities.ClsEntidad

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Provincia combo starts on the province of the session branch's locality.
    ''' </summary>
    Sub ReporteFacturasCompras()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ClsRep.ComboProvincia(X, Y, spcIzq.Panel1, 1, "Provincia:", modEntities.ClsVariablesSesion.Instancia.Sucursal.Localidad.provincia_id, False)
            ComboConciliados("", "AMBAS")
            ComboReal()
            Me.Text = "Facturas de Compra"
            inicializar = False
        Else
            ' CargarFecha1Fecha2 runs before fecha1 and fecha2 are used, so the report gets the
            ' range currently shown in the pickers.
            CargarFecha1Fecha2(True)

            Dim prov As modEntities.provincia = Nothing
            Dim cbx = ClsRep.getControl(spcIzq.Panel1, "cbxProvincia1", GetType(RadDropDownList))
            ' A province is passed only when the combo exists and its selected value is above
            ' zero; otherwise prov stays Nothing and goes to CargarDatos that way.
            If cbx IsNot Nothing AndAlso CType(cbx, RadDropDownList).SelectedValue > 0 Then
                prov = CType(cbx, RadDropDownList).SelectedItem.DataBoundItem
            End If
            Dim rpt As New rptFacturasCompra(modEntities.ClsVariablesSesion.Instancia)
            rpt.CargarDatos(fecha1, fecha2, getConciliado(), prov, getReal())
            Me.ReportViewer1.Report = rpt
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub
    ''' <summary>
    ''' DiferenciaOrdenCompra and DiferenciaOrdenCompraSuc differ only in the flag given to the
    ''' shared routine, which is passed on to CargarDatos. No branch combo is added during setup.
    ''' </summary>
    Sub DiferenciaOrdenCompra()
        ReporteDiferenciaOrdenCompra(False)
    End Sub
    Sub DiferenciaOrdenCompraSuc()
        ReporteDiferenciaOrdenCompra(True)
    End Sub
    Private Sub ReporteDiferenciaOrdenCompra(mostrarComboSuc As Boolean)
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Diferencias en Órdenes de Compra"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            ' When Desde is later than Hasta, the warning is shown and the viewer keeps its
            ' previous report. For example, 10 March to 1 March is refused, while equal dates
            ' pass.
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim rpt As New rptDiferenciasEntreCompraEfectivaYOrdenCompra(modEntities.ClsVariablesSesion.Instancia)
                rpt.CargarDatos(fecha1, fecha2, mostrarComboSuc)
                Me.ReportViewer1.Report = rpt
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub
    Sub PresupuestosOtorgados()
        PrestamosYPresupuestos(True)
    End Sub
    Sub PresupuestosYAyudasOtorgados()
        PrestamosYPresupuestos(Nothing)
    End Sub
    Sub AyudasEconomicas()
        PrestamosYPresupuestos(False)
    End Sub
    ''' <summary>
    ''' The tri-state argument chooses the content: True gives budgets, False gives loans, and
    ''' Nothing gives both. The same value goes to CargarDatos. For example, True produces the title
    ''' "Presupuestos Otorgados".
    ''' </summary>
    Sub PrestamosYPresupuestos(presupuestos As Nullable(Of Boolean))
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ' The Nothing test has to come first, because an If on a Nullable(Of Boolean) that is
            ' Nothing treats it as false, so the combined report would otherwise be titled
            ' "Préstamos".
            If IsNothing(presupuestos) Then
                Me.Text = "Presupuestos y Préstamos"
            ElseIf presupuestos Then
                Me.Text = "Presupuestos"
            Else
                Me.Text = "Préstamos"
            End If
            Me.Text &= " Otorgados"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim rpt As New rptAyudasEconomicas(modEntities.ClsVariablesSesion.Instancia)
                rpt.CargarDatos(fecha1, fecha2, presupuestos)
                Me.ReportViewer1.Report = rpt
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Pairs a nullable Boolean id with a text valor, so Nothing can stand as a third value next to
    ''' True and False.
    ''' </summary>
    Class Booleano
        Public Property id As Nullable(Of Boolean)
        Public Property valor As String
        Public Sub New(id As Nullable(Of Boolean), valor As String)
            Me.id = id
            Me.valor = valor
        End Sub
    End Class


    <Obsolete("Creo que este reporte quedó antiguo y no se lo debe usar. Conviene 'PrestamosYPresupuestos'")>
    Sub ControlAyudasEconomicas()
        ' Uses the same two-phase pattern as the other date-range reports, and only the two dates
        ' reach CargarDatos.
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Control de Préstamos Emitidos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim rpt As New rptControlAyudaEconomica(modEntities.ClsVariablesSesion.Instancia)
                rpt.CargarDatos(fecha1, fecha2)
                Me.ReportViewer1.Report = rpt
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    Sub AjustesCreditos()
        ' Only one picker is added. CargarFecha1Fecha2 is still called, and only fecha1 is passed,
        ' with Nothing as the second argument.
        If inicializar Then
            AgrFecha(1, "Ajustes al:")
            Me.Text = "Ajustes de Creditos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            Dim rpt As New rptAjustesCreditos(modEntities.ClsVariablesSesion.Instancia)
            rpt.CargarDatos(fecha1, Nothing)
            Me.ReportViewer1.Report = rpt
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Sub OrdenEntregaCliente()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboSucursales(True)
            Me.Text = "Informe de Ordenes de Entrega por Cliente"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            Dim rpt As New rptOrdenesEntregaPorCliente(modEntities.ClsVariablesSesion.Instancia)
            ' The selected item object of the branch combo added by ComboSucursales during setup
            ' is passed, not its value.
            rpt.CargarDatos(fecha1, fecha2, cbxSucursal.SelectedItem)
            Me.ReportViewer1.Report = rpt
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Sub CaidaDeCartera()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Caida de Cartera"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            ' This report and rptAsistencias are built without the session instance that the other
            ' reports receive.
            Dim rpt As New rptCaidaDeCartera()
            rpt.CargarDatos(fecha1, fecha2)
            Me.ReportViewer1.Report = rpt
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Sub StockValorizadoCombinacion()
        If inicializar Then
            ComboSucursalesYDepositos(True)
            SelectorRubros(False, True, 200)
            ' Y is the vertical position handed to control builders such as ClsRep.ComboProvincia,
            ' so it is moved down by 70 after the rubro selector.
            Y += 70
            Me.Text = "Stock Valorizado"
            inicializar = False
        Else
            Dim rbs As New List(Of modEntities.rubro)
            rbs = ClsRubro.getRubrosSeleccionados(tvRubros)
            Dim rpt As New rptStockValorizadoCombiacion()
            ' Both ids fall back to 0 when their combo is missing or has no selection. The deposit
            ' also needs a numeric selected value, so a non-numeric one leaves 0.
            Dim sucursal_id As Integer = 0
            If (Not cbxSucursalConDeposito Is Nothing) AndAlso (Not cbxSucursalConDeposito.SelectedValue Is Nothing) Then
                sucursal_id = cbxSucursalConDeposito.SelectedValue
            End If
            Dim deposito_id As Integer = 0
            If (Not cbxDepositoPorSucursal Is Nothing) AndAlso (Not cbxDepositoPorSucursal.SelectedValue Is Nothing) AndAlso IsNumeric(cbxDepositoPorSucursal.SelectedValue) Then
                deposito_id = cbxDepositoPorSucursal.SelectedValue
            End If
            ' An empty rubro selection reaches CargarDatos as Nothing, not as an empty list.
            If rbs.Count > 0 Then
                rpt.CargarDatos(rbs, False, sucursal_id, deposito_id)
            Else
                rpt.CargarDatos(Nothing, False, sucursal_id, deposito_id)
            End If
            Me.ReportViewer1.Report = rpt
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Private Sub SplitContainer1_Panel1_ControlAdded(sender As Object, e As ControlEventArgs) Handles SplitContainer1.ControlAdded
        ' Any control added to SplitContainer1 other than spcIzq is moved into spcIzq.Panel1, so
        ' dynamically added parameter controls end up in the parameter panel.
        If e.Control IsNot spcIzq Then
            SplitContainer1.Panel1.Controls.Remove(e.Control)
            spcIzq.Panel1.Controls.Add(e.Control)
        End If
    End Sub

#Region "Control de autorización"
    Private Sub MostrarSeccionAutorizacion()
        ' The authorization section in Panel2 is expanded only for users holding "AUTORIZAR
        ' IMPRESION REPORTES". MostrarAutorizacion runs in both cases, so the print and export
        ' buttons are always set.
        If modPermisos.ClsPermisos.EstaAutorizadoPara(modEntities.ClsVariablesSesion.Instancia.Usuario, "AUTORIZAR IMPRESION REPORTES", False, "", "Creado dinamicamente, agregar descripcion") Then
            spcIzq.Panel2Collapsed = False
            modEstilos.ClsEstilo.AplicarPropiedad(lblTitAutorizacion, "ForeColor", "ColorResaltado")
        Else
            spcIzq.Panel2Collapsed = True
        End If
        MostrarAutorizacion()
    End Sub

    'Puedo usar la propiedad 'Name', pero conviene asegurarse que no esté vacia
    Public Property NombreFuncion As String
    ''' <summary>
    ''' NombreFuncion must be set before this is read. For example, "CaidaDeCartera" gives
    ''' "IMPRIMIR_REPORTE_CAIDADECARTERA", which is compared against upper-cased authorization
    ''' names.
    ''' </summary>
    Private ReadOnly Property vNombreAutorizacionReporte As String
        Get
            Return "IMPRIMIR_REPORTE_" & NombreFuncion.ToUpper
        End Get
    End Property

    Private Sub MostrarAutorizacion()
        ' If an authorization with this report's name exists, only users authorized for it see
        ' print and export. If none exists, everyone sees them. The link's Tag records which
        ' action a click will take.
        Dim auth = modEntities.ClsEnumerados.Instancia.lst_autorizacion.Find(Function(x) x.nombre.ToUpper = vNombreAutorizacionReporte)
        If auth IsNot Nothing Then
            lblAutorizacion.Text = auth.nombre
            lklCrearAutorizacion.Tag = "QUITAR"
            lklCrearAutorizacion.Text = "Quitar Autorización"
            ttp.SetToolTip(lklCrearAutorizacion, "Si quita la autorización, cualquier usuario podrá imprimir o exportar el reporte.")
            lklUsuarios.Visible = True
            ' verifica si el usuario tiene el permiso para exportar/imprimir el reporte
            If modPermisos.ClsPermisos.EstaAutorizadoPara(modEntities.ClsVariablesSesion.Instancia.Usuario, vNombreAutorizacionReporte, False, "", "Creado dinamicamente, agregar descripcion") Then
                ReportViewer1.ShowExportButton = True
                ReportViewer1.ShowPrintButton = True
            Else
                ReportViewer1.ShowExportButton = False
                ReportViewer1.ShowPrintButton = False
            End If
        Else
            lblAutorizacion.Text = "(Reporte sin autorización creada)"
            lklCrearAutorizacion.Tag = "CREAR"
            lklCrearAutorizacion.Text = "Crear Autorización"
            ttp.SetToolTip(lklCrearAutorizacion, "Si agrega una autorización, sólo los usuarios con autorización podrán imprimir o exportar el reporte.")
            lklUsuarios.Visible = False
            ReportViewer1.ShowExportButton = True
            ReportViewer1.ShowPrintButton = True
        End If
    End Sub

    Private Sub lklCrearAutorizacion_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lklCrearAutorizacion.LinkClicked
        ' In the CREAR case, EstaAutorizadoPara is called with the report's authorization name and
        ' its return value is discarded. MostrarAutorizacion then re-reads the authorization list
        ' at the end of the handler.
        If lklCrearAutorizacion.Tag = "CREAR" Then
            modPermisos.ClsPermisos.EstaAutorizadoPara(modEntities.ClsVariablesSesion.Instancia.Usuario, vNombreAutorizacionReporte, False, "", "Creado dinamicamente, agregar descripcion")
        Else
            Dim auth = modEntities.ClsEnumerados.Instancia.lst_autorizacion.Find(Function(x) x.nombre.ToUpper = vNombreAutorizacionReporte)
            If auth IsNot Nothing Then
                ' OrElse skips the dialog when no users are assigned. With 3 users assigned, the
                ' prompt reads "asignada a 3 usuarios", and only Yes deletes the authorization.
                If auth.lst_UsuarioAutorizado.Count = 0 OrElse MessageBox.Show("La autorización está actualmente asignada a " & auth.lst_UsuarioAutorizado.Count & " usuarios. ¿Está seguro de que desea quitarla?", "Atención", MessageBoxButtons.YesNo, MessageBoxIcon.None) = DialogResult.Yes Then
                    auth.Delete(Cls.getConn, Nothing)
                    ' The shared cached authorization list is cleared right after the delete.
                    modEntities.ClsEnumerados.Instancia.lst_autorizacion = Nothing
                End If
            End If
        End If
        MostrarAutorizacion()
    End Sub

    Private Sub lklUsuarios_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lklUsuarios.LinkClicked
        ' Opens the user-assignment dialog modally for this report's authorization and disposes
        ' it. The buttons are then recomputed, since the current user's permission may have
        ' changed.
        Dim f2 As Form = New modPermisos.FrmUsuariosAutorizados(vNombreAutorizacionReporte)
        f2.MdiParent = Nothing
        f2.ShowDialog()
        f2.Dispose()
        MostrarAutorizacion()
    End Sub
#End Region

    Public Sub ReporteAsistenciasANVIZ()
        ' The wait cursor covers both the setup phase and the data load, and it is reset to the
        ' default at the end.
        Me.Cursor = Cursors.WaitCursor
        If inicializar Then
            Me.Text = "Reporte - Asistencias"
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim rpt As New rptAsistencias()
                rpt.CargarDatos(fecha1, fecha2)
                Me.ReportViewer1.Report = rpt
                Me.ReportViewer1.RefreshReport()
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub
End Class
