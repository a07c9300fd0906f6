Partial Class rptRecibosMasivosSyribex
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim Code128Encoder1 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Dim ReportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pnlPrincipal = New Telerik.Reporting.Panel()
        Me.pnlDatosTitular = New Telerik.Reporting.Panel()
        Me.txtApeYNom = New Telerik.Reporting.TextBox()
        Me.txtZona = New Telerik.Reporting.TextBox()
        Me.txtNroAfiliado = New Telerik.Reporting.TextBox()
        Me.txtNroRecibo = New Telerik.Reporting.TextBox()
        Me.txtTipoServicio = New Telerik.Reporting.TextBox()
        Me.txtNroContrato = New Telerik.Reporting.TextBox()
        Me.txtPrecio = New Telerik.Reporting.TextBox()
        Me.txtMesPago = New Telerik.Reporting.TextBox()
        Me.txtCobrador = New Telerik.Reporting.TextBox()
        Me.txtCodBarRecibo = New Telerik.Reporting.Barcode()
        Me.txtObserv = New Telerik.Reporting.TextBox()
        Me.txtFechaPagoInf = New Telerik.Reporting.TextBox()
        Me.txtFechaPago = New Telerik.Reporting.TextBox()
        Me.pnlEmpresa = New Telerik.Reporting.Panel()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.txtAdherentesAlServicio = New Telerik.Reporting.TextBox()
        Me.txtTipoServicioE = New Telerik.Reporting.TextBox()
        Me.txtNroContratoE = New Telerik.Reporting.TextBox()
        Me.txtMesPagoE = New Telerik.Reporting.TextBox()
        Me.txtNroReciboE = New Telerik.Reporting.TextBox()
        Me.txtPrecioE = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtInfoEmpresa = New Telerik.Reporting.TextBox()
        Me.txtFechaPagoInfo2 = New Telerik.Reporting.TextBox()
        Me.txtFechaPago2 = New Telerik.Reporting.TextBox()
        Me.txtLeyenda = New Telerik.Reporting.TextBox()
        Me.txtLeyendaCarencia = New Telerik.Reporting.TextBox()
        Me.DirectorySearcher1 = New System.DirectoryServices.DirectorySearcher()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(6.197R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlPrincipal})
        Me.detail.Name = "detail"
        '
        'pnlPrincipal
        '
        Me.pnlPrincipal.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlDatosTitular, Me.pnlEmpresa})
        Me.pnlPrincipal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlPrincipal.Name = "pnlPrincipal"
        Me.pnlPrincipal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.7R), Telerik.Reporting.Drawing.Unit.Cm(6.197R))
        Me.pnlPrincipal.Style.BorderColor.Default = System.Drawing.Color.Transparent
        Me.pnlPrincipal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlPrincipal.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'pnlDatosTitular
        '
        Me.pnlDatosTitular.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtApeYNom, Me.txtZona, Me.txtNroAfiliado, Me.txtNroRecibo, Me.txtTipoServicio, Me.txtNroContrato, Me.txtPrecio, Me.txtMesPago, Me.txtCobrador, Me.txtCodBarRecibo, Me.txtObserv, Me.txtFechaPagoInf, Me.txtFechaPago})
        Me.pnlDatosTitular.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlDatosTitular.Name = "pnlDatosTitular"
        Me.pnlDatosTitular.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(6.1R))
        Me.pnlDatosTitular.Style.BorderColor.Default = System.Drawing.Color.Transparent
        Me.pnlDatosTitular.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlDatosTitular.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtApeYNom
        '
        Me.txtApeYNom.CanGrow = False
        Me.txtApeYNom.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtApeYNom.Name = "txtApeYNom"
        Me.txtApeYNom.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txtApeYNom.Style.Font.Bold = True
        Me.txtApeYNom.Style.Font.Italic = False
        Me.txtApeYNom.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtApeYNom.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtApeYNom.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtApeYNom.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtApeYNom.Value = "=ApeYNom"
        '
        'txtZona
        '
        Me.txtZona.CanGrow = False
        Me.txtZona.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.txtZona.Name = "txtZona"
        Me.txtZona.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtZona.Style.Font.Bold = True
        Me.txtZona.Style.Font.Italic = False
        Me.txtZona.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtZona.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtZona.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtZona.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtZona.Value = "=Zona"
        '
        'txtNroAfiliado
        '
        Me.txtNroAfiliado.CanGrow = False
        Me.txtNroAfiliado.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.txtNroAfiliado.Name = "txtNroAfiliado"
        Me.txtNroAfiliado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNroAfiliado.Style.Font.Bold = True
        Me.txtNroAfiliado.Style.Font.Italic = False
        Me.txtNroAfiliado.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNroAfiliado.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtNroAfiliado.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNroAfiliado.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroAfiliado.Value = "=NroAfiliado"
        '
        'txtNroRecibo
        '
        Me.txtNroRecibo.CanGrow = False
        Me.txtNroRecibo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.txtNroRecibo.Name = "txtNroRecibo"
        Me.txtNroRecibo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNroRecibo.Style.Font.Bold = True
        Me.txtNroRecibo.Style.Font.Italic = False
        Me.txtNroRecibo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNroRecibo.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtNroRecibo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNroRecibo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroRecibo.Value = "=NroRecibo"
        '
        'txtTipoServicio
        '
        Me.txtTipoServicio.CanGrow = False
        Me.txtTipoServicio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(3.151R))
        Me.txtTipoServicio.Name = "txtTipoServicio"
        Me.txtTipoServicio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTipoServicio.Style.Font.Bold = True
        Me.txtTipoServicio.Style.Font.Italic = False
        Me.txtTipoServicio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTipoServicio.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtTipoServicio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTipoServicio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtTipoServicio.Value = "=TipoServicio"
        '
        'txtNroContrato
        '
        Me.txtNroContrato.CanGrow = False
        Me.txtNroContrato.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(3.151R))
        Me.txtNroContrato.Name = "txtNroContrato"
        Me.txtNroContrato.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtNroContrato.Style.Font.Bold = True
        Me.txtNroContrato.Style.Font.Italic = False
        Me.txtNroContrato.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNroContrato.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtNroContrato.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNroContrato.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroContrato.Value = "=NroContrato"
        '
        'txtPrecio
        '
        Me.txtPrecio.CanGrow = False
        Me.txtPrecio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(2.851R))
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txtPrecio.Style.Font.Bold = True
        Me.txtPrecio.Style.Font.Italic = False
        Me.txtPrecio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtPrecio.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.25R)
        Me.txtPrecio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtPrecio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecio.Value = "=Precio"
        '
        'txtMesPago
        '
        Me.txtMesPago.CanGrow = False
        Me.txtMesPago.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(4.051R))
        Me.txtMesPago.Name = "txtMesPago"
        Me.txtMesPago.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtMesPago.Style.Font.Bold = True
        Me.txtMesPago.Style.Font.Italic = False
        Me.txtMesPago.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtMesPago.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMesPago.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMesPago.Value = "=MesPago"
        '
        'txtCobrador
        '
        Me.txtCobrador.CanGrow = False
        Me.txtCobrador.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.2R), Telerik.Reporting.Drawing.Unit.Cm(4.051R))
        Me.txtCobrador.Name = "txtCobrador"
        Me.txtCobrador.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCobrador.Style.Font.Bold = True
        Me.txtCobrador.Style.Font.Italic = False
        Me.txtCobrador.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCobrador.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCobrador.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCobrador.Value = "=Cobrador"
        '
        'txtCodBarRecibo
        '
        Me.txtCodBarRecibo.Encoder = Code128Encoder1
        Me.txtCodBarRecibo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.9R))
        Me.txtCodBarRecibo.Name = "txtCodBarRecibo"
        Me.txtCodBarRecibo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(1.185R))
        Me.txtCodBarRecibo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCodBarRecibo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCodBarRecibo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtCodBarRecibo.Value = "=codBarNroRecibo"
        '
        'txtObserv
        '
        Me.txtObserv.CanGrow = False
        Me.txtObserv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(4.9R))
        Me.txtObserv.Name = "txtObserv"
        Me.txtObserv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.1R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.txtObserv.Style.Font.Bold = True
        Me.txtObserv.Style.Font.Italic = False
        Me.txtObserv.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtObserv.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtObserv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtObserv.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtObserv.Value = "=Observaciones"
        '
        'txtFechaPagoInf
        '
        Me.txtFechaPagoInf.CanGrow = False
        Me.txtFechaPagoInf.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.3R), Telerik.Reporting.Drawing.Unit.Cm(4.888R))
        Me.txtFechaPagoInf.Name = "txtFechaPagoInf"
        Me.txtFechaPagoInf.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.426R))
        Me.txtFechaPagoInf.Style.Font.Bold = True
        Me.txtFechaPagoInf.Style.Font.Italic = False
        Me.txtFechaPagoInf.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFechaPagoInf.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtFechaPagoInf.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFechaPagoInf.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaPagoInf.Value = "Fecha Pago"
        '
        'txtFechaPago
        '
        Me.txtFechaPago.CanGrow = False
        Me.txtFechaPago.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.3R), Telerik.Reporting.Drawing.Unit.Cm(5.314R))
        Me.txtFechaPago.Name = "txtFechaPago"
        Me.txtFechaPago.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFechaPago.Style.Font.Bold = True
        Me.txtFechaPago.Style.Font.Italic = False
        Me.txtFechaPago.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFechaPago.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtFechaPago.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFechaPago.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaPago.Value = "=FechaPago"
        '
        'pnlEmpresa
        '
        Me.pnlEmpresa.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox16, Me.txtAdherentesAlServicio, Me.txtTipoServicioE, Me.txtNroContratoE, Me.txtMesPagoE, Me.txtNroReciboE, Me.txtPrecioE, Me.picLogoEmpresa, Me.txtInfoEmpresa, Me.txtFechaPagoInfo2, Me.txtFechaPago2, Me.txtLeyenda, Me.txtLeyendaCarencia})
        Me.pnlEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.36R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlEmpresa.Name = "pnlEmpresa"
        Me.pnlEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.34R), Telerik.Reporting.Drawing.Unit.Cm(6.197R))
        Me.pnlEmpresa.Style.BorderColor.Default = System.Drawing.Color.Transparent
        Me.pnlEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlEmpresa.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.396R), Telerik.Reporting.Drawing.Unit.Cm(1.774R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.9R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Italic = False
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "=ApeYNom"
        '
        'txtAdherentesAlServicio
        '
        Me.txtAdherentesAlServicio.CanGrow = False
        Me.txtAdherentesAlServicio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.096R), Telerik.Reporting.Drawing.Unit.Cm(1.774R))
        Me.txtAdherentesAlServicio.Name = "txtAdherentesAlServicio"
        Me.txtAdherentesAlServicio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.294R), Telerik.Reporting.Drawing.Unit.Cm(3.697R))
        Me.txtAdherentesAlServicio.Style.Font.Bold = True
        Me.txtAdherentesAlServicio.Style.Font.Italic = False
        Me.txtAdherentesAlServicio.Style.Font.Name = "Arial"
        Me.txtAdherentesAlServicio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAdherentesAlServicio.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtAdherentesAlServicio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAdherentesAlServicio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAdherentesAlServicio.Value = "=Adherentes"
        '
        'txtTipoServicioE
        '
        Me.txtTipoServicioE.CanGrow = False
        Me.txtTipoServicioE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.396R), Telerik.Reporting.Drawing.Unit.Cm(3.174R))
        Me.txtTipoServicioE.Name = "txtTipoServicioE"
        Me.txtTipoServicioE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtTipoServicioE.Style.Font.Bold = True
        Me.txtTipoServicioE.Style.Font.Italic = False
        Me.txtTipoServicioE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTipoServicioE.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtTipoServicioE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTipoServicioE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTipoServicioE.Value = "=TipoServicio"
        '
        'txtNroContratoE
        '
        Me.txtNroContratoE.CanGrow = False
        Me.txtNroContratoE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.796R), Telerik.Reporting.Drawing.Unit.Cm(3.174R))
        Me.txtNroContratoE.Name = "txtNroContratoE"
        Me.txtNroContratoE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtNroContratoE.Style.Font.Bold = True
        Me.txtNroContratoE.Style.Font.Italic = False
        Me.txtNroContratoE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNroContratoE.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtNroContratoE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNroContratoE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroContratoE.Value = "=NroContrato"
        '
        'txtMesPagoE
        '
        Me.txtMesPagoE.CanGrow = True
        Me.txtMesPagoE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.39R), Telerik.Reporting.Drawing.Unit.Cm(4.174R))
        Me.txtMesPagoE.Name = "txtMesPagoE"
        Me.txtMesPagoE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.406R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtMesPagoE.Style.Font.Bold = True
        Me.txtMesPagoE.Style.Font.Italic = False
        Me.txtMesPagoE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMesPagoE.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtMesPagoE.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtMesPagoE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMesPagoE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMesPagoE.Value = "=MesPago"
        '
        'txtNroReciboE
        '
        Me.txtNroReciboE.CanGrow = False
        Me.txtNroReciboE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.796R), Telerik.Reporting.Drawing.Unit.Cm(4.174R))
        Me.txtNroReciboE.Name = "txtNroReciboE"
        Me.txtNroReciboE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtNroReciboE.Style.Font.Bold = True
        Me.txtNroReciboE.Style.Font.Italic = False
        Me.txtNroReciboE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNroReciboE.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtNroReciboE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNroReciboE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroReciboE.Value = "=NroRecibo"
        '
        'txtPrecioE
        '
        Me.txtPrecioE.CanGrow = False
        Me.txtPrecioE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.39R), Telerik.Reporting.Drawing.Unit.Cm(5.174R))
        Me.txtPrecioE.Name = "txtPrecioE"
        Me.txtPrecioE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.597R))
        Me.txtPrecioE.Style.Font.Bold = True
        Me.txtPrecioE.Style.Font.Italic = False
        Me.txtPrecioE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtPrecioE.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtPrecioE.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtPrecioE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrecioE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecioE.Value = "=Precio"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.096R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(1.774R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        '
        'txtInfoEmpresa
        '
        Me.txtInfoEmpresa.CanGrow = False
        Me.txtInfoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.14R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtInfoEmpresa.Name = "txtInfoEmpresa"
        Me.txtInfoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.156R), Telerik.Reporting.Drawing.Unit.Cm(1.674R))
        Me.txtInfoEmpresa.Style.Font.Bold = True
        Me.txtInfoEmpresa.Style.Font.Italic = False
        Me.txtInfoEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.txtInfoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtInfoEmpresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtInfoEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtInfoEmpresa.Value = ""
        '
        'txtFechaPagoInfo2
        '
        Me.txtFechaPagoInfo2.CanGrow = False
        Me.txtFechaPagoInfo2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.79R), Telerik.Reporting.Drawing.Unit.Cm(5.2R))
        Me.txtFechaPagoInfo2.Name = "txtFechaPagoInfo2"
        Me.txtFechaPagoInfo2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.426R))
        Me.txtFechaPagoInfo2.Style.Font.Bold = True
        Me.txtFechaPagoInfo2.Style.Font.Italic = False
        Me.txtFechaPagoInfo2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFechaPagoInfo2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtFechaPagoInfo2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFechaPagoInfo2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaPagoInfo2.Value = "Fecha Pago"
        '
        'txtFechaPago2
        '
        Me.txtFechaPago2.CanGrow = False
        Me.txtFechaPago2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.49R), Telerik.Reporting.Drawing.Unit.Cm(5.152R))
        Me.txtFechaPago2.Name = "txtFechaPago2"
        Me.txtFechaPago2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.523R))
        Me.txtFechaPago2.Style.Font.Bold = True
        Me.txtFechaPago2.Style.Font.Italic = False
        Me.txtFechaPago2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFechaPago2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtFechaPago2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFechaPago2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaPago2.Value = "=FechaPago"
        '
        'txtLeyenda
        '
        Me.txtLeyenda.CanGrow = False
        Me.txtLeyenda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.096R), Telerik.Reporting.Drawing.Unit.Cm(5.771R))
        Me.txtLeyenda.Name = "txtLeyenda"
        Me.txtLeyenda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.2R), Telerik.Reporting.Drawing.Unit.Cm(0.426R))
        Me.txtLeyenda.Style.Font.Bold = True
        Me.txtLeyenda.Style.Font.Italic = True
        Me.txtLeyenda.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtLeyenda.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.05R)
        Me.txtLeyenda.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtLeyenda.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtLeyenda.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtLeyenda.Style.Visible = False
        Me.txtLeyenda.Value = ""
        '
        'txtLeyendaCarencia
        '
        Me.txtLeyendaCarencia.CanGrow = False
        Me.txtLeyendaCarencia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.096R), Telerik.Reporting.Drawing.Unit.Cm(5.471R))
        Me.txtLeyendaCarencia.Name = "txtLeyendaCarencia"
        Me.txtLeyendaCarencia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.294R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtLeyendaCarencia.Style.Font.Bold = False
        Me.txtLeyendaCarencia.Style.Font.Italic = True
        Me.txtLeyendaCarencia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtLeyendaCarencia.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtLeyendaCarencia.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtLeyendaCarencia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtLeyendaCarencia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtLeyendaCarencia.Value = "=vLeyendaCarencia"
        '
        'DirectorySearcher1
        '
        Me.DirectorySearcher1.ClientTimeout = System.TimeSpan.Parse("-00:00:01")
        Me.DirectorySearcher1.ServerPageTimeLimit = System.TimeSpan.Parse("-00:00:01")
        Me.DirectorySearcher1.ServerTimeLimit = System.TimeSpan.Parse("-00:00:01")
        '
        'rptRecibosMasivosSyribex
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "rptGenerico"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        ReportParameter1.AllowNull = True
        ReportParameter1.Name = "DiasCarencia"
        ReportParameter1.Text = "Días Carencia"
        ReportParameter1.Type = Telerik.Reporting.ReportParameterType.[Integer]
        ReportParameter1.Value = "0"
        ReportParameter1.Visible = True
        Me.ReportParameters.Add(ReportParameter1)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.7R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents DirectorySearcher1 As System.DirectoryServices.DirectorySearcher
    Friend WithEvents pnlPrincipal As Telerik.Reporting.Panel
    Friend WithEvents pnlDatosTitular As Telerik.Reporting.Panel
    Friend WithEvents txtApeYNom As Telerik.Reporting.TextBox
    Friend WithEvents txtZona As Telerik.Reporting.TextBox
    Friend WithEvents txtNroAfiliado As Telerik.Reporting.TextBox
    Friend WithEvents txtNroRecibo As Telerik.Reporting.TextBox
    Friend WithEvents txtTipoServicio As Telerik.Reporting.TextBox
    Friend WithEvents txtNroContrato As Telerik.Reporting.TextBox
    Friend WithEvents txtPrecio As Telerik.Reporting.TextBox
    Friend WithEvents txtMesPago As Telerik.Reporting.TextBox
    Friend WithEvents txtCobrador As Telerik.Reporting.TextBox
    Friend WithEvents pnlEmpresa As Telerik.Reporting.Panel
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents txtAdherentesAlServicio As Telerik.Reporting.TextBox
    Friend WithEvents txtTipoServicioE As Telerik.Reporting.TextBox
    Friend WithEvents txtNroContratoE As Telerik.Reporting.TextBox
    Friend WithEvents txtMesPagoE As Telerik.Reporting.TextBox
    Friend WithEvents txtNroReciboE As Telerik.Reporting.TextBox
    Friend WithEvents txtPrecioE As Telerik.Reporting.TextBox
    Friend WithEvents txtCodBarRecibo As Telerik.Reporting.Barcode
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtInfoEmpresa As Telerik.Reporting.TextBox
    Friend WithEvents txtObserv As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaPagoInf As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaPago As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaPagoInfo2 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaPago2 As Telerik.Reporting.TextBox
    Friend WithEvents txtLeyenda As Telerik.Reporting.TextBox
    Friend WithEvents txtLeyendaCarencia As Telerik.Reporting.TextBox
End Class
