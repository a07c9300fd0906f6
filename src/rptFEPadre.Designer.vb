Imports System.Drawing.Printing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities

Partial Class rptFEPadre
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim InstanceReportSource1 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim ReportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.RptFacturaElectronica1 = New rptFacturaElectronica()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pnlCabecera = New Telerik.Reporting.Panel()
        Me.txtFacTipoCod = New Telerik.Reporting.TextBox()
        Me.txtInicioActiv = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.txtFacFecha = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.txtFacNro = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.txtFacPtoVta = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.txtFacTipo = New Telerik.Reporting.TextBox()
        Me.txtFacTipoFactura = New Telerik.Reporting.TextBox()
        Me.txtFacRazonSocial = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.txtFacCuit = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txtFacCondicionIva = New Telerik.Reporting.TextBox()
        Me.txtIngresosBrutos = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtFacNombreFantasia = New Telerik.Reporting.TextBox()
        Me.txtMail = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.txtTelefonoCelular = New Telerik.Reporting.TextBox()
        Me.txtTitVencimiento = New Telerik.Reporting.TextBox()
        Me.txtVencimiento = New Telerik.Reporting.TextBox()
        Me.txtDireccion = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.txtFacCopia = New Telerik.Reporting.TextBox()
        Me.pnlCliente = New Telerik.Reporting.Panel()
        Me.txtCliCuit = New Telerik.Reporting.TextBox()
        Me.lblDocTipo = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtCliApeYNom = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.txtCliCondIva = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtFacDomicilioComercial = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtObservaciones = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.txtCliTel = New Telerik.Reporting.TextBox()
        Me.txtCondicionVenta = New Telerik.Reporting.TextBox()
        Me.txtTitCondicionVenta = New Telerik.Reporting.TextBox()
        Me.lblVendedor = New Telerik.Reporting.TextBox()
        Me.txtNombreVendedor = New Telerik.Reporting.TextBox()
        Me.pnlFechas = New Telerik.Reporting.Panel()
        Me.lblFechaDesde = New Telerik.Reporting.TextBox()
        Me.txtFacDesde = New Telerik.Reporting.TextBox()
        Me.lblFechaHasta = New Telerik.Reporting.TextBox()
        Me.lblVtoPago = New Telerik.Reporting.TextBox()
        Me.txtFacVtoPago = New Telerik.Reporting.TextBox()
        Me.txtFacHasta = New Telerik.Reporting.TextBox()
        Me.DetailSection1 = New Telerik.Reporting.DetailSection()
        Me.SubReport1 = New Telerik.Reporting.SubReport()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.PiePagina = New Telerik.Reporting.TextBox()
        CType(Me.RptFacturaElectronica1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'RptFacturaElectronica1
        '
        Me.RptFacturaElectronica1.Name = "rptFacturaElectronica"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Unit.Cm(7.506R)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlCabecera, Me.txtFacCopia, Me.pnlCliente, Me.pnlFechas})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'pnlCabecera
        '
        Me.pnlCabecera.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFacTipoCod, Me.txtInicioActiv, Me.TextBox21, Me.txtFacFecha, Me.TextBox14, Me.txtFacNro, Me.TextBox12, Me.txtFacPtoVta, Me.TextBox7, Me.txtFacTipo, Me.txtFacTipoFactura, Me.txtFacRazonSocial, Me.TextBox3, Me.TextBox16, Me.txtFacCuit, Me.TextBox8, Me.txtFacCondicionIva, Me.txtIngresosBrutos, Me.TextBox19, Me.picLogoEmpresa, Me.txtFacNombreFantasia, Me.txtMail, Me.TextBox2, Me.TextBox29, Me.txtTelefonoCelular, Me.txtTitVencimiento, Me.txtVencimiento, Me.txtDireccion, Me.TextBox32})
        Me.pnlCabecera.Location = New PointU(Unit.Cm(0R), Unit.Cm(0.7R))
        Me.pnlCabecera.Name = "pnlCabecera"
        Me.pnlCabecera.Size = New SizeU(Unit.Cm(19.0R), Unit.Cm(4.1R))
        Me.pnlCabecera.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlCabecera.Style.BorderStyle.Default = BorderType.Dashed
        Me.pnlCabecera.Style.BorderWidth.Default = Unit.Point(0.5R)
        '
        'txtFacTipoCod
        '
        Me.txtFacTipoCod.Location = New PointU(Unit.Cm(8.45R), Unit.Cm(1.105R))
        Me.txtFacTipoCod.Name = "txtFacTipoCod"
        Me.txtFacTipoCod.Size = New SizeU(Unit.Cm(2.1R), Unit.Cm(0.6R))
        Me.txtFacTipoCod.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFacTipoCod.Style.BorderStyle.Default = BorderType.Dashed
        Me.txtFacTipoCod.Style.BorderStyle.Top = BorderType.Solid
        Me.txtFacTipoCod.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.txtFacTipoCod.Style.Font.Bold = True
        Me.txtFacTipoCod.Style.Font.Italic = False
        Me.txtFacTipoCod.Style.Font.Size = Unit.Point(10.0R)
        Me.txtFacTipoCod.Style.TextAlign = HorizontalAlign.Center
        Me.txtFacTipoCod.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFacTipoCod.Value = "COD. 00"
        '
        'txtInicioActiv
        '
        Me.txtInicioActiv.Location = New PointU(Unit.Cm(14.996R), Unit.Cm(3.4R))
        Me.txtInicioActiv.Name = "txtInicioActiv"
        Me.txtInicioActiv.Size = New SizeU(Unit.Cm(3.9R), Unit.Cm(0.3R))
        Me.txtInicioActiv.Style.Font.Bold = False
        Me.txtInicioActiv.Style.Font.Italic = False
        Me.txtInicioActiv.Style.Font.Size = Unit.Point(7.0R)
        Me.txtInicioActiv.Style.TextAlign = HorizontalAlign.Left
        Me.txtInicioActiv.Value = "99/99/9999"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New PointU(Unit.Cm(10.974R), Unit.Cm(3.4R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New SizeU(Unit.Cm(4.0R), Unit.Cm(0.3R))
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Italic = False
        Me.TextBox21.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox21.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox21.Value = "Fecha de Inicio de Actividades:"
        '
        'txtFacFecha
        '
        Me.txtFacFecha.Location = New PointU(Unit.Cm(13.488R), Unit.Cm(2.104R))
        Me.txtFacFecha.Name = "txtFacFecha"
        Me.txtFacFecha.Size = New SizeU(Unit.Cm(1.7R), Unit.Cm(0.3R))
        Me.txtFacFecha.Style.Font.Bold = True
        Me.txtFacFecha.Style.Font.Italic = False
        Me.txtFacFecha.Style.Font.Size = Unit.Point(7.0R)
        Me.txtFacFecha.Style.TextAlign = HorizontalAlign.Left
        Me.txtFacFecha.Value = "=fe_FechaEmision"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New PointU(Unit.Cm(10.974R), Unit.Cm(2.104R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New SizeU(Unit.Cm(2.5R), Unit.Cm(0.3R))
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Italic = False
        Me.TextBox14.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox14.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox14.Value = "Fecha de Emisión:"
        '
        'txtFacNro
        '
        Me.txtFacNro.Location = New PointU(Unit.Cm(16.478R), Unit.Cm(1.68R))
        Me.txtFacNro.Name = "txtFacNro"
        Me.txtFacNro.Size = New SizeU(Unit.Cm(2.4R), Unit.Cm(0.3R))
        Me.txtFacNro.Style.Font.Bold = True
        Me.txtFacNro.Style.Font.Italic = False
        Me.txtFacNro.Style.Font.Size = Unit.Point(7.0R)
        Me.txtFacNro.Style.TextAlign = HorizontalAlign.Left
        Me.txtFacNro.Value = "=fe_NumeroComprobante"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New PointU(Unit.Cm(14.7R), Unit.Cm(1.68R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New SizeU(Unit.Cm(1.7R), Unit.Cm(0.3R))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Italic = False
        Me.TextBox12.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox12.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox12.Value = "Comp. Nro:"
        '
        'txtFacPtoVta
        '
        Me.txtFacPtoVta.Location = New PointU(Unit.Cm(13.175R), Unit.Cm(1.693R))
        Me.txtFacPtoVta.Name = "txtFacPtoVta"
        Me.txtFacPtoVta.Size = New SizeU(Unit.Cm(0.9R), Unit.Cm(0.3R))
        Me.txtFacPtoVta.Style.Font.Bold = True
        Me.txtFacPtoVta.Style.Font.Italic = False
        Me.txtFacPtoVta.Style.Font.Size = Unit.Point(7.0R)
        Me.txtFacPtoVta.Style.TextAlign = HorizontalAlign.Left
        Me.txtFacPtoVta.Value = "=fe_NumeroPuntoVenta"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New PointU(Unit.Cm(10.974R), Unit.Cm(1.68R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(Unit.Cm(2.2R), Unit.Cm(0.3R))
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Italic = False
        Me.TextBox7.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox7.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox7.Value = "Punto de Venta:"
        '
        'txtFacTipo
        '
        Me.txtFacTipo.Location = New PointU(Unit.Cm(8.45R), Unit.Cm(0.1R))
        Me.txtFacTipo.Name = "txtFacTipo"
        Me.txtFacTipo.Size = New SizeU(Unit.Cm(2.1R), Unit.Cm(1.0R))
        Me.txtFacTipo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFacTipo.Style.BorderStyle.Bottom = BorderType.Solid
        Me.txtFacTipo.Style.BorderStyle.Default = BorderType.Dashed
        Me.txtFacTipo.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.txtFacTipo.Style.Font.Bold = False
        Me.txtFacTipo.Style.Font.Italic = False
        Me.txtFacTipo.Style.Font.Size = Unit.Point(24.0R)
        Me.txtFacTipo.Style.TextAlign = HorizontalAlign.Center
        Me.txtFacTipo.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFacTipo.Value = "Tipo"
        '
        'txtFacTipoFactura
        '
        Me.txtFacTipoFactura.Location = New PointU(Unit.Cm(10.974R), Unit.Cm(0R))
        Me.txtFacTipoFactura.Name = "txtFacTipoFactura"
        Me.txtFacTipoFactura.Size = New SizeU(Unit.Cm(7.9R), Unit.Cm(1.6R))
        Me.txtFacTipoFactura.Style.Font.Bold = False
        Me.txtFacTipoFactura.Style.Font.Italic = False
        Me.txtFacTipoFactura.Style.Font.Size = Unit.Point(14.0R)
        Me.txtFacTipoFactura.Style.TextAlign = HorizontalAlign.Center
        Me.txtFacTipoFactura.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFacTipoFactura.Value = "=tipo_factura"
        '
        'txtFacRazonSocial
        '
        Me.txtFacRazonSocial.Location = New PointU(Unit.Cm(2.18R), Unit.Cm(2.5R))
        Me.txtFacRazonSocial.Name = "txtFacRazonSocial"
        Me.txtFacRazonSocial.Size = New SizeU(Unit.Cm(7.01R), Unit.Cm(0.3R))
        Me.txtFacRazonSocial.Style.Font.Bold = False
        Me.txtFacRazonSocial.Style.Font.Italic = False
        Me.txtFacRazonSocial.Style.Font.Size = Unit.Point(7.0R)
        Me.txtFacRazonSocial.Style.TextAlign = HorizontalAlign.Left
        Me.txtFacRazonSocial.Value = "Razon Social:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New PointU(Unit.Cm(0.169R), Unit.Cm(2.5R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.3R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Italic = False
        Me.TextBox3.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox3.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox3.Value = "Razon Social:"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New PointU(Unit.Cm(10.974R), Unit.Cm(2.58R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New SizeU(Unit.Cm(1.026R), Unit.Cm(0.3R))
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Italic = False
        Me.TextBox16.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox16.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox16.Value = "CUIT:"
        '
        'txtFacCuit
        '
        Me.txtFacCuit.Location = New PointU(Unit.Cm(12.0R), Unit.Cm(2.58R))
        Me.txtFacCuit.Name = "txtFacCuit"
        Me.txtFacCuit.Size = New SizeU(Unit.Cm(6.888R), Unit.Cm(0.3R))
        Me.txtFacCuit.Style.Font.Bold = False
        Me.txtFacCuit.Style.Font.Italic = False
        Me.txtFacCuit.Style.Font.Size = Unit.Point(7.0R)
        Me.txtFacCuit.Style.TextAlign = HorizontalAlign.Left
        Me.txtFacCuit.Value = "00000000000"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New PointU(Unit.Cm(0.179R), Unit.Cm(3.1R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(Unit.Cm(3.1R), Unit.Cm(0.3R))
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Italic = False
        Me.TextBox8.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox8.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox8.Value = "Condición frente al IVA:"
        '
        'txtFacCondicionIva
        '
        Me.txtFacCondicionIva.CanGrow = False
        Me.txtFacCondicionIva.Location = New PointU(Unit.Cm(3.29R), Unit.Cm(3.1R))
        Me.txtFacCondicionIva.Name = "txtFacCondicionIva"
        Me.txtFacCondicionIva.Size = New SizeU(Unit.Cm(5.9R), Unit.Cm(0.3R))
        Me.txtFacCondicionIva.Style.Font.Bold = True
        Me.txtFacCondicionIva.Style.Font.Italic = False
        Me.txtFacCondicionIva.Style.Font.Size = Unit.Point(7.0R)
        Me.txtFacCondicionIva.Style.TextAlign = HorizontalAlign.Left
        Me.txtFacCondicionIva.Value = "IVA Responsable Inscripto"
        '
        'txtIngresosBrutos
        '
        Me.txtIngresosBrutos.Location = New PointU(Unit.Cm(13.488R), Unit.Cm(3.003R))
        Me.txtIngresosBrutos.Name = "txtIngresosBrutos"
        Me.txtIngresosBrutos.Size = New SizeU(Unit.Cm(5.4R), Unit.Cm(0.3R))
        Me.txtIngresosBrutos.Style.Font.Bold = False
        Me.txtIngresosBrutos.Style.Font.Italic = False
        Me.txtIngresosBrutos.Style.Font.Size = Unit.Point(7.0R)
        Me.txtIngresosBrutos.Style.TextAlign = HorizontalAlign.Left
        Me.txtIngresosBrutos.Value = "000-000000-0"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New PointU(Unit.Cm(10.974R), Unit.Cm(3.003R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New SizeU(Unit.Cm(2.5R), Unit.Cm(0.3R))
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.Font.Italic = False
        Me.TextBox19.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox19.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox19.Value = "Ingresos Brutos:"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New PointU(Unit.Cm(0R), Unit.Cm(0R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New SizeU(Unit.Cm(8.021R), Unit.Cm(2.404R))
        Me.picLogoEmpresa.Sizing = ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Left = Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Right = Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Top = Unit.Cm(0.2R)
        '
        'txtFacNombreFantasia
        '
        Me.txtFacNombreFantasia.CanGrow = False
        Me.txtFacNombreFantasia.Location = New PointU(Unit.Cm(0R), Unit.Cm(0R))
        Me.txtFacNombreFantasia.Name = "txtFacNombreFantasia"
        Me.txtFacNombreFantasia.Size = New SizeU(Unit.Cm(8.021R), Unit.Cm(2.404R))
        Me.txtFacNombreFantasia.Style.Font.Bold = False
        Me.txtFacNombreFantasia.Style.Font.Italic = False
        Me.txtFacNombreFantasia.Style.Font.Size = Unit.Point(16.0R)
        Me.txtFacNombreFantasia.Style.TextAlign = HorizontalAlign.Center
        Me.txtFacNombreFantasia.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFacNombreFantasia.Value = "Nombre Fantasia"
        '
        'txtMail
        '
        Me.txtMail.Location = New PointU(Unit.Cm(1.31R), Unit.Cm(3.7R))
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Size = New SizeU(Unit.Cm(7.88R), Unit.Cm(0.3R))
        Me.txtMail.Style.Font.Bold = False
        Me.txtMail.Style.Font.Italic = False
        Me.txtMail.Style.Font.Size = Unit.Point(7.0R)
        Me.txtMail.Style.TextAlign = HorizontalAlign.Left
        Me.txtMail.Value = "mail"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New PointU(Unit.Cm(0.173R), Unit.Cm(3.7R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(Unit.Cm(1.131R), Unit.Cm(0.3R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Italic = False
        Me.TextBox2.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox2.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox2.Value = "Correo:"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New PointU(Unit.Cm(0.169R), Unit.Cm(3.4R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New SizeU(Unit.Cm(1.531R), Unit.Cm(0.3R))
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.Font.Italic = False
        Me.TextBox29.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox29.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox29.Value = "Teléfonos:"
        '
        'txtTelefonoCelular
        '
        Me.txtTelefonoCelular.Location = New PointU(Unit.Cm(1.7R), Unit.Cm(3.4R))
        Me.txtTelefonoCelular.Name = "txtTelefonoCelular"
        Me.txtTelefonoCelular.Size = New SizeU(Unit.Cm(7.49R), Unit.Cm(0.3R))
        Me.txtTelefonoCelular.Style.Font.Bold = False
        Me.txtTelefonoCelular.Style.Font.Italic = False
        Me.txtTelefonoCelular.Style.Font.Size = Unit.Point(7.0R)
        Me.txtTelefonoCelular.Style.Padding.Left = Unit.Cm(0R)
        Me.txtTelefonoCelular.Style.TextAlign = HorizontalAlign.Left
        Me.txtTelefonoCelular.Value = "teléfono & celular"
        '
        'txtTitVencimiento
        '
        Me.txtTitVencimiento.Location = New PointU(Unit.Cm(15.4R), Unit.Cm(2.104R))
        Me.txtTitVencimiento.Name = "txtTitVencimiento"
        Me.txtTitVencimiento.Size = New SizeU(Unit.Cm(1.696R), Unit.Cm(0.3R))
        Me.txtTitVencimiento.Style.Font.Bold = True
        Me.txtTitVencimiento.Style.Font.Italic = False
        Me.txtTitVencimiento.Style.Font.Size = Unit.Point(7.0R)
        Me.txtTitVencimiento.Style.TextAlign = HorizontalAlign.Left
        Me.txtTitVencimiento.Value = "Vencimiento:"
        '
        'txtVencimiento
        '
        Me.txtVencimiento.Location = New PointU(Unit.Cm(17.148R), Unit.Cm(2.104R))
        Me.txtVencimiento.Name = "txtVencimiento"
        Me.txtVencimiento.Size = New SizeU(Unit.Cm(1.7R), Unit.Cm(0.3R))
        Me.txtVencimiento.Style.Font.Bold = True
        Me.txtVencimiento.Style.Font.Italic = False
        Me.txtVencimiento.Style.Font.Size = Unit.Point(7.0R)
        Me.txtVencimiento.Style.TextAlign = HorizontalAlign.Left
        Me.txtVencimiento.Value = ""
        '
        'txtDireccion
        '
        Me.txtDireccion.Location = New PointU(Unit.Cm(1.71R), Unit.Cm(2.8R))
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New SizeU(Unit.Cm(7.48R), Unit.Cm(0.3R))
        Me.txtDireccion.Style.Font.Bold = False
        Me.txtDireccion.Style.Font.Italic = False
        Me.txtDireccion.Style.Font.Size = Unit.Point(7.0R)
        Me.txtDireccion.Style.TextAlign = HorizontalAlign.Left
        Me.txtDireccion.Value = "direccion"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New PointU(Unit.Cm(0.179R), Unit.Cm(2.8R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New SizeU(Unit.Cm(1.531R), Unit.Cm(0.3R))
        Me.TextBox32.Style.Font.Bold = True
        Me.TextBox32.Style.Font.Italic = False
        Me.TextBox32.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox32.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox32.Value = "Dirección:"
        '
        'txtFacCopia
        '
        Me.txtFacCopia.Location = New PointU(Unit.Cm(0R), Unit.Cm(0R))
        Me.txtFacCopia.Name = "txtFacCopia"
        Me.txtFacCopia.Size = New SizeU(Unit.Cm(18.982R), Unit.Cm(0.7R))
        Me.txtFacCopia.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFacCopia.Style.BorderStyle.Bottom = BorderType.Solid
        Me.txtFacCopia.Style.BorderStyle.Default = BorderType.Solid
        Me.txtFacCopia.Style.BorderStyle.Left = BorderType.Dashed
        Me.txtFacCopia.Style.BorderStyle.Right = BorderType.Dashed
        Me.txtFacCopia.Style.BorderStyle.Top = BorderType.Dashed
        Me.txtFacCopia.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.txtFacCopia.Style.Font.Bold = False
        Me.txtFacCopia.Style.Font.Italic = False
        Me.txtFacCopia.Style.Font.Size = Unit.Point(14.0R)
        Me.txtFacCopia.Style.TextAlign = HorizontalAlign.Center
        Me.txtFacCopia.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFacCopia.Value = "= modReportes.rptFEPadre.getTipoCopia(PageCount, PageNumber, Parameters.parCopias.Value)"
        '
        'pnlCliente
        '
        Me.pnlCliente.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCliCuit, Me.lblDocTipo, Me.TextBox5, Me.txtCliApeYNom, Me.TextBox9, Me.txtCliCondIva, Me.TextBox6, Me.txtFacDomicilioComercial, Me.TextBox1, Me.txtObservaciones, Me.TextBox17, Me.txtCliTel, Me.txtCondicionVenta, Me.txtTitCondicionVenta, Me.lblVendedor, Me.txtNombreVendedor})
        Me.pnlCliente.Location = New PointU(Unit.Cm(0R), Unit.Cm(5.5R))
        Me.pnlCliente.Name = "pnlCliente"
        Me.pnlCliente.Size = New SizeU(Unit.Cm(18.986R), Unit.Cm(2.006R))
        Me.pnlCliente.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.pnlCliente.Style.BorderStyle.Default = BorderType.Dashed
        Me.pnlCliente.Style.BorderWidth.Default = Unit.Point(0.5R)
        '
        'txtCliCuit
        '
        Me.txtCliCuit.CanGrow = False
        Me.txtCliCuit.Location = New PointU(Unit.Cm(1.0R), Unit.Cm(0.1R))
        Me.txtCliCuit.Name = "txtCliCuit"
        Me.txtCliCuit.Size = New SizeU(Unit.Cm(5.486R), Unit.Cm(0.3R))
        Me.txtCliCuit.Style.Font.Bold = False
        Me.txtCliCuit.Style.Font.Italic = False
        Me.txtCliCuit.Style.Font.Size = Unit.Point(7.0R)
        Me.txtCliCuit.Style.TextAlign = HorizontalAlign.Left
        Me.txtCliCuit.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtCliCuit.Value = "00000000000"
        '
        'lblDocTipo
        '
        Me.lblDocTipo.Location = New PointU(Unit.Cm(0.186R), Unit.Cm(0.1R))
        Me.lblDocTipo.Name = "lblDocTipo"
        Me.lblDocTipo.Size = New SizeU(Unit.Cm(0.814R), Unit.Cm(0.3R))
        Me.lblDocTipo.Style.Font.Bold = True
        Me.lblDocTipo.Style.Font.Italic = False
        Me.lblDocTipo.Style.Font.Size = Unit.Point(7.0R)
        Me.lblDocTipo.Style.TextAlign = HorizontalAlign.Left
        Me.lblDocTipo.Style.VerticalAlign = VerticalAlign.Middle
        Me.lblDocTipo.Value = "CUIT:"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New PointU(Unit.Cm(8.1R), Unit.Cm(0.112R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(Unit.Cm(1.799R), Unit.Cm(0.3R))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Italic = False
        Me.TextBox5.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox5.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox5.Value = "Razón Social:"
        '
        'txtCliApeYNom
        '
        Me.txtCliApeYNom.CanGrow = False
        Me.txtCliApeYNom.Location = New PointU(Unit.Cm(10.074R), Unit.Cm(0.112R))
        Me.txtCliApeYNom.Name = "txtCliApeYNom"
        Me.txtCliApeYNom.Size = New SizeU(Unit.Cm(8.774R), Unit.Cm(0.311R))
        Me.txtCliApeYNom.Style.Font.Bold = False
        Me.txtCliApeYNom.Style.Font.Italic = False
        Me.txtCliApeYNom.Style.Font.Size = Unit.Point(7.0R)
        Me.txtCliApeYNom.Style.TextAlign = HorizontalAlign.Left
        Me.txtCliApeYNom.Value = "00000000000"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New PointU(Unit.Cm(0.169R), Unit.Cm(0.5R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New SizeU(Unit.Cm(2.931R), Unit.Cm(0.3R))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Italic = False
        Me.TextBox9.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox9.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox9.Value = "Condición frente al IVA:"
        '
        'txtCliCondIva
        '
        Me.txtCliCondIva.CanGrow = False
        Me.txtCliCondIva.Location = New PointU(Unit.Cm(3.1R), Unit.Cm(0.5R))
        Me.txtCliCondIva.Name = "txtCliCondIva"
        Me.txtCliCondIva.Size = New SizeU(Unit.Cm(4.921R), Unit.Cm(0.3R))
        Me.txtCliCondIva.Style.Font.Bold = False
        Me.txtCliCondIva.Style.Font.Italic = False
        Me.txtCliCondIva.Style.Font.Size = Unit.Point(7.0R)
        Me.txtCliCondIva.Style.TextAlign = HorizontalAlign.Left
        Me.txtCliCondIva.Value = "IVA Responsable Inscripto"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New PointU(Unit.Cm(8.1R), Unit.Cm(0.5R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(Unit.Cm(2.6R), Unit.Cm(0.3R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Italic = False
        Me.TextBox6.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox6.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox6.Value = "Domicilio Comercial:"
        '
        'txtFacDomicilioComercial
        '
        Me.txtFacDomicilioComercial.CanGrow = False
        Me.txtFacDomicilioComercial.Location = New PointU(Unit.Cm(10.8R), Unit.Cm(0.489R))
        Me.txtFacDomicilioComercial.Name = "txtFacDomicilioComercial"
        Me.txtFacDomicilioComercial.Size = New SizeU(Unit.Cm(8.148R), Unit.Cm(0.311R))
        Me.txtFacDomicilioComercial.Style.Font.Bold = False
        Me.txtFacDomicilioComercial.Style.Font.Italic = False
        Me.txtFacDomicilioComercial.Style.Font.Size = Unit.Point(7.0R)
        Me.txtFacDomicilioComercial.Style.TextAlign = HorizontalAlign.Left
        Me.txtFacDomicilioComercial.Value = "Domicilio comercial (...)"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New PointU(Unit.Cm(8.2R), Unit.Cm(0.909R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(Unit.Cm(0.7R), Unit.Cm(0.3R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Italic = False
        Me.TextBox1.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox1.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox1.Value = "Obs.:"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.CanGrow = False
        Me.txtObservaciones.Location = New PointU(Unit.Cm(9.0R), Unit.Cm(0.9R))
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New SizeU(Unit.Cm(9.874R), Unit.Cm(1.074R))
        Me.txtObservaciones.Style.Font.Bold = False
        Me.txtObservaciones.Style.Font.Italic = False
        Me.txtObservaciones.Style.Font.Size = Unit.Point(7.0R)
        Me.txtObservaciones.Style.TextAlign = HorizontalAlign.Left
        Me.txtObservaciones.Value = ""
        '
        'TextBox17
        '
        Me.TextBox17.Location = New PointU(Unit.Cm(0.186R), Unit.Cm(1.3R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New SizeU(Unit.Cm(1.118R), Unit.Cm(0.3R))
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.Font.Italic = False
        Me.TextBox17.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox17.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox17.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox17.Value = "Telefono:"
        '
        'txtCliTel
        '
        Me.txtCliTel.CanGrow = False
        Me.txtCliTel.Location = New PointU(Unit.Cm(1.5R), Unit.Cm(1.3R))
        Me.txtCliTel.Name = "txtCliTel"
        Me.txtCliTel.Size = New SizeU(Unit.Cm(2.9R), Unit.Cm(0.706R))
        Me.txtCliTel.Style.Font.Bold = False
        Me.txtCliTel.Style.Font.Italic = False
        Me.txtCliTel.Style.Font.Size = Unit.Point(7.0R)
        Me.txtCliTel.Style.TextAlign = HorizontalAlign.Left
        Me.txtCliTel.Style.VerticalAlign = VerticalAlign.Top
        Me.txtCliTel.Value = "00000000000"
        '
        'txtCondicionVenta
        '
        Me.txtCondicionVenta.CanGrow = False
        Me.txtCondicionVenta.Location = New PointU(Unit.Cm(5.9R), Unit.Cm(1.289R))
        Me.txtCondicionVenta.Name = "txtCondicionVenta"
        Me.txtCondicionVenta.Size = New SizeU(Unit.Cm(2.2R), Unit.Cm(0.7R))
        Me.txtCondicionVenta.Style.Font.Bold = False
        Me.txtCondicionVenta.Style.Font.Italic = False
        Me.txtCondicionVenta.Style.Font.Size = Unit.Point(7.0R)
        Me.txtCondicionVenta.Style.Padding.Top = Unit.Cm(0.03R)
        Me.txtCondicionVenta.Style.TextAlign = HorizontalAlign.Left
        Me.txtCondicionVenta.Style.VerticalAlign = VerticalAlign.Top
        Me.txtCondicionVenta.Value = "(Cond. Venta)"
        '
        'txtTitCondicionVenta
        '
        Me.txtTitCondicionVenta.Location = New PointU(Unit.Cm(4.5R), Unit.Cm(1.315R))
        Me.txtTitCondicionVenta.Name = "txtTitCondicionVenta"
        Me.txtTitCondicionVenta.Size = New SizeU(Unit.Cm(1.3R), Unit.Cm(0.3R))
        Me.txtTitCondicionVenta.Style.Font.Bold = True
        Me.txtTitCondicionVenta.Style.Font.Italic = False
        Me.txtTitCondicionVenta.Style.Font.Size = Unit.Point(7.0R)
        Me.txtTitCondicionVenta.Style.TextAlign = HorizontalAlign.Left
        Me.txtTitCondicionVenta.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTitCondicionVenta.Value = "Cond. Vta:"
        '
        'lblVendedor
        '
        Me.lblVendedor.Location = New PointU(Unit.Cm(0.186R), Unit.Cm(0.9R))
        Me.lblVendedor.Name = "lblVendedor"
        Me.lblVendedor.Size = New SizeU(Unit.Cm(1.414R), Unit.Cm(0.3R))
        Me.lblVendedor.Style.Font.Bold = True
        Me.lblVendedor.Style.Font.Italic = False
        Me.lblVendedor.Style.Font.Size = Unit.Point(7.0R)
        Me.lblVendedor.Style.TextAlign = HorizontalAlign.Left
        Me.lblVendedor.Value = "Vendedor:"
        '
        'txtNombreVendedor
        '
        Me.txtNombreVendedor.CanGrow = False
        Me.txtNombreVendedor.Location = New PointU(Unit.Cm(1.6R), Unit.Cm(0.9R))
        Me.txtNombreVendedor.Name = "txtNombreVendedor"
        Me.txtNombreVendedor.Size = New SizeU(Unit.Cm(6.5R), Unit.Cm(0.3R))
        Me.txtNombreVendedor.Style.Font.Bold = False
        Me.txtNombreVendedor.Style.Font.Italic = False
        Me.txtNombreVendedor.Style.Font.Size = Unit.Point(7.0R)
        Me.txtNombreVendedor.Style.TextAlign = HorizontalAlign.Left
        Me.txtNombreVendedor.Value = "Nombre Vendedor"
        '
        'pnlFechas
        '
        Me.pnlFechas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lblFechaDesde, Me.txtFacDesde, Me.lblFechaHasta, Me.lblVtoPago, Me.txtFacVtoPago, Me.txtFacHasta})
        Me.pnlFechas.Location = New PointU(Unit.Cm(0R), Unit.Cm(4.8R))
        Me.pnlFechas.Name = "pnlFechas"
        Me.pnlFechas.Size = New SizeU(Unit.Cm(19.0R), Unit.Cm(0.7R))
        Me.pnlFechas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlFechas.Style.BorderStyle.Default = BorderType.Dashed
        Me.pnlFechas.Style.BorderWidth.Default = Unit.Point(0.5R)
        '
        'lblFechaDesde
        '
        Me.lblFechaDesde.Location = New PointU(Unit.Cm(0.179R), Unit.Cm(0.2R))
        Me.lblFechaDesde.Name = "lblFechaDesde"
        Me.lblFechaDesde.Size = New SizeU(Unit.Cm(3.46R), Unit.Cm(0.3R))
        Me.lblFechaDesde.Style.Font.Bold = True
        Me.lblFechaDesde.Style.Font.Italic = False
        Me.lblFechaDesde.Style.Font.Size = Unit.Point(7.0R)
        Me.lblFechaDesde.Style.TextAlign = HorizontalAlign.Left
        Me.lblFechaDesde.Value = "Período Facturado Desde:"
        '
        'txtFacDesde
        '
        Me.txtFacDesde.Location = New PointU(Unit.Cm(3.64R), Unit.Cm(0.2R))
        Me.txtFacDesde.Name = "txtFacDesde"
        Me.txtFacDesde.Size = New SizeU(Unit.Cm(2.16R), Unit.Cm(0.3R))
        Me.txtFacDesde.Style.Font.Bold = False
        Me.txtFacDesde.Style.Font.Italic = False
        Me.txtFacDesde.Style.Font.Size = Unit.Point(7.0R)
        Me.txtFacDesde.Style.TextAlign = HorizontalAlign.Left
        Me.txtFacDesde.Value = ""
        '
        'lblFechaHasta
        '
        Me.lblFechaHasta.Location = New PointU(Unit.Cm(6.4R), Unit.Cm(0.2R))
        Me.lblFechaHasta.Name = "lblFechaHasta"
        Me.lblFechaHasta.Size = New SizeU(Unit.Cm(1.1R), Unit.Cm(0.3R))
        Me.lblFechaHasta.Style.Font.Bold = True
        Me.lblFechaHasta.Style.Font.Italic = False
        Me.lblFechaHasta.Style.Font.Size = Unit.Point(7.0R)
        Me.lblFechaHasta.Style.TextAlign = HorizontalAlign.Left
        Me.lblFechaHasta.Value = "Hasta:"
        '
        'lblVtoPago
        '
        Me.lblVtoPago.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.lblVtoPago.Location = New PointU(Unit.Cm(10.975R), Unit.Cm(0.2R))
        Me.lblVtoPago.Name = "lblVtoPago"
        Me.lblVtoPago.Size = New SizeU(Unit.Cm(3.46R), Unit.Cm(0.3R))
        Me.lblVtoPago.Style.Font.Bold = True
        Me.lblVtoPago.Style.Font.Italic = False
        Me.lblVtoPago.Style.Font.Size = Unit.Point(7.0R)
        Me.lblVtoPago.Style.TextAlign = HorizontalAlign.Left
        Me.lblVtoPago.Value = "Fecha de Vto. para el pago:"
        '
        'txtFacVtoPago
        '
        Me.txtFacVtoPago.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtFacVtoPago.Location = New PointU(Unit.Cm(14.435R), Unit.Cm(0.2R))
        Me.txtFacVtoPago.Name = "txtFacVtoPago"
        Me.txtFacVtoPago.Size = New SizeU(Unit.Cm(2.16R), Unit.Cm(0.3R))
        Me.txtFacVtoPago.Style.Font.Bold = False
        Me.txtFacVtoPago.Style.Font.Italic = False
        Me.txtFacVtoPago.Style.Font.Size = Unit.Point(7.0R)
        Me.txtFacVtoPago.Style.TextAlign = HorizontalAlign.Left
        Me.txtFacVtoPago.Value = ""
        '
        'txtFacHasta
        '
        Me.txtFacHasta.Location = New PointU(Unit.Cm(7.608R), Unit.Cm(0.2R))
        Me.txtFacHasta.Name = "txtFacHasta"
        Me.txtFacHasta.Size = New SizeU(Unit.Cm(2.16R), Unit.Cm(0.3R))
        Me.txtFacHasta.Style.Font.Bold = False
        Me.txtFacHasta.Style.Font.Italic = False
        Me.txtFacHasta.Style.Font.Size = Unit.Point(7.0R)
        Me.txtFacHasta.Style.TextAlign = HorizontalAlign.Left
        Me.txtFacHasta.Value = ""
        '
        'DetailSection1
        '
        Me.DetailSection1.Height = Unit.Cm(12.0R)
        Me.DetailSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubReport1})
        Me.DetailSection1.Name = "DetailSection1"
        Me.DetailSection1.PageBreak = Telerik.Reporting.PageBreak.Before
        '
        'SubReport1
        '
        Me.SubReport1.Location = New PointU(Unit.Cm(0R), Unit.Cm(0.1R))
        Me.SubReport1.Name = "SubReport1"
        InstanceReportSource1.ReportDocument = Me.RptFacturaElectronica1
        Me.SubReport1.ReportSource = InstanceReportSource1
        Me.SubReport1.Size = New SizeU(Unit.Cm(19.0R), Unit.Cm(0.6R))
        Me.SubReport1.Style.BorderStyle.Left = BorderType.Solid
        Me.SubReport1.Style.BorderStyle.Right = BorderType.Solid
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Unit.Cm(0.5R)
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PiePagina})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'PiePagina
        '
        Me.PiePagina.CanGrow = False
        Me.PiePagina.Location = New PointU(Unit.Cm(0R), Unit.Cm(0R))
        Me.PiePagina.Name = "PiePagina"
        Me.PiePagina.Size = New SizeU(Unit.Cm(18.5R), Unit.Cm(0.5R))
        Me.PiePagina.Style.Font.Bold = False
        Me.PiePagina.Style.Font.Italic = False
        Me.PiePagina.Style.Font.Size = Unit.Point(7.0R)
        Me.PiePagina.Style.TextAlign = HorizontalAlign.Center
        Me.PiePagina.Style.VerticalAlign = VerticalAlign.Middle
        Me.PiePagina.Value = "= modReportes.rptFEPadre.getNroCopia(PageCount, PageNumber, Parameters.parCopias.Value)"
        '
        'rptFEPadre
        '
        Me.Filters.Add(New Telerik.Reporting.Filter("=id", Telerik.Reporting.FilterOperator.[In], "=Parameters.parCopias.Value"))
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PageHeaderSection1, Me.DetailSection1, Me.PageFooterSection1})
        Me.Name = "rptFEPadre"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New MarginsU(Unit.Cm(1.0R), Unit.Cm(1.0R), Unit.Cm(1.0R), Unit.Cm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        ReportParameter1.AutoRefresh = True
        ReportParameter1.MultiValue = True
        ReportParameter1.Name = "parCopias"
        ReportParameter1.Text = "Imprimir"
        ReportParameter1.Visible = True
        Me.ReportParameters.Add(ReportParameter1)
        Me.Sortings.Add(New Telerik.Reporting.Sorting("=nroOrden", Telerik.Reporting.SortDirection.Asc))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Style.Color = System.Drawing.Color.Black
        Me.Width = Unit.Cm(19.0R)
        CType(Me.RptFacturaElectronica1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents DetailSection1 As Telerik.Reporting.DetailSection
    Friend WithEvents SubReport1 As Telerik.Reporting.SubReport
    Friend WithEvents pnlCabecera As Telerik.Reporting.Panel
    Friend WithEvents txtFacTipoCod As Telerik.Reporting.TextBox
    Friend WithEvents txtInicioActiv As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents txtFacFecha As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents txtFacNro As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents txtFacPtoVta As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents txtFacTipo As Telerik.Reporting.TextBox
    Friend WithEvents txtFacTipoFactura As Telerik.Reporting.TextBox
    Friend WithEvents txtFacRazonSocial As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents txtFacCuit As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents txtFacCondicionIva As Telerik.Reporting.TextBox
    Friend WithEvents txtIngresosBrutos As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtFacNombreFantasia As Telerik.Reporting.TextBox
    Friend WithEvents txtFacCopia As Telerik.Reporting.TextBox
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents PiePagina As Telerik.Reporting.TextBox
    Friend WithEvents RptFacturaElectronica1 As rptFacturaElectronica
    Friend WithEvents pnlCliente As Telerik.Reporting.Panel
    Friend WithEvents txtCliCuit As Telerik.Reporting.TextBox
    Friend WithEvents lblDocTipo As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents txtCliApeYNom As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents txtCliCondIva As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents txtFacDomicilioComercial As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtObservaciones As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents txtCliTel As Telerik.Reporting.TextBox
    Friend WithEvents pnlFechas As Telerik.Reporting.Panel
    Friend WithEvents lblFechaDesde As Telerik.Reporting.TextBox
    Friend WithEvents txtFacDesde As Telerik.Reporting.TextBox
    Friend WithEvents lblFechaHasta As Telerik.Reporting.TextBox
    Friend WithEvents lblVtoPago As Telerik.Reporting.TextBox
    Friend WithEvents txtFacVtoPago As Telerik.Reporting.TextBox
    Friend WithEvents txtFacHasta As Telerik.Reporting.TextBox
    Friend WithEvents txtMail As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents txtCondicionVenta As Telerik.Reporting.TextBox
    Friend WithEvents txtTitCondicionVenta As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents txtTelefonoCelular As Telerik.Reporting.TextBox
    Friend WithEvents txtTitVencimiento As Telerik.Reporting.TextBox
    Friend WithEvents txtVencimiento As Telerik.Reporting.TextBox
    Friend WithEvents txtDireccion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents lblVendedor As Telerik.Reporting.TextBox
    Friend WithEvents txtNombreVendedor As Telerik.Reporting.TextBox
End Class
