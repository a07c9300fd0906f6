' Builds and shows reports on delivery notes, suppliers, creditors, accounts payable, withholdings
' and customer statistics, with one public method per report. Each method runs in two phases keyed
' on the shared inicializar flag. The first call adds the filter controls, sets the caption and
' clears the flag. Later calls read the filters (fecha1/fecha2 through CargarFecha1Fecha2,
' getConciliado, getReal, combos), load a report object through CargarDatos, assign it to
' ReportViewer1 and refresh. The two delivery-note reports share the deposit and user combo
' handlers, which fill the txtTexto box with the selected seller's data. Option Compare Text makes
' string comparisons here case-insensitive, including the empty-province check.
Option Compare Text
Imports modWebServices
Imports modPermisos
Imports modEstilos
Imports modEntities
Imports modFunciones
Imports Telerik.ReportViewer.WinForms
Imports Telerik.WinControls.UI
Imports modFiscal
Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form



#Region "Remitos"


    ''' <summary>
    ''' First phase builds the deposit combo and, through the deposit handler, the seller combo and
    ''' text box; later calls load the preprinted delivery note for the chosen deposit.
    ''' </summary>
    Public Sub RemitoDistrBelvitix()
        If inicializar Then
            ComboDepositos(False, False)
            ' The handler is attached and then called directly while inicializar is still True,
            ' because only then does it create the seller combo and txtTexto; clearing the flag
            ' first would leave them uncreated.
            AddHandler cbxDepositos.SelectedValueChanged, AddressOf cbxDeposito_SelectedValueChanged
            cbxDeposito_SelectedValueChanged(Nothing, Nothing)


            ' Height is set only after the deposit handler has created txtTexto.
            If txtTexto IsNot Nothing Then txtTexto.Height = 90
            inicializar = False
            Me.Text = "Remito Preimpreso"
        Else
            Dim rpt As New rptRemitoDistrBelvitix


            Dim _IDDeposito As Integer
            Dim texto As String = ""
            If cbxDepositos IsNot Nothing Then
                ' With no deposit selected the Integer stays 0 and the check below shows no
                ' report.
                _IDDeposito = cbxDepositos.SelectedValue
            End If
            ' The free text comes from the control named txtTEXTO1 in the left panel; if it is not
            ' found the text stays empty.
            Dim txtoTXT As System.Windows.Forms.TextBox = ClsRep.getControl(spcIzq.Panel1, "txtTEXTO1", GetType(System.Windows.Forms.TextBox))
            If txtoTXT IsNot Nothing Then texto = txtoTXT.Text

            If _IDDeposito > 0 Then
                ' Same call as the grouped/detailed variant except that the second and fifth
                ' arguments are True here.
                rpt.CargarDatos(_IDDeposito, True, texto, False, True)
                ReportViewer1.Report = rpt
                ReportViewer1.RefreshReport()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Keeps only the selected deposit's entity entries marked as owner. With more than one owner
    ''' it shows a seller combo; with one or none it hides the combo and uses that owner's deposit
    ''' user.
    ''' </summary>
    Private Sub cbxDeposito_SelectedValueChanged(sender As Object, e As EventArgs) Handles cbxDeposito.SelectedValueChanged
        If cbxDepositos.SelectedItem IsNot Nothing Then
            Dim _DE = DirectCast(cbxDepositos.SelectedItem, deposito).lst_DepositoEntidad
            Dim lst = (From l In _DE Where l.es_propietario = True Select l).ToList

            Dim _Usuario As usuario = Nothing
            ' Label, text box and seller handler are created only in the first phase; the callers
            ' clear inicializar right after, so this runs once per report setup.
            If inicializar Then
                AgrComboboxUsuariosEmpresa(New List(Of usuario))
                lblUsuarios.Text = "Vendedor:"
                txtTexto = ClsRep.AgregarTexto(X, Y, spcIzq.Panel1, 1, "Destinatario", False, "")
                AddHandler cbxUsuarios.SelectedValueChanged, AddressOf cbxUsuario_SelectedValueChanged
            End If

            ' Sellers are found by joining the owner entries with the session branch's user-branch
            ' list on sucursal_id, keeping only the rows whose usuario_id equals the deposit's
            ' user.
            If lst.Count > 1 Then
                Dim lstUsuario = (From l In lst
                        Join l1 In ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal On l1.sucursal_id Equals l.deposito.sucursal_id
                        Where l1.usuario_id = l.deposito.usuario_id
                        Select l1.usuario).ToList
                ' DataSource is cleared before the members are set and the new list is bound, so
                ' the combo rebinds cleanly when the deposit changes.
                cbxUsuarios.DataSource = Nothing
                With cbxUsuarios
                    .DisplayMember = "ApeyNom"
                    .ValueMember = "id"
                    .DataSource = lstUsuario
                End With
                lblUsuarios.Visible = True
                cbxUsuarios.Visible = True
                ' In this branch _Usuario stays Nothing, so the text box is filled by the seller
                ' handler from the combo's current item instead.
                cbxUsuario_SelectedValueChanged(Nothing, Nothing)
            Else
                If lblUsuarios IsNot Nothing Then lblUsuarios.Visible = False
                If cbxUsuarios IsNot Nothing Then cbxUsuarios.Visible = False
                ' FirstOrDefault returns Nothing when the deposit has no owner entries, and then
                ' the text box is left unchanged.
                _Usuario = (From l In lst Select l.deposito.usuario).FirstOrDefault()

            End If

            If _Usuario IsNot Nothing Then
                cargarObservacionRemito(_Usuario)
            End If
        End If
    End Sub


    Private Sub cbxUsuario_SelectedValueChanged(sender As Object, e As EventArgs) Handles cbxUsuario.SelectedValueChanged
        If cbxUsuarios.SelectedItem IsNot Nothing Then
            ' SelectedItem is one of the usuario objects bound in the deposit handler.
            Dim _Usuario As usuario = cbxUsuarios.SelectedItem
            cargarObservacionRemito(_Usuario)
        End If
    End Sub


    ''' <summary>
    ''' Replaces the whole text box content with four lines: seller name, DNI, CUIL and an open
    ''' "Localidad: " line. A nro_documento of 0 prints "DNI: " with no number rather than "DNI: 0".
    ''' Nothing happens if txtTexto was never created.
    ''' </summary>
    Private Sub cargarObservacionRemito(vendedor As usuario)
        If txtTexto IsNot Nothing Then
            txtTexto.Text = $"Vendedor: {vendedor.ApeyNom} " & vbNewLine

            If vendedor.nro_documento <> 0 Then
                txtTexto.Text += $"DNI: {vendedor.nro_documento} " & vbNewLine
            Else
                txtTexto.Text += "DNI: " & vbNewLine
            End If

            txtTexto.Text += $"CUIL: {vendedor.cuil}" & vbNewLine

            txtTexto.Text += "Localidad: "
        End If
    End Sub

    ''' <summary>
    ''' Same setup as the preprinted delivery note; on later calls it asks whether to print grouped
    ''' by product or detailed per stock unit before loading.
    ''' </summary>
    Public Sub RemitoDepositoAgrupadoDetallado()
        If inicializar Then
            ComboDepositos(False, False)
            AddHandler cbxDepositos.SelectedValueChanged, AddressOf cbxDeposito_SelectedValueChanged
            cbxDeposito_SelectedValueChanged(Nothing, Nothing)


            If txtTexto IsNot Nothing Then txtTexto.Height = 90
            Me.Text = "Remito Preimpreso Agrupado/Detallado"
            inicializar = False
        Else
            Dim rpt As New rptRemitoDistrBelvitix


            Dim _IDDeposito As Integer
            Dim texto As String = ""
            If cbxDepositos IsNot Nothing Then
                _IDDeposito = cbxDepositos.SelectedValue
            End If
            Dim txtoTXT As System.Windows.Forms.TextBox = ClsRep.getControl(spcIzq.Panel1, "txtTEXTO1", GetType(System.Windows.Forms.TextBox))
            If txtoTXT IsNot Nothing Then texto = txtoTXT.Text

            If _IDDeposito > 0 Then
                ' Yes is relabelled "Agrupado" and No "Detallado"; Cancel or closing the dialog
                ' prints nothing.
                Dim f As New FrmConfirmar("Indique si desea imprimir el remito agrupando las lineas por producto, o detallado mostrando el ID de cada unidad de stock.",
                                          "", MessageBoxButtons.YesNoCancel, MessageBoxDefaultButton.Button2, False, False)

                f.SetTextoBoton1("Agrupado")
                f.SetTextoBoton2("Detallado")
                ClsEstilo.AplicarEstilo(f, ClsVariablesSesion.Instancia)
                Dim result = f.ShowDialog()
                ' The dialog is disposed once its result has been read.
                f.Dispose()
                If result = DialogResult.Yes Or result = DialogResult.No Then
                    Dim agrupado As Boolean = (result = DialogResult.Yes)
                    ' The fourth argument is the inverse of agrupado, so choosing Detallado sends
                    ' True; the second and fifth arguments are False, unlike the preprinted
                    ' variant.
                    rpt.CargarDatos(_IDDeposito, False, texto, Not agrupado, False)
                    ReportViewer1.Report = rpt
                    ReportViewer1.RefreshReport()
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Refills the cash-box combo for the branch selected in cbxSucursal, passing its SelectedValue
    ''' unchanged.
    ''' </summary>
    Private Sub cbxSucursal_SelectedValueChanged_ActualizarCajas(sender As Object, e As EventArgs)
        If cbxSucursal IsNot Nothing Then
            AgrComboboxCajas(cbxSucursal.SelectedValue, True)
        End If
    End Sub

    ''' <summary>
    ''' Proveedores
    ''' </summary>
    Public Sub Proveedores()
        ' The only filter is the reconciled/unreconciled/both combo, read back through
        ' getConciliado.
        If inicializar Then
            ComboConciliados("", "AMBAS")


            Me.Text = "Listado de Proveedores"
            inicializar = False
        Else
            Dim rpt As New rptProveedores
            rpt.CargarDatos(getConciliado())
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub Acreedores()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()

            Me.Text = "Listado de Acreedores"
            inicializar = False
        Else
            ' Fills fecha1 and fecha2 from the date pickers; these fields must be set before
            ' CargarDatos is called.
            CargarFecha1Fecha2(True)

            Dim rpt As New rptAcreedores(ClsVariablesSesion.Instancia)


            ' Passes the date range, the reconciliation filter and getReal, in that order.
            rpt.CargarDatos(fecha1, fecha2, getConciliado(), getReal)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub ReportePagosPendientes()
        If inicializar Then
            Me.Text = "Pagos Pendientes de Confirmación"
            inicializar = False
        Else
            ' No filters: the report loads with no arguments.
            Dim rpt As New rptPagosPendientes
            rpt.CargarDatos()
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub ReporteRemitosPendientes()
        If inicializar Then
            Me.Text = "Remitos Pendientes"
            inicializar = False
        Else
            Dim rpt As New rptRemitosPendientes(ClsVariablesSesion.Instancia)
            ' Nothing is passed as the only argument.
            rpt.CargarDatos(Nothing)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub CuentasAPagar()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()

            Me.Text = "Cuentas a Pagar"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            Dim rpt As New rptCuentasAPagar(ClsVariablesSesion.Instancia)


            ' Same filter set and argument order as the creditors report.
            rpt.CargarDatos(fecha1, fecha2, getConciliado(), getReal())
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub
    Public Sub CuentasAPagarComisiones()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()

            Me.Text = "Cuentas a Pagar por Ordenes de Beneficio"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            ' Example: Desde 10th, Hasta 5th gives fecha1 > fecha2, so a warning is shown and no
            ' report is loaded; equal dates pass.
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' The previous cursor is restored in Finally, so it comes back even if loading the
            ' report throws.
            Dim cursorAnterior = Me.Cursor
            Me.Cursor = Cursors.WaitCursor
            Try
                Dim rpt As New rptCuentasAPagarComisiones(ClsVariablesSesion.Instancia)


                rpt.CargarDatos(fecha1, fecha2, getConciliado(), getReal())
                ReportViewer1.Report = rpt
                ReportViewer1.RefreshReport()
            Finally
                Me.Cursor = cursorAnterior
            End Try
        End If
    End Sub
    Public Sub CuentasAPagarProveedor()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()

            Me.Text = "Cuentas a Pagar por Proveedor"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            ' Same wait-cursor pattern as the commissions report, but without the date-order
            ' check.
            Dim cursorAnterior = Me.Cursor
            Me.Cursor = Cursors.WaitCursor
            Try
                Dim rpt As New rptComprasPorProveedor(ClsVariablesSesion.Instancia)
                rpt.CargarDatos(fecha1, fecha2, getConciliado(), getReal())
                ReportViewer1.Report = rpt
                ReportViewer1.RefreshReport()
            Finally
                Me.Cursor = cursorAnterior
            End Try
        End If
    End Sub

    Public Sub ReporteComprobantesProveedores()
        If inicializar Then
            ' Adds a single date picker, the invoice-type tree and the reconciliation combo;
            ' fecha1/fecha2 are still read through CargarFecha1Fecha2.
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

            Dim lstTipos As New List(Of String)
            ' The empty list created above is replaced by the types checked in trvTiposFactura.
            lstTipos = getTiposFacturaSeleccionados(trvTiposFactura)

            Dim rpt As New rptComporobantesProveedores(ClsVariablesSesion.Instancia)
            rpt.CargarDatos(fecha1, fecha2, lstTipos, getConciliado())
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub


    Public Sub ReporteRetenciones()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ' The province checklist starts with the session branch's province preselected.
            ClsRep.CheckComboProvincia(X, Y, spcIzq.Panel1, 1, "Provincia:", ClsVariablesSesion.Instancia.Sucursal.Localidad.provincia_id, True, False)

            Me.Text = "Reporte Retenciones Aplicadas"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim strProvincias As String = ""
            Dim cbxProvincia As RadCheckedDropDownList = ClsRep.getControl(spcIzq.Panel1, "cbxProvincia1", GetType(RadCheckedDropDownList))
            If cbxProvincia IsNot Nothing Then
                ' The checked provinces are turned into a single string that is passed as-is to
                ' the report.
                strProvincias = ClsRep.ObtenerSeleccionadosComoTexto(cbxProvincia)
            End If

            ' An empty selection stops with a warning before any report is built.
            If strProvincias = "" Then
                MessageBox.Show("Debe seleccionar una o varias provincias", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If


            Dim rpt As New rptRetencionesPercepciones
            ' The last argument is passed as Nothing.
            rpt.CargarDatos(fecha1, fecha2, strProvincias, Nothing)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub
    ''' <summary>
    ''' Estadisticas
    ''' </summary>
    Public Sub EstadisticasCompraClientes()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Reporte Estadistica de Compras/Frecuencia Categorizacion"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            ' Only the date range is passed.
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
            Me.Text = "Reporte de Clientes que no compraron"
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
            Me.Text = "Clientes Deudores"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            Dim rpt As New rptDeudores(ClsVariablesSesion.Instancia)

            ' A constant 0 is passed as the third argument after the dates.
            rpt.CargarDatos(fecha1, fecha2, 0)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub RankingVtaCliente()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Ranking de Clientes"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)

            ' Loads the ranking for fecha1 to fecha2 with no other filter.
            Dim rpt As New rptRankingVentaCliente(ClsVariablesSesion.Instancia)
            rpt.CargarDatos(fecha1, fecha2)
            ReportViewer1.Report = rpt
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub RankingVentasRubroCliente()
        ' Both ranking entries share RankingVtaRubro: True for the client variant, False for the
        ' seller variant.
        RankingVtaRubro(True)
    End Sub
    Public Sub RankingVentasRubroVendedor()
        RankingVtaRubro(False)
    End Sub

#End Region

End Class
