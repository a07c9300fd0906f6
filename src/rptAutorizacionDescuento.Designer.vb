Partial Class rptAutorizacionDescuento
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtDatosCabecera As Telerik.Reporting.TextBox
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtNroComprobante As Telerik.Reporting.TextBox
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents lblSocio As Telerik.Reporting.TextBox
    Friend WithEvents txtSocioNombre As Telerik.Reporting.TextBox
    Friend WithEvents txtSocioLegajo As Telerik.Reporting.TextBox
    Friend WithEvents txtSocioCuil As Telerik.Reporting.TextBox
    Friend WithEvents txtSocioJurisdiccion As Telerik.Reporting.TextBox
    Friend WithEvents txtSocioDomicilio As Telerik.Reporting.TextBox
    Friend WithEvents txtSocioLocalidad As Telerik.Reporting.TextBox
    Friend WithEvents txtSocioTelefono As Telerik.Reporting.TextBox
    Friend WithEvents txtSocioEmail As Telerik.Reporting.TextBox
    Friend WithEvents lblDetalle As Telerik.Reporting.TextBox
    Friend WithEvents lblImporte As Telerik.Reporting.TextBox
    Friend WithEvents txtImporte As Telerik.Reporting.TextBox
    Friend WithEvents lblPlan As Telerik.Reporting.TextBox
    Friend WithEvents txtPlan As Telerik.Reporting.TextBox
    Friend WithEvents lblVencimiento As Telerik.Reporting.TextBox
    Friend WithEvents txtVencimiento As Telerik.Reporting.TextBox
    Friend WithEvents htmlDeclaracion As Telerik.Reporting.HtmlTextBox
    Friend WithEvents lblAutorizacion As Telerik.Reporting.TextBox
    Friend WithEvents htmlAutorizacion As Telerik.Reporting.HtmlTextBox
    Friend WithEvents txtFirmaSocio As Telerik.Reporting.TextBox
    Friend WithEvents txtFirmaMutual As Telerik.Reporting.TextBox
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtDatosCabecera = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtTitulo = New Telerik.Reporting.TextBox()
        Me.txtNroComprobante = New Telerik.Reporting.TextBox()
        Me.txtFecha = New Telerik.Reporting.TextBox()
        Me.lblSocio = New Telerik.Reporting.TextBox()
        Me.txtSocioNombre = New Telerik.Reporting.TextBox()
        Me.txtSocioLegajo = New Telerik.Reporting.TextBox()
        Me.txtSocioCuil = New Telerik.Reporting.TextBox()
        Me.txtSocioJurisdiccion = New Telerik.Reporting.TextBox()
        Me.txtSocioDomicilio = New Telerik.Reporting.TextBox()
        Me.txtSocioLocalidad = New Telerik.Reporting.TextBox()
        Me.txtSocioTelefono = New Telerik.Reporting.TextBox()
        Me.txtSocioEmail = New Telerik.Reporting.TextBox()
        Me.lblDetalle = New Telerik.Reporting.TextBox()
        Me.lblImporte = New Telerik.Reporting.TextBox()
        Me.txtImporte = New Telerik.Reporting.TextBox()
        Me.lblPlan = New Telerik.Reporting.TextBox()
        Me.txtPlan = New Telerik.Reporting.TextBox()
        Me.lblVencimiento = New Telerik.Reporting.TextBox()
        Me.txtVencimiento = New Telerik.Reporting.TextBox()
        Me.htmlDeclaracion = New Telerik.Reporting.HtmlTextBox()
        Me.lblAutorizacion = New Telerik.Reporting.TextBox()
        Me.htmlAutorizacion = New Telerik.Reporting.HtmlTextBox()
        Me.txtFirmaSocio = New Telerik.Reporting.TextBox()
        Me.txtFirmaMutual = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.txtDatosCabecera})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        '
        'txtDatosCabecera
        '
        Me.txtDatosCabecera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.txtDatosCabecera.Name = "txtDatosCabecera"
        Me.txtDatosCabecera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDatosCabecera.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDatosCabecera.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDatosCabecera.Style.Font.Name = "Times New Roman"
        Me.txtDatosCabecera.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDatosCabecera.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDatosCabecera.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDatosCabecera.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(16.3R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.txtNroComprobante, Me.txtFecha, Me.lblSocio, Me.txtSocioNombre, Me.txtSocioLegajo, Me.txtSocioCuil, Me.txtSocioJurisdiccion, Me.txtSocioDomicilio, Me.txtSocioLocalidad, Me.txtSocioTelefono, Me.txtSocioEmail, Me.lblDetalle, Me.lblImporte, Me.txtImporte, Me.lblPlan, Me.txtPlan, Me.lblVencimiento, Me.txtVencimiento, Me.htmlDeclaracion, Me.lblAutorizacion, Me.htmlAutorizacion, Me.txtFirmaSocio, Me.txtFirmaMutual})
        Me.detail.Name = "detail"
        Me.detail.Style.Font.Name = "Times New Roman"
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.4R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.txtTitulo.Style.Font.Bold = True
        Me.txtTitulo.Style.Font.Name = "Times New Roman"
        Me.txtTitulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo.Value = "=Fields.Titulo"
        '
        'txtNroComprobante
        '
        Me.txtNroComprobante.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.8R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtNroComprobante.Name = "txtNroComprobante"
        Me.txtNroComprobante.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNroComprobante.Style.Font.Bold = True
        Me.txtNroComprobante.Style.Font.Name = "Times New Roman"
        Me.txtNroComprobante.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtNroComprobante.Value = "=Fields.NroComprobante"
        '
        'txtFecha
        '
        Me.txtFecha.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFecha.Style.Font.Name = "Times New Roman"
        Me.txtFecha.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFecha.Value = "=Fields.Fecha"
        '
        'lblSocio
        '
        Me.lblSocio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.lblSocio.Name = "lblSocio"
        Me.lblSocio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.lblSocio.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.lblSocio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblSocio.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.lblSocio.Style.Font.Bold = True
        Me.lblSocio.Style.Font.Name = "Times New Roman"
        Me.lblSocio.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.lblSocio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblSocio.Value = "DATOS DEL SOCIO"
        '
        'txtSocioNombre
        '
        Me.txtSocioNombre.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.txtSocioNombre.Name = "txtSocioNombre"
        Me.txtSocioNombre.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtSocioNombre.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSocioNombre.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtSocioNombre.Style.Font.Name = "Times New Roman"
        Me.txtSocioNombre.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtSocioNombre.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtSocioNombre.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSocioNombre.Value = "=Fields.SocioNombre"
        '
        'txtSocioLegajo
        '
        Me.txtSocioLegajo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.txtSocioLegajo.Name = "txtSocioLegajo"
        Me.txtSocioLegajo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtSocioLegajo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSocioLegajo.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtSocioLegajo.Style.Font.Name = "Times New Roman"
        Me.txtSocioLegajo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtSocioLegajo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtSocioLegajo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSocioLegajo.Value = "=Fields.SocioLegajo"
        '
        'txtSocioCuil
        '
        Me.txtSocioCuil.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.txtSocioCuil.Name = "txtSocioCuil"
        Me.txtSocioCuil.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtSocioCuil.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSocioCuil.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtSocioCuil.Style.Font.Name = "Times New Roman"
        Me.txtSocioCuil.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtSocioCuil.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtSocioCuil.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSocioCuil.Value = "=Fields.SocioCuil"
        '
        'txtSocioJurisdiccion
        '
        Me.txtSocioJurisdiccion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.4R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.txtSocioJurisdiccion.Name = "txtSocioJurisdiccion"
        Me.txtSocioJurisdiccion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtSocioJurisdiccion.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSocioJurisdiccion.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtSocioJurisdiccion.Style.Font.Name = "Times New Roman"
        Me.txtSocioJurisdiccion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtSocioJurisdiccion.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtSocioJurisdiccion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSocioJurisdiccion.Value = "=Fields.SocioJurisdiccion"
        '
        'txtSocioDomicilio
        '
        Me.txtSocioDomicilio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(3.6R))
        Me.txtSocioDomicilio.Name = "txtSocioDomicilio"
        Me.txtSocioDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtSocioDomicilio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSocioDomicilio.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtSocioDomicilio.Style.Font.Name = "Times New Roman"
        Me.txtSocioDomicilio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtSocioDomicilio.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtSocioDomicilio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSocioDomicilio.Value = "=Fields.SocioDomicilio"
        '
        'txtSocioLocalidad
        '
        Me.txtSocioLocalidad.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(3.6R))
        Me.txtSocioLocalidad.Name = "txtSocioLocalidad"
        Me.txtSocioLocalidad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtSocioLocalidad.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSocioLocalidad.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtSocioLocalidad.Style.Font.Name = "Times New Roman"
        Me.txtSocioLocalidad.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtSocioLocalidad.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtSocioLocalidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSocioLocalidad.Value = "=Fields.SocioLocalidad"
        '
        'txtSocioTelefono
        '
        Me.txtSocioTelefono.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.txtSocioTelefono.Name = "txtSocioTelefono"
        Me.txtSocioTelefono.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtSocioTelefono.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSocioTelefono.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtSocioTelefono.Style.Font.Name = "Times New Roman"
        Me.txtSocioTelefono.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtSocioTelefono.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtSocioTelefono.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSocioTelefono.Value = "=Fields.SocioTelefono"
        '
        'txtSocioEmail
        '
        Me.txtSocioEmail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.txtSocioEmail.Name = "txtSocioEmail"
        Me.txtSocioEmail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtSocioEmail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSocioEmail.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtSocioEmail.Style.Font.Name = "Times New Roman"
        Me.txtSocioEmail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtSocioEmail.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtSocioEmail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSocioEmail.Value = "=Fields.SocioEmail"
        '
        'lblDetalle
        '
        Me.lblDetalle.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(5.0R))
        Me.lblDetalle.Name = "lblDetalle"
        Me.lblDetalle.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.lblDetalle.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.lblDetalle.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblDetalle.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.lblDetalle.Style.Font.Bold = True
        Me.lblDetalle.Style.Font.Name = "Times New Roman"
        Me.lblDetalle.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.lblDetalle.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblDetalle.Value = "CONDICIONES DE LA COMPRA"
        '
        'lblImporte
        '
        Me.lblImporte.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(5.6R))
        Me.lblImporte.Name = "lblImporte"
        Me.lblImporte.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.lblImporte.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblImporte.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.lblImporte.Style.Font.Name = "Times New Roman"
        Me.lblImporte.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.lblImporte.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.lblImporte.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblImporte.Value = "IMPORTE A DESCONTAR"
        '
        'txtImporte
        '
        Me.txtImporte.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(5.6R))
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.1R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.txtImporte.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtImporte.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtImporte.Style.Font.Name = "Times New Roman"
        Me.txtImporte.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtImporte.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtImporte.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporte.Value = "=Fields.Importe"
        '
        'lblPlan
        '
        Me.lblPlan.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(6.8R))
        Me.lblPlan.Name = "lblPlan"
        Me.lblPlan.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.lblPlan.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblPlan.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.lblPlan.Style.Font.Name = "Times New Roman"
        Me.lblPlan.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.lblPlan.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.lblPlan.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblPlan.Value = "PLAN DE PAGO"
        '
        'txtPlan
        '
        Me.txtPlan.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(6.8R))
        Me.txtPlan.Name = "txtPlan"
        Me.txtPlan.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.1R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.txtPlan.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPlan.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPlan.Style.Font.Name = "Times New Roman"
        Me.txtPlan.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtPlan.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtPlan.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPlan.Value = "=Fields.Plan"
        '
        'lblVencimiento
        '
        Me.lblVencimiento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(8.0R))
        Me.lblVencimiento.Name = "lblVencimiento"
        Me.lblVencimiento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.lblVencimiento.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblVencimiento.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.lblVencimiento.Style.Font.Name = "Times New Roman"
        Me.lblVencimiento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.lblVencimiento.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.lblVencimiento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblVencimiento.Value = "PRIMER VENCIMIENTO"
        '
        'txtVencimiento
        '
        Me.txtVencimiento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(8.0R))
        Me.txtVencimiento.Name = "txtVencimiento"
        Me.txtVencimiento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.1R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtVencimiento.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtVencimiento.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtVencimiento.Style.Font.Name = "Times New Roman"
        Me.txtVencimiento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtVencimiento.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtVencimiento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtVencimiento.Value = "=Fields.Vencimiento"
        '
        'htmlDeclaracion
        '
        Me.htmlDeclaracion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(9.0R))
        Me.htmlDeclaracion.Name = "htmlDeclaracion"
        Me.htmlDeclaracion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.6R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.htmlDeclaracion.Style.Font.Name = "Times New Roman"
        Me.htmlDeclaracion.Value = "<span style=""font-family: times new roman"">En mi carácter de Socio n° {Fields.Legajo} de {Fields.Empresa}, declaro haber adquirido a la Mutual los bienes y/o servicios detallados en el comprobante {Fields.Comprobante}, por el importe y en las condiciones d" &
    "e pago indicadas, acordes a lo definido en el estatuto de la Mutual y sus reglamentos, que declaro conocer y he suscripto oportunamente.-</span>"
        '
        'lblAutorizacion
        '
        Me.lblAutorizacion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(10.5R))
        Me.lblAutorizacion.Name = "lblAutorizacion"
        Me.lblAutorizacion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.lblAutorizacion.Style.Font.Bold = True
        Me.lblAutorizacion.Style.Font.Name = "Times New Roman"
        Me.lblAutorizacion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.lblAutorizacion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblAutorizacion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblAutorizacion.Value = "AUTORIZACIÓN DE DESCUENTO DE HABERES"
        '
        'htmlAutorizacion
        '
        Me.htmlAutorizacion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(11.1R))
        Me.htmlAutorizacion.Name = "htmlAutorizacion"
        Me.htmlAutorizacion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.6R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.htmlAutorizacion.Style.Font.Name = "Times New Roman"
        Me.htmlAutorizacion.Value = "<span style=""font-family: times new roman"">Por la presente autorizo en forma expresa e irrevocable a {Fields.Empresa} a descontar de mis recibos de haberes el importe que surja del comprobante {Fields.Comprobante}, en {Fields.CantCuotas}&nbsp;cuotas de&nbsp;{Fields.Im" &
    "porteCuota} cada una, a partir de {Fields.Vencimiento}.-</span>"
        '
        'txtFirmaSocio
        '
        Me.txtFirmaSocio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(15.5R))
        Me.txtFirmaSocio.Name = "txtFirmaSocio"
        Me.txtFirmaSocio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtFirmaSocio.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtFirmaSocio.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtFirmaSocio.Style.Font.Name = "Times New Roman"
        Me.txtFirmaSocio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtFirmaSocio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFirmaSocio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFirmaSocio.Value = "Firma y Aclaración del Socio"
        '
        'txtFirmaMutual
        '
        Me.txtFirmaMutual.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(15.5R))
        Me.txtFirmaMutual.Name = "txtFirmaMutual"
        Me.txtFirmaMutual.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtFirmaMutual.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtFirmaMutual.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtFirmaMutual.Style.Font.Name = "Times New Roman"
        Me.txtFirmaMutual.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtFirmaMutual.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFirmaMutual.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFirmaMutual.Value = "Firma y Sello Mutual"
        '
        'rptAutorizacionDescuento
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail})
        Me.Name = "rptAutorizacionDescuento"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
