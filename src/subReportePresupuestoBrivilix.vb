' Fills a Telerik report for a quote. A constructor loads the branch logo from the shared session
' instance. CargarDatos then fills the report: the branch header text, a renamed report, customer
' data, one detail row per product, the total, the validity legend, the price list, the payment
' terms, the notes, the benefits and the footer. The original report name is kept before renaming
' because the footer legend is looked up with it. Text comparison mode makes the string equality
' tests below case-insensitive.
Option Compare Text

Imports modEntities
Imports modFunciones

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class subReportePresupuestoBrivilix
    ''' <summary>
    ''' Report name captured just before CargarDatos overwrites Me.Name; the footer legend is looked
    ''' up with this value, so it must be set before the rename.
    ''' </summary>
    Private nombreRptOriginal As String

    Public Sub New()
        Me.InitializeComponent()
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    ''' <summary>
    ''' Replaces the shared session instance before reading the logo, so any other code reading
    ''' ClsVariablesSesion.Instancia afterwards sees this session.
    ''' </summary>
    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        Me.InitializeComponent()
        ClsVariablesSesion.Instancia = ClsVarSesion
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    Private Presup As modEntities.presupuesto

    ''' <summary>
    ''' Expects the quote with its branch, locality, province, country, customer, lines and products
    ''' loaded, since every one of them is dereferenced without a Nothing check.
    ''' </summary>
    Public Sub CargarDatos(Presupuesto As modEntities.presupuesto)
        If cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE Then
            picLogoEmpresa.Style.BorderStyle.Default = BorderType.None
        End If

        ' Each header part before the mail ends with a line break, so phones, mobile and mail each
        ' start on their own line.
        Dim txtEncabezado As String = ""
        If Presupuesto.Sucursal.direccion <> "" Then
            txtEncabezado &= Presupuesto.Sucursal.direccion
        End If
        If Presupuesto.Sucursal.Localidad.nombre <> "" Then
            If cfg_Configuracion.Param_MOSTRAR_PROVINCIA_PAIS_EN_REPORTES Then
                txtEncabezado &= String.Format("{0} {1}{2}{3}, {4}{5}",
                                               IIf(Presupuesto.Sucursal.direccion <> "", ", ", ""),
                                               Presupuesto.Sucursal.Localidad.nombre, vbCrLf,
                                               Presupuesto.Sucursal.Localidad.Provincia.nombre,
                                               Presupuesto.Sucursal.Localidad.Provincia.Pais.nombre, vbCrLf)
            Else
                txtEncabezado &= String.Format("{0}{1}{2}", vbCrLf, Presupuesto.Sucursal.Localidad.nombre, vbCrLf)
            End If
        Else
            ' With no locality but an address, this break keeps the phone from running onto the
            ' address line.
            If Presupuesto.Sucursal.direccion <> "" Then
                txtEncabezado &= vbCrLf
            End If
        End If
        If Presupuesto.Sucursal.telefono <> "" Then
            txtEncabezado &= Presupuesto.Sucursal.telefono & vbCrLf
        End If
        If Presupuesto.Sucursal.celular <> "" Then
            txtEncabezado &= Presupuesto.Sucursal.celular & vbCrLf
        End If
        If Presupuesto.Sucursal.Entidad.v_FirstMail <> "" Then
            txtEncabezado &= Presupuesto.Sucursal.Entidad.v_FirstMail
        End If
        txtDatosEmpresa.Value = txtEncabezado

        nombreRptOriginal = Me.Name
        ' The report name combines the quote number, the customer name and a random value, so
        ' repeated prints of one quote get different names; commas, including a decimal comma from
        ' Rnd, become dots.
        Me.Name = String.Format("P{0} {1} {2}", Presupuesto.nro_presupuesto, Presupuesto.Cliente.ApeyNom, Rnd()).Replace(",", ".")

        With Presupuesto
            Dim propBultos As String
            Dim conBultos As Boolean

            txtFechaImpresion.Value = "Impreso: " & ClsVariablesSesion.Instancia.FechaHora
            txtFechaImpresion.Visible = Not cfg_Configuracion.Param_OCULTAR_FECHA_IMPRESION_PRESUPUESTO
            txtNroPresupuesto.Value = .nro_presupuesto
            txtFechaCreacion.Value = .fechahora.ToString("g")
            txtCliente.Value = .Cliente.ApeyNom

            ' The label follows whether the cuil field is a valid CUIT, while the value shown
            ' comes from cuitOdni.
            If FuncUtiles.CuitValido(.Cliente.cuil) Then
                txtTitDni.Value = "CUIT/CUIL:"
            Else
                txtTitDni.Value = "DNI:"
            End If
            txtCuiODni.Value = .Cliente.cuitOdni
            txtDomicilio.Value = .Cliente.domicilio.Trim

            If .Cliente.lst_Telefono.Any Then
                txtDomicilio.Value &= " | Tel: " & .Cliente.v_FirstTelefonoPredeterminado
            End If

            If .Cliente.lstMail.Any Then
                txtDomicilio.Value &= " | Email: " & .Cliente.v_FirstMail
            End If

            propBultos = parametro.GetValor("PROPIEDAD BULTO", "m2 por CAJA,UNIDAD POR CAJA", "Indicar, separadas por coma, los nombres de las propiedades que permiten indicar la cantidad unitaria por cada bulto. Ej: m2 por CAJA,Metros por Rollo, etc.")
            conBultos = False
            ' Property names are lowercased and trimmed, so each entry in the comma list must
            ' match a name apart from case and surrounding spaces.
            If Not String.IsNullOrWhiteSpace(propBultos) AndAlso ClsEnumerados.Instancia.lst_Propiedad.Exists(Function(x) propBultos.ToLower.Split(","c).Any(Function(n) n.Trim = x.nombre.ToLower)) Then
                conBultos = True
            End If

            ' Without a bulk column, the description header absorbs that column's width so the
            ' header row stays the same total width.
            If conBultos = False Then
                txtTitDescripcionFac.Width += txtTitBultos.Width
            End If

            ' Lines are ordered by vOrdenAdic and grouped by product. Quantities, line totals and
            ' bulk counts are summed, while id, description, unit price and code come from the
            ' first line. Example: two lines of one product with quantities 2 and 3 give one row
            ' with quantity 5. Rows with a total quantity of 0 or less are dropped, and an empty
            ' magnitude shows as "u".
            Dim lstLineas = (From pl In Presupuesto.lstPresupuestoLinea.OrderBy(Function(x) x.vOrdenAdic).ToList
                             Group By producto_id = pl.producto_id Into Group
                             Select New With {
                                 .id = Group.First.id,
                                 .cantidad = Group.Sum(Function(x) x.cantidad), 'cantidad total
                                 .descripcion = Group.First.descripcion,
                                 .precio = Group.First.vPrecioBonificado,
                                 .vTotalLinea = Group.Sum(Function(x) x.vTotalLinea), 'subtotal total
                                 .cant_bultos = Group.Sum(Function(x) x.Producto.vCantBultos(x.cantidad)),
                                 .codigo = Group.First.Producto.v_CodigoBarra,
                                 .v_unidad = IIf(String.IsNullOrEmpty(Group.First.Producto.vMagnitudAbreviada), "u", Group.First.Producto.vMagnitudAbreviada),
                                 .mostrarCantBultos = conBultos
                             }).Where(Function(a) a.cantidad > 0).ToList
            crtLineasPresup.DataSource = lstLineas

            txtTotal.Value = String.Format("{0:C2}", Presupuesto.vPrecioTotal)


            Dim diasvencimiento As String = parametro.GetValor("PRESUPUESTO DIAS VENCIMIENTO", "7", "Numero de dias para la leyenda de vencimiento del presupuesto")
            ' AndAlso skips the numeric comparison for non-numeric text. For example, "7" gives
            ' the seven-day legend, while "0" or "abc" hides it.
            If IsNumeric(diasvencimiento) AndAlso diasvencimiento > 0 Then
                txtPresupuestoValido.Value = "Presupuesto válido por " & diasvencimiento & " días"
            Else
                txtPresupuestoValido.Visible = False
            End If

            Dim lprecio As lista_precio = .vListaPrecio
            tbxListaPrecios.Value = lprecio.nombre & " - " & lprecio.descripcion

            txtFormasPago.Value = Presupuesto.vFormaPago

            ' Curly braces are removed from the notes before display.
            txtObservaciones.Value = Presupuesto.observaciones.Replace("{", "").Replace("}", "")

            'BENEFICIOS
            For Each prod In (From pl In Presupuesto.lstPresupuestoLinea
                              Group By producto_id = pl.producto_id Into Group
                              Select Group.First.Producto).ToList
                For Each LibPro In prod.lst_PropiedadProducto.FindAll(Function(x) x.Propiedad.nombre.Trim.ToUpper = "BENEFICIOS")
                    txtBeneficios.Value &= LibPro.valor & vbCrLf
                Next
            Next
            ' With no benefits, the footer text moves up into their place and the footer section
            ' shrinks by their height, leaving no blank gap.
            txtBeneficios.Visible = txtBeneficios.Value.Length <> 0
            If txtBeneficios.Visible = False Then
                txtPieDePagina.Top = txtBeneficios.Top
                ReportFooterSection1.Height -= txtBeneficios.Height
            End If

            'PIE DE PAGINA
            txtPieDePagina.Value = modEntities.presupuesto.vLeyendaPiePresupuestos(nombreRptOriginal)
        End With
    End Sub
End Class
