' Builds the report screens of this form, each public routine being called twice with the shared
' flag inicializar deciding the pass. On the first pass it adds filter controls to spcIzq.Panel1,
' sets the title and clears the flag. On the next pass it reads the filters, builds a report
' object and hands it to ReportViewer1. Most routines read their dates through CargarFecha1Fecha2
' into fecha1 and fecha2, while RankingVtaRubro reads its controls back by name. Option Compare
' Text makes the string "=" comparisons here ignore case, including the control-name match in
' GetControl.
Option Compare Text

Imports modEntities
Imports modFunciones

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

    Public Sub ReporteRetenciones()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ' The province combo starts with the current session branch's province already chosen,
            ' so a plain run reports on the local province.
            ClsRep.CheckComboProvincia(X, Y, spcIzq.Panel1, 1, "Provincia:", ClsVariablesSesion.Instancia.Sucursal.Localidad.provincia_id, True, False)
            Text = "Reporte Retenciones Aplicadas"
            inicializar = False
        Else
            ' Loads fecha1 and fecha2 from the two date pickers added on the first pass, so
            ' AgrFecha(1) and AgrFecha(2) must have run first.
            CargarFecha1Fecha2(True)
            ' A reversed range is refused here, before any report is built, and the form stays
            ' open for a retry.
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim todasProvincias As String = ""
            Dim cbx As Telerik.WinControls.UI.RadCheckedDropDownList
            ' The lookup is by name and type, so this string must match the name the province
            ' combo was created with; if nothing matches, cbx stays Nothing and the check below
            ' stops the run.
            cbx = ClsRep.getControl(spcIzq.Panel1, "cbxProvincia1", GetType(Telerik.WinControls.UI.RadCheckedDropDownList))
            If cbx IsNot Nothing Then
                todasProvincias = ClsRep.ObtenerSeleccionadosComoTexto(cbx)
            End If
            ' An empty string means either no province was checked or the combo was not found; in
            ' both cases the report is not built.
            If todasProvincias = "" Then
                MessageBox.Show("Debe seleccionar una o varias provincias", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim rpt As New rptRetencionesPercepciones
            rpt.CargarDatos(fecha1, fecha2, todasProvincias, Nothing)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub
    ''' <summary>
    ''' Unlike the routines with a "Desde"/"Hasta" check, this one passes whatever range the pickers
    ''' hold, even a reversed one.
    ''' </summary>
    Public Sub EstadisticasCompraClientes()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Text = "Reporte Estadistica de Compras/Frecuencia Categorizacion"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            Dim rpt As New rptEstadisticaCompraCliente
            rpt.CargarDatos(fecha1, fecha2)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub ClientesQueNoCompraron()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Text = "Reporte de Clientes que no compraron"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            Dim rpt As New rptClientesQueNoCompran(ClsVariablesSesion.Instancia)
            rpt.CargarDatos(fecha1, fecha2)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub ClientesDeudores()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Text = "Clientes Deudores"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            Dim rpt As New rptDeudores(ClsVariablesSesion.Instancia)
            ' The third argument is passed as a fixed 0 on every run; nothing on this screen lets
            ' the user change it.
            rpt.CargarDatos(fecha1, fecha2, 0)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub


    Public Sub RankingVtaCliente()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Text = "Ranking de Clientes"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            Dim rpt As New rptRankingVentaCliente(ClsVariablesSesion.Instancia)
            rpt.CargarDatos(fecha1, fecha2)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Both ranking entry points share RankingVtaRubro; the flag decides whether the vendor combo
    ''' is added and which load method the report uses.
    ''' </summary>
    Public Sub RankingVentasRubroCliente()
        RankingVtaRubro(True)
    End Sub
    Public Sub RankingVentasRubroVendedor()
        RankingVtaRubro(False)
    End Sub

    ''' <summary>
    ''' Unlike the other routines, this one creates its own ClsRep and adds every filter through it,
    ''' then on the second pass pulls each control back by name. The names it looks up ("Fecha1",
    ''' "cbxSucursal1", "txtNUMERO1" and so on) must match what the ClsRep helpers create.
    ''' </summary>
    Private Sub RankingVtaRubro(ByVal deClientes As Boolean)
        If inicializar Then
            ' A fresh ClsReportes is bound to this form on every first pass, replacing any
            ' instance an earlier screen left in ClsRep.
            ClsRep = New ClsReportes(Me)
            ClsRep.AgrFecha(X, Y, spcIzq.Panel1, 1, "Desde", Date.MinValue)
            ClsRep.AgrFecha(X, Y, spcIzq.Panel1, 2, "Hasta", Date.MinValue)
            ClsRep.ComboSucursal(X, Y, spcIzq.Panel1, 1, "Sucursal", 0, True)
            ClsRep.ComboLogico(X, Y, spcIzq.Panel1, 1, "Operaciones Conciliadas", True, True, "Ambas", True)
            If deClientes Then
                ClsRep.ComboboxUsuarioTelerik(X, Y, spcIzq.Panel1, 1, "Vendedor", True, True, 0)
            End If

            ClsRep.ListaCategoriasCliente(X, Y, spcIzq.Panel1, 1, "Clientes de Categoría:", False, False)
            ' The two amount bounds start as the text "1000" and "0", and both are later parsed
            ' with CDec, so any text that is not a number throws on Aceptar.
            ClsRep.AgregarTexto(X, Y, spcIzq.Panel1, 1, "Tope Inferior importe", True, 1000.ToString())
            ClsRep.AgregarTexto(X, Y, spcIzq.Panel1, 2, "Tope Superior importe", True, 0.ToString())

            ' The checkbox list holds every rubro with usa_precio_reventa = 1, followed by two
            ' fixed entries whose id and text are both "SERVICIO" and "CONCEPTO".
            Dim lisCheckedListBox As New List(Of modFunciones.FuncUtiles.datoCadena)
            'Agrega Rubros
            For Each rub As rubro In modEntities.ClsEnumerados.Instancia.lst_Rubro.FindAll(Function(pp) pp.usa_precio_reventa = 1)
                lisCheckedListBox.Add(New modFunciones.FuncUtiles.datoCadena() With {.id = rub.id, .valor = rub.descripcion})
            Next
            'Agrega opcion adicional de SERVICIO
            lisCheckedListBox.Add(New modFunciones.FuncUtiles.datoCadena() With {.id = "SERVICIO", .valor = "SERVICIO"})
            'Agrega opcion adicional de CONCEPTO
            lisCheckedListBox.Add(New modFunciones.FuncUtiles.datoCadena() With {.id = "CONCEPTO", .valor = "CONCEPTO"})

            ClsRep.AgregarCheckedListBox(X, Y, spcIzq.Panel1, 1, "clbCheckedListBox", "Seleccione", "valor", "id", lisCheckedListBox, True)

            spcIzq.Panel1.AutoScroll = True
            ' When the filters overflow the panel, the buttons are pinned at the final Y with
            ' top-left anchoring, so they sit below the last filter and scroll with the rest.
            If spcIzq.Panel1.VerticalScroll.Visible = True Then
                btnAceptar.Top = Y
                btnAceptar.Anchor = AnchorStyles.Left Or AnchorStyles.Top
                btnCancelar.Top = btnAceptar.Top
                btnCancelar.Anchor = AnchorStyles.Left Or AnchorStyles.Top
            End If

            Text = "Ranking de Clientes"
            inicializar = False
        Else
            ' ValidateChildren runs the Validating handlers of the child controls; if any of them
            ' fails, nothing is read and no report is built.
            If ValidateChildren() Then
                Dim picFecha1 As DateTimePicker = ClsRep.getControl(spcIzq.Panel1, "Fecha1", GetType(DateTimePicker))
                Dim picFecha2 As DateTimePicker = ClsRep.getControl(spcIzq.Panel1, "Fecha2", GetType(DateTimePicker))
                Dim cbxSucursal As ComboBox = ClsRep.getControl(spcIzq.Panel1, "cbxSucursal1", GetType(ComboBox))
                Dim cbxLogico As ComboBox = ClsRep.getControl(spcIzq.Panel1, "cbxLogico1", GetType(ComboBox))
                ' cbxUsuarios is only assigned for the client ranking and is only read in that
                ' branch.
                Dim cbxUsuarios As Telerik.WinControls.UI.RadDropDownList
                If deClientes Then
                    cbxUsuarios = ClsRep.getControl(spcIzq.Panel1, "cbxRadUsuarios1", GetType(Telerik.WinControls.UI.RadDropDownList))
                End If
                Dim clbCat As CheckedListBox = ClsRep.getControl(spcIzq.Panel1, "clbClienteCat1", GetType(CheckedListBox))
                Dim txtDesde As TextBox = ClsRep.getControl(spcIzq.Panel1, "txtNUMERO1", GetType(TextBox))
                Dim txtHasta As TextBox = ClsRep.getControl(spcIzq.Panel1, "txtNUMERO2", GetType(TextBox))

                Dim cbxTemplateVtaRubro = New List(Of modFunciones.FuncUtiles.datoCadena)
                Dim objClb As Object
                ' This uses the form's own GetControl, which searches the direct children of
                ' spcIzq.Panel1 for "clbCheckedListBox1".
                objClb = GetControl("clbCheckedListBox" & 1, GetType(CheckedListBox))
                If objClb IsNot Nothing AndAlso CType(objClb, CheckedListBox).CheckedItems.Count > 0 Then
                    ' When nothing is checked, the empty list created above is passed on;
                    ' otherwise each checked item is cast back to datoCadena.
                    cbxTemplateVtaRubro = (From rub As modFunciones.FuncUtiles.datoCadena In CType(objClb, CheckedListBox).CheckedItems).ToList
                End If

                Dim catCliSel As New List(Of cliente_categoria)
                If clbCat IsNot Nothing AndAlso clbCat.CheckedItems.Count > 0 Then
                    catCliSel = (From clC As cliente_categoria In clbCat.CheckedItems).ToList()
                End If

                Dim rpt As New rptRankingVtaClienteRubro
                Dim conciliados As Nullable(Of Boolean)
                ' When the conciliation combo is hidden, the filter is forced to True; otherwise
                ' SelectedValue is converted to Nullable(Of Boolean) and may arrive as Nothing.
                If cbxLogico.Visible Then
                    conciliados = cbxLogico.SelectedValue
                Else
                    conciliados = True
                End If

                If deClientes Then
                    ' The bounds are parsed here, e.g. the default text "1000" becomes 1000D and
                    ' "0" becomes 0D. The vendor is the object bound to the chosen dropdown item,
                    ' so the dropdown must have a selection.
                    rpt.CargarDatosClientes(picFecha1.Value, picFecha2.Value, conciliados, cbxSucursal.SelectedItem, cbxTemplateVtaRubro, cbxUsuarios.SelectedItem.DataBoundItem, catCliSel, CDec(txtDesde.Text), CDec(txtHasta.Text))
                Else
                    rpt.CargarDatosVendedores(picFecha1.Value, picFecha2.Value, conciliados, cbxSucursal.SelectedItem, cbxTemplateVtaRubro, catCliSel, CDec(txtDesde.Text), CDec(txtHasta.Text))
                End If

                ReportViewer1.Report = rpt
                ReportViewer1.RefreshReport()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Searches only the direct children of spcIzq.Panel1, in order, and returns the first one
    ''' whose type is exactly tipo and whose name matches. A subclass of tipo does not match, and
    ''' the result is Nothing when no control fits. The return type is Object, so callers cast the
    ''' result.
    ''' </summary>
    Friend Function GetControl(ByVal nombre As String, ByVal tipo As Type)
        Dim toRet As Object
        For Each ctr In spcIzq.Panel1.Controls
            If ctr.GetType() Is tipo AndAlso ctr.Name = nombre Then
                toRet = ctr
                Exit For
            End If
        Next
        Return toRet
    End Function
    Public Sub RankingCliente()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ' Only this ranking shows the Excel button; the ExportaExcel flag checked below
            ' decides which path the second pass takes.
            btnExcel.Visible = True
            Text = "Ranking de Clientes"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If ExportaExcel = True Then
                'Agregado
                dgvExportarExcel.Dock = DockStyle.Fill
                dgvExportarExcel.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                dgvExportarExcel.Visible = False
                dgvExportarExcel.AutoGenerateColumns = True
                ' The hidden grid is added to the form so it can be filled and then read by the
                ' export helper.
                Me.Controls.Add(dgvExportarExcel)
                Try
                    frmBP = FuncUtiles.CargarBarraDeProgreso()
                    ' getRankClientesExcel runs on a thread-pool task while this thread waits
                    ' below.
                    Dim llamado As New Task(AddressOf getRankClientesExcel)
                    llamado.Start()
                    'hasta que no terminen los procesos no continúa
                    While llamado.Status <> TaskStatus.RanToCompletion
                        Application.DoEvents()
                        If llamado.IsFaulted Then Throw llamado.Exception
                    End While
                    FuncUtiles.CerrarBarraDeProgreso(frmBP)
                    ' Export is only offered when the grid actually received rows.
                    If dgvExportarExcel.Rows.Count > 0 Then
                        If MessageBox.Show("¿Exportar a Excel?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                            FuncUtiles.DataGridView2Excel(dgvExportarExcel)
                        End If
                    End If
                Catch ex As Exception
                    FuncUtiles.CerrarBarraDeProgreso(frmBP)
                    MessageBox.Show("ha ocurrido un inconveniente." & Chr(13) & Chr(10) _
                        & "Problema: " & If(ex.InnerException, ex).Message, "Advertencia", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Finally
                    'Liberación de recursos del DGV
                    dgvExportarExcel.DataSource = Nothing
                    dgvExportarExcel.Dispose()
                    Me.Controls.Remove(dgvExportarExcel)
                End Try

            Else
                Dim rpt As New rptRankingCliente
                rpt.CargarDatos(fecha1, fecha2)
                ReportViewer1.Report = rpt
                ReportViewer1.RefreshReport()
            End If
        End If
    End Sub

    Public Sub RankingProductos()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ' Adds the client-category tree that is read back into catCliSel on the next pass.
            SelectorCategoriaClientes(True, True, 50)
            Text = "Ranking de Productos"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            ' The categories checked in the tree become a filter list for the product ranking.
            Dim catCliSel As List(Of cliente_categoria) = getCategoriasClientesSeleccionados(tvCategoriaClientes)

            Dim rpt As New rptRankingProductos(ClsVariablesSesion.Instancia)
            ' Besides the dates and the categories, every other argument is passed as a fixed
            ' value from this screen.
            rpt.CargarDatos(fecha1, fecha2, Nothing, "", 0, catCliSel)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' This report has no filters, so it loads in a single call: the left panel is collapsed and
    ''' the flag is cleared without a second pass.
    ''' </summary>
    Public Sub ClientesSinDeuda()
        Text = "Reporte de Clientes Sin Deuda"
        inicializar = False
        SplitContainer1.Panel1Collapsed = True
        Dim rpt As New rptClientesSinDeuda(ClsVariablesSesion.Instancia)
        rpt.CargarDatos()
        ReportViewer1.Report = rpt
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Like ClientesSinDeuda, this report loads at once with no filters and the filter panel
    ''' hidden.
    ''' </summary>
    Public Sub ReporteListadoClientesPorLocalidad()
        Text = "Listado de Clientes por localidad"
        inicializar = False
        SplitContainer1.Panel1Collapsed = True
        Dim rpt As New rptListadoClientesPorLocalidad
        rpt.CargarDatos()
        ReportViewer1.Report = rpt
        ReportViewer1.RefreshReport()
    End Sub

    Public Sub RemitosPendientesARemitirCliente()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Text = "Remitos Pendientes de Remitir"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim rpt As New rptRemitosRemitirClientes
            rpt.CargarDatos(fecha1, fecha2)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub
    Public Sub RemitosPendientesARemitirProveedores()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Text = "Remitos Pendientes de Remitir"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim rpt As New rptRemitosRemitirProveedores
            rpt.CargarDatos(fecha1, fecha2)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub
    Public Sub RemitosProveedoresConFacturasPendientes()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Text = "Remitos con Facturas Pendientes"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim rpt As New rptRemitosFacturaPendienteProveedor
            rpt.CargarDatos(fecha1, fecha2)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub
    Public Sub ClientesConVentas()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Text = "Listado de Clientes"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim rpt As New rptClientesConVentas(ClsVariablesSesion.Instancia)
            rpt.CargarDatos(fecha1, fecha2)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub ReporteAniversarios()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Text = "Aniversarios de Clientes"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim rpt As New rptSalutacion
            ' The same report class serves both anniversaries and birthdays; only the "A" or "C"
            ' code differs from ReporteCumpleanos.
            rpt.CargarDatos(fecha1, fecha2, "A", False)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub
    Public Sub ReporteCumpleanos()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Text = "Cumpleaños de Clientes"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim rpt As New rptSalutacion
            ' Same call as ReporteAniversarios, with the code "C" instead of "A".
            rpt.CargarDatos(fecha1, fecha2, "C", False)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub ReporteClientesPorVendedor()
        If inicializar Then
            ' Instead of date pickers, this screen only adds a combo of the company's users.
            AgrComboboxUsuariosEmpresa()
            Text = "Clientes por Vendedor"
            inicializar = False
        Else
            Dim rpt As New rptClientesPorVendedor(ClsVariablesSesion.Instancia)
            ' The selected user is passed as it is; a run with nothing selected passes Nothing.
            rpt.CargarDatos(cbxUsuarios.SelectedItem)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub

End Class
