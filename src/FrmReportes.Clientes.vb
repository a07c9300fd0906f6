' Builds and runs the client, supplier, card and ranking reports of the report form. Each public
' procedure is called at least twice: while inicializar is True it adds its filter controls to
' spcIzq.Panel1, sets the window title and clears the flag. Later calls read those filters back,
' validate them, load a Telerik report with CargarDatos and show it in ReportViewer1 with
' RefreshReport. The procedures share inicializar, ClsRep and the fecha1/fecha2 pair that
' CargarFecha1Fecha2 fills. Option Compare Text makes the string "=" comparisons here
' case-insensitive, including the control-name match in GetControl.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting.Drawing
Imports modFunciones.FuncUtiles
Imports modEntities
Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

#Region "Ranking clientes/rubros"
    ''' <summary>
    ''' Serves two reports: deClientes True gives the client ranking with a seller filter, False the
    ''' seller ranking without it. The first pass builds every filter through ClsRep. Later passes
    ''' find those controls again by name, so each name used in the lookups must match the name
    ''' ClsRep gave the control when it built it. Renaming either side makes getControl return
    ''' nothing useful.
    ''' </summary>
    Private Sub RankingVtaRubro(deClientes As Boolean)
        If inicializar = True Then
            ClsRep = New ClsReportes(Me)
            ClsRep.AgrFecha(X, Y, spcIzq.Panel1, 1, "Desde", Date.MinValue)
            ClsRep.AgrFecha(X, Y, spcIzq.Panel1, 2, "Hasta", Date.MinValue)
            ClsRep.ComboSucursal(X, Y, spcIzq.Panel1, 1, "Sucursal", 0, True)
            ClsRep.ComboLogico(X, Y, spcIzq.Panel1, 1, "Operaciones Conciliadas", True, True, "Ambas", True)
            If deClientes = True Then
                ClsRep.ComboboxUsuarioTelerik(X, Y, spcIzq.Panel1, 1, "Vendedor", True, True, 0)
            End If
            ClsRep.ListaCategoriasCliente(X, Y, spcIzq.Panel1, 1, "Clientes de Categoría:", False, False)
            ' These defaults are only initial text in the boxes. Whatever the user types reaches
            ' CargarDatos as raw strings, not parsed numbers.
            ClsRep.AgregarTexto(X, Y, spcIzq.Panel1, 1, "Tope Inferior importe", True, "1000")
            ClsRep.AgregarTexto(X, Y, spcIzq.Panel1, 2, "Tope Superior importe", True, "0")

            Dim listaComboBox As New List(Of datoCadena)
            ' Drops the rubros whose id is MERCADERI or SERVICIO, then appends SERVICIO and
            ' CONCEPTO as fixed entries. SERVICIO therefore appears exactly once, at the end, with
            ' its id as its caption. Array Contains uses the default case-sensitive equality, so
            ' Option Compare Text does not apply to this filter.
            For Each item As rubro In ClsEnumerados.Instancia.lst_Rubro.FindAll(Function(r) Not {"MERCADERI", "SERVICIO"}.Contains(r.id))
                listaComboBox.Add(New datoCadena With {.id = item.id, .valor = item.descripcion})
            Next
            listaComboBox.Add(New datoCadena With {.id = "SERVICIO", .valor = "SERVICIO"})
            listaComboBox.Add(New datoCadena With {.id = "CONCEPTO", .valor = "CONCEPTO"})
            ' The list shows the valor field and keeps id as the value. Its checked items are
            ' later cast back to datoCadena, so only datoCadena objects may be added here.
            ClsRep.AgregarCheckedListBox(X, Y, spcIzq.Panel1, 1, "clbCheckedListBox", "Seleccione", "valor", "id", listaComboBox, True)

            spcIzq.Panel1.AutoScroll = True
            ' The buttons are repositioned only when the filters overflow the panel. Placing them
            ' at Y and anchoring them top-left keeps them below the last filter, inside the
            ' scrollable area.
            If spcIzq.Panel1.VerticalScroll.Visible Then
                btnAceptar.Top = Y
                btnAceptar.Anchor = AnchorStyles.Top Or AnchorStyles.Left
                btnCancelar.Top = btnAceptar.Top
                btnCancelar.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            End If
            ' IIf returns Object, and the result is implicitly converted back to the String title.
            Me.Text = IIf(deClientes, "Ranking de Clientes", "Ranking de Vendedores")
            inicializar = False
        Else
            ' If any child control fails validation, nothing is loaded and the viewer keeps its
            ' current report.
            If Me.ValidateChildren Then
                Dim _Fecha1 As DateTimePicker = ClsRep.getControl(spcIzq.Panel1, "Fecha1", GetType(DateTimePicker))
                Dim _Fecha2 As DateTimePicker = ClsRep.getControl(spcIzq.Panel1, "Fecha2", GetType(DateTimePicker))
                Dim _SucursalSeleccionada As ComboBox = ClsRep.getControl(spcIzq.Panel1, "cbxSucursal1", GetType(ComboBox))
                Dim _cbxConciliado As ComboBox = ClsRep.getControl(spcIzq.Panel1, "cbxLogico1", GetType(ComboBox))
                ' This stays Nothing for the seller ranking. It is only dereferenced in the
                ' deClientes branch below.
                Dim _UsuarioSeleccionado As Telerik.WinControls.UI.RadDropDownList
                If deClientes = True Then
                    _UsuarioSeleccionado = ClsRep.getControl(spcIzq.Panel1, "cbxRadUsuarios1", GetType(Telerik.WinControls.UI.RadDropDownList))
                End If

                Dim clbCategoriaSeleccionada As CheckedListBox = ClsRep.getControl(spcIzq.Panel1, "clbClienteCat1", GetType(CheckedListBox))
                Dim txtImporteInferior As System.Windows.Forms.TextBox = ClsRep.getControl(spcIzq.Panel1, "txtNUMERO1", GetType(System.Windows.Forms.TextBox))
                Dim txtImporteSuperior As System.Windows.Forms.TextBox = ClsRep.getControl(spcIzq.Panel1, "txtNUMERO2", GetType(System.Windows.Forms.TextBox))

                Dim listadoCadenas As New List(Of datoCadena)
                ' This uses the form's own GetControl rather than ClsRep.getControl. If the list
                ' is not found, or nothing is checked, an empty list is passed on.
                Dim clbRubros = GetControl("clbCheckedListBox" & 1, GetType(CheckedListBox))
                If Not clbRubros Is Nothing AndAlso CType(clbRubros, CheckedListBox).CheckedItems.Count > 0 Then
                    listadoCadenas = CType(clbRubros, CheckedListBox).CheckedItems.Cast(Of Object)().Select(Function(item) CType(item, datoCadena)).ToList
                End If

                Dim listadoCategorias As New List(Of cliente_categoria)
                ' As with the rubros, an empty category list is passed when nothing is checked.
                ' The items must be cliente_categoria instances for the cast to succeed.
                If clbCategoriaSeleccionada IsNot Nothing AndAlso clbCategoriaSeleccionada.CheckedItems.Count > 0 Then
                    listadoCategorias = clbCategoriaSeleccionada.CheckedItems.Cast(Of Object)().Select(Function(item) CType(item, cliente_categoria)).ToList
                End If

                Dim RankingRep = New rptRankingVtaClienteRubro
                ' A hidden conciliation combo forces True. When the combo is visible, its
                ' SelectedValue is converted to Nullable(Of Boolean), so a Nothing value reaches
                ' the report as a value-less nullable.
                Dim conciliadoSeleccionado As Nullable(Of Boolean) = If(_cbxConciliado.Visible, CType(_cbxConciliado.SelectedValue, Nullable(Of Boolean)), True)

                ' SelectedItem.DataBoundItem is read without a null check, so a seller must be
                ' selected for the client ranking.
                If deClientes = True Then RankingRep.CargarDatosClientes(_Fecha1.Value, _Fecha2.Value, conciliadoSeleccionado, _SucursalSeleccionada.SelectedItem, listadoCadenas, _UsuarioSeleccionado.SelectedItem.DataBoundItem, listadoCategorias, txtImporteInferior.Text, txtImporteSuperior.Text)
                If deClientes = False Then RankingRep.CargarDatosVendedores(_Fecha1.Value, _Fecha2.Value, conciliadoSeleccionado, _SucursalSeleccionada.SelectedItem, listadoCadenas, listadoCategorias, txtImporteInferior.Text, txtImporteSuperior.Text)

                Me.ReportViewer1.Report = RankingRep
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only direct children of spcIzq.Panel1 are searched, so controls nested inside other
    ''' containers are not found. The type must match exactly, because GetType Is rejects
    ''' subclasses. Name comparison is case-insensitive under Option Compare Text, so
    ''' "CLBCHECKEDLISTBOX1" would also match. The first match is returned, otherwise Nothing.
    ''' </summary>
    Friend Function GetControl(ByVal nombre As String, ByVal tipo As Type) As Object
        For Each ctrl In spcIzq.Panel1.Controls
            If ctrl.GetType Is tipo AndAlso ctrl.Name = nombre Then
                Return ctrl
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "Reportes clientes"

    ''' <summary>
    ''' The first pass also shows the Excel button. Later passes either run the Excel export path,
    ''' when ExportaExcel is set, or load rptRankingCliente for the selected dates.
    ''' </summary>
    Public Sub RankingCliente()
        If inicializar = True Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            btnExcel.Visible = True
            Me.Text = "Ranking de Clientes"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If ExportaExcel Then
                ' The grid is added to the form while hidden, and only for the duration of the
                ' export. The Finally block clears it, disposes it and removes it again.
                dgvExportarExcel.Dock = DockStyle.Fill
                dgvExportarExcel.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                dgvExportarExcel.Visible = False
                Me.dgvExportarExcel.AutoGenerateColumns = True
                Me.Controls.Add(Me.dgvExportarExcel)
                Try
                    frmBP = CargarBarraDeProgreso()
                    ' The task is started and then polled on the UI thread, with
                    ' Application.DoEvents keeping the progress form responsive.
                    Dim tarea As Task = New Task(Sub()
                                                 End Sub)
                    tarea.Start()
                    ' A faulted task never reaches RanToCompletion, so the IsFaulted check is the
                    ' only way out of the loop on failure. Without it the loop would spin forever.
                    While Not tarea.Status = TaskStatus.RanToCompletion
                        Application.DoEvents()
                        ' Task.Exception is an AggregateException, which is why the handler below
                        ' prefers InnerException for the message.
                        If tarea.IsFaulted Then Throw tarea.Exception
                    End While
                    CerrarBarraDeProgreso(frmBP)

                    ' The user is only asked about exporting when the grid holds at least one row.
                    If dgvExportarExcel.Rows.Count > 0 Then
                        If MessageBox.Show("¿Exportar a Excel?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                            DataGridView2Excel(dgvExportarExcel)
                        End If
                    End If
                Catch ex As Exception
                    ' The progress form is closed here as well, because the exception can leave
                    ' the Try before the normal close runs.
                    CerrarBarraDeProgreso(frmBP)
                    MessageBox.Show("ha ocurrido un inconveniente." & vbNewLine & "Problema: " & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message), "Advertencia", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Finally
                    dgvExportarExcel.DataSource = Nothing
                    dgvExportarExcel.Dispose()
                    Me.Controls.Remove(Me.dgvExportarExcel)
                End Try
            Else
                Dim RankingRep = New rptRankingCliente
                RankingRep.CargarDatos(fecha1, fecha2)
                Me.ReportViewer1.Report = RankingRep
                Me.ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    Public Sub RankingProductos()
        If inicializar = True Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            SelectorCategoriaClientes(True, True, 50)
            Me.Text = "Ranking de Productos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            ' Categories come from the tvCategoriaClientes tree, which SelectorCategoriaClientes
            ' created during the first pass.
            Dim listadoCategorias As List(Of cliente_categoria) = getCategoriasClientesSeleccionados(Me.tvCategoriaClientes)
            Dim RankingRep = New rptRankingProductos(ClsVariablesSesion.Instancia)
            RankingRep.CargarDatos(fecha1, fecha2, Nothing, "", 0, listadoCategorias)
            Me.ReportViewer1.Report = RankingRep
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub ClientesSinDeuda()
        If inicializar = True Then
            AgrFiltrosClientesBelvitix()
            Me.Text = "Reporte de Clientes Sin Deuda"
            inicializar = False
        Else
            ' Failed validation aborts silently, before any report is built.
            If Not Me.ValidateChildren Then Exit Sub

            Dim clientesSinDeuda = New rptClientesSinDeuda(ClsVariablesSesion.Instancia)
            clientesSinDeuda.CargarDatos(getFiltrosClientesBelvitix())

            ' An empty result shows a notice and returns before the viewer is touched, so the
            ' previous report stays on screen.
            If clientesSinDeuda.CantidadFilas = 0 Then
                MessageBox.Show("No hay clientes sin deuda con los filtros elegidos.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Me.ReportViewer1.Report = clientesSinDeuda
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' This report has no filter stage. Every call clears inicializar, collapses the filter panel
    ''' and loads the full listing at once.
    ''' </summary>
    Public Sub ReporteListadoClientesPorLocalidad()
        Me.Text = "Listado de Clientes por localidad"
        inicializar = False
        Me.SplitContainer1.Panel1Collapsed = True
        Dim lista As New rptListadoClientesPorLocalidad
        lista.CargarDatos()
        Me.ReportViewer1.Report = lista
        Me.ReportViewer1.RefreshReport()
    End Sub
    Public Sub RemitosPendientesARemitirCliente()
        If inicializar = True Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Remitos Pendientes de Remitir"
            inicializar = False
        Else
            ' CargarFecha1Fecha2 fills fecha1 and fecha2 from the date pickers.
            CargarFecha1Fecha2(True)
            ' Only a reversed range is rejected, so equal dates are allowed. For example, Desde 10
            ' and Hasta 9 shows the warning, while 10 to 10 runs the report.
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim remitoRep = New rptRemitosRemitirClientes
            remitoRep.CargarDatos(fecha1, fecha2)
            Me.ReportViewer1.Report = remitoRep
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

#End Region

#Region "Reportes proveedores"
    ''' <summary>
    ''' Follows the same two-pass date-range pattern as the client version, but loads the supplier
    ''' report class.
    ''' </summary>
    Public Sub RemitosPendientesARemitirProveedores()
        If inicializar = True Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Remitos Pendientes de Remitir"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim remitoRep = New rptRemitosRemitirProveedores
            remitoRep.CargarDatos(fecha1, fecha2)
            Me.ReportViewer1.Report = remitoRep
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub
    ''' <summary>
    ''' The date range is checked for order before rptRemitosFacturaPendienteProveedor is loaded.
    ''' </summary>
    Public Sub RemitosProveedoresConFacturasPendientes()
        If inicializar = True Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Remitos con Facturas Pendientes"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim remitoRep = New rptRemitosFacturaPendienteProveedor
            remitoRep.CargarDatos(fecha1, fecha2)
            Me.ReportViewer1.Report = remitoRep
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

