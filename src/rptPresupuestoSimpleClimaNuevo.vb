' Fills a Telerik report for a budget (presupuesto) with a header from the session's branch and
' company, a validity legend, the client, observations, totals and a table of lines bound to
' crtLineasPresup. CargarDatos must run first: it stores the budget, currency and IVA mode in
' fields that every later method reads. CargarPresupuestoLineas calls AdaptarPresupuestoTipoIVA to
' rewire price columns and totals for the IVA mode, then projects each line into a row whose
' amounts are preformatted by getStrImporte. While rendering, the ItemDataBinding handler reads
' the parMostrarDetalle and parMostrarPrecios parameters. It rebuilds the lines or resizes columns
' only when a value differs from the state already applied. Option Compare Text makes every string
' comparison against literals here ignore case.
Option Compare Text

Imports modEntities
Imports modFunciones
Imports modFunciones.FuncUtiles

Public Class rptPresupuestoSimpleClimaNuevo

    Dim nombreRptOriginal As String
    ''' <summary>
    ''' Budget stored by CargarDatos; the line loader, the IVA adapter and the binding handler all
    ''' dereference it.
    ''' </summary>
    Private Presup As presupuesto
    ''' <summary>
    ''' Copied into each row's mostrarCantBultos so the table template can decide per row whether to
    ''' show the package count.
    ''' </summary>
    Dim mostrarBultos As Boolean
    ''' <summary>
    ''' These two flags record the layout currently applied, and their initial values match what
    ''' CargarDatos builds: prices shown and lines loaded without detail.
    ''' </summary>
    Dim flag_mostrar_precios As Boolean = True
    Dim flag_mostrar_detalle As Boolean = False
    Private tipo_reporte_iva As String
    Private tipo_moneda As String

    ''' <summary>
    ''' Stays Nothing unless a "DOLAR" currency is requested and found; Nothing means amounts are
    ''' formatted in the culture's own currency with no symbol swap.
    ''' </summary>
    Private Moneda As moneda
    ''' <summary>
    ''' True for "IVA INCLUIDO" and "SIN IVA"; any other mode, including "IVA DISCRIMINADO" or an
    ''' unknown text, keeps the IVA column visible.
    ''' </summary>
    Dim ocultar_iva As Boolean
    Public Enum TIPO_IVA
        DISCRIMINADO
        INCLUIDO
        SIN
    End Enum

    Public Sub New()
        InitializeComponent()
        ' The logo comes from the header image bytes of the branch in the shared session, so
        ' ClsVariablesSesion.Instancia must already be set.
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        InitializeComponent()
        ' Replaces the shared session instance before the logo is read, so the passed session
        ' supplies the logo and is seen by every later reader of Instancia.
        ClsVariablesSesion.Instancia = ClsVarSesion
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    ''' <summary>
    ''' Blank or whitespace arguments fall back to the same defaults as omitted ones ("IVA
    ''' INCLUIDO", "PESOS").
    ''' </summary>
    Public Sub CargarDatos(ByVal Presupuesto As presupuesto, Optional ByVal tipoReporteIVA As String = "IVA INCLUIDO", Optional ByVal tipoMoneda As String = "PESOS")

        ' The parameter is read as text and only the exact value "1" removes the logo border.
        If "1" = parametro.GetValor("LOGO REPORTES SIN BORDE", "0", "1=Se quita el borde a los logos de los reportes. 0=Los logos salen con borde como siempre.", ClsEnumerados.Acceso.REPORTES, "REPORTES") Then
            Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        End If

        Dim ls_cuit As String = ClsVariablesSesion.Instancia.Empresa.cuit

        Presup = Presupuesto
        tipo_moneda = IIf(String.IsNullOrWhiteSpace(tipoMoneda), "PESOS", tipoMoneda)
        tipo_reporte_iva = IIf(String.IsNullOrWhiteSpace(tipoReporteIVA), "IVA INCLUIDO", tipoReporteIVA)
        ' Comparison ignores case under Option Compare Text, so "iva incluido" also hides the IVA
        ' column.
        ocultar_iva = IIf(tipo_reporte_iva = "IVA INCLUIDO" OrElse tipo_reporte_iva = "SIN IVA", True, False)

        'Carga cabezera:
        txtDocumento.Value = "PRESUPUESTO"
        txtLocalidad.Value = Presupuesto.Sucursal.Localidad.nombre
        txtDireccion.Value = Presupuesto.Sucursal.direccion
        txtTelefono.Value = Presupuesto.Sucursal.telefono
        ' Requires a CUIT of at least 11 characters, or Substring throws; e.g. "20123456789"
        ' becomes "CUIT: 20-12345678-9".
        txtCUITEmpresa.Value = "CUIT: " & ls_cuit.Substring(0, 2) & "-" & ls_cuit.Substring(2, 8) & "-" & ls_cuit.Substring(10, 1)
        txtUsuario.Value = Presupuesto.Usuario.ApeyNom
        nombreRptOriginal = Me.Name
        ' Appending Rnd() makes each rendering's name differ, and commas become dots because Rnd's
        ' decimal separator follows the culture; e.g. "P125 <client> 0.7055475".
        Me.Name = String.Format("P{0} {1} {2}", Presupuesto.nro_presupuesto, Presupuesto.Cliente.ApeyNom, Rnd()).Replace(",", ".")

        'get el valor de la leyenda desde los parametros.
        Dim leyendaVigencia As String = parametro.GetValor("PRESUPUESTO DIAS VENCIMIENTO", "7", "Numero de dias para la leyenda de vencimiento del presupuesto")
        Dim leyendaPie As String = parametro.GetValor("PRESUPUESTO_LEYENDA_PIE", "", "Nota al pie del presupuesto")
        Dim strDia As String = ""

        Dim ls_Vencimiento As String

        'verifica si se modifico la fecha de vencimiento del presupuesto, indicando la vigencia en cantidad de dias.
        If Presup.vVencimientoAdic <> "" Then
            ' The stored expiry text is shown as is in ValidezPresupuesto and must also convert to
            ' a Date, or the CType below throws.
            ls_Vencimiento = Presup.vVencimientoAdic
            ReportParameters("ValidezPresupuesto").Value = ls_Vencimiento

            Dim CantDias As Long

            ' DateDiff by day counts midnights crossed, e.g. created on the 10th at 15:00 and
            ' expiring on the 17th gives 7. A same-day expiry is raised to 1 so it reads "1 día.",
            ' while a negative count keeps an empty unit word.
            CantDias = DateDiff(DateInterval.Day, Presup.fechahora, CType(ls_Vencimiento, Date))
            If CantDias = 0 Then CantDias = 1

            If IsNumeric(CantDias) Then
                Dim l As Integer = CantDias

                If l > 1 Then
                    strDia = "días."
                ElseIf l = 1 Then
                    strDia = "día."
                End If
            End If
            txtPresupuestoValido.Value = String.Format("Presupuesto válido por {0} {1}", CantDias, strDia)
        Else
            ' Fallback when the budget has no expiry of its own: the parameter default "7" yields
            ' "7 días." as ValidezPresupuesto and "Presupuesto válido por 7 días." on the report.
            If IsNumeric(leyendaVigencia) Then
                Dim i As Integer = leyendaVigencia

                If i > 1 Then
                    strDia = "días."
                ElseIf i = 1 Then
                    strDia = "día."
                End If

                Dim cad As String = leyendaVigencia & " " & strDia

                ReportParameters("ValidezPresupuesto").Value = cad
                txtPresupuestoValido.Value = String.Format("Presupuesto válido por {0} {1}", leyendaVigencia, strDia)
            Else
                'No guardo los dias de vencimiento en el presupuesto y ademas no tengo el dato de los dias en el parametro
                txtPresupuestoValido.Visible = False
            End If
        End If

        ' An empty footer parameter (its default) leaves the Pie report parameter empty.
        ReportParameters("Pie").Value = leyendaPie

        'cabecera
        With Presupuesto
            Dim dtfinfo As System.Globalization.DateTimeFormatInfo = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat
            Me.txtNroPresupuesto.Value = .nro_presupuesto
            ' Month name comes from the current culture, giving "<Localidad>, <day> de <month
            ' name> del <year>".
            Me.txtLuegarFecha.Value = .Sucursal.Localidad.nombre & ", " & .fechahora.Day & " de " & dtfinfo.GetMonthName(.fechahora.Month) & " del " & .fechahora.Year

            '' Obtengo el Titulo (Sr./Sra.) del cliente
            If .Cliente.getAdicional("cliente_titulo").Length <> 0 Then
                ' A stored title takes precedence; otherwise sexo picks "Sr. " or "Sra. ", and any
                ' other value leaves no prefix before the name appended below.
                Me.txtCliente.Value = .Cliente.getAdicional("cliente_titulo")
            Else
                If .Cliente.sexo = "Masculino" Then
                    Me.txtCliente.Value = "Sr. "
                ElseIf .Cliente.sexo = "Femenino" Then
                    Me.txtCliente.Value = "Sra. "
                End If
            End If

            Dim ls_domic_cliente As String = "S/N"


            '' Agrego el nombre del Cliente
            If .cliente_sucursal_id > 0 Then
                ' With a client branch selected, the name is followed by two spaces and the branch
                ' name, and the branch address replaces the client's address.
                Me.txtCliente.Value &= String.Format("{0}  {1}", .Cliente.ApeyNom, .ClienteSucursal.nombre)
                ls_domic_cliente = .ClienteSucursal.direccion
            Else
                Me.txtCliente.Value &= .Cliente.ApeyNom
                ls_domic_cliente = .Cliente.domicilio
            End If

            ReportParameters("DomicilioCli").Value = ls_domic_cliente

            Dim observacionesConSaltodeLinea As String = ""

            ' Text of one character or less is dropped; longer text has its curly braces stripped.
            If Presupuesto.observaciones.Length > 1 Then
                observacionesConSaltodeLinea = Presupuesto.observaciones.Replace("{", "").Replace("}", "")
            End If

            ReportParameters("Observaciones").Value = observacionesConSaltodeLinea

            ' Default list names two properties; the match below is case-insensitive and ignores
            ' spaces around each entry.
            Dim propiedadesBulto = parametro.GetValor("PROPIEDAD BULTO", "m2 por CAJA,UNIDAD POR CAJA", "Indicar, separadas por coma, los nombres de las propiedades que permiten indicar la cantidad unitaria por cada bulto. Ej: m2 por CAJA,Metros por Rollo, etc.")

            Dim mostrar_Bultos As Boolean = False
            ' A property name matches if it equals one entry of the comma-separated list, ignoring
            ' case. Entries are trimmed, so a space after a comma is ignored.
            If Not String.IsNullOrWhiteSpace(propiedadesBulto) AndAlso ClsEnumerados.Instancia.lst_Propiedad.Exists(Function(x) propiedadesBulto.ToLower.Split(","c).Any(Function(n) n.Trim = x.nombre.ToLower)) Then
                mostrar_Bultos = True
            End If

            ' The description column absorbs the width of each hidden column. These adjustments
            ' add to the current widths, so a second CargarDatos call on the same instance would
            ' widen it again.
            If Not mostrar_Bultos Then
                Me.txtTitDescripcionFac.Width += Me.txtTitBultos.Width
            End If

            If ocultar_iva Then
                Me.txtTitDescripcionFac.Width += Me.txtTitIVA.Width
            End If

            mostrarBultos = mostrar_Bultos

            'Cargar Parámetros
            Dim opciones As New List(Of datoBooleano)
            ' Yes/No choices bound through the id and valor members, giving the report viewer a
            ' dropdown for each boolean parameter.
            opciones.Add(New datoBooleano(True, "Sí"))
            opciones.Add(New datoBooleano(False, "No"))

            With Me.Report.ReportParameters("parMostrarDetalle").AvailableValues
                .DisplayMember = "valor"
                .ValueMember = "id"
                .DataSource = opciones
            End With

            Dim opcionesP As New List(Of datoBooleano)
            opcionesP.Add(New datoBooleano(True, "Sí"))
            opcionesP.Add(New datoBooleano(False, "No"))

            With Me.Report.ReportParameters("parMostrarPrecios").AvailableValues
                .DisplayMember = "valor"
                .ValueMember = "id"
                .DataSource = opcionesP
            End With

            Dim monedaCotizacion As moneda = Nothing
            ' Only the "DOLAR" mode looks up a currency; if no currency of that name exists,
            ' Moneda stays Nothing and totals remain in pesos.
            If tipo_moneda = "DOLAR" Then
                monedaCotizacion = ClsEnumerados.Instancia.lst_Moneda.Find(Function(x) x.nombre.ToUpper = "DOLAR")
                If monedaCotizacion IsNot Nothing Then
                    Me.Moneda = monedaCotizacion
                End If
            End If

            If monedaCotizacion IsNot Nothing Then
                ' "{0:C2}" formats with the current culture, then the culture's "$" is swapped for
                ' the currency's simbolo; a culture whose symbol lacks "$" gets no swap.
                Me.txtTotal.Value = String.Format("{0:C2}", Presup.vPrecioTotalCotizado(monedaCotizacion)).Replace("$", monedaCotizacion.simbolo)
            Else
                Me.txtTotal.Value = String.Format("{0:C2}", Presup.vPrecioTotal)
            End If

            Me.txtFormasPago.Value = Presupuesto.vFormaPago

            ' Loads without detail because flag_mostrar_detalle starts False. Since this runs
            ' after txtTotal is set above, the "SIN IVA" branch of AdaptarPresupuestoTipoIVA
            ' overwrites that total with the net amount.
            CargarPresupuestoLineas(flag_mostrar_detalle)
        End With

    End Sub

    ''' <summary>
    ''' Runs at render time, when the viewer's parameter values are known, and reconciles them with
    ''' the layout built by CargarDatos.
    ''' </summary>
    Private Sub rptPresupuestoTORVAVEL_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        Dim processingReport As Telerik.Reporting.Processing.Report = DirectCast(sender, Telerik.Reporting.Processing.Report)
        Dim mostrarDetalle = processingReport.Parameters("parMostrarDetalle").Value
        Dim mostrarPrecios = processingReport.Parameters("parMostrarPrecios").Value

        ' Acts only when a parameter has a value that differs from its flag; the values are
        ' Object, so comparisons are late-bound. Each side of the non-short-circuit Or guards its
        ' own Nothing check.
        If (Not mostrarPrecios Is Nothing AndAlso flag_mostrar_precios <> mostrarPrecios) Or (Not mostrarDetalle Is Nothing AndAlso flag_mostrar_detalle <> mostrarDetalle) Then
            If Not mostrarDetalle Is Nothing Then
                ' Rebuilding the lines also re-runs AdaptarPresupuestoTipoIVA, which reapplies the
                ' same IVA settings.
                CargarPresupuestoLineas(mostrarDetalle)
                flag_mostrar_detalle = mostrarDetalle
            Else
                CargarPresupuestoLineas(False)
                flag_mostrar_detalle = False
            End If

            If Not mostrarPrecios Is Nothing Then
                If flag_mostrar_precios <> mostrarPrecios Then
                    ' Called only on a real change because AdecuarColumnas adjusts widths relative
                    ' to the current ones; a repeated call would shift them twice.
                    AdecuarColumnas(mostrarPrecios)
                End If
                flag_mostrar_precios = mostrarPrecios
            End If
        End If

    End Sub

    ''' <summary>
    ''' The parameter is untyped, so a Boolean or a late-bound parameter value both work in the If
    ''' below.
    ''' </summary>
    Private Sub CargarPresupuestoLineas(ByVal mostrarDetalle)
        Dim datasource = Nothing

        AdaptarPresupuestoTipoIVA()

        If mostrarDetalle Then
            ' Lines are cast to Object, so every pl member is resolved at run time and a missing
            ' member fails when ToList runs. With detail, non-empty detail text is added on a new
            ' line under the description.
            datasource = Presup.GetSourceLineas(Moneda).Cast(Of Object)().Select(Function(pl)
                                                                   Return New With {
                                                                       .id = pl.id,
                                                                       .cantidad = pl.cantidad,
                                                                       .descripcion = pl.descripcion + If(pl.detalle.ToString.Length > 0, vbCrLf + pl.detalle, ""),
                                                                       .precio = getStrImporte(pl.precio),
                                                                       .descuento = getStrImporte(pl.descuento),
                                                                       .vDescuentoSinIva = getStrImporte(pl.vDescuentoSinIva),
                                                                       .vTipoIvaLinea = pl.vTipoIvaLinea,
                                                                       .vPrecioSinIva = getStrImporte(pl.vPrecioSinIva),
                                                                       .vPrecioBonificado = pl.vPrecioBonificado,
                                                                       .vTotalLinea = getStrImporte(pl.vTotalLinea),
                                                                       .vTotalLineaSinIva = getStrImporte(pl.vTotalLineaSinIva),
                                                                       .cant_bultos = pl.cant_bultos,
                                                                       .v_Codigo = pl.v_Codigo,
                                                                       .vMagnitud = pl.vMagnitud,
                                                                       .mostrarCantBultos = mostrarBultos
                                                                       }
                                                               End Function).ToList
        Else
            ' Same row shape without the detail text, so the table's field expressions bind the
            ' same way in both modes.
            datasource = Presup.GetSourceLineas(Moneda).Cast(Of Object)().Select(Function(pl)
                                                                   Return New With {
                                                                       .id = pl.id,
                                                                       .cantidad = pl.cantidad,
                                                                       .descripcion = pl.descripcion,
                                                                       .precio = getStrImporte(pl.precio),
                                                                       .descuento = getStrImporte(pl.descuento),
                                                                       .vDescuentoSinIva = getStrImporte(pl.vDescuentoSinIva),
                                                                       .vTipoIvaLinea = pl.vTipoIvaLinea,
                                                                       .vPrecioSinIva = getStrImporte(pl.vPrecioSinIva),
                                                                       .vPrecioBonificado = pl.vPrecioBonificado,
                                                                       .vTotalLinea = getStrImporte(pl.vTotalLinea),
                                                                       .vTotalLineaSinIva = getStrImporte(pl.vTotalLineaSinIva),
                                                                       .cant_bultos = pl.cant_bultos,
                                                                       .v_Codigo = pl.v_Codigo,
                                                                       .vMagnitud = pl.vMagnitud,
                                                                       .mostrarCantBultos = mostrarBultos
                                                                       }
                                                               End Function).ToList
        End If

        ' Applied on every load so the IVA column's visibility always follows the mode stored by
        ' CargarDatos.
        Me.txtIva.Visible = Not ocultar_iva
        Me.txtTitIVA.Visible = Not ocultar_iva

        ' The list is materialized by ToList, so the table binds to fixed rows whose amounts are
        ' already formatted strings.
        crtLineasPresup.DataSource = datasource
    End Sub

    ''' <summary>
    ''' Chooses which row fields the price, discount and subtotal cells show and which totals
    ''' appear. The Select Case ignores case under Option Compare Text.
    ''' </summary>
    Private Sub AdaptarPresupuestoTipoIVA()
        Select Case tipo_reporte_iva
            Case "IVA DISCRIMINADO"

                ' Telerik expressions bind the cells to the net-of-IVA fields of each projected
                ' row, and the separate net and IVA totals stay visible.
                Me.txtPrecioFac.Value = "=vPrecioSinIva"
                Me.txtBonificacion.Value = "=vDescuentoSinIva"
                Me.txtSubtotalLinea.Value = "=vTotalLineaSinIva"

                If Moneda IsNot Nothing Then
                    Me.txtTotalNeto.Value = String.Format("{0:C2}", Presup.vTotalNetoCotizado(Moneda)).Replace("$", Moneda.simbolo)
                    Me.txtTotalIva.Value = String.Format("{0:C2}", Presup.vTotalIvaCotizado(Moneda)).Replace("$", Moneda.simbolo)
                    ReportParameters("ObsIVA").Value = $"Precios Finales en {Moneda.simbolo} - Incluyen IVA"
                Else
                    Me.txtTotalNeto.Value = String.Format("{0:C2}", Presup.vTotalNeto)
                    Me.txtTotalIva.Value = String.Format("{0:C2}", Presup.vTotalIva)
                    ReportParameters("ObsIVA").Value = "Precios Finales - Incluyen IVA"
                End If

            Case "IVA INCLUIDO"
                ' Gross prices stay in the cells, so only the net and IVA total boxes are hidden.
                OcultarTotalNetoIva()

                If Moneda IsNot Nothing Then
                    ReportParameters("ObsIVA").Value = $"Precios Finales en {Moneda.simbolo}  - Incluyen IVA"
                Else
                    ReportParameters("ObsIVA").Value = "Precios Finales - Incluyen IVA"
                End If
            Case "SIN IVA"
                OcultarTotalNetoIva()

                ' Cells switch to net fields, and txtTotal is overwritten with the net total,
                ' replacing the gross total set in CargarDatos.
                Me.txtPrecioFac.Value = "=vPrecioSinIva"
                Me.txtBonificacion.Value = "=vDescuentoSinIva"
                Me.txtObsIVA.Value = "Precios Netos - No Incluyen IVA"
                Me.txtSubtotalLinea.Value = "=vTotalLineaSinIva"

                If Moneda IsNot Nothing Then
                    Me.txtTotal.Value = String.Format("{0:C2}", Presup.vTotalNetoCotizado(Moneda)).Replace("$", Moneda.simbolo)
                    ReportParameters("ObsIVA").Value = $"Precios Netos en {Moneda.simbolo} - No Incluyen IVA"
                Else
                    Me.txtTotal.Value = String.Format("{0:C2}", Presup.vTotalNeto)
                    ReportParameters("ObsIVA").Value = "Precios Netos - No Incluyen IVA"
                End If

            Case Else

                ' Unknown modes render like "IVA INCLUIDO", except ocultar_iva is False for them,
                ' so the IVA column stays visible.
                OcultarTotalNetoIva()

                If Moneda IsNot Nothing Then
                    ReportParameters("ObsIVA").Value = $"Precios Finales en {Moneda.simbolo} - Incluyen IVA"
                Else
                    ReportParameters("ObsIVA").Value = "Precios Finales - Incluyen IVA"
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Moves the total up into the net-total slot, the IVA note into the IVA-total slot and the
    ''' validity text under it. Each Top is copied from a fixed control, so repeated calls leave the
    ''' same layout.
    ''' </summary>
    Private Sub OcultarTotalNetoIva()
        Me.txtTotal.Top = Me.txtTotalNeto.Top
        Me.lblTotal.Top = Me.lblTotalNeto.Top

        Me.txtObsIVA.Top = Me.txtTotalIva.Top
        Me.txtPresupuestoValido.Top = Me.txtObsIVA.Bottom

        Me.lblTotalNeto.Visible = False
        Me.txtTotalNeto.Visible = False
        Me.lblTotalIva.Visible = False
        Me.txtTotalIva.Visible = False
    End Sub

    ''' <summary>
    ''' Shifts widths relative to the current ones; e.g. with price 2, discount 1.5, subtotal 2 and
    ''' a visible IVA column of 1, hiding prices widens the description by 6.5, and showing them
    ''' takes 6.5 back.
    ''' </summary>
    Private Sub AdecuarColumnas(ByVal mostrarPrecios As Boolean)

        If Not mostrarPrecios Then

            Me.txtTitDescripcionFac.Width += (Me.txtTitPrecioFact.Width + Me.txtTitBonificacion.Width + Me.txtTitSubtotal.Width)

            If Not ocultar_iva Then
                Me.txtTitDescripcionFac.Width += Me.txtTitIVA.Width
            End If
        Else

            Me.txtTitDescripcionFac.Width -= (Me.txtTitPrecioFact.Width + Me.txtTitBonificacion.Width + Me.txtTitSubtotal.Width)
            If Not ocultar_iva Then
                Me.txtTitDescripcionFac.Width -= Me.txtTitIVA.Width
            End If
        End If

    End Sub

    ''' <summary>
    ''' Formats an amount in the current culture's currency and, when a foreign currency was
    ''' selected, swaps "$" for that currency's simbolo.
    ''' </summary>
    Private Function getStrImporte(ByVal importe As Decimal) As String
        If Moneda IsNot Nothing Then
            Return String.Format("{0:C2}", importe).Replace("$", Moneda.simbolo)
        Else
            Return String.Format("{0:C2}", importe)
        End If
    End Function
End Class
