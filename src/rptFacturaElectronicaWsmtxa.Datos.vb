' Fills the electronic invoice report from one invoice. CargarDatos wraps the invoice in a
' factura_electronica, classifies it as "A" or "O" by its voucher type code, hides the tables of
' the other layout, then fills header, issuer, customer and CAE text boxes and binds the report,
' the totals table of the chosen layout and both line tables. CargarDatos must run after New,
' because the controls it sets exist only once InitializeComponent has run.
Option Compare Text

Imports Telerik.Reporting
Imports modEntities
Imports modFiscal
Imports modFunciones

Partial Public Class rptFacturaElectronicaWsmtxa
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Set on each CargarDatos call, then read by both the layout branch and the data-binding
    ''' branch, so the two always agree.
    ''' </summary>
    Private FacturaTipo As Char = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub CargarDatos(Factura As modEntities.factura)

        Dim fe As New factura_electronica(Factura)
        Dim empre As sucursal = Factura.Sucursal

        ' Only type codes "1", "2" and "3" give layout "A". Any other code, such as "6", gives
        ' "O".
        If {"1", "2", "3"}.Contains(fe.fe_CodigoTipoComprobante) Then
            FacturaTipo = "A"
        Else
            FacturaTipo = "O"
        End If

        If (FacturaTipo = "A") Then
            Me.crtLineasFac.Visible = False
            Me.crtTotalesFac.Visible = False

        Else
            Me.crtLineasFacA.Visible = False
            Me.crtOtrosTributos.Visible = False
            Me.crtTotalesFacA.Visible = False
        End If

        With fe

            Me.txtFacOriginal.Value = "ORIGINAL"

            ' The array length is used as a Boolean, so an empty array falls through to showing
            ' the company name.
            If empre.pic_header_reporte IsNot Nothing AndAlso empre.pic_header_reporte.Length Then
                Me.picLogoEmpresa.Visible = True
                Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(empre.pic_header_reporte)
                Me.txtFacNombreFantasia.Visible = False
            Else
                Me.txtFacNombreFantasia.Visible = True
                Me.txtFacNombreFantasia.Value = empre.Empresa.razonsocial
                Me.picLogoEmpresa.Visible = False
            End If

            Me.txtFacTipo.Value = FeTablas.GetLetraTipoComprobante(.Factura, CInt(.fe_CodigoTipoComprobante))
            Me.txtFacTipoCod.Value = FuncUtiles.CerosAIzq(.fe_CodigoTipoComprobante, 3, "0", True)
            Me.txtFacTipoFactura.Value = FeTablas.GetOperacionTipoComprobante(.Factura, CInt(.fe_CodigoTipoComprobante))
            Me.txtFacPtoVta.Value = .fe_NumeroPuntoVenta
            Me.txtFacNro.Value = .fe_NumeroComprobante
            Me.txtFacCuit.Value = empre.Empresa.cuit
            Me.txtIngresosBrutos.Value = empre.Empresa.ingreso_bruto
            Me.txtInicioActiv.Value = CStr(empre.Empresa.inicio_actividades)
            ' Unlike the other issuer fields, this value comes from the session company, not from
            ' the invoice's branch.
            Me.txtFacCondicionIva.Value = ClsVariablesSesion.Instancia.Empresa.condicion_iva.ToUpper()
            Me.txtFacHasta.Value = CStr(.fe_FechaServicioHasta)
            Me.txtFacDesde.Value = CStr(.fe_FechaServicioDesde)
            Me.txtFacRazonSocial.Value = empre.Empresa.razonsocial

            Me.txtCliApeYNom.Value = .Factura.vEntidadApeYNom
            Me.txtFacDomicilioComercial.Value = .Factura.Cliente.domicilio
            Me.txtCliCuit.Value = .fe_NumeroDocumento
            Me.txtCliCondIva.Value = .Factura.Entidad.iva.ToUpper()

            ' Only the visible totals table gets a data source. The hidden one is left unbound.
            Me.DataSource = fe
            If (FacturaTipo = "A") Then
                Me.crtTotalesFacA.DataSource = fe
            Else
                Me.crtTotalesFac.DataSource = fe
            End If

            ' Both line tables take the invoice's lines; type A shows them net of VAT.
            Dim Neto = (FacturaTipo = "A")
            ' For layout "A", with v_Subtotal 121, v_montoIva 21 and v_iva_bonificacion 0,
            ' subtotal is 100. subtotal_con_iva stays unrounded. Every line gets the same unit of
            ' measure.
            Dim Lineas = (From l In .Factura.lst_FacturaLinea
                          Select codigo = l.cod_bar, l.descripcion, l.cantidad, unidad_medida = New factura_electronica_linea().GetUnidadMedida("07"), precio = Redon(If(Neto, l.v_PrecioSinIva, l.precio)), l.bonificacion,
                                 subtotal = Redon(If(Neto, l.v_Subtotal - l.v_montoIva + l.v_iva_bonificacion, l.v_Subtotal)), l.iva, subtotal_con_iva = l.v_Subtotal).ToList
            ' Both tables get the same list, but only the visible one is shown.
            Me.crtLineasFacA.DataSource = Lineas
            Me.crtLineasFac.DataSource = Lineas

            Me.txtPieCAE.Value = .fe_CAE
            Me.txtPieVtoCAE.Value = CStr(.fe_CAEVto)

        End With

    End Sub

    ''' <summary>
    ''' Uses banker's rounding, so 2.345 becomes 2.34 and 2.355 becomes 2.36.
    ''' </summary>
    Private Function Redon(ByVal Valor As Decimal) As Decimal
        Return Math.Round(Valor, 2, MidpointRounding.ToEven)
    End Function

End Class
