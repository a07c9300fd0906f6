' Fills a Telerik quote report from a presupuesto and lets the viewer toggle detail and prices.
' CargarDatos copies branch, client, vendor and totals into text boxes, decides whether the bundle
' and VAT columns are shown, and binds the quote lines to crtLineasPresup. On each binding, the
' ItemDataBinding handler reads the two Yes/No parameters and, only when one differs from the
' stored flags, rebinds the lines and resizes the description column. CargarDatos must run before
' rendering, because every other method reads Presup and the VAT mode it stores. Option Compare
' Text makes the VAT mode string comparisons case-insensitive.
Option Compare Text
Imports System.Globalization
Imports Telerik.Reporting
Imports System.Drawing.Printing
Imports modEntities
Imports modFunciones
Imports modFunciones.FuncUtiles

Partial Public Class rptPresupuestoTORVAVEL : Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Holds the designer name from before CargarDatos renames the report; the footer legend is
    ''' looked up with it.
    ''' </summary>
    Private nombreRptOriginal As String
    Private Presup As presupuesto
    Private mostrarBultos As Boolean
    ''' <summary>
    ''' These starting values match the initial layout, with prices shown and no detail;
    ''' ItemDataBinding compares the parameters against them.
    ''' </summary>
    Private flag_mostrar_precios As Boolean = True
    Private flag_mostrar_detalle As Boolean = False
    Private tipo_reporte_iva As String
    ''' <summary>
    ''' True for "IVA INCLUIDO" and "SIN IVA"; the VAT column is then hidden and its width goes to
    ''' the description column.
    ''' </summary>
    Private ocultar_iva As Boolean
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        With Me
            'Add any initialization after the call to InitializeComponent().
            picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        End With
    End Sub
    ''' <summary>
    ''' Replaces the shared session instance before the logo is read from it, so later reads of
    ''' ClsVariablesSesion.Instancia use the session passed in.
    ''' </summary>
    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        InitializeComponent()
        ClsVariablesSesion.Instancia = ClsVarSesion
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

    End Sub
    Public Sub CargarDatos(Presupuesto As presupuesto, Optional tipoReporteIVA As String = "IVA INCLUIDO")

        If cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE Then
            Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        End If
        With Me
            Presup = Presupuesto

            tipo_reporte_iva = IIf(String.IsNullOrWhiteSpace(tipoReporteIVA),
                                   "IVA INCLUIDO", tipoReporteIVA)
            ' An unrecognised mode leaves this False, so the VAT column stays visible while the
            ' Case Else in AdaptarPresupuestoTipoIVA still hides the net and VAT totals.
            ocultar_iva = IIf(tipo_reporte_iva = "IVA INCLUIDO" OrElse
                           tipo_reporte_iva = "SIN IVA", True, False)

            txtLocalidad.Value = Presupuesto.Sucursal.Localidad.nombre
            tbxDireccion.Value = Presupuesto.Sucursal.direccion
            tbxTelefono.Value = Presupuesto.Sucursal.telefono
            tbxCorreo.Value = Presupuesto.Sucursal.Entidad.v_FirstMail

            nombreRptOriginal = Me.Name
            ' The report name is the quote number, the client name and a random number, with
            ' commas turned into dots. For example, quote 15 for a client named "A, B" gives a
            ' name like "P15 A. B 0.70554".
            .Name = $"P{Presupuesto.nro_presupuesto} {Presupuesto.Cliente.ApeyNom} {Rnd()}".Replace(",", ".")
            With Presupuesto

                txtFechaImpresion.Value = "Impreso: " & ClsVariablesSesion.Instancia.FechaHora

                    txtNroPresupuesto.Value = .nro_presupuesto
                    txtFechaCreacion.Value = .fechahora.ToString("g", System.Globalization.CultureInfo.CreateSpecificCulture("es-ES"))

                    txtCuitEmpresa.Value = $"CUIT: {.Sucursal.Empresa.cuit}"

                    txtCliente.Value = .Cliente.ApeyNom
                    ' The label depends on whether cuil is a valid CUIT, but the value shown is
                    ' always cuitOdni.
                    If (FuncUtiles.CuitValido(.Cliente.cuil)) Then
                        txtTitDni.Value = "CUIT/CUIL:"
                    Else
                        txtTitDni.Value = "DNI:"
                    End If
                    txtCuiODni.Value = .Cliente.cuitOdni

                    ' A positive client branch id uses that branch's address; otherwise the
                    ' client's own address is used, trimmed.
                    If .cliente_sucursal_id > 0 Then
                        txtDomicilio.Value = .ClienteSucursal.direccion
                    Else


                        txtDomicilio.Value = .Cliente.domicilio.Trim
                    End If

                    ' Phone and first email are appended to the address box, each after a " | "
                    ' separator.
                    If .Cliente.lst_Telefono.Any Then
                        txtDomicilio.Value &= " | Tel: " & .Cliente.v_telefonos
                    End If

                    If (.Cliente.lstMail.Any) Then
                        txtDomicilio.Value &= " | Email: " & .Cliente.v_FirstMail
                    End If

                    tbxVendedor.Value = .Usuario.ApeyNom


                    ' Property names are split on commas and trimmed, so a space after a comma is
                    ' ignored.
                    Dim acal = parametro.GetValor("PROPIEDAD BULTO", "m2 por CAJA,UNIDAD POR CAJA", "Indicar, separadas por coma, los nombres de las propiedades que permiten indicar la cantidad unitaria por cada bulto. Ej: m2 por CAJA,Metros por Rollo, etc.")
                Dim mostrarBultos = False
                    ' Both sides are lowercased, so a catalogue property named "Unidad Por Caja"
                    ' matches the default list. The bundle column is shown if any property matches
                    ' any listed name.
                    If Not String.IsNullOrWhiteSpace(acal) AndAlso
                ClsEnumerados.Instancia.lst_Propiedad.Exists(Function(x) acal.ToLower.Split(",").Any(Function(n) n.Trim = x.nombre.ToLower)) Then
                        mostrarBultos = True
                    End If
                    ' Widths change by adding to the current value, so the description column's
                    ' final width relies on each adjustment running once.
                    If Not mostrarBultos Then
                        txtTitDescripcionFac.Width += txtTitBultos.Width
                    End If

                    If ocultar_iva Then
                        txtTitDescripcionFac.Width += txtTitIVA.Width
                    End If
                    ' The local variable shadows the field; copying it here lets
                    ' CargarPresupuestoLineas put the value into every row.
                    Me.mostrarBultos = mostrarBultos

                ' These Yes/No lists supply the parameter choices, and the Boolean id is the value
                ' ItemDataBinding later reads back.
                Dim lstMostrarDetalle As New List(Of datoBooleano)
                lstMostrarDetalle.Add(New datoBooleano(True, "Sí"))
                lstMostrarDetalle.Add(New datoBooleano(False, "No"))
                With Me.Report.ReportParameters("parMostrarDetalle").AvailableValues
                    .DisplayMember = "valor"
                    .ValueMember = "id"
                    .DataSource = lstMostrarDetalle
                End With
                Dim lstMostrarPrecios As New List(Of datoBooleano)
                lstMostrarPrecios.Add(New datoBooleano(True, "Sí"))
                lstMostrarPrecios.Add(New datoBooleano(False, "No"))
                With Me.Report.ReportParameters("parMostrarPrecios").AvailableValues
                    .DisplayMember = "valor"
                    .ValueMember = "id"
                    .DataSource = lstMostrarPrecios
                End With

                txtTotal.Value = String.Format("{0:C2}", Presupuesto.vPrecioTotal)
                    ' Takes the quote's DIAS_VALIDEZ extra when it is numeric, otherwise the
                    ' configured default day count.
                    Dim meses_validos As Integer
                    If IsNumeric(Presup.getAdicional("DIAS_VALIDEZ")) Then
                        meses_validos = Presup.getAdicional("DIAS_VALIDEZ")
                    Else
                        meses_validos = cfg_Configuracion.Param_PRESUPUESTO_DIAS_VENCIMIENTO
                    End If
                    If IsNumeric(meses_validos) Then
                        txtPresupuestoValido.Value = $"Presupuesto válido por {meses_validos} días"
                    End If
                    txtFormasPago.Value = Presupuesto.vFormaPago
                    txtObservaciones.Value = Presupuesto.observaciones.Replace("{", "").Replace("}", "")


                    ' Grouping by product_id and taking the first line's Producto means a product
                    ' on several lines adds its BENEFICIOS texts only once.
                    For Each producto In .lstPresupuestoLinea.GroupBy(Function(pl) pl.producto_id, Function(a) a).Select(Function(a) a.First.Producto).ToList

                        For Each pp In producto.lst_PropiedadProducto.FindAll(
                            Function(x) x.Propiedad.nombre.Trim.ToUpper = "BENEFICIOS")
                            txtBeneficios.Value &= (pp.valor) & vbNewLine
                        Next
                    Next
                    ' The text length converts to Boolean, so zero hides the box and any positive
                    ' length shows it. When hidden, the footer legend moves up into its place and
                    ' the footer shrinks by its height.
                    txtBeneficios.Visible = txtBeneficios.Value.Length
                    If Not txtBeneficios.Visible Then
                        txtPieDePagina.Top = txtBeneficios.Top
                        With ReportFooterSection1
                            .Height -= txtBeneficios.Height
                        End With
                    End If
                    txtPieDePagina.Value = modEntities.presupuesto.vLeyendaPiePresupuestos(nombreRptOriginal)

                    ' The first load uses flag_mostrar_detalle, which is still False, so
                    ' descriptions go out without detail.
                    CargarPresupuestoLineas(flag_mostrar_detalle)
                End With
            End With
    End Sub

    ''' <summary>
    ''' Parameter values are late-bound Objects and may be Nothing. The lines are rebound only when
    ''' a non-Nothing parameter differs from its flag; if only prices changed and detail is Nothing,
    ''' lines are rebound without detail.
    ''' </summary>
    Private Sub rptPresupuestoTORVAVEL_ItemDataBinding(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ItemDataBinding
        Dim processingReport = CType(sender, Telerik.Reporting.Processing.Report)
        Dim mostrarDetalle As Object = processingReport.Parameters("parMostrarDetalle").Value
        Dim mostrarPrecios As Object = processingReport.Parameters("parMostrarPrecios").Value
        If (mostrarPrecios IsNot Nothing AndAlso flag_mostrar_precios <> mostrarPrecios) Or
                (mostrarDetalle IsNot Nothing AndAlso flag_mostrar_detalle <> mostrarDetalle) Then

            If mostrarDetalle IsNot Nothing Then
                CargarPresupuestoLineas(mostrarDetalle)
                flag_mostrar_detalle = mostrarDetalle
            Else
                CargarPresupuestoLineas(False)
                flag_mostrar_detalle = False
            End If
            If mostrarPrecios IsNot Nothing Then
                ' Resizing only on a real change makes widening and narrowing alternate, so the
                ' description column returns to its earlier width each time prices are shown
                ' again.
                If flag_mostrar_precios <> mostrarPrecios Then
                    AdecuarColumnas(mostrarPrecios)
                End If
                flag_mostrar_precios = mostrarPrecios
            End If
        End If
    End Sub

    ''' <summary>
    ''' The parameter is untyped and is tested as a Boolean. AdaptarPresupuestoTipoIVA runs first so
    ''' the price and subtotal expressions are set before the data is bound.
    ''' </summary>
    Private Sub CargarPresupuestoLineas(mostrarDetalle)
        Dim lineas = Nothing
        AdaptarPresupuestoTipoIVA()

        If mostrarDetalle Then
            ' Rows are anonymous objects whose field names match the report expressions, such as
            ' =vPrecioSinIva. Detail is added on a new line only when it is not empty.
            lineas = Presup.GetSourceLineas.Cast(Of Object)().Select(Function(pl) New With {.id = pl.id, .cantidad = pl.cantidad, .descripcion = pl.descripcion + If(pl.detalle.ToString.Length > 0, vbNewLine + pl.detalle, ""), .precio = pl.precio, .vDescuentoUnitario = pl.vDescuentoUnitario, .vTipoIvaLinea = pl.vTipoIvaLinea, .vPrecioSinIva = pl.vPrecioSinIva, .vPrecioBonificado = pl.vPrecioBonificado, .vTotalLinea = pl.vTotalLinea, .vTotalLineaSinIva = pl.vTotalLineaSinIva, .cant_bultos = pl.cant_bultos, .v_Codigo = pl.v_Codigo, .vMagnitud = pl.vMagnitud, .mostrarCantBultos = mostrarBultos}).ToList
        Else
            lineas = Presup.GetSourceLineas.Cast(Of Object)().Select(Function(pl) New With {.id = pl.id, .cantidad = pl.cantidad, .descripcion = pl.descripcion, .precio = pl.precio, .vDescuentoUnitario = pl.vDescuentoUnitario, .vTipoIvaLinea = pl.vTipoIvaLinea, .vPrecioSinIva = pl.vPrecioSinIva, .vPrecioBonificado = pl.vPrecioBonificado, .vTotalLinea = pl.vTotalLinea, .vTotalLineaSinIva = pl.vTotalLineaSinIva, .cant_bultos = pl.cant_bultos, .v_Codigo = pl.v_Codigo, .vMagnitud = pl.vMagnitud, .mostrarCantBultos = mostrarBultos}).ToList
        End If
        ' Header and cell visibility both follow ocultar_iva, so the VAT column stays consistent
        ' on every rebind.
        txtIva.Visible = Not ocultar_iva
        txtTitIVA.Visible = Not ocultar_iva
        Me.crtLineasPresup.DataSource = lineas

    End Sub

    Private Sub AdaptarPresupuestoTipoIVA()

        Select Case tipo_reporte_iva
            ' Prices switch to their pre-VAT values and the net and VAT totals are filled in,
            ' while txtTotal keeps the full total set by CargarDatos.
            Case "IVA DISCRIMINADO"
                'Muestra los precios Sin IVA
                Me.txtPrecioFac.Value = "=vPrecioSinIva"
                txtTotalNeto.Value = String.Format("{0:C2}", Presup.vTotalNeto)
                txtTotalIva.Value = String.Format("{0:C2}", Presup.vTotalIva)
            Case "IVA INCLUIDO"
                OcultarTotalNetoIva()
            Case "SIN IVA"
                OcultarTotalNetoIva()
                'Muestra los precios Sin IVA
                Me.txtPrecioFac.Value = "=vPrecioSinIva"
                txtObsIVA.Value = "Precios Netos - No Incluyen IVA"
                'ajusta la columna del total x línea al que tiene descuento por unidad
                txtSubtotalLinea.Value = "=vTotalLineaSinIva"
                ' The total shown is replaced by the net total, matching the pre-VAT prices.
                txtTotal.Value = String.Format("{0:C2}", Presup.vTotalNeto)
            Case Else
                OcultarTotalNetoIva()
        End Select

    End Sub

    ''' <summary>
    ''' The total moves up into the net row's slot, the VAT note into the VAT row's slot and the
    ''' validity text just below it, before the net and VAT rows are hidden. Positions come from
    ''' other items, so repeated calls give the same layout.
    ''' </summary>
    Private Sub OcultarTotalNetoIva()
        'Margenes
        txtTotal.Top = txtTotalNeto.Top
        lblTotal.Top = lblTotalNeto.Top
        'Items
        txtObsIVA.Top = txtTotalIva.Top
        txtPresupuestoValido.Top = txtObsIVA.Bottom
        'Ocultar
        lblTotalNeto.Visible = False
        txtTotalNeto.Visible = False

        lblTotalIva.Visible = False
        txtTotalIva.Visible = False
    End Sub

    Private Sub AdecuarColumnas(mostrarPrecios As Boolean)
        ' Hiding prices gives the description column the widths of price, discount and subtotal,
        ' plus VAT when that column is visible. Showing prices again takes back the same amounts,
        ' for example 2+1.5+2 cm added and then removed.
        If Not mostrarPrecios Then
            'Ampliar Descripcion
            txtTitDescripcionFac.Width += txtTitPrecioFact.Width + txtTitBonificacion.Width + txtTitSubtotal.Width
            If Not ocultar_iva Then
                txtTitDescripcionFac.Width += txtTitIVA.Width
            End If
        Else
            txtTitDescripcionFac.Width -= txtTitPrecioFact.Width + txtTitBonificacion.Width + txtTitSubtotal.Width
            If Not ocultar_iva Then
                txtTitDescripcionFac.Width -= txtTitIVA.Width
            End If
        End If

    End Sub

End Class
