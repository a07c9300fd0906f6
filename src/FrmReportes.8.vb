Option Compare Text

Imports System.Math
Imports modEntities
Imports modFunciones
Imports Telerik.ReportViewer.WinForms

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form


    Private Sub AcomodarFiltrosClientesBelvitix()
        If lstFiltrosBelvitix Is Nothing Then Exit Sub
        Dim spc = spcIzq.Panel1
        Dim cantFiltros As Integer = lstFiltrosBelvitix.Count
        Dim cantFiltrosExpandidos As Integer = lstFiltrosBelvitix.Where(Function(f) f.Expandido).Count

        Dim anchoDisp As Integer = spc.ClientSize.Width - X - spc.Padding.Right - 15
        Dim altoDispBotones As Integer = 8 + btnAceptar.Height + 8
        Dim altoFilMin As Integer = 60

        ' The guard keeps the division from running with zero expanded filters, which leaves the
        ' 60 minimum in place.
        If cantFiltrosExpandidos > 0 Then
            Dim altoBtnExpandir As Integer = 36 * cantFiltros - 10
            Dim altoListasMin As Integer = (lstFiltrosBelvitix(0).AltoSinLista - 26) * cantFiltrosExpandidos
            ' Splits the height left under the filters evenly among the expanded ones, with
            ' integer division and a floor of 60. For example, a panel 600 high, yFiltrosBelvitix
            ' 100, a 23-high button, 3 filters, 2 of them expanded and AltoSinLista 66 give (600 -
            ' 100 - 39 - 98 - 80) \ 2 = 141.
            altoFilMin = Max(altoFilMin, (spc.ClientSize.Height - yFiltrosBelvitix - altoDispBotones - altoBtnExpandir - altoListasMin) \ cantFiltrosExpandidos)
        End If

        ' Layout stays suspended while every filter and both buttons move, so the panel lays out
        ' once at the end.
        spc.SuspendLayout()

        ' AutoScrollPosition.Y is zero or negative once the panel scrolls, so adding it turns the
        ' logical offset into the on-screen Top the child controls need.
        Dim yAbs As Integer = yFiltrosBelvitix + spc.AutoScrollPosition.Y
        For Each fil In lstFiltrosBelvitix
            fil.Acomodar(X, yAbs, anchoDisp, altoFilMin)
            yAbs = fil.Bottom + 10
        Next

        ' Takes back the 10 gap added after the last filter and leaves 8 between that filter and
        ' the buttons.
        btnAceptar.Top = yAbs - 10 + 8
        btnCancelar.Top = btnAceptar.Top

        spc.ResumeLayout()
    End Sub

    Private Sub UbicarBotonesDebajoDeFiltros()
        spcIzq.Panel1.AutoScroll = True

        ' With Top|Left anchors the buttons scroll with the filters instead of staying pinned to
        ' the bottom edge of the panel.
        btnAceptar.Anchor = AnchorStyles.Top Or AnchorStyles.Left
        btnCancelar.Anchor = AnchorStyles.Top Or AnchorStyles.Left

        ' Y is a logical offset, so the current scroll offset is added as it is in
        ' AcomodarFiltrosClientesBelvitix.
        btnAceptar.Top = Y + spcIzq.Panel1.AutoScrollPosition.Y
        btnCancelar.Top = btnAceptar.Top
    End Sub

    Protected Overloads Sub CargarFecha1Fecha2(Optional ByVal soloFecha As Boolean = True)
        ' Option Compare Text makes these name checks case-insensitive. A date control that is
        ' missing leaves the field with the value from the previous call. FechaAmigable1 sets both
        ' dates, and AgrFechaAnio sets only fecha1.
        For Each ctl As Control In spcIzq.Panel1.Controls
            If ctl.Name = "Fecha1" Then
                fecha1 = DirectCast(ctl, DateTimePicker).Value
            ElseIf ctl.Name = "Fecha2" Then
                fecha2 = DirectCast(ctl, DateTimePicker).Value
            ElseIf ctl.Name = "FechaAmigable1" Then
                fecha1 = DirectCast(ctl, UC_FechaAmigable.UcFechaAmigable).FechaDesde
                fecha2 = DirectCast(ctl, UC_FechaAmigable.UcFechaAmigable).FechaHasta
            ElseIf ctl.Name = "AgrFechaAnio" Then
                fecha1 = DirectCast(ctl, DateTimePicker).Value
            End If
        Next
        ' Dropping the time part makes the callers' fecha1 > fecha2 check compare whole days.
        If soloFecha Then
            fecha1 = fecha1.Date
            fecha2 = fecha2.Date
        End If

        ' Only fecha1 is checked against the role limit. The exception escapes before any report
        ' is built.
        If Not rol_restriccion.ValidarFechaConsulta(fecha1) Then
            Throw New FechaFueraDeLimiteException()
        End If
    End Sub

    Private Sub LimitarCalendariosConsultaHistorica()
        Dim fMin = rol_restriccion.FechaMinimaConsulta()
        If fMin.HasValue Then
            For Each ctl As Control In spcIzq.Panel1.Controls
                ' Only DateTimePickers whose name starts with Fecha are limited. FechaAmigable1 is
                ' not a DateTimePicker, and AgrFechaAnio does not match the prefix.
                If TypeOf ctl Is DateTimePicker AndAlso ctl.Name.StartsWith("Fecha") Then
                    DirectCast(ctl, DateTimePicker).MinDate = fMin.Value
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Searches only the direct children of Panel1, ignores case, and returns the first match or
    ''' Nothing.
    ''' </summary>
    Private Function GetControl(ByVal nombre As String) As Control
        For Each ctl As Control In spcIzq.Panel1.Controls
            If ctl.Name.ToLower = nombre.ToLower Then
                Return ctl
            End If
        Next
        Return Nothing
    End Function

    Protected Function getConciliado() As Boolean?
        Dim conciliado As Boolean?
        If cbxConciliados IsNot Nothing AndAlso cbxConciliados.Visible Then
            Select Case cbxConciliados.Text
                Case "SI"
                    conciliado = True
                Case "NO"
                    conciliado = False
                Case Else
                    conciliado = Nothing
            End Select
        Else
            'El parametro REPORTE_DEFECTO solo aplica para el combo de Conciliados
            Dim valorDefecto As String = parametro.GetValor("REPORTE_DEFECTO", "True", "Por defecto que van a mostrar los reportes, Conciliado, No Conciliado, Ambos. Los parametros validos son, True, False, Nothing")
            If valorDefecto.Contains("True") Then
                conciliado = True
            ElseIf valorDefecto.Contains("False") Then
                conciliado = False
            Else
                conciliado = Nothing
            End If
        End If
        Return conciliado
    End Function

    Protected Function getReal() As Boolean?
        Dim ver As Boolean?
        If cbxReal IsNot Nothing AndAlso cbxReal.Visible Then
            Select Case cbxReal.Text
                Case "SI"
                    ver = True
                Case "NO"
                    ver = False
                Case Else
                    ver = Nothing
            End Select
        Else
            ' With no visible combo, only real entries are requested.
            ver = True
        End If
        Return ver
    End Function

    Protected Function getSucursales() As List(Of sucursal)
        Dim sucursales As New List(Of sucursal)
        For Each i In clbSucurales.CheckedItems
            sucursales.Add(CType(i, sucursal))
        Next
        Return sucursales
    End Function

    Protected Function getPuntosVentaSeleccionados() As List(Of pto_vta)
        Dim puntosVenta As New List(Of pto_vta)
        For Each i In clbPuntosVenta.CheckedItems
            puntosVenta.Add(CType(i, pto_vta))
        Next
        Return puntosVenta
    End Function

    Protected Function getFiltrosClientesBelvitix() As ClsFiltrosClientesBelvitix
        Dim filtros As New ClsFiltrosClientesBelvitix

        ' A filter that is absent or fully checked leaves its property unset, so that criterion
        ' adds no restriction.
        If Not TodosTildados(filLocalidadesBelvitix) Then
            filtros.localidadIds = filLocalidadesBelvitix.
                Seleccionados(Of ClsFiltrosClientesBelvitix.Opcion(Of Integer))().
                Select(Function(o) o.id).
                ToList()
        End If
        If Not TodosTildados(filConveniosBelvitix) Then
            filtros.convenios = filConveniosBelvitix.
                Seleccionados(Of ClsFiltrosClientesBelvitix.Opcion(Of String))().
                Select(Function(o) o.id).
                ToList()
        End If
        If Not TodosTildados(filVendedoresBelvitix) Then
            filtros.vendedorIds = filVendedoresBelvitix.
                Seleccionados(Of usuario)().
                Select(Function(u) u.id).
                ToList()
        End If

        Return filtros
    End Function

    Private Shared Function TodosTildados(fil As ListaFiltroBelvitix) As Boolean
        ' b) si se dejan todos sin tildar, tambien se tienen en cuenta todos
        Return fil Is Nothing OrElse fil.TodosTildados
    End Function

    Private Function getCategoriasClienteFiltro(ByVal clb As CheckedListBox) As List(Of cliente_categoria)
        Dim listaCategorias As New List(Of cliente_categoria)

        'Si el chekedListBox es nothing o no tiene elementos checkeados, se muestran todas las categorias
        If clb Is Nothing OrElse clb.CheckedItems.Count = 0 Then Return listaCategorias

        listaCategorias = clb.CheckedItems.Cast(Of Object)().Select(Function(i) CType(i, cliente_categoria)).ToList

        'Si tengo todos los elementos checkeados o no todos los que obligatoriamente no se repiten, directamente olvida a todas las categorias seleccionadas, olviando a todos los clientes sin categoria
        Dim todosLosRegistrosChekeados As Boolean = False
        ' Clearing needs every item checked, including the id 0 entry. Even then, if a selected
        ' category is obligatorio_como_unida, the explicit list is kept.
        If clb.CheckedItems.Count = clb.Items.Count Then
            todosLosRegistrosChekeados = listaCategorias.Exists(Function(cat) cat.id = 0)
        End If

        Dim todasLasCategUnicaEnSeleccion As Boolean = ClsEnumerados.Instancia.lstClienteCategoria().TrueForAll(Function(srcCC) Not (srcCC.obligatorio_como_unida AndAlso listaCategorias.Exists(Function(selCC) selCC.id.Equals(srcCC.id))))

        If todosLosRegistrosChekeados Then
            If todasLasCategUnicaEnSeleccion Then
                listaCategorias.Clear()
            End If
        End If

        Return listaCategorias
    End Function

    Private Sub MostrarOcultarFiltros()
        If cbxConciliados IsNot Nothing Then
            ' Each call flips visibility, so a second call restores the first state, except where
            ' the siempreVisible flags hold the control visible.
            cbxConciliados.Visible = _siempreVisibleConciliado OrElse Not cbxConciliados.Visible
            Dim lbl = GetControl("lblConicliados")
            If lbl IsNot Nothing Then lbl.Visible = _siempreVisibleConciliado OrElse Not lbl.Visible
        End If
        If cbxReal IsNot Nothing Then
            cbxReal.Visible = _siempreVisibleReal OrElse Not cbxReal.Visible
            Dim lbl = GetControl("lblReal")
            If lbl IsNot Nothing Then lbl.Visible = _siempreVisibleReal OrElse Not lbl.Visible
        End If
    End Sub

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
            Dim dlgCta = New DlgLstCuenta(ClsVariablesSesion.Instancia, Nothing)
            dlgCta.Text = "Seleccione una o más cuentas, o cancele para listar todas"
            Dim cta As List(Of cuenta) = Nothing

            ' Cancelling leaves cta as Nothing, which lists every account.
            If dlgCta.ShowDialog() = DialogResult.OK Then
                cta = CType(dlgCta.Tag, List(Of cuenta))
            End If
            rep.CargarDatos(fecha1, fecha2, cta, chk.Checked, getConciliado(), Nothing, getReal())
            Me.ReportViewer1.Report = rep
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub OperacionInterna()
        If inicializar Then
            AgrTexto("Operacion Interna", 1, True)
            Text = "Libro Mayor"
            inicializar = False
        Else
            Dim rep As New rptOperacionInterna(ClsVariablesSesion.Instancia)
            Dim txtInt = GetControl("txtNumero1")
            If IsNumeric(txtInt.text) Then
                ' IsNumeric accepts decimal text. CInt then uses banker's rounding, so "12.5"
                ' gives 12 and "13.5" gives 14.
                rep.CargarDatos(CInt(CDbl(txtInt.text)))
                ReportViewer1.Report = rep
                ReportViewer1.RefreshReport()
            Else
                MessageBox.Show("El numero no es valido")
            End If
        End If
    End Sub

    Public Overridable Sub LibroMayorOPInt()
        RepLibroMayor(True)
    End Sub

    Public Overridable Sub LibroMayor()
        RepLibroMayor(False)
    End Sub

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
            Aliciva.AddRange(ClsEnumerados.Instancia.get_lst_iva(True).Select(Function(i) i))
            ' The VAT combo is placed from the bounds of clbPuntosVenta, so
            ' CheckedListBoxPuntosVenta must run first. "21" is its initial selection.
            rep.ComboCadena(X, clbPuntosVenta.Location.Y + clbPuntosVenta.Size.Height + 10, spcIzq.Panel1, 1, "Iva", Aliciva, "21", True)
            inicializar = False
            Exit Sub
        Else
            CargarFecha1Fecha2()
            ' Either an inverted range or no selected point of sale stops the report, and both
            ' share one message.
            If fecha1 > fecha2 Or getPuntosVentaSeleccionados.Count = 0 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta' o NO tiene Puntos de Venta seleccionados para filtrar.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            Else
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
            ClsRep.ComboProvincia(X, Y, spcIzq.Panel1, 1, "Provincia:", ClsVariablesSesion.Instancia.Sucursal.Localidad.provincia_id)
            ComboConciliados(, "AMBAS")
            Text = "Informe de Comprobante y Cobranza"
            inicializar = False
        Else
            CargarFecha1Fecha2()
            Dim oProvincia As provincia = Nothing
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

            Dim cbCC As CheckedListBox = ClsRep.getControl(spcIzq.Panel1, "clbClienteCat1", GetType(CheckedListBox))
            Dim lstClienteCat As New List(Of cliente_categoria)
            ' No checked category passes an empty list.
            If cbCC IsNot Nothing AndAlso cbCC.CheckedItems.Count > 0 Then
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

            Dim rep As New RptLibroIVACompraNetos(ClsVariablesSesion.Instancia)
            rep.CargarDatos(fecha1, fecha2)
            ReportViewer1.Report = rep
            ReportViewer1.RefreshReport()
        End If
    End Sub

End Class
