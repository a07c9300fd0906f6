Partial Class rptOrdenTrabajoTELNOREN5h
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtFechaCreacion = New Telerik.Reporting.TextBox()
        Me.txtNroOrdenTrabajo = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.tbxVendedor = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.txtEquipo = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtProducto = New Telerik.Reporting.TextBox()
        Me.txtCantidad = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtFechaImpresion = New Telerik.Reporting.TextBox()
        Me.pnlCliente = New Telerik.Reporting.Panel()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.pnlEquipo = New Telerik.Reporting.Panel()
        Me.pnlVendedor = New Telerik.Reporting.Panel()
        Me.txtFechaConsulta = New Telerik.Reporting.TextBox()
        Me.txtCuitEmpresa = New Telerik.Reporting.TextBox()
        Me.tbxCorreo = New Telerik.Reporting.TextBox()
        Me.tbxTelefono = New Telerik.Reporting.TextBox()
        Me.tbxDireccion = New Telerik.Reporting.TextBox()
        Me.pnlPropiedades = New Telerik.Reporting.Panel()
        Me.txtTitPropiedades = New Telerik.Reporting.TextBox()
        Me.txtPropiedades = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.txtTitObservaciones = New Telerik.Reporting.TextBox()
        Me.pnlObs = New Telerik.Reporting.Panel()
        Me.txtObservaciones = New Telerik.Reporting.TextBox()
        Me.pnlPie = New Telerik.Reporting.Panel()
        Me.txtPie = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.6R), Telerik.Reporting.Drawing.Unit.Cm(0.304R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.977R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Italic = False
        Me.TextBox1.Style.Font.Name = "Arial"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox1.Style.Font.Strikeout = False
        Me.TextBox1.Style.Font.Underline = False
        Me.TextBox1.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.TextBox1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "ORDEN" & vbCrLf & "DE TRABAJO"
        '
        'txtFechaCreacion
        '
        Me.txtFechaCreacion.Format = "{0:d}"
        Me.txtFechaCreacion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(1.626R))
        Me.txtFechaCreacion.Name = "txtFechaCreacion"
        Me.txtFechaCreacion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.42R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFechaCreacion.Style.Font.Name = "Arial"
        Me.txtFechaCreacion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFechaCreacion.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtFechaCreacion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFechaCreacion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaCreacion.Value = ""
        '
        'txtNroOrdenTrabajo
        '
        Me.txtNroOrdenTrabajo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.9R), Telerik.Reporting.Drawing.Unit.Cm(0.427R))
        Me.txtNroOrdenTrabajo.Name = "txtNroOrdenTrabajo"
        Me.txtNroOrdenTrabajo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.12R), Telerik.Reporting.Drawing.Unit.Cm(1.199R))
        Me.txtNroOrdenTrabajo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNroOrdenTrabajo.Style.Font.Bold = True
        Me.txtNroOrdenTrabajo.Style.Font.Name = "Arial"
        Me.txtNroOrdenTrabajo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(20.0R)
        Me.txtNroOrdenTrabajo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtNroOrdenTrabajo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtNroOrdenTrabajo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroOrdenTrabajo.Value = "9999-99999999"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(0.427R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(1.199R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "Arial"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Nro:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.517R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.6R)
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "CANTIDAD"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0.517R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.6R)
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "DESCRIPCIÓN"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.731R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(1.711R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        '
        'tbxVendedor
        '
        Me.tbxVendedor.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.tbxVendedor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.601R))
        Me.tbxVendedor.Name = "tbxVendedor"
        Me.tbxVendedor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.352R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.tbxVendedor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tbxVendedor.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.tbxVendedor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tbxVendedor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.tbxVendedor.Value = "vendedor"
        '
        'TextBox12
        '
        Me.TextBox12.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.TextBox12.Angle = -90.0R
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox12.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.6R)
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Underline = False
        Me.TextBox12.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "EQUIPO"
        '
        'txtEquipo
        '
        Me.txtEquipo.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtEquipo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7R), Telerik.Reporting.Drawing.Unit.Cm(0.094R))
        Me.txtEquipo.Name = "txtEquipo"
        Me.txtEquipo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txtEquipo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtEquipo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtEquipo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEquipo.Value = "equipo"
        '
        'TextBox14
        '
        Me.TextBox14.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.352R), Telerik.Reporting.Drawing.Unit.Cm(0.501R))
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "Atendido por"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtProducto, Me.txtCantidad})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtProducto
        '
        Me.txtProducto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtProducto.Name = "txtProducto"
        Me.txtProducto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtProducto.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtProducto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtProducto.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtProducto.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtProducto.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtProducto.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.6R)
        Me.txtProducto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtProducto.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.txtProducto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtProducto.Value = "=descripcion"
        '
        'txtCantidad
        '
        Me.txtCantidad.Format = "{0:N2}"
        Me.txtCantidad.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtCantidad.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtCantidad.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCantidad.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtCantidad.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtCantidad.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCantidad.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.6R)
        Me.txtCantidad.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCantidad.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.txtCantidad.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtCantidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCantidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCantidad.Value = "=cantidad"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.CanShrink = True
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.917R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox6, Me.TextBox2, Me.TextBox5, Me.TextBox1, Me.txtFechaCreacion, Me.txtNroOrdenTrabajo, Me.txtFechaImpresion, Me.pnlCliente, Me.pnlEquipo, Me.pnlVendedor, Me.txtCuitEmpresa, Me.tbxCorreo, Me.tbxTelefono, Me.tbxDireccion, Me.pnlPropiedades})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtFechaImpresion
        '
        Me.txtFechaImpresion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtFechaImpresion.Name = "txtFechaImpresion"
        Me.txtFechaImpresion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.4R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFechaImpresion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFechaImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFechaImpresion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaImpresion.Value = "10/10/2015 20:30:50"
        '
        'pnlCliente
        '
        Me.pnlCliente.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11, Me.txtCliente})
        Me.pnlCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.pnlCliente.Name = "pnlCliente"
        Me.pnlCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.6R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.pnlCliente.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.pnlCliente.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlCliente.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlCliente.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlCliente.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlCliente.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.6R)
        Me.pnlCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        '
        'TextBox11
        '
        Me.TextBox11.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.TextBox11.Angle = -90.0R
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox11.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.6R)
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Underline = False
        Me.TextBox11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "CLIENTE"
        '
        'txtCliente
        '
        Me.txtCliente.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtCliente.CanGrow = False
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7R), Telerik.Reporting.Drawing.Unit.Cm(0.094R))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.711R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txtCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCliente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCliente.Value = "cliente" & vbCrLf & "2" & vbCrLf & "3" & vbCrLf & "4"
        '
        'pnlEquipo
        '
        Me.pnlEquipo.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox12, Me.txtEquipo})
        Me.pnlEquipo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.8R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.pnlEquipo.Name = "pnlEquipo"
        Me.pnlEquipo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.4R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.pnlEquipo.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.pnlEquipo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlEquipo.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlEquipo.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlEquipo.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlEquipo.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.6R)
        Me.pnlEquipo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        '
        'pnlVendedor
        '
        Me.pnlVendedor.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox14, Me.tbxVendedor, Me.txtFechaConsulta})
        Me.pnlVendedor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.4R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.pnlVendedor.Name = "pnlVendedor"
        Me.pnlVendedor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.6R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.pnlVendedor.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.pnlVendedor.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlVendedor.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlVendedor.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlVendedor.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlVendedor.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.6R)
        Me.pnlVendedor.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        '
        'txtFechaConsulta
        '
        Me.txtFechaConsulta.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtFechaConsulta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(1.101R))
        Me.txtFechaConsulta.Name = "txtFechaConsulta"
        Me.txtFechaConsulta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.352R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFechaConsulta.Style.Font.Bold = True
        Me.txtFechaConsulta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFechaConsulta.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFechaConsulta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFechaConsulta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaConsulta.Value = "Fecha de Consulta: 99/99/9999"
        '
        'txtCuitEmpresa
        '
        Me.txtCuitEmpresa.Format = "{0:d}"
        Me.txtCuitEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(2.026R))
        Me.txtCuitEmpresa.Name = "txtCuitEmpresa"
        Me.txtCuitEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.42R), Telerik.Reporting.Drawing.Unit.Cm(0.285R))
        Me.txtCuitEmpresa.Style.Font.Name = "Arial"
        Me.txtCuitEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCuitEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtCuitEmpresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCuitEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCuitEmpresa.Value = "Cuit:"
        '
        'tbxCorreo
        '
        Me.tbxCorreo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.011R))
        Me.tbxCorreo.Name = "tbxCorreo"
        Me.tbxCorreo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.062R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.tbxCorreo.Style.Font.Name = "Arial"
        Me.tbxCorreo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.tbxCorreo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.tbxCorreo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tbxCorreo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxCorreo.Value = ""
        '
        'tbxTelefono
        '
        Me.tbxTelefono.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.711R))
        Me.tbxTelefono.Name = "tbxTelefono"
        Me.tbxTelefono.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.062R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.tbxTelefono.Style.Font.Name = "Arial"
        Me.tbxTelefono.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.tbxTelefono.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.tbxTelefono.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tbxTelefono.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxTelefono.Value = ""
        '
        'tbxDireccion
        '
        Me.tbxDireccion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.411R))
        Me.tbxDireccion.Name = "tbxDireccion"
        Me.tbxDireccion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.062R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.tbxDireccion.Style.Font.Name = "Arial"
        Me.tbxDireccion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.tbxDireccion.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.tbxDireccion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tbxDireccion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxDireccion.Value = ""
        '
        'pnlPropiedades
        '
        Me.pnlPropiedades.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitPropiedades, Me.txtPropiedades})
        Me.pnlPropiedades.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.pnlPropiedades.Name = "pnlPropiedades"
        Me.pnlPropiedades.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.517R))
        Me.pnlPropiedades.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.pnlPropiedades.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlPropiedades.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.6R)
        '
        'txtTitPropiedades
        '
        Me.txtTitPropiedades.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtTitPropiedades.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTitPropiedades.Name = "txtTitPropiedades"
        Me.txtTitPropiedades.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.517R))
        Me.txtTitPropiedades.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtTitPropiedades.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitPropiedades.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitPropiedades.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitPropiedades.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitPropiedades.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.6R)
        Me.txtTitPropiedades.Style.Font.Bold = True
        Me.txtTitPropiedades.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitPropiedades.Style.Font.Underline = False
        Me.txtTitPropiedades.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.txtTitPropiedades.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTitPropiedades.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitPropiedades.Value = "DETALLE"
        '
        'txtPropiedades
        '
        Me.txtPropiedades.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtPropiedades.Name = "txtPropiedades"
        Me.txtPropiedades.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0.517R))
        Me.txtPropiedades.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtPropiedades.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPropiedades.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPropiedades.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPropiedades.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPropiedades.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.6R)
        Me.txtPropiedades.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPropiedades.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtPropiedades.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtPropiedades.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtPropiedades.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtPropiedades.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPropiedades.Value = "TextBox9"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.183R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape1, Me.txtTitObservaciones, Me.pnlObs, Me.pnlPie})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.02R), Telerik.Reporting.Drawing.Unit.Cm(0.05R))
        Me.Shape1.Style.Color = System.Drawing.Color.LightGray
        '
        'txtTitObservaciones
        '
        Me.txtTitObservaciones.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtTitObservaciones.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.283R))
        Me.txtTitObservaciones.Name = "txtTitObservaciones"
        Me.txtTitObservaciones.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.062R), Telerik.Reporting.Drawing.Unit.Cm(0.407R))
        Me.txtTitObservaciones.Style.Font.Bold = True
        Me.txtTitObservaciones.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitObservaciones.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtTitObservaciones.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTitObservaciones.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitObservaciones.Value = "OBSERVACIONES"
        '
        'pnlObs
        '
        Me.pnlObs.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtObservaciones})
        Me.pnlObs.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.783R))
        Me.pnlObs.Name = "pnlObs"
        Me.pnlObs.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.02R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.02R), Telerik.Reporting.Drawing.Unit.Cm(0.388R))
        Me.txtObservaciones.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtObservaciones.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtObservaciones.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtObservaciones.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtObservaciones.Value = "observaciones"
        '
        'pnlPie
        '
        Me.pnlPie.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtPie})
        Me.pnlPie.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.683R))
        Me.pnlPie.Name = "pnlPie"
        Me.pnlPie.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'txtPie
        '
        Me.txtPie.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtPie.Name = "txtPie"
        Me.txtPie.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.339R))
        Me.txtPie.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPie.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPie.Style.Font.Italic = True
        Me.txtPie.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPie.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPie.Value = "=descripcion"
        '
        'rptOrdenTrabajoTELNOREN5h
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "subReporteOrdenTrabajoNORTARIO"
        Me.PageSettings.ColumnCount = 1
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.02R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaCreacion As Telerik.Reporting.TextBox
    Friend WithEvents txtNroOrdenTrabajo As Telerik.Reporting.TextBox
    Friend WithEvents txtCantidad As Telerik.Reporting.TextBox
    Friend WithEvents txtProducto As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents tbxVendedor As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents txtEquipo As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtFechaImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaConsulta As Telerik.Reporting.TextBox
    Friend WithEvents pnlCliente As Telerik.Reporting.Panel
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents txtCliente As Telerik.Reporting.TextBox
    Friend WithEvents pnlEquipo As Telerik.Reporting.Panel
    Friend WithEvents pnlVendedor As Telerik.Reporting.Panel
    Friend WithEvents txtCuitEmpresa As Telerik.Reporting.TextBox
    Friend WithEvents tbxCorreo As Telerik.Reporting.TextBox
    Friend WithEvents tbxTelefono As Telerik.Reporting.TextBox
    Friend WithEvents tbxDireccion As Telerik.Reporting.TextBox
    Friend WithEvents txtPropiedades As Telerik.Reporting.TextBox
    Friend WithEvents txtTitPropiedades As Telerik.Reporting.TextBox
    Friend WithEvents pnlPropiedades As Telerik.Reporting.Panel
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents txtTitObservaciones As Telerik.Reporting.TextBox
    Friend WithEvents pnlObs As Telerik.Reporting.Panel
    Friend WithEvents txtObservaciones As Telerik.Reporting.TextBox
    Friend WithEvents pnlPie As Telerik.Reporting.Panel
    Friend WithEvents txtPie As Telerik.Reporting.TextBox
End Class
