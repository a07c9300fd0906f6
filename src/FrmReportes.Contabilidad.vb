Option Compare Text

Imports System.Math
Imports modEntities
Imports modFunciones
Imports Telerik.ReportViewer.WinForms

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The first call, while inicializar is set, only builds the filter controls. Every later call
    ''' validates the input and renders the report.
    ''' </summary>
    Public Overridable Sub BalanceSumasYSaldos()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboSucursales(True)
            ComboConciliados(, "AMBAS")
            ComboReal()
            CheckConSaldoArrastre(True)
            Me.Text = "Balance de Sumas y Saldos"
            ' Clearing the flag makes the next SeleccionarFuncion call, from Aceptar or Excel,
            ' take the report branch below instead of adding the filter controls again.
            inicializar = False
        Else
            'VALIDACION DE FECHAS
            CargarFecha1Fecha2()
            ' Dates are validated before the account dialog opens, so bad dates never prompt for
            ' accounts.
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim rep As New RptSumasYSaldos(ClsVariablesSesion.Instancia)
            ' The chosen accounts come back in the dialog's Tag as a List(Of cuenta), read below
            ' only when the result is OK.
            Dim dlgCta = New DlgLstCuenta(ClsVariablesSesion.Instancia, Nothing)
            dlgCta.Text = "Seleccione una o más cuentas, o cancele para listar todas"
            Dim cta As List(Of cuenta) = Nothing

            ' Cancelling leaves cta as Nothing, which lists every account.
            If dlgCta.ShowDialog() = DialogResult.OK Then
                cta = CType(dlgCta.Tag, List(Of cuenta))
            End If
            ' The dialog is disposed only after its Tag has been read, so the selection survives
            ' in cta.
            dlgCta.Dispose()
            ' chk.Checked is read from the shared checkbox field, and cta may be Nothing here when
            ' the dialog was cancelled.
            rep.CargarDatos(fecha1, fecha2, cta, chk.Checked, getConciliado(), Nothing, getReal())
            Me.ReportViewer1.Report = rep
            ' The report is assigned first and then refreshed, so the viewer renders the newly
            ' loaded report.
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' This has no date range. Its only input is one text field, added with number 1.
    ''' </summary>
    Public Sub OperacionInterna()
        If inicializar Then
            AgrTexto("Operacion Interna", 1, True)
            Text = "Operacion Interna"
            inicializar = False
        Else
            Dim rep As New rptOperacionInterna(ClsVariablesSesion.Instancia)
            ' The name ends in 1 to match the Nro passed to AgrTexto in the setup branch.
            Dim txtInt = GetControl("txtNumero1")
            Dim numero As Integer
            ' TryParse rejects empty text, non-digits and values beyond Integer. For example,
            ' "12a" and "3000000000" both show the message and build no report.
            If Integer.TryParse(CStr(txtInt.text), numero) Then
                rep.CargarDatos(numero)
                ReportViewer1.Report = rep
                ReportViewer1.RefreshReport()
            Else
                MessageBox.Show("El numero no es valido")
            End If
        End If
    End Sub

    Public Overridable Sub LibroMayorOPInt()
        ' True is passed as VerOp, the last argument to RptMayor.CargarDatos. LibroMayor below
        ' passes False and is otherwise identical.
        RepLibroMayor(True)
    End Sub

    Public Overridable Sub LibroMayor()
        RepLibroMayor(False)
    End Sub

    ''' <summary>
    ''' Unlike BalanceSumasYSaldos, accounts are not chosen in a dialog here but taken from
    ''' lstCuentasSeleccionadas, after the section added by SeccionSeleccionarCuentas.
    ''' </summary>
    Private Sub RepLibroMayor(ByVal VerOp As Boolean)
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados(, "AMBAS")
            ComboReal()
            CheckConSaldoArrastre(True)
            SeccionSeleccionarCuentas()
            Me.Text = "Libro Mayor"
            inicializar = False
        Else
            'VALIDACION DE FECHAS
            CargarFecha1Fecha2()
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' The ledger needs at least one chosen account. Otherwise the selection button is
            ' flagged and no report is built.
            If lstCuentasSeleccionadas IsNot Nothing AndAlso lstCuentasSeleccionadas.Any Then
                Dim rep As New RptMayor(ClsVariablesSesion.Instancia)
                rep.CargarDatos(fecha1, fecha2, lstCuentasSeleccionadas, chk.Checked, getConciliado, getReal, VerOp)
                Me.ReportViewer1.Report = rep
                Me.ReportViewer1.RefreshReport()
            Else
                ' The check covers the case where btnSeleccionarCuentas was never created, so
                ' setting the error cannot fail on a missing button.
                If Me.btnSeleccionarCuentas IsNot Nothing Then
                    Me.errorProviderCuentas.SetError(Me.btnSeleccionarCuentas, "Debe seleccionar al menos una cuenta")
                End If
            End If
        End If
    End Sub

    Public Sub clientesAFIP()
        If inicializar = True Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.Text = "Listado de Clientes para AFIP"
            CheckedListBoxPuntosVenta()

            Dim rep As New ClsReportes
            Dim Aliciva As New List(Of FuncUtiles.datoCadena)
            ' The identity Select copies the items from get_lst_iva(True) unchanged into Aliciva.
            Aliciva.AddRange(ClsEnumerados.Instancia.get_lst_iva(True).Select(Function(i) i))
            ' The VAT combo is placed from the bounds of clbPuntosVenta, so
            ' CheckedListBoxPuntosVenta must run first. "21" is its initial selection.
            rep.ComboCadena(X, clbPuntosVenta.Location.Y + clbPuntosVenta.Size.Height + 10, spcIzq.Panel1, 1, "Iva", Aliciva, "21", True)
            inicializar = False
            ' Exit Sub here skips the rest of the method, which holds nothing more than the End
            ' If.
            Exit Sub
        Else
            CargarFecha1Fecha2()
            ' Either an inverted range or no selected point of sale stops the report, and both
            ' share one message.
            If fecha1 > fecha2 Or getPuntosVentaSeleccionados.Count = 0 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta' o NO tiene Puntos de Venta seleccionados para filtrar.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            Else
                ' The combo is found by the name "cbxCadena1", built from the number 1 given to
                ' ComboCadena during setup.
                Dim cbx As ComboBox = ClsRep.getControl(spcIzq.Panel1, "cbxCadena" & 1, GetType(ComboBox))
                Dim rep As New rptClienteAFIP(ClsVariablesSesion.Instancia)
                ' SelectedValue passes through Double before it becomes Decimal.
                rep.CargarDatos(fecha1, fecha2, CDec(Convert.ToDouble(cbx.SelectedValue)), Nothing, getPuntosVentaSeleccionados)
                ReportViewer1.Report = rep
                ReportViewer1.RefreshReport()
            End If
        End If

    End Sub

    Public Sub InformeContadorZentanix()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ' The province list starts on the province of the session's branch locality.
            ClsRep.ComboProvincia(X, Y, spcIzq.Panel1, 1, "Provincia:", ClsVariablesSesion.Instancia.Sucursal.Localidad.provincia_id)
            ComboConciliados(, "AMBAS")
            Text = "Informe de Comprobante y Cobranza"
            inicializar = False
        Else
            ' Unlike the date reports above, this one does not compare fecha1 and fecha2, so an
            ' inverted range goes straight to the report.
            CargarFecha1Fecha2()
            Dim oProvincia As provincia = Nothing
            ' The lookup uses "cbxProvincia1", the name that matches number 1 passed to
            ' ComboProvincia in setup. If nothing by that name is found, the null check below
            ' leaves oProvincia as Nothing.
            Dim cbProvincia = ClsRep.getControl(spcIzq.Panel1, "cbxProvincia1", GetType(Telerik.WinControls.UI.RadDropDownList))
            ' Only a SelectedValue above zero counts as a chosen province. Anything else passes
            ' Nothing.
            If cbProvincia IsNot Nothing AndAlso CType(cbProvincia, Telerik.WinControls.UI.RadDropDownList).SelectedValue > 0 Then
                oProvincia = DirectCast(CType(cbProvincia, Telerik.WinControls.UI.RadDropDownList).SelectedItem.DataBoundItem, provincia)
            End If
            Dim rep As New rptInformeContador(ClsVariablesSesion.Instancia)
            rep.CargarDatos(fecha1, fecha2, getConciliado, 0, oProvincia)
            Me.ReportViewer1.Report = rep
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Overridable Sub ListadoRecibosFechaRecibo()
        ' The two public entry points differ only in the flag they pass, which reaches
        ' rptListadoRecibos.CargarDatos unchanged.
        ListadoRecibos(False)
    End Sub

    Public Overridable Sub ListadoRecibosFechaFact()
        ListadoRecibos(True)
    End Sub

    Public Sub ListadoRecibos(ByVal filtrarFechaFact As Boolean)
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados(, "AMBAS")
            ClsRep.ListaCategoriasCliente(X, Y, spcIzq.Panel1, 1, "Clientes de Categoría:")
            Me.Text = "Listado de Recibos"
            inicializar = False
        Else
            CargarFecha1Fecha2()

            ' The list is found by the name "clbClienteCat1", which matches number 1 given to
            ' ListaCategoriasCliente.
            Dim cbCC As CheckedListBox = ClsRep.getControl(spcIzq.Panel1, "clbClienteCat1", GetType(CheckedListBox))
            Dim lstClienteCat As New List(Of cliente_categoria)
            ' No checked category passes an empty list.
            If cbCC IsNot Nothing AndAlso cbCC.CheckedItems.Count > 0 Then
                ' CheckedItems is a non-generic collection, so it goes through Cast(Of Object)
                ' before each item is cast to cliente_categoria.
                lstClienteCat = cbCC.CheckedItems.Cast(Of Object).Select(Function(c) CType(c, cliente_categoria)).ToList()
            End If
            Dim rep As New rptListadoRecibos(ClsVariablesSesion.Instancia)
            rep.CargarDatos(fecha1, fecha2, getConciliado, filtrarFechaFact, lstClienteCat)
            ReportViewer1.Report = rep
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub LibroIvaCompra()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Text = "Libro Iva Compra"
            inicializar = False
        Else
            CargarFecha1Fecha2()
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim rep As New RptLibroIVACompra(ClsVariablesSesion.Instancia)
            ' Only the date range reaches this report. There are no other filters.
            rep.CargarDatos(fecha1, fecha2)
            Me.ReportViewer1.Report = rep
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub LibroIvaCompraNetos()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Text = "Libro Iva Compra Netos"
            inicializar = False
        Else
            CargarFecha1Fecha2()
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' The flow matches LibroIvaCompra and differs only in the report class that is built.
            Dim rep As New RptLibroIVACompraNetos(ClsVariablesSesion.Instancia)
            rep.CargarDatos(fecha1, fecha2)
            ReportViewer1.Report = rep
            ReportViewer1.RefreshReport()
        End If
    End Sub

End Class
