' Builds a printable quotation report from a presupuesto entity. The constructor loads the branch
' logo, and CargarDatos must then be called to fill the header, customer and totals boxes, set the
' report parameters and bind the line items as the data source. The chosen TIPO_IVA decides which
' price fields feed each row and which totals appear. For the two modes that hide VAT, OcultarIVA
' hides the VAT controls and resizes the price columns, and MostrarImportes can also hide every
' amount. Option Compare Text makes string comparisons such as the sexo checks case-insensitive.
Option Compare Text

Imports modEntities
Imports modFunciones
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptPresupuestoSimpleClimaA4OLD
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Keeps the last quotation passed to CargarDatos.
    ''' </summary>
    Dim Presup As presupuesto

    Public Sub New()
        ' Required for telerik Reporting designer support
        InitializeComponent()

        '-----CARGAMOS LOGO
        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    ''' <summary>
    ''' Selects how prices are shown: net with VAT broken out, VAT included, or net with no VAT
    ''' shown.
    ''' </summary>
    Enum TIPO_IVA
        DISCRIMINADO = 0
        INCLUIDO = 1
        SIN = 2
    End Enum

    Public Sub CargarDatos(ByVal Presupuesto As presupuesto, ByVal tipo_iva As TIPO_IVA, Optional MostrarImportes As Boolean = True)

        Dim strNumeroCuit As String = modEntities.ClsVariablesSesion.Instancia.Empresa.cuit


        Presup = Presupuesto
        txtDocumento.Value = "PRESUPUESTO"

        tbxDireccion.Value = modEntities.ClsVariablesSesion.Instancia.Sucursal.direccion
        tbxLocalidad.Value = modEntities.ClsVariablesSesion.Instancia.Sucursal.Localidad.nombre
        tbxTelefono.Value = modEntities.ClsVariablesSesion.Instancia.Sucursal.telefono
        ' Assumes the CUIT has at least 11 characters, split as 2-8-1 with dashes; shorter text
        ' makes Substring throw.
        txtCUITEmpresa.Value = "CUIT: " & strNumeroCuit.Substring(0, 2) & "-" & strNumeroCuit.Substring(2, 8) & "-" & strNumeroCuit.Substring(10, 1)

        ' The value is read with a default of "7", but it only reaches ValidezPresupuesto if it is
        ' numeric; otherwise that parameter is left untouched.
        Dim VigenciaDias = modEntities.parametro.GetValor("PRESUPUESTO DIAS VENCIMIENTO", "7", "Numero de dias para la leyenda de vencimiento del presupuesto")
        Dim PiePresupuesto = modEntities.parametro.GetValor("PRESUPUESTO_LEYENDA_PIE", "", "Nota al pie del presupuesto")

        If IsNumeric(VigenciaDias) Then
            ReportParameters("ValidezPresupuesto").Value = VigenciaDias
        End If

        ReportParameters("Pie").Value = PiePresupuesto

        With Presupuesto
            txtNroPresupuesto.Value = .nro_presupuesto
            Dim DateFormat As System.Globalization.DateTimeFormatInfo = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat
            ' Produces the branch town, the day, the month name in the current culture and the
            ' year, joined with "de" and "del".
            txtLuegarFecha.Value = .Sucursal.Localidad.nombre & ", " & .fechahora.Day & " de " & DateFormat.GetMonthName(.fechahora.Month) & " del " & .fechahora.Year

            'Obtener Titulo 
            If .Cliente.getAdicional("cliente_titulo").Length <> 0 Then
                ' A stored custom title takes priority over the sex-based salutation; if neither
                ' applies, nothing is set here and the name is appended to the existing value.
                txtCliente.Value = .Cliente.getAdicional("cliente_titulo")
            ElseIf .Cliente.sexo = "Masculino" Then
                txtCliente.Value = "Sr. "
            ElseIf .Cliente.sexo = "Femenino" Then
                txtCliente.Value = "Sra. "
            End If


            Dim domicilio = "S/N"
            ' A positive customer-branch id adds the branch name after two spaces and takes the
            ' address from the branch; otherwise the customer's own address is used, so "S/N" is
            ' always replaced.
            If .cliente_sucursal_id > 0 Then
                txtCliente.Value += String.Format("{0}  {1}", .Cliente.ApeyNom, .ClienteSucursal.nombre)
                domicilio = .ClienteSucursal.direccion
            Else
                txtCliente.Value += .Cliente.ApeyNom
                domicilio = .Cliente.domicilio

            End If

            ReportParameters("DomicilioCli").Value = domicilio


            Dim observaciones As String = ""
            ' Braces are removed before the text goes into the HTML box's parameter. Text of one
            ' character or less is dropped.
            If Presupuesto.observaciones.Length > 1 Then observaciones = Presupuesto.observaciones.Replace("{", "").Replace("}", "")

            ReportParameters("Observaciones").Value = observaciones

            'Productos
            Dim lstItems = Nothing
            ' DISCRIMINADO and SIN both bind net-of-VAT prices, but only DISCRIMINADO fills the
            ' net and VAT boxes, and SIN prints the net as the final total. INCLUIDO binds
            ' VAT-inclusive prices. Each case drops rows whose cantidad is zero or negative.
            Select Case tipo_iva
                Case TIPO_IVA.DISCRIMINADO
                    'Muestra IVA
                    ReportParameters("ObsIVA").Value = "Precios Netos"


                    lstItems = (From pl In Presupuesto.lstPresupuestoLinea Select New With {pl.cantidad, pl.descripcion, .precio = pl.vPrecioBonificadoSinIva, .TotalLinea = pl.vTotalLineaSinIva, .iva = pl.vTipoIvaLinea}).Where(Function(a) a.cantidad > 0).ToList

                    Me.txtNeto.Value = .vTotalNeto.ToString("C2")
                    Me.txtTotalIva.Value = .vTotalIva.ToString("C2")
                    Me.txtTotalFinal.Value = .vPrecioTotal.ToString("C2")

                Case TIPO_IVA.INCLUIDO
                    ReportParameters("ObsIVA").Value = "Los Precios INCLUYEN IVA"

                    lstItems = (From pl In Presupuesto.lstPresupuestoLinea Select New With {pl.cantidad, pl.descripcion, .precio = pl.vPrecioBonificado, .TotalLinea = pl.vTotalLinea, .iva = pl.vTipoIvaLinea}).Where(Function(a) a.cantidad > 0).ToList

                    Me.txtTotalFinal.Value = .vPrecioTotal.ToString("C2")

                    'OCULTO IVA
                    OcultarIVA()

                Case TIPO_IVA.SIN
                    'No Muestra IVA
                    ReportParameters("ObsIVA").Value = "Precios SIN IVA"
                    lstItems = (From pl In Presupuesto.lstPresupuestoLinea Select New With {pl.cantidad, pl.descripcion, .precio = pl.vPrecioBonificadoSinIva, .TotalLinea = pl.vTotalLineaSinIva, .iva = pl.vTipoIvaLinea}).Where(Function(a) a.cantidad > 0).ToList

                    Me.txtTotalFinal.Value = .vTotalNeto.ToString("C2")

                    'OCULTO IVA
                    OcultarIVA()

            End Select
            ' Runs after the VAT branch, so it can also hide controls that OcultarIVA already
            ' handled.
            If Not MostrarImportes Then
                lblPrecio.Visible = False
                lblUnitario.Visible = False
                lblSubtotal.Visible = False
                txtPrecio.Visible = False
                txtSubtotal.Visible = False
                lblNeto.Visible = False
                txtNeto.Visible = False
                lblTotalIva.Visible = False
                txtTotalIva.Visible = False
                lblTotalFinal.Visible = False
                txtTotalFinal.Visible = False
            End If
            ' If tipo_iva matches none of the cases, lstItems is still Nothing at this point.
            Me.DataSource = lstItems


        End With


    End Sub

    Private Sub OcultarIVA()
        lblIva.Visible = False
        txtIvaLinea.Visible = False
        lblNeto.Visible = False
        txtNeto.Visible = False
        lblTotalIva.Visible = False
        txtTotalIva.Visible = False

        ' Both price columns get half of lblPrecio's width. For example, 4 cm gives 2 cm each, and
        ' the data boxes take txtProducto's height.
        Dim antchoData As Unit = Me.lblPrecio.Size.Width / 2

        Me.lblUnitario.Size = New SizeU(antchoData, Me.lblUnitario.Size.Height)
        Me.txtPrecio.Size = New SizeU(antchoData, Me.txtProducto.Size.Height)

        Me.lblSubtotal.Size = New SizeU(antchoData, Me.lblSubtotal.Size.Height)
        Me.txtSubtotal.Size = New SizeU(antchoData, Me.txtProducto.Size.Height)

        ' Moves the final total into the place of the hidden net line so no gap remains.
        Me.lblTotalFinal.Location = Me.lblNeto.Location
        Me.txtTotalFinal.Location = Me.txtNeto.Location

    End Sub

End Class
