' Builds the filter panel for each report this form can show and renders the report in a Telerik
' ReportViewer. Most report methods run in two phases keyed on the shared inicializar flag. While
' it is True they add filter controls to the left panel, set the window title and clear the flag.
' On a later call they read the filters (dates through CargarFecha1Fecha2 into fecha1/fecha2,
' combos, text boxes), validate them, build the report, call its CargarDatos, assign it to
' ReportViewer1 and refresh. Price-list methods have no filters, so they collapse the filter panel
' and render at once. The remito methods share deposit and seller combo handlers that fill an
' editable observation text from the chosen seller.
Imports modEntidad
Imports modEntities
Imports modEstilos
Imports modFunciones
Imports modPermisos
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports Telerik.WinControls.UI
Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The setup call adds a single 'Hasta' date and a province check-combo preselected with the
    ''' session branch's province. The next call renders the report.
    ''' </summary>
    Sub CtaCteMayorista()
        If inicializar Then
            AgrFecha(2, "Hasta:")
            ClsRep.CheckComboProvincia(X, Y, Me.spcIzq.Panel1, 1, "Provincia:", ClsVariablesSesion.Instancia.Sucursal.Localidad.provincia_id, True, True)
            Me.Text = "Cta Cte Mayorista"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            ' A reversed range stops here before any report is built, so the viewer keeps whatever
            ' report it showed before.
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' The province filter is sent as text built from the checked items. If no control
            ' named cbxProvincia1 is found, the report receives an empty string.
            Dim provincia_ids As String = ""
            Dim cbxProvincia As RadCheckedDropDownList = ClsRep.getControl(Me.spcIzq.Panel1, "cbxProvincia1", GetType(RadCheckedDropDownList))
            If cbxProvincia IsNot Nothing Then
                provincia_ids = ClsRep.ObtenerSeleccionadosComoTexto(cbxProvincia)
            End If

            ' Only fecha2 goes to the report, so it is a cut at the 'Hasta' date. fecha1 serves
            ' only the order check above.
            Dim reporte As New rptCtaCteMayorista(ClsVariablesSesion.Instancia, provincia_ids)
            reporte.CargarDatos(fecha2)
            Me.ReportViewer1.Report = reporte
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub
    ''' <summary>
    ''' Single-day report: only picker 1 is added, and fecha1 is passed as both ends of the range.
    ''' </summary>
    Sub VisitasVendedor()
        If inicializar Then
            AgrFecha(1, "Día:")
            Me.Text = "Visitas Vendedor"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            Dim reporte As New rptVisitasPorVendedor
            reporte.CargarDatos(fecha1, fecha1)
            Me.ReportViewer1.Report = reporte
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub
    ''' <summary>
    ''' No filter phase: the filter panel is collapsed and the report renders on the first call.
    ''' </summary>
    Sub PreciosProductosPorMarca()
        Me.Text = "Precio de productos"
        inicializar = False
        SplitContainer1.Panel1Collapsed = True
        Dim reporte As New rptPrecioProductos(ClsVariablesSesion.Instancia)

        ' All three price methods build the same rptPrecioProductos and differ only in the two
        ' flags. This one sends (True, True), the mayorista variant sends (False, True) and the
        ' minorista variant sends (True, False).
        reporte.CargarDatos(True, True)
        Me.ReportViewer1.Report = reporte
        Me.ReportViewer1.RefreshReport()
    End Sub
    Sub PrecioPorRubroMayorista()
        Me.Text = "Precio de productos"
        inicializar = False
        SplitContainer1.Panel1Collapsed = True
        Dim reporte As New rptPrecioProductos(ClsVariablesSesion.Instancia)

        reporte.CargarDatos(False, True)
        Me.ReportViewer1.Report = reporte
        Me.ReportViewer1.RefreshReport()
    End Sub
    Sub PrecioPorRubroMinorista()
        Me.Text = "Precio de productos"
        inicializar = False
        SplitContainer1.Panel1Collapsed = True
        Dim reporte As New rptPrecioProductos(ClsVariablesSesion.Instancia)

        reporte.CargarDatos(True, False)
        Me.ReportViewer1.Report = reporte
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Follows the same no-filter pattern as the price reports, with a report that loads without
    ''' arguments.
    ''' </summary>
    Sub ListaPreciosProductos()
        Me.Text = "Lista de Precios de Productos"
        inicializar = False
        SplitContainer1.Panel1Collapsed = True
        Dim reporte As New rptListaPreciosProductos(ClsVariablesSesion.Instancia)

        reporte.CargarDatos()
        Me.ReportViewer1.Report = reporte
        Me.ReportViewer1.RefreshReport()
    End Sub
    Sub ListaPreciosProductosDinamico()
        Me.Text = "Lista de Precios de Productos por Marca"
        inicializar = False
        SplitContainer1.Panel1Collapsed = True
        Dim reporte As New rptListaPreciosProductosDinamico(ClsVariablesSesion.Instancia)

        reporte.CargarDatos()
        Me.ReportViewer1.Report = reporte
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Combines a deposit combo with a date range. The report receives the selected deposit item
    ''' itself, not its id.
    ''' </summary>
    Sub ResumenMovimientoReposicion()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboDepositos(False, False)
            Me.Text = "Resumen de Remitos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim reporte As New rptResumenReposiciones
            ' If the deposit combo was never created, nothing is rendered and no message is shown.
            If Me.cbxDepositos IsNot Nothing Then
                reporte.CargarDatos(cbxDepositos.SelectedItem, fecha1, fecha2)
                Me.ReportViewer1.Report = reporte
                Me.ReportViewer1.RefreshReport()
            End If

        End If
    End Sub
    Sub ListaPreciosProductosPlana()
        Me.Text = "Precio de productos"
        inicializar = False
        SplitContainer1.Panel1Collapsed = True
        Dim reporte As New rptPrecioProductosPlana(ClsVariablesSesion.Instancia)

        reporte.CargarDatos()
        Me.ReportViewer1.Report = reporte
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' The seller combo lists ClsEnumerados.Instancia.lstVendedor. The selected usuario object goes
    ''' to the report unchanged.
    ''' </summary>
    Sub ReporteCantidadDeProductosVendidosYDevueltos()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            AgrComboboxUsuariosEmpresa(ClsEnumerados.Instancia.lstVendedor)
            Me.Text = "Productos devueltos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim reporte As New rptProductosDevueltosPorVendedor
            reporte.CargarDatos(fecha1, fecha2, cbxUsuarios.SelectedItem)
            Me.ReportViewer1.Report = reporte
            Me.ReportViewer1.RefreshReport()

        End If
    End Sub

    ''' <summary>
    ''' The conciliation combo added by ComboConciliados during setup is read back through
    ''' getConciliado when rendering.
    ''' </summary>
    Sub BajaStock()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            Me.Text = "Listado Baja de Stock"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim reporte As New rptBajaStock
            reporte.CargarDatos(fecha1, fecha2, getConciliado())
            Me.ReportViewer1.Report = reporte
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Setup wires the deposit combo to cbxDeposito_SelectedValueChanged and calls it once directly
    ''' while inicializar is still True. That call creates the seller combo and the observation text
    ''' box. The box is then made taller to hold the generated lines.
    ''' </summary>
    Sub RemitoDistrBelvitix()
        If inicializar Then
            ComboDepositos(False, False)
            AddHandler cbxDepositos.SelectedValueChanged, AddressOf cbxDeposito_SelectedValueChanged
            cbxDeposito_SelectedValueChanged(Nothing, Nothing)
            If txtTexto IsNot Nothing Then txtTexto.Height = 90
            inicializar = False
            Me.Text = "Remito Preimpreso"
        Else
            Dim reporte As New rptRemitoDistrBelvitix
            Dim cbxDeposito_id As Integer

            Dim observaciones As String = ""
            ' SelectedValue is converted to the Integer id. Without a combo or a selection the id
            ' stays 0, and the check below skips rendering.
            If cbxDepositos IsNot Nothing Then cbxDeposito_id = cbxDepositos.SelectedValue

            ' Observations come from the text box named txtTEXTO1 in the filter panel, so any
            ' edits the user made to the generated text reach the report.
            Dim txtObservacion = ClsRep.getControl(Me.spcIzq.Panel1, "txtTEXTO1", GetType(TextBox))
            If txtObservacion IsNot Nothing Then
                observaciones = CType(txtObservacion, TextBox).Text
            End If

            If cbxDeposito_id > 0 Then
                ' This preprinted remito passes True as the second and fifth flags and False as
                ' the fourth. RemitoDepositoAgrupadoDetallado uses the same report with other
                ' values.
                reporte.CargarDatos(cbxDeposito_id, True, observaciones, False, True)
                Me.ReportViewer1.Report = reporte
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Works out the seller for the selected deposit from its entities marked es_logico. With more
    ''' than one, their usuarioSucursal_id values are matched against the session branch's user list
    ''' and offered in the seller combo. With exactly one, that entity's user becomes the seller and
    ''' the combo is hidden. With none, the observation text is left as it was.
    ''' </summary>
    Private Sub cbxDeposito_SelectedValueChanged(sender As Object, e As EventArgs) Handles cbxDeposito.SelectedValueChanged
        If cbxDepositos.SelectedItem IsNot Nothing Then
            Dim lst_deposito_entidad = CType(cbxDepositos.SelectedItem, deposito).lst_DepositoEntidad.Where(Function(de) CBool(de.es_logico) = True).Select(Function(de) de).ToList
            Dim vendedor As usuario = Nothing

            ' Runs only on the setup-time call. It creates an empty seller combo, relabels it,
            ' stores the Destinatario text box in txtTexto and wires the seller handler, so these
            ' exist before either branch below uses them.
            If inicializar Then
                AgrComboboxUsuariosEmpresa(New List(Of usuario))
                lblUsuarios.Text = "Vendedor:"

                txtTexto = ClsRep.AgregarTexto(X, Y, Me.spcIzq.Panel1, 1, "Destinatario", False, "")
                AddHandler CType(cbxUsuarios, ComboBox).SelectedValueChanged, AddressOf Me.cbxUsuario_SelectedValueChanged
            End If

            If lst_deposito_entidad.Count > 1 Then
                Dim lstVendedor = (From d In lst_deposito_entidad
                                   Join su In (ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal) On d.usuarioSucursal_id Equals su.id
                               Where d.es_logico = True
                               Select su.usuario).ToList()


                ' The data source is cleared and both members are set before the new list is
                ' attached, so the combo shows ApeyNom and returns id as its value.
                cbxUsuarios.DataSource = Nothing
                With cbxUsuarios
                    .DisplayMember = "ApeyNom"
                    .ValueMember = "id"
                    .DataSource = lstVendedor
                End With
                lblUsuarios.Visible = True
                cbxUsuarios.Visible = True
                ' The seller handler is called directly so the observation text reflects the first
                ' listed seller at once. vendedor stays Nothing in this branch.
                cbxUsuario_SelectedValueChanged(Nothing, Nothing)
            Else
                If lblUsuarios IsNot Nothing Then lblUsuarios.Visible = False
                If cbxUsuarios IsNot Nothing Then cbxUsuarios.Visible = False
                ' Reached with zero or one logical entity. The seller is taken through the
                ' entity's usuario_sucursal link, and FirstOrDefault yields Nothing when there is
                ' no entity.
                vendedor = (From d In lst_deposito_entidad
                            Where d.es_logico = True
                            Select d.usuario_sucursal.usuario).FirstOrDefault
            End If
            If vendedor IsNot Nothing Then
                cargarObservacionRemito(vendedor)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Refills the observation text whenever a different seller is picked in the combo. An empty
    ''' selection leaves the text unchanged.
    ''' </summary>
    Private Sub cbxUsuario_SelectedValueChanged(sender As Object, e As EventArgs) Handles cbxUsuario.SelectedValueChanged
        If cbxUsuarios.SelectedItem IsNot Nothing Then
            Dim vendedor As usuario = cbxUsuarios.SelectedItem
            cargarObservacionRemito(vendedor)
        End If
    End Sub
    ''' <summary>
    ''' Replaces the whole observation text with the seller's name, DNI and CUIL, plus a
    ''' 'Localidad:' line with no value. Does nothing until txtTexto exists.
    ''' </summary>
    Private Sub cargarObservacionRemito(vendedor As usuario)
        If txtTexto IsNot Nothing Then
            txtTexto.Text = $"Vendedor: {vendedor.ApeyNom} " & vbNewLine
            ' Comparing with Nothing tests against the type's default, so a document equal to that
            ' default (Nothing, an empty string or zero) prints an empty DNI line.
            If vendedor.nro_documento <> Nothing Then
                txtTexto.Text += $"DNI: {vendedor.nro_documento} " & vbNewLine
            Else
                txtTexto.Text += "DNI: " & vbNewLine
            End If
            txtTexto.Text += $"CUIL: {vendedor.cuil}" & vbNewLine
            txtTexto.Text += $"Localidad: "

        End If
    End Sub

    Sub RemitoDepositoAgrupadoDetallado()

        If inicializar Then
            ComboDepositos(False, False)
            ' Same setup as RemitoDistrBelvitix: the handler call must happen before inicializar is
            ' cleared.
            AddHandler cbxDepositos.SelectedValueChanged, AddressOf cbxDeposito_SelectedValueChanged
            cbxDeposito_SelectedValueChanged(Nothing, Nothing)
            If txtTexto IsNot Nothing Then txtTexto.Height = 90
            Me.Text = "Remito Preimpreso Agrupado/Detallado"
            inicializar = False
        Else
            Dim reporte As New rptRemitoDistrBelvitix
            Dim cbxDeposito_id As Integer
            If cbxDepositos IsNot Nothing Then cbxDeposito_id = cbxDepositos.SelectedValue

            Dim observaciones As String = ""
            Dim txtObservacion = ClsRep.getControl(Me.spcIzq.Panel1, "txtTEXTO1", GetType(TextBox))
            If txtObservacion IsNot Nothing Then
                observaciones = CType(txtObservacion, TextBox).Text
            End If

            If cbxDeposito_id > 0 Then
                ' Yes means Agrupado and No means Detallado. Cancel, or closing the dialog, leaves
                ' the viewer unchanged. The dialog is disposed right after its result is read.
                Dim frmConf As New FrmConfirmar("Indique si desea imprimir el remito agrupando las lineas por producto, o detallado mostrando el ID de cada unidad de stock.", "", MessageBoxButtons.YesNoCancel, MessageBoxDefaultButton.Button2, False, False)
                frmConf.SetTextoBoton1("Agrupado")
                frmConf.SetTextoBoton2("Detallado")
                ClsEstilo.AplicarEstilo(frmConf, ClsVariablesSesion.Instancia)
                Dim resp = frmConf.ShowDialog
                frmConf.Dispose()
                If resp = DialogResult.Yes Or resp = DialogResult.No Then
                    ' The fourth argument is the negated answer: Agrupado (Yes) sends False and
                    ' Detallado (No) sends True. The second and fifth flags are False here, while
                    ' RemitoDistrBelvitix sends True for both.
                    Dim resp_bool As Boolean = If(resp = DialogResult.Yes, True, False)
                    reporte.CargarDatos(cbxDeposito_id, False, observaciones, Not resp_bool, False)
                    Me.ReportViewer1.Report = reporte
                    Me.ReportViewer1.RefreshReport()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the cash-box combo for the branch currently selected in cbxSucursal. Does nothing
    ''' while that combo is absent.
    ''' </summary>
    Private Sub cbxSucursal_SelectedValueChanged_ActualizarCajas(sender As Object, e As EventArgs)
        If Me.cbxSucursal IsNot Nothing Then
            AgrComboboxCajas(cbxSucursal.SelectedValue, True)
        End If
    End Sub
    ''' <summary>
    ''' Has no date filter; the report loads using only the conciliation choice.
    ''' </summary>
    Sub Proveedores()
        If inicializar Then
            ComboConciliados("", "AMBAS")
            Me.Text = "Listado de Proveedores"
            inicializar = False
        Else
            Dim reporte As New rptProveedores
            reporte.CargarDatos(getConciliado())
            Me.ReportViewer1.Report = reporte
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub
    ''' <summary>
    ''' Offers a date range plus conciliation and real combos, which getConciliado and getReal read
    ''' back when rendering.
    ''' </summary>
    Sub Acreedores()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()
            Me.Text = "Listado de Acreedores"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            Dim reporte As New rptAcreedores(ClsVariablesSesion.Instancia)
            reporte.CargarDatos(fecha1, fecha2, getConciliado(), getReal())
            Me.ReportViewer1.Report = reporte
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Has no filters but still runs in two phases: the first call only sets the title, and the
    ''' report renders on the next call.
    ''' </summary>
    Sub ReportePagosPendientes()
        If inicializar Then
            Me.Text = "Pagos Pendientes de Confirmación"
            inicializar = False
        Else
            Dim reporte As New rptPagosPendientes
            reporte.CargarDatos()
            Me.ReportViewer1.Report = reporte
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Sub ReporteRemitosPendientes()
        If inicializar Then
            Me.Text = "Remitos Pendientes"
            inicializar = False
        Else
            Dim reporte As New rptRemitosPendientes(ClsVariablesSesion.Instancia)
            reporte.CargarDatos(Nothing)
            Me.ReportViewer1.Report = reporte
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub



    ''' <summary>
    ''' Uses the same four filters as the other payable reports and renders without the date-order
    ''' check.
    ''' </summary>
    Sub CuentasAPagar()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()

            Me.Text = "Cuentas a Pagar"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            Dim reporte As New rptCuentasAPagar(ClsVariablesSesion.Instancia)
            reporte.CargarDatos(fecha1, fecha2, getConciliado(), getReal())
            Me.ReportViewer1.Report = reporte
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub
    Sub CuentasAPagarComisiones()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()

            Me.Text = "Cuentas a Pagar por Ordenes de Beneficio"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' The previous cursor is saved and restored in Finally, so a failing data load does
            ' not leave the wait cursor showing.
            Dim _cursor = Me.Cursor
            Me.Cursor = Cursors.WaitCursor
            Try
                Dim reporte As New rptCuentasAPagarComisiones(ClsVariablesSesion.Instancia)
                reporte.CargarDatos(fecha1, fecha2, getConciliado(), getReal())
                Me.ReportViewer1.Report = reporte
                Me.ReportViewer1.RefreshReport()
            Finally
                Me.Cursor = _cursor
            End Try
        End If
    End Sub
    Sub CuentasAPagarProveedor()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()

            Me.Text = "Cuentas a Pagar por Proveedor"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            Dim _cursor = Me.Cursor
            Me.Cursor = Cursors.WaitCursor
            Try
                ' Loads rptComprasPorProveedor with the same four filters as the other payable
                ' reports, under the same cursor handling.
                Dim reporte As New rptComprasPorProveedor(ClsVariablesSesion.Instancia)
                reporte.CargarDatos(fecha1, fecha2, getConciliado(), getReal())
                Me.ReportViewer1.Report = reporte
                Me.ReportViewer1.RefreshReport()
            Finally
                Me.Cursor = _cursor
            End Try
        End If
    End Sub

    Sub ReporteComprobantesProveedores()
        If inicializar Then
            ' Uses one friendly date picker plus the invoice-type tree. fecha1 and fecha2 are
            ' still both read through CargarFecha1Fecha2 for the order check.
            AgrFechaAmigable(1, "Sel. Fecha", DateTimePickerFormat.Short, "")
            SelectorTiposFactura(True)
            ComboConciliados("Conciliado:", "AMBAS")

            Me.Text = "Comprobantes Factura de Proveedores"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim tipos_factura As New List(Of String)
            ' The invoice types sent to the report are the selections read from trvTiposFactura,
            ' as a list of strings.
            tipos_factura = getTiposFacturaSeleccionados(trvTiposFactura)

            Dim reporte As New rptComporobantesProveedores(ClsVariablesSesion.Instancia)
            reporte.CargarDatos(fecha1, fecha2, tipos_factura, getConciliado())
            Me.ReportViewer1.Report = reporte
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub


End Class
