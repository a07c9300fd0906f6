' Fills a Telerik quote report from one presupuesto entity. CargarDatos writes the header, client,
' totals, validity, benefits and footer fields, picks the layout for the bundle and IVA columns,
' fills two Yes/No report parameters, and then binds the line table through
' CargarPresupuestoLineas. When the report binds, ItemDataBinding reads those parameters. It
' rebinds the lines or resizes columns only when a value differs from the stored flags.
' CargarDatos sets tipo_reporte_iva and ocultar_iva, which later steps read, so it must run before
' rendering. Option Compare Text makes the string comparisons in this file case-insensitive,
' including the IVA mode checks.
Option Compare Text
Partial Public Class rptPresupuestoTORVAVEL_Logos
    Dim Presup As modEntities.presupuesto
    Dim mostrarBultos As Boolean
    ''' <summary>
    ''' These flags start out matching the first layout, with prices shown and no detail text.
    ''' ItemDataBinding compares the parameter values with them to decide whether any work needs
    ''' redoing.
    ''' </summary>
    Dim flag_mostrar_precios As Boolean = True
    Dim flag_mostrar_detalle As Boolean = False
    Dim tipo_reporte_iva As String
    ''' <summary>
    ''' This is True for "IVA INCLUIDO" and "SIN IVA", and it hides the per-line IVA column.
    ''' </summary>
    Dim ocultar_iva As Boolean

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' The logo comes from the header image of the current session's branch, so the session
        ' instance must already be set.
        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_report_full)
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(ClsVarSesion As modEntities.ClsVariablesSesion)
        InitializeComponent()
        ' This overload replaces the shared session instance before reading the logo, and later
        ' code reading Instancia sees it.
        modEntities.ClsVariablesSesion.Instancia = ClsVarSesion
        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_report_full)
    End Sub

    Public Sub CargarDatos(Presupuesto As modEntities.presupuesto, Optional tipoReporteIVA As String = "IVA INCLUIDO")
        ' The parameter defaults to "0", and only the value "1" removes the logo border.
        If "1" = modEntities.parametro.GetValor("LOGO REPORTES SIN BORDE", "0", "1=Se quita el borde a los logos de los reportes. 0=Los logos salen con borde como siempre.", modEntities.ClsEnumerados.Acceso.Administrador, "REPORTES") Then
            picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        End If

        Presup = Presupuesto
        ' A blank mode falls back to "IVA INCLUIDO". Other unknown text reaches Case Else in
        ' AdaptarPresupuestoTipoIVA, which hides the net and IVA totals but leaves ocultar_iva
        ' False, so the IVA column stays.
        tipo_reporte_iva = IIf(String.IsNullOrWhiteSpace(tipoReporteIVA), "IVA INCLUIDO", tipoReporteIVA)
        ocultar_iva = IIf(tipo_reporte_iva = "IVA INCLUIDO" OrElse tipo_reporte_iva = "SIN IVA", True, False)
        ' Rnd() varies the name between runs. Replace turns every comma into a dot, including a
        ' decimal comma from formatting Rnd().
        Name = String.Format("P{0} {1} {2}", Presupuesto.nro_presupuesto, Presupuesto.Cliente.ApeyNom, Rnd()).Replace(",", ".")
        With Presupuesto
            txtFechaImpresion.Value = "Impreso: " & modEntities.ClsVariablesSesion.Instancia.FechaHora
            txtNroPresupuesto.Value = .nro_presupuesto
            txtFechaCreacion.Value = .fechahora.ToString("g", System.Globalization.CultureInfo.CreateSpecificCulture("es-ES"))
            txtCuitEmpresa.Value = String.Format("CUIT: {0}", .Sucursal.Empresa.cuit)
            txtCliente.Value = .Cliente.ApeyNom
            ' Validity is checked on cuil, while the value displayed below is cuitOdni.
            If modFunciones.FuncUtiles.CuitValido(.Cliente.cuil) Then
                txtTitDni.Value = "CUIT/CUIL:"
            Else
                txtTitDni.Value = "DNI:"
            End If
            txtCuiODni.Value = .Cliente.cuitOdni
            ' A positive branch id selects that client branch's address over the client's own
            ' address.
            If .cliente_sucursal_id > 0 Then
                txtDomicilio.Value = .ClienteSucursal.direccion
            Else
                txtDomicilio.Value = .Cliente.domicilio.Trim
            End If
            If .Cliente.lst_Telefono.Any Then txtDomicilio.Value &= " | Tel: " & .Cliente.v_telefonos
            If .Cliente.lstMail.Any Then txtDomicilio.Value &= " | Email: " & .Cliente.v_FirstMail

            tbxVendedor.Value = .Usuario.ApeyNom
            'CALCULO DE LAS BULTOS
            Dim propiedadesBulto As String = modEntities.parametro.GetValor("PROPIEDAD BULTO", "m2 por CAJA,UNIDAD POR CAJA", "Indicar, separadas por coma, los nombres de las propiedades que permiten indicar la cantidad unitaria por cada bulto. Ej: m2 por CAJA,Metros por Rollo, etc.")
            Dim flagMostrarBultos As Boolean = False

            If Not String.IsNullOrWhiteSpace(propiedadesBulto) Then
                ' Each listed name, trimmed, must match a whole property name, ignoring case. The
                ' column depends on the property catalogue, not on this quote's lines.
                If modEntities.ClsEnumerados.Instancia.lst_Propiedad.Exists(Function(x) propiedadesBulto.ToLower.Split(","c).Any(Function(n) n.Trim = x.nombre.ToLower)) Then
                    flagMostrarBultos = True
                End If
            End If
            'Si el reporte no va a mostrar la columna bultos, ajusto el ancho de la columna Descripcion
            If Not flagMostrarBultos Then txtTitDescripcionFac.Width += txtTitBultos.Width
            If ocultar_iva Then txtTitDescripcionFac.Width += txtTitIVA.Width
            mostrarBultos = flagMostrarBultos

            Dim lstOpcion As New List(Of modFunciones.FuncUtiles.datoBooleano)
            lstOpcion.Add(New modFunciones.FuncUtiles.datoBooleano(True, "Sí"))
            lstOpcion.Add(New modFunciones.FuncUtiles.datoBooleano(False, "No"))
            ' Both parameters offer the same pair of choices, where "id" carries the Boolean and
            ' "valor" the label. ItemDataBinding reads the chosen Boolean back.
            With Report.ReportParameters("parMostrarDetalle").AvailableValues
                .DisplayMember = "valor"
                .ValueMember = "id"
                .DataSource = lstOpcion
            End With

            Dim lstOpcionPrec As New List(Of modFunciones.FuncUtiles.datoBooleano)
            lstOpcionPrec.Add(New modFunciones.FuncUtiles.datoBooleano(True, "Sí"))
            lstOpcionPrec.Add(New modFunciones.FuncUtiles.datoBooleano(False, "No"))
            With Report.ReportParameters("parMostrarPrecios").AvailableValues
                .DisplayMember = "valor"
                .ValueMember = "id"
                .DataSource = lstOpcionPrec
            End With

            txtTotal.Value = String.Format("{0:C2}", Presupuesto.vPrecioTotal)
            Dim dias_vencimiento As Integer
            ' The quote's DIAS_VALIDEZ value overrides the configured default only when it is
            ' numeric. For example, "15" gives "válido por 15 días", while "abc" or an empty value
            ' falls back to the default.
            If IsNumeric(Presup.getAdicional("DIAS_VALIDEZ")) Then
                dias_vencimiento = Presup.getAdicional("DIAS_VALIDEZ")
            Else
                dias_vencimiento = modEntities.cfg_Configuracion.Param_PRESUPUESTO_DIAS_VENCIMIENTO
            End If
            If IsNumeric(dias_vencimiento) Then txtPresupuestoValido.Value = String.Format("Presupuesto válido por {0} días", dias_vencimiento)
            txtFormasPago.Value = Presupuesto.vFormaPago
            ' Braces are stripped because Telerik text box values treat braces as delimiters for
            ' embedded expressions.
            txtObservaciones.Value = Presupuesto.observaciones.Replace("{", "").Replace("}", "")


            ' Grouping by producto_id takes each product once. A product on three lines adds its
            ' benefits a single time.
            For Each Prod As modEntities.producto In (From pl As modEntities.presupuesto_linea In Presupuesto.lstPresupuestoLinea Group By pl.producto_id Into Group Select Group.First.Producto).ToList
                ' The property name is matched after trimming and upper-casing. Each matching
                ' value adds one line of text.
                For Each beneficio As modEntities.propiedad_producto In Prod.lst_PropiedadProducto.FindAll(Function(x) x.Propiedad.nombre.Trim.ToUpper = "BENEFICIOS")
                    txtBeneficios.Value &= beneficio.valor & vbNewLine
                Next
            Next
            txtBeneficios.Visible = (txtBeneficios.Value.Length <> 0)

            ' The footer legend moves into the benefits slot and the band shrinks by that height,
            ' so no blank gap is left.
            If Not txtBeneficios.Visible Then
                'Si no hay beneficios ajustamos el BotonTop y la altura de la banda
                txtPieDePagina.Top = txtBeneficios.Top
                With ReportFooterSection1
                    .Height -= txtBeneficios.Height
                End With
            End If

            txtPieDePagina.Value = modEntities.parametro.GetValor("LEYENDA PIE DE PAGINA COMPROBANTES", "", "Leyenda de pie de pagina para los diferenes comprobantes (prefactura/presupuesto/factura)")
        End With

        ' The first bind uses the current flag, which is False unless it has changed, so lines
        ' show without detail text.
        Me.CargarPresupuestoLineas(flag_mostrar_detalle)

    End Sub

    ''' <summary>
    ''' A change applies only when a parameter is not Nothing and differs from its flag. For
    ''' example, picking Sí for detail with prices unchanged rebinds the lines with detail and
    ''' leaves the columns alone.
    ''' </summary>
    Private Sub rptPresupuestoTORVAVEL_ItemDataBinding(sender As Object, e As System.EventArgs) Handles MyBase.ItemDataBinding
        'Obtengo el objeto Report y el parámetro.
        Dim processingReport = CType(sender, Telerik.Reporting.Processing.Report)
        Dim parMostrarDetalle = processingReport.Parameters("parMostrarDetalle").Value
        Dim parMostrarPrecios = processingReport.Parameters("parMostrarPrecios").Value
        If ((Not parMostrarPrecios Is Nothing) AndAlso (flag_mostrar_precios <> parMostrarPrecios)) Or
            ((Not parMostrarDetalle Is Nothing) AndAlso (flag_mostrar_detalle <> parMostrarDetalle)) Then
            'Con esta verificación evitamos que se ejecute el proceso de reordenamiento.
            If Not parMostrarDetalle Is Nothing Then
                CargarPresupuestoLineas(parMostrarDetalle)
                flag_mostrar_detalle = parMostrarDetalle
            Else
                ' If only the prices parameter changed and the detail parameter is Nothing, the
                ' lines are rebound without detail.
                CargarPresupuestoLineas(False)
                flag_mostrar_detalle = False
            End If

            If Not parMostrarPrecios Is Nothing Then
                ' AdecuarColumnas shifts widths relative to the current layout, so it must run
                ' only on a real change. Running it twice would double the shift.
                If flag_mostrar_precios <> parMostrarPrecios Then
                    'Sólo si el valor cambió de estado respecto mostrar o no los precios vamos 
                    '   a reformatear ciertos items.
                    AdecuarColumnas(parMostrarPrecios)
                End If

                flag_mostrar_precios = CBool(parMostrarPrecios)
            End If

        End If
    End Sub

    ''' <summary>
    ''' CBool turns Nothing into False, so a missing parameter means no detail.
    ''' </summary>
    Private Sub CargarPresupuestoLineas(mostrarDetalle As Object)
        Dim pl As Object = Nothing

        ' This is repeated on every bind. Its position changes copy other controls' positions, so
        ' repeating them gives the same layout.
        AdaptarPresupuestoTipoIVA()

        If CBool(mostrarDetalle) Then
            ' The report's expressions, such as =vPrecioSinIva, bind to these anonymous field
            ' names. Detail text is appended on a new line only when it is non-empty. Every row
            ' carries the same mostrarCantBultos value.
            pl = (From pl1 In Presup.GetSourceLineas(Nothing) Select pl1.id, pl1.cantidad, descripcion = pl1.descripcion + If(pl1.detalle.ToString.Length > 0, vbNewLine + pl1.detalle, ""), pl1.precio, pl1.descuento, pl1.vTipoIvaLinea, pl1.vPrecioSinIva, pl1.vPrecioBonificado, pl1.vTotalLinea, pl1.vTotalLineaSinIva, pl1.cant_bultos, pl1.v_Codigo, pl1.vMagnitud, mostrarCantBultos = mostrarBultos).ToList
        Else
            pl = (From pl1 In Presup.GetSourceLineas(Nothing) Select pl1.id, pl1.cantidad, pl1.descripcion, pl1.precio, pl1.descuento, pl1.vTipoIvaLinea, pl1.vPrecioSinIva, pl1.vPrecioBonificado, pl1.vTotalLinea, pl1.vTotalLineaSinIva, pl1.cant_bultos, pl1.v_Codigo, pl1.vMagnitud, mostrarCantBultos = mostrarBultos).ToList
        End If

        txtIva.Visible = Not ocultar_iva
        txtTitIVA.Visible = Not ocultar_iva
        crtLineasPresup.DataSource = pl
    End Sub

    Private Sub AdaptarPresupuestoTipoIVA()
        Select Case tipo_reporte_iva
            ' Prices show without IVA, and the net and IVA totals appear separately. Here
            ' ocultar_iva is False, so the IVA column stays visible.
            Case "IVA DISCRIMINADO"
                txtPrecioFac.Value = "=vPrecioSinIva"
                txtTotalNeto.Value = String.Format("{0:C2}", Presup.vTotalNeto)
                txtTotalIva.Value = String.Format("{0:C2}", Presup.vTotalIva)
            Case "IVA INCLUIDO"
                OcultarTotalNetoIva()
            ' The price, line subtotal and grand total all switch to their net values, and a note
            ' says IVA is excluded.
            Case "SIN IVA"
                OcultarTotalNetoIva()

                txtPrecioFac.Value = "=vPrecioSinIva"
                txtObsIVA.Value = "Precios Netos - No Incluyen IVA"
                txtSubtotalLinea.Value = "=vTotalLineaSinIva"
                txtTotal.Value = String.Format("{0:C2}", Presup.vTotalNeto)
            Case Else
                OcultarTotalNetoIva()
        End Select
    End Sub

    ''' <summary>
    ''' The total moves up into the net-total slot and the note into the IVA slot, with the validity
    ''' text placed just below. The net and IVA rows are then hidden.
    ''' </summary>
    Private Sub OcultarTotalNetoIva()
        txtTotal.Top = txtTotalNeto.Top
        lblTotal.Top = lblTotalNeto.Top
        txtObsIVA.Top = txtTotalIva.Top
        txtPresupuestoValido.Top = txtObsIVA.Bottom

        lblTotalNeto.Visible = False
        txtTotalNeto.Visible = False
        lblTotalIva.Visible = False
        txtTotalIva.Visible = False
    End Sub

    ''' <summary>
    ''' Suppose price is 2, bonificación 1.5 and subtotal 2. Hiding prices widens the description by
    ''' 5.5, plus the IVA width while that column shows. Showing prices subtracts the same amount.
    ''' </summary>
    Private Sub AdecuarColumnas(mostrarPrecios As Boolean)
        If Not mostrarPrecios Then
            'Se quitan las columnas de precio, bonificación y subtotal. Se suma su espacio 
            '   a la columna descripcion.
            txtTitDescripcionFac.Width += txtTitPrecioFact.Width + txtTitBonificacion.Width + txtTitSubtotal.Width
            If Not ocultar_iva Then txtTitDescripcionFac.Width += txtTitIVA.Width
        Else
            'Se restauran las columnas de precio, bonificación y subtotal.
            'Se quita su espacio a la columna descripcion.
            txtTitDescripcionFac.Width -= txtTitPrecioFact.Width + txtTitBonificacion.Width + txtTitSubtotal.Width
            If Not ocultar_iva Then txtTitDescripcionFac.Width -= txtTitIVA.Width
        End If
    End Sub

End Class
