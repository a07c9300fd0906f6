Partial Class rptComprobanteVenta
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents txtCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtNroComprobante As Telerik.Reporting.TextBox
    Friend WithEvents txtCantidad As Telerik.Reporting.TextBox
    Friend WithEvents txtProducto As Telerik.Reporting.TextBox
    Friend WithEvents txtSubtotal As Telerik.Reporting.TextBox
    Friend WithEvents lblTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox
    Friend WithEvents lblSubtotal As Telerik.Reporting.TextBox
    Friend WithEvents lblPrecio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitProductos As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents txtDomicilio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtTipo As Telerik.Reporting.TextBox
    Friend WithEvents txtRemito As Telerik.Reporting.TextBox
    Friend WithEvents txtPrecio As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitBultos As Telerik.Reporting.TextBox
    Friend WithEvents txtBultos As Telerik.Reporting.TextBox
    Friend WithEvents txtPieFactura As Telerik.Reporting.TextBox
    Friend WithEvents txtTransporte As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.txtDomicilio = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.txtFecha = New Telerik.Reporting.TextBox()
        Me.txtNroComprobante = New Telerik.Reporting.TextBox()
        Me.lblSubtotal = New Telerik.Reporting.TextBox()
        Me.lblPrecio = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.txtTitProductos = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtTipo = New Telerik.Reporting.TextBox()
        Me.txtRemito = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtTitBultos = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtProducto = New Telerik.Reporting.TextBox()
        Me.txtSubtotal = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.txtPrecio = New Telerik.Reporting.TextBox()
        Me.txtCantidad = New Telerik.Reporting.TextBox()
        Me.txtBultos = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.txtTotal = New Telerik.Reporting.TextBox()
        Me.lblTotal = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtPieFactura = New Telerik.Reporting.TextBox()
        Me.txtTransporte = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.4R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2, Me.txtFecha, Me.txtNroComprobante, Me.lblSubtotal, Me.lblPrecio, Me.TextBox26, Me.txtTitProductos, Me.TextBox3, Me.TextBox6, Me.TextBox2, Me.txtTipo, Me.txtRemito, Me.picLogoEmpresa, Me.txtTitBultos})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCliente, Me.txtDomicilio, Me.TextBox8, Me.TextBox25, Me.txtTransporte, Me.TextBox1, Me.TextBox4, Me.TextBox10, Me.TextBox11})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.463R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtCliente
        '
        Me.txtCliente.Format = ""
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.8R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtCliente.Style.Font.Bold = True
        Me.txtCliente.Style.Font.Italic = True
        Me.txtCliente.Style.Font.Name = "Arial"
        Me.txtCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtCliente.Value = ""
        '
        'txtDomicilio
        '
        Me.txtDomicilio.Format = ""
        Me.txtDomicilio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtDomicilio.Name = "txtDomicilio"
        Me.txtDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.8R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtDomicilio.Style.Font.Bold = True
        Me.txtDomicilio.Style.Font.Italic = True
        Me.txtDomicilio.Style.Font.Name = "Arial"
        Me.txtDomicilio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtDomicilio.Value = ""
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.121R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.379R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Name = "Arial"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox8.Value = "Domicilio"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Name = "Arial"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox25.Value = "Cliente:"
        '
        'txtFecha
        '
        Me.txtFecha.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.45R), Telerik.Reporting.Drawing.Unit.Cm(0.979R))
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.213R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFecha.Style.Font.Name = "Arial"
        Me.txtFecha.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtFecha.Value = ""
        '
        'txtNroComprobante
        '
        Me.txtNroComprobante.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.464R), Telerik.Reporting.Drawing.Unit.Cm(1.527R))
        Me.txtNroComprobante.Name = "txtNroComprobante"
        Me.txtNroComprobante.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2R), Telerik.Reporting.Drawing.Unit.Cm(0.455R))
        Me.txtNroComprobante.Style.Font.Name = "Arial"
        Me.txtNroComprobante.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtNroComprobante.Value = ""
        '
        'lblSubtotal
        '
        Me.lblSubtotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit.Cm(5.8R))
        Me.lblSubtotal.Name = "lblSubtotal"
        Me.lblSubtotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.465R))
        Me.lblSubtotal.Style.BackgroundColor = System.Drawing.Color.White
        Me.lblSubtotal.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.lblSubtotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblSubtotal.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.lblSubtotal.Style.Color = System.Drawing.Color.Black
        Me.lblSubtotal.Style.Font.Bold = True
        Me.lblSubtotal.Style.Font.Name = "Arial"
        Me.lblSubtotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.lblSubtotal.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.lblSubtotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lblSubtotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblSubtotal.Value = "SubTotal"
        '
        'lblPrecio
        '
        Me.lblPrecio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.729R), Telerik.Reporting.Drawing.Unit.Cm(5.8R))
        Me.lblPrecio.Name = "lblPrecio"
        Me.lblPrecio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.771R), Telerik.Reporting.Drawing.Unit.Cm(0.465R))
        Me.lblPrecio.Style.BackgroundColor = System.Drawing.Color.White
        Me.lblPrecio.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.lblPrecio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblPrecio.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.lblPrecio.Style.Color = System.Drawing.Color.Black
        Me.lblPrecio.Style.Font.Bold = True
        Me.lblPrecio.Style.Font.Name = "Arial"
        Me.lblPrecio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.lblPrecio.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.lblPrecio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lblPrecio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblPrecio.Value = "Precio"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(5.8R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.465R))
        Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox26.Style.Color = System.Drawing.Color.Black
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.Font.Name = "Arial"
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "#"
        '
        'txtTitProductos
        '
        Me.txtTitProductos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.1R), Telerik.Reporting.Drawing.Unit.Cm(5.8R))
        Me.txtTitProductos.Name = "txtTitProductos"
        Me.txtTitProductos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.824R), Telerik.Reporting.Drawing.Unit.Cm(0.465R))
        Me.txtTitProductos.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitProductos.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitProductos.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitProductos.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtTitProductos.Style.Color = System.Drawing.Color.Black
        Me.txtTitProductos.Style.Font.Bold = True
        Me.txtTitProductos.Style.Font.Name = "Arial"
        Me.txtTitProductos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTitProductos.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtTitProductos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitProductos.Value = "Producto"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.752R), Telerik.Reporting.Drawing.Unit.Cm(0.979R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.698R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Arial"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox3.Value = "Fecha:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.752R), Telerik.Reporting.Drawing.Unit.Cm(1.588R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.712R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "Arial"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox6.Value = "Nro.:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(5.8R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(0.465R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox2.Style.Color = System.Drawing.Color.Black
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Name = "Arial"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Codigo"
        '
        'txtTipo
        '
        Me.txtTipo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.7R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTipo.Name = "txtTipo"
        Me.txtTipo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(1.982R))
        Me.txtTipo.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTipo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.DoubleLine
        Me.txtTipo.Style.Font.Bold = False
        Me.txtTipo.Style.Font.Italic = False
        Me.txtTipo.Style.Font.Name = "Times New Roman"
        Me.txtTipo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(50.0R)
        Me.txtTipo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTipo.Value = "R"
        '
        'txtRemito
        '
        Me.txtRemito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.1R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtRemito.Name = "txtRemito"
        Me.txtRemito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.563R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtRemito.Style.Font.Bold = True
        Me.txtRemito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.txtRemito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtRemito.Value = "REMITO"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.18R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        '
        'txtTitBultos
        '
        Me.txtTitBultos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.924R), Telerik.Reporting.Drawing.Unit.Cm(5.8R))
        Me.txtTitBultos.Name = "txtTitBultos"
        Me.txtTitBultos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.804R), Telerik.Reporting.Drawing.Unit.Cm(0.465R))
        Me.txtTitBultos.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitBultos.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitBultos.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBultos.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtTitBultos.Style.Color = System.Drawing.Color.Black
        Me.txtTitBultos.Style.Font.Bold = True
        Me.txtTitBultos.Style.Font.Name = "Arial"
        Me.txtTitBultos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTitBultos.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtTitBultos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitBultos.Value = "Bultos"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.669R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtProducto, Me.txtSubtotal, Me.TextBox7, Me.txtPrecio, Me.txtCantidad, Me.txtBultos})
        Me.detail.Name = "detail"
        '
        'txtProducto
        '
        Me.txtProducto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.1R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtProducto.Name = "txtProducto"
        Me.txtProducto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.824R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtProducto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtProducto.Value = "=descripcion"
        '
        'txtSubtotal
        '
        Me.txtSubtotal.Format = "{0:C2}"
        Me.txtSubtotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtSubtotal.Name = "txtSubtotal"
        Me.txtSubtotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtSubtotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubtotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotal.Value = "=v_Subtotal"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Value = "=v_CodigoBarra"
        '
        'txtPrecio
        '
        Me.txtPrecio.Format = "{0:C2}"
        Me.txtPrecio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.729R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.771R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtPrecio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecio.Value = "=v_PrecioBonificado"
        '
        'txtCantidad
        '
        Me.txtCantidad.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCantidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCantidad.Value = "=cantidad"
        '
        'txtBultos
        '
        Me.txtBultos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.924R), Telerik.Reporting.Drawing.Unit.Cm(0.069R))
        Me.txtBultos.Name = "txtBultos"
        Me.txtBultos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.804R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtBultos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtBultos.Value = "=cant_bultos"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.18R), Telerik.Reporting.Drawing.Unit.Cm(2.045R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.977R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Value = "Verificado por"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.524R), Telerik.Reporting.Drawing.Unit.Cm(2.731R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.389R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Value = "Firma - Recibi Conforme "
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.708R), Telerik.Reporting.Drawing.Unit.Cm(1.834R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.899R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Value = "DNI: "
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.3R), Telerik.Reporting.Drawing.Unit.Cm(1.331R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox17.Value = "Apellido y Nombre: "
        '
        'txtTotal
        '
        Me.txtTotal.Format = "{0:C2}"
        Me.txtTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.092R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTotal.Style.Font.Bold = True
        Me.txtTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotal.Value = "=SUM(v_Subtotal)"
        '
        'lblTotal
        '
        Me.lblTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.507R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.585R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.lblTotal.Style.Font.Bold = True
        Me.lblTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lblTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblTotal.Value = "Total:"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lblTotal, Me.txtTotal, Me.TextBox9})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.221R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.092R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox9
        '
        Me.TextBox9.Format = ""
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.578R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "=SUM(cantidad)"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.831R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.TextBox17, Me.TextBox15, Me.TextBox16, Me.TextBox12, Me.txtPieFactura})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtPieFactura
        '
        Me.txtPieFactura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.221R), Telerik.Reporting.Drawing.Unit.Cm(3.331R))
        Me.txtPieFactura.Name = "txtPieFactura"
        Me.txtPieFactura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.692R), Telerik.Reporting.Drawing.Unit.Cm(0.455R))
        Me.txtPieFactura.Style.Font.Name = "Arial"
        Me.txtPieFactura.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtPieFactura.Style.Visible = False
        Me.txtPieFactura.Value = ""
        '
        'txtTransporte
        '
        Me.txtTransporte.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.121R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.txtTransporte.Name = "txtTransporte"
        Me.txtTransporte.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.179R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtTransporte.Style.Font.Bold = True
        Me.txtTransporte.Style.Font.Name = "Arial"
        Me.txtTransporte.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTransporte.Value = "Transporte:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.121R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.179R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Name = "Arial"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox1.Value = "Flete:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.121R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.179R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Name = "Arial"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox4.Value = "Entrega:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Name = "Arial"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox10.Value = "Origen / Destino"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.6R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Name = "Arial"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox11.Value = "Domicilio / Retira en sucursal"
        '
        'rptComprobanteVenta
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.ReportFooterSection1})
        Me.Name = "rptComprobanteVenta"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Mm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Mm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.7R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