#End Region

#Region "Reportes importancia de clientes"
    ''' <summary>
    ''' rptClientesConVentas receives the session instance along with the validated date range.
    ''' </summary>
    Public Sub ClientesConVentas()
        If inicializar = True Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Listado de Clientes"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim clienteVentasRep = New rptClientesConVentas(ClsVariablesSesion.Instancia)
            clienteVentasRep.CargarDatos(fecha1, fecha2)
            Me.ReportViewer1.Report = clienteVentasRep
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub
#End Region

#Region "Reportes listados y salutaciones"

    Public Sub ReporteAniversarios()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Aniversarios de Clientes"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim salutacionRep = New rptSalutacion
            ' Anniversaries and birthdays share rptSalutacion. Only the code argument differs
            ' between them: "A" here, "C" in ReporteCumpleanos.
            salutacionRep.CargarDatos(fecha1, fecha2, "A", False)
            Me.ReportViewer1.Report = salutacionRep
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub
    Public Sub ReporteCumpleanos()
        If inicializar = True Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Cumpleaños de Clientes"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim salutacionRep = New rptSalutacion
            salutacionRep.CargarDatos(fecha1, fecha2, "C", False)
            Me.ReportViewer1.Report = salutacionRep
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub
    Public Sub ReporteClientesPorVendedor()
        If inicializar = True Then
            ' The first pass adds only the company-user combo, which the later pass reads as
            ' cbxUsuarios.
            AgrComboboxUsuariosEmpresa()
            Me.Text = "Clientes por Vendedor"
            inicializar = False
        Else
            Dim clientesXVendedor = New rptClientesPorVendedor(ClsVariablesSesion.Instancia)
            ' SelectedItem is passed without a check, so an empty selection reaches CargarDatos as
            ' Nothing.
            clientesXVendedor.CargarDatos(cbxUsuarios.SelectedItem)

            Me.ReportViewer1.Report = clientesXVendedor
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub
    ''' <summary>
    ''' The first pass sets only the title and adds no filters. The next call loads the report with
    ''' no parameters.
    ''' </summary>
    Public Sub ClientesSinVendedorAsignado()
        If inicializar = True Then
            Me.Text = "Clientes sin Vendedor Asignado"
            inicializar = False

        Else
            Dim clientesSinVendedor = New rptClientesSinVendedor(ClsVariablesSesion.Instancia)
            clientesSinVendedor.CargarDatos()
            Me.ReportViewer1.Report = clientesSinVendedor
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub
    Public Sub ReporteProfesion()
        If inicializar = True Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Profesiones de Clientes"
            inicializar = False
        Else
            ' The range is checked as in the other date reports before rptClienteProfesion is
            ' loaded.
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim clientesProfesionRep = New rptClienteProfesion
            clientesProfesionRep.CargarDatos(fecha1, fecha2)
            Me.ReportViewer1.Report = clientesProfesionRep
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

#End Region

#Region "Tarjetas"
    Public Sub FormulasTarjetas()
        If inicializar Then
            ' The first pass builds the card combo that the later pass reads as cbxTarjetas.
            ComboboxTarjetas(False)
            Me.Text = "Fórmulas de Tarjetas"
            inicializar = False
        Else
            ' A missing card selection is refused before the report is built, because CargarDatos
            ' receives the selected item directly.
            If cbxTarjetas.SelectedItem Is Nothing Then
                MessageBox.Show("Debe seleccionar una tarjeta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim formulasRep = New rptFormulasTarjetas
            formulasRep.CargarDatos(cbxTarjetas.SelectedItem)
            Me.ReportViewer1.Report = formulasRep
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub CuponesPendientesLiq()
        If inicializar = True Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Cupones Pendientes de Liquidación"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' rptCuponesPendientesLiq is loaded for the validated range, using the session
            ' instance.
            Dim conciliadoCaR = New rptCuponesPendientesLiq(ClsVariablesSesion.Instancia)
            conciliadoCaR.CargarDatos(fecha1, fecha2)
            Me.ReportViewer1.Report = conciliadoCaR
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub ReporteCuponesACobrar()
        If inicializar = True Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ' The flag is set before ComboConciliados creates the conciliation combo. Its second
            ' argument is the caption for the all-items choice.
            _siempreVisibleConciliado = True
            ComboConciliados("Cupones liquidados", "TODOS")
            Me.Text = "Cupones A Cobrar"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim cupones = New rptCuponesPendientesCobro(ClsVariablesSesion.Instancia)
            ' getConciliado supplies the combo's current choice as the third filter, after the
            ' date range has passed the order check.
            cupones.CargarDatos(fecha1, fecha2, getConciliado())
            Me.ReportViewer1.Report = cupones
            Me.ReportViewer1.RefreshReport()
        End If

    End Sub
#End Region

End Class
