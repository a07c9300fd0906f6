Partial Class rptPresupuestoSimpleClimaA4OLD
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptPresupuestoSimpleClimaA4))
        Dim CustomReportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim CustomReportParameter2 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim CustomReportParameter3 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim CustomReportParameter4 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim CustomReportParameter5 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtCantidad = New Telerik.Reporting.TextBox()
        Me.txtSubtotal = New Telerik.Reporting.TextBox()
        Me.txtProducto = New Telerik.Reporting.TextBox()
        Me.txtPrecio = New Telerik.Reporting.TextBox()
        Me.txtIvaLinea = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.picTelefono = New Telerik.Reporting.PictureBox()
        Me.tbxTelefono = New Telerik.Reporting.TextBox()
        Me.txtDocumento = New Telerik.Reporting.TextBox()
        Me.txtLuegarFecha = New Telerik.Reporting.TextBox()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.tbxAsunto = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtObservaciones = New Telerik.Reporting.HtmlTextBox()
        Me.txtDomicilio = New Telerik.Reporting.HtmlTextBox()
        Me.lblIva = New Telerik.Reporting.TextBox()
        Me.lblUnitario = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.lblSubtotal = New Telerik.Reporting.TextBox()
        Me.lblPrecio = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.tbxDireccion = New Telerik.Reporting.TextBox()
        Me.tbxLocalidad = New Telerik.Reporting.TextBox()
        Me.txtNroPresupuesto = New Telerik.Reporting.TextBox()
        Me.txtCUITEmpresa = New Telerik.Reporting.TextBox()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtLeyendaPie = New Telerik.Reporting.HtmlTextBox()
        Me.txtPresupuestoValido = New Telerik.Reporting.HtmlTextBox()
        Me.txtTotalFinal = New Telerik.Reporting.TextBox()
        Me.lblTotalFinal = New Telerik.Reporting.TextBox()
        Me.txtTotalIva = New Telerik.Reporting.TextBox()
        Me.lblTotalIva = New Telerik.Reporting.TextBox()
        Me.lblNeto = New Telerik.Reporting.TextBox()
        Me.txtNeto = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.PageSettings.ColumnCount = 1
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.8817722797393799R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCantidad, Me.txtSubtotal, Me.txtProducto, Me.txtPrecio, Me.txtIvaLinea})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtCantidad
        '
        Me.txtCantidad.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.txtCantidad.Format = "{0:N2}"
        Me.txtCantidad.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.4000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.1557374000549316R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.8815720677375793R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCantidad.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtCantidad.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCantidad.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCantidad.Style.Font.Name = "Ebrima"
        Me.txtCantidad.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCantidad.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtCantidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCantidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCantidad.Value = "=cantidad"
        '
        'txtSubtotal
        '
        Me.txtSubtotal.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.txtSubtotal.Format = "{0:C2}"
        Me.txtSubtotal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(17.261226654052734R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSubtotal.Name = "txtSubtotal"
        Me.txtSubtotal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.3387746810913086R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.8815720677375793R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSubtotal.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSubtotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSubtotal.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSubtotal.Style.Font.Name = "Ebrima"
        Me.txtSubtotal.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtSubtotal.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtSubtotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubtotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotal.Value = "=TotalLinea"
        '
        'txtProducto
        '
        Me.txtProducto.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.txtProducto.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.5559380054473877R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtProducto.Name = "txtProducto"
        Me.txtProducto.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.746734619140625R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.8815720677375793R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtProducto.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtProducto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtProducto.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtProducto.Style.Font.Name = "Ebrima"
        Me.txtProducto.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtProducto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtProducto.Value = "=descripcion"
        '
        'txtPrecio
        '
        Me.txtPrecio.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.txtPrecio.Format = "{0:C2}"
        Me.txtPrecio.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.302872657775879R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.6608269214630127R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.881672203540802R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPrecio.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPrecio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrecio.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPrecio.Style.Font.Name = "Ebrima"
        Me.txtPrecio.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtPrecio.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtPrecio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecio.Value = "=precio"
        '
        'txtIvaLinea
        '
        Me.txtIvaLinea.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.txtIvaLinea.Format = "{0}"
        Me.txtIvaLinea.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.963900566101074R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtIvaLinea.Name = "txtIvaLinea"
        Me.txtIvaLinea.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.2971255779266357R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.881672203540802R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtIvaLinea.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtIvaLinea.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtIvaLinea.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtIvaLinea.Style.Font.Name = "Ebrima"
        Me.txtIvaLinea.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtIvaLinea.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtIvaLinea.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtIvaLinea.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIvaLinea.Value = "=iva"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(7.2409987449646R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.picTelefono, Me.tbxTelefono, Me.txtDocumento, Me.txtLuegarFecha, Me.txtCliente, Me.tbxAsunto, Me.picLogoEmpresa, Me.txtObservaciones, Me.txtDomicilio, Me.lblIva, Me.lblUnitario, Me.TextBox4, Me.TextBox6, Me.lblSubtotal, Me.lblPrecio, Me.TextBox9, Me.tbxDireccion, Me.tbxLocalidad, Me.txtNroPresupuesto, Me.txtCUITEmpresa, Me.PictureBox2})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BackgroundImage.MimeType = "image/png"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.5885413885116577R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.4679689407348633R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.PictureBox1.MimeType = "image/png"
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.299999862909317R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2995009124279022R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox1.Style.BackgroundImage.MimeType = "image/png"
        Me.PictureBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.PictureBox1.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PictureBox1.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.05000000074505806R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PictureBox1.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PictureBox1.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PictureBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.PictureBox1.Value = CType(resources.GetObject("PictureBox1.Value"), Object)
        '
        'picTelefono
        '
        Me.picTelefono.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.5885413885116577R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0501304864883423R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picTelefono.MimeType = "image/png"
        Me.picTelefono.Name = "picTelefono"
        Me.picTelefono.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.299999862909317R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3000001013278961R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picTelefono.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picTelefono.Style.BackgroundImage.MimeType = "image/png"
        Me.picTelefono.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.picTelefono.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picTelefono.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picTelefono.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picTelefono.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picTelefono.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.picTelefono.Value = CType(resources.GetObject("picTelefono.Value"), Object)
        '
        'tbxTelefono
        '
        Me.tbxTelefono.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.8999998569488525R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0000001192092896R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxTelefono.Name = "tbxTelefono"
        Me.tbxTelefono.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxTelefono.Style.Font.Name = "Calibri"
        Me.tbxTelefono.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxTelefono.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxTelefono.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxTelefono.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxTelefono.Value = ""
        '
        'txtDocumento
        '
        Me.txtDocumento.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.04083824157715R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2921876311302185R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDocumento.Name = "txtDocumento"
        Me.txtDocumento.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.9382643699646R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.8500000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDocumento.Style.BackgroundColor = System.Drawing.Color.Black
        Me.txtDocumento.Style.Color = System.Drawing.Color.White
        Me.txtDocumento.Style.Font.Bold = True
        Me.txtDocumento.Style.Font.Name = "Calibri"
        Me.txtDocumento.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(13.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtDocumento.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtDocumento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDocumento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDocumento.Value = ""
        '
        'txtLuegarFecha
        '
        Me.txtLuegarFecha.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.500000953674316R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.0407986640930176R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtLuegarFecha.Name = "txtLuegarFecha"
        Me.txtLuegarFecha.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.09999942779541R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtLuegarFecha.Style.Font.Name = "Calibri"
        Me.txtLuegarFecha.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtLuegarFecha.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtLuegarFecha.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLuegarFecha.Value = ""
        '
        'txtCliente
        '
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.4000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.640799045562744R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.299999713897705R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999463558197R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCliente.Style.Font.Bold = True
        Me.txtCliente.Style.Font.Name = "Ebrima"
        Me.txtCliente.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCliente.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCliente.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCliente.Value = "Sres. Escuela Modelo Sur"
        '
        'tbxAsunto
        '
        Me.tbxAsunto.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.4000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.040998935699463R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxAsunto.Name = "tbxAsunto"
        Me.tbxAsunto.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.299999713897705R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999463558197R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxAsunto.Style.Font.Bold = False
        Me.tbxAsunto.Style.Font.Name = "Calibri"
        Me.tbxAsunto.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxAsunto.Style.Font.Strikeout = False
        Me.tbxAsunto.Style.Font.Underline = False
        Me.tbxAsunto.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxAsunto.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxAsunto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxAsunto.Value = "Atento a lo solicitado adjunto presupuesto."
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(7.400000095367432R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.04079883545637131R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.871316432952881R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.6000001430511475R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.picLogoEmpresa.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Visible = True
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.4000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.5852789878845215R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(10.09999942779541R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0999995470046997R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtObservaciones.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtObservaciones.Value = "<span style=""font-family: calibri""><strong>Obs:</strong> {Parameters.Observacion" &
    "es.Value}</span>"
        '
        'txtDomicilio
        '
        Me.txtDomicilio.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.5852789878845215R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDomicilio.Name = "txtDomicilio"
        Me.txtDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.600001811981201R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0999995470046997R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDomicilio.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtDomicilio.Value = "<span style=""font-family: calibri""><strong>Domicilio:</strong> {Parameters.Domic" &
    "ilioCli.Value}</span>"
        '
        'lblIva
        '
        Me.lblIva.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.963900566101074R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.740996837615967R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblIva.Name = "lblIva"
        Me.lblIva.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.2971251010894775R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblIva.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.lblIva.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblIva.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblIva.Style.Font.Bold = False
        Me.lblIva.Style.Font.Name = "Ebrima"
        Me.lblIva.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.lblIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblIva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblIva.Value = "IVA"
        '
        'lblUnitario
        '
        Me.lblUnitario.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.302872657775879R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.740996837615967R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblUnitario.Name = "lblUnitario"
        Me.lblUnitario.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.660827159881592R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblUnitario.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.lblUnitario.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblUnitario.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblUnitario.Style.Font.Bold = False
        Me.lblUnitario.Style.Font.Name = "Ebrima"
        Me.lblUnitario.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.lblUnitario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblUnitario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblUnitario.Value = "Unitario"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.5431253910064697R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.240799427032471R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.759546279907227R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.000199317932129R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Name = "Ebrima"
        Me.TextBox4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox4.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Descripción"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.4000003337860107R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.240799427032471R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.1557371616363525R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0001988410949707R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Font.Bold = False
        Me.TextBox6.Style.Font.Name = "Ebrima"
        Me.TextBox6.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Cant."
        '
        'lblSubtotal
        '
        Me.lblSubtotal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(17.26122283935547R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.740996837615967R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblSubtotal.Name = "lblSubtotal"
        Me.lblSubtotal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.3387763500213623R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblSubtotal.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.lblSubtotal.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblSubtotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblSubtotal.Style.Font.Bold = False
        Me.lblSubtotal.Style.Font.Name = "Ebrima"
        Me.lblSubtotal.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.lblSubtotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblSubtotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblSubtotal.Value = "Sub Total"
        '
        'lblPrecio
        '
        Me.lblPrecio.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.302872657775879R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.240797519683838R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblPrecio.Name = "lblPrecio"
        Me.lblPrecio.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.297126770019531R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblPrecio.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.lblPrecio.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblPrecio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblPrecio.Style.Font.Bold = False
        Me.lblPrecio.Style.Font.Name = "Ebrima"
        Me.lblPrecio.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.lblPrecio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblPrecio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblPrecio.Value = "Precio"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.4000003337860107R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.7407989501953125R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox9.Name = "tbxLocalidad"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.200000762939453R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.13229167461395264R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox9.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderWidth.Bottom = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox9.Style.Color = System.Drawing.Color.DarkGray
        Me.TextBox9.Style.Font.Name = "Calibri"
        Me.TextBox9.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox9.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = ""
        '
        'tbxDireccion
        '
        Me.tbxDireccion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.8999998569488525R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.400299310684204R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxDireccion.Name = "tbxDireccion"
        Me.tbxDireccion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.8999993801116943R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2995009124279022R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxDireccion.Style.Font.Name = "Calibri"
        Me.tbxDireccion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxDireccion.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxDireccion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxDireccion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxDireccion.Value = ""
        '
        'tbxLocalidad
        '
        Me.tbxLocalidad.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.8999998569488525R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.6999999284744263R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLocalidad.Name = "tbxLocalidad"
        Me.tbxLocalidad.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.8999993801116943R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2995009124279022R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLocalidad.Style.Font.Name = "Calibri"
        Me.tbxLocalidad.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxLocalidad.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxLocalidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxLocalidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxLocalidad.Value = ""
        '
        'txtNroPresupuesto
        '
        Me.txtNroPresupuesto.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.04083824157715R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.1423876285552979R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtNroPresupuesto.Name = "txtNroPresupuesto"
        Me.txtNroPresupuesto.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.959160804748535R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtNroPresupuesto.Style.Font.Name = "Calibri"
        Me.txtNroPresupuesto.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtNroPresupuesto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtNroPresupuesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroPresupuesto.Value = ""
        '
        'txtCUITEmpresa
        '
        Me.txtCUITEmpresa.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.899999737739563R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000834465027R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCUITEmpresa.Name = "txtCUITEmpresa"
        Me.txtCUITEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.8999991416931152R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2995009124279022R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCUITEmpresa.Style.Font.Name = "Calibri"
        Me.txtCUITEmpresa.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCUITEmpresa.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtCUITEmpresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCUITEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCUITEmpresa.Value = ""
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.5885413885116577R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6499999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.PictureBox2.MimeType = "image/png"
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.299999862909317R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2995009124279022R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox2.Style.BackgroundImage.MimeType = "image/png"
        Me.PictureBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.PictureBox2.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PictureBox2.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PictureBox2.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PictureBox2.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PictureBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.PictureBox2.Value = CType(resources.GetObject("PictureBox2.Value"), Object)
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(10.219541549682617R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtLeyendaPie, Me.txtPresupuestoValido, Me.txtTotalFinal, Me.lblTotalFinal, Me.txtTotalIva, Me.lblTotalIva, Me.lblNeto, Me.txtNeto})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtLeyendaPie
        '
        Me.txtLeyendaPie.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.4231771230697632R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.347395658493042R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtLeyendaPie.Name = "txtLeyendaPie"
        Me.txtLeyendaPie.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.200000762939453R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.699799060821533R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtLeyendaPie.Value = "<span style=""font-family: calibri""><span style=""font-size: 9pt""><strong>-&nbsp;" &
    " {Parameters.ObsIVA.Value}<br /></strong>{Parameters.Pie.Value} </span></span>"
        '
        'txtPresupuestoValido
        '
        Me.txtPresupuestoValido.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.399999976158142R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.0509374141693115R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPresupuestoValido.Name = "txtPresupuestoValido"
        Me.txtPresupuestoValido.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.023177146911621R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.699999213218689R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPresupuestoValido.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtPresupuestoValido.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPresupuestoValido.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPresupuestoValido.Value = "<span style=""font-family: calibri""><strong>Validez del presupuesto:</strong> {P" &
    "arameters.ValidezPresupuesto.Value} días.</span>"
        '
        'txtTotalFinal
        '
        Me.txtTotalFinal.Format = "{0:C2}"
        Me.txtTotalFinal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.899999618530273R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.003292202949524R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTotalFinal.Name = "txtTotalFinal"
        Me.txtTotalFinal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.700000047683716R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49878063797950745R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTotalFinal.Style.BackgroundColor = System.Drawing.Color.Black
        Me.txtTotalFinal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalFinal.Style.Color = System.Drawing.Color.White
        Me.txtTotalFinal.Style.Font.Bold = True
        Me.txtTotalFinal.Style.Font.Name = "Ebrima"
        Me.txtTotalFinal.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTotalFinal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalFinal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalFinal.Value = ""
        '
        'lblTotalFinal
        '
        Me.lblTotalFinal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.4000003337860107R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.003292202949524R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblTotalFinal.Name = "lblTotalFinal"
        Me.lblTotalFinal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(15.499799728393555R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49878066778182983R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblTotalFinal.Style.BackgroundColor = System.Drawing.Color.Black
        Me.lblTotalFinal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblTotalFinal.Style.Color = System.Drawing.Color.White
        Me.lblTotalFinal.Style.Font.Bold = True
        Me.lblTotalFinal.Style.Font.Name = "Ebrima"
        Me.lblTotalFinal.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.lblTotalFinal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lblTotalFinal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblTotalFinal.Value = "TOTAL"
        '
        'txtTotalIva
        '
        Me.txtTotalIva.Format = "{0:C2}"
        Me.txtTotalIva.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.899999618530273R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5005839467048645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTotalIva.Name = "txtTotalIva"
        Me.txtTotalIva.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.700000047683716R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49878063797950745R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTotalIva.Style.BackgroundColor = System.Drawing.Color.Black
        Me.txtTotalIva.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalIva.Style.Color = System.Drawing.Color.White
        Me.txtTotalIva.Style.Font.Bold = True
        Me.txtTotalIva.Style.Font.Name = "Ebrima"
        Me.txtTotalIva.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTotalIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalIva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalIva.Value = ""
        '
        'lblTotalIva
        '
        Me.lblTotalIva.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.4000003337860107R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5005839467048645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblTotalIva.Name = "lblTotalIva"
        Me.lblTotalIva.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(15.499799728393555R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49878066778182983R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblTotalIva.Style.BackgroundColor = System.Drawing.Color.Black
        Me.lblTotalIva.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblTotalIva.Style.Color = System.Drawing.Color.White
        Me.lblTotalIva.Style.Font.Bold = True
        Me.lblTotalIva.Style.Font.Name = "Ebrima"
        Me.lblTotalIva.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.lblTotalIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lblTotalIva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblTotalIva.Value = "IVA"
        '
        'lblNeto
        '
        Me.lblNeto.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.4000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.024333946406841278R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblNeto.Name = "lblNeto"
        Me.lblNeto.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(15.499799728393555R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4987809360027313R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblNeto.Style.BackgroundColor = System.Drawing.Color.Black
        Me.lblNeto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblNeto.Style.Color = System.Drawing.Color.White
        Me.lblNeto.Style.Font.Bold = True
        Me.lblNeto.Style.Font.Name = "Ebrima"
        Me.lblNeto.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.lblNeto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lblNeto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblNeto.Value = "NETO"
        '
        'txtNeto
        '
        Me.txtNeto.Format = "{0:C2}"
        Me.txtNeto.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.899999618530273R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.024333946406841278R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtNeto.Name = "txtNeto"
        Me.txtNeto.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.700000047683716R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49878063797950745R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtNeto.Style.BackgroundColor = System.Drawing.Color.Black
        Me.txtNeto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNeto.Style.Color = System.Drawing.Color.White
        Me.txtNeto.Style.Font.Bold = True
        Me.txtNeto.Style.Font.Name = "Ebrima"
        Me.txtNeto.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtNeto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtNeto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'rptPresupuestoSimpleClimaA4
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.PageNumberingStyle = Telerik.Reporting.PageNumberingStyle.Continuous
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        CustomReportParameter1.Name = "DomicilioCli"
        CustomReportParameter2.Name = "ValidezPresupuesto"
        CustomReportParameter3.Name = "ObsIVA"
        CustomReportParameter4.Name = "Observaciones"
        CustomReportParameter5.Name = "Pie"
        Me.ReportParameters.Add(CustomReportParameter1)
        Me.ReportParameters.Add(CustomReportParameter2)
        Me.ReportParameters.Add(CustomReportParameter3)
        Me.ReportParameters.Add(CustomReportParameter4)
        Me.ReportParameters.Add(CustomReportParameter5)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(21.000001907348633R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.Name = "rptPresupuestoSimpleClimaA4"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents tbxTelefono As Telerik.Reporting.TextBox
    Friend WithEvents tbxDireccion As Telerik.Reporting.TextBox
    Friend WithEvents tbxLocalidad As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtDocumento As Telerik.Reporting.TextBox
    Friend WithEvents txtLuegarFecha As Telerik.Reporting.TextBox
    Friend WithEvents txtCliente As Telerik.Reporting.TextBox
    Friend WithEvents tbxAsunto As Telerik.Reporting.TextBox
    Friend WithEvents txtObservaciones As Telerik.Reporting.HtmlTextBox
    Friend WithEvents txtDomicilio As Telerik.Reporting.HtmlTextBox
    Friend WithEvents txtCantidad As Telerik.Reporting.TextBox
    Friend WithEvents txtIvaLinea As Telerik.Reporting.TextBox
    Friend WithEvents txtSubtotal As Telerik.Reporting.TextBox
    Friend WithEvents txtProducto As Telerik.Reporting.TextBox
    Friend WithEvents lblIva As Telerik.Reporting.TextBox
    Friend WithEvents lblUnitario As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents lblSubtotal As Telerik.Reporting.TextBox
    Friend WithEvents lblPrecio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents txtPrecio As Telerik.Reporting.TextBox
    Friend WithEvents picTelefono As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtLeyendaPie As Telerik.Reporting.HtmlTextBox
    Friend WithEvents txtPresupuestoValido As Telerik.Reporting.HtmlTextBox
    Friend WithEvents txtTotalFinal As Telerik.Reporting.TextBox
    Friend WithEvents lblTotalFinal As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalIva As Telerik.Reporting.TextBox
    Friend WithEvents lblTotalIva As Telerik.Reporting.TextBox
    Friend WithEvents lblNeto As Telerik.Reporting.TextBox
    Friend WithEvents txtNeto As Telerik.Reporting.TextBox
    Friend WithEvents txtNroPresupuesto As Telerik.Reporting.TextBox
    Friend WithEvents txtCUITEmpresa As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
End Class
