Partial Class rptRemitoStockInterno
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.tbxLabelNumRemito = New Telerik.Reporting.TextBox()
        Me.txtNroRemito = New Telerik.Reporting.TextBox()
        Me.tbxLabelFechaRemito = New Telerik.Reporting.TextBox()
        Me.txtFechaRemito = New Telerik.Reporting.TextBox()
        Me.tbxLabelUsuario = New Telerik.Reporting.TextBox()
        Me.txtUsuario = New Telerik.Reporting.TextBox()
        Me.txtInterno = New Telerik.Reporting.TextBox()
        Me.txtObservaciones = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.txtSucDestinoDireccion = New Telerik.Reporting.TextBox()
        Me.txtSucDestinoTelefono = New Telerik.Reporting.TextBox()
        Me.txtSucDestinoDescripcion = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.txtSucOrigenDescripcion = New Telerik.Reporting.TextBox()
        Me.txtSucOrigenTelefono = New Telerik.Reporting.TextBox()
        Me.txtSucOrigenDireccion = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.tbxTotalProductos = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.7R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.tbxLabelNumRemito, Me.txtNroRemito, Me.tbxLabelFechaRemito, Me.txtFechaRemito, Me.tbxLabelUsuario, Me.txtUsuario, Me.txtInterno, Me.txtObservaciones, Me.TextBox4, Me.Panel2, Me.Panel1, Me.TextBox1, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.picLogoEmpresa})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.45R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1R), Telerik.Reporting.Drawing.Unit.Cm(1.188R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Italic = False
        Me.TextBox3.Style.Font.Name = "Times New Roman"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(30.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Value = "R"
        '
        'tbxLabelNumRemito
        '
        Me.tbxLabelNumRemito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.tbxLabelNumRemito.Name = "tbxLabelNumRemito"
        Me.tbxLabelNumRemito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.489R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.tbxLabelNumRemito.Style.Font.Bold = True
        Me.tbxLabelNumRemito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.tbxLabelNumRemito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tbxLabelNumRemito.Value = "Remito nº : "
        '
        'txtNroRemito
        '
        Me.txtNroRemito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.289R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNroRemito.Name = "txtNroRemito"
        Me.txtNroRemito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNroRemito.Style.Font.Bold = True
        Me.txtNroRemito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtNroRemito.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtNroRemito.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtNroRemito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNroRemito.Value = ""
        '
        'tbxLabelFechaRemito
        '
        Me.tbxLabelFechaRemito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.tbxLabelFechaRemito.Name = "tbxLabelFechaRemito"
        Me.tbxLabelFechaRemito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.489R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.tbxLabelFechaRemito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.tbxLabelFechaRemito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tbxLabelFechaRemito.Value = "Fecha :"
        '
        'txtFechaRemito
        '
        Me.txtFechaRemito.Format = "{0:d}"
        Me.txtFechaRemito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.289R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFechaRemito.Name = "txtFechaRemito"
        Me.txtFechaRemito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFechaRemito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtFechaRemito.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtFechaRemito.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFechaRemito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFechaRemito.Value = ""
        '
        'tbxLabelUsuario
        '
        Me.tbxLabelUsuario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.8R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.tbxLabelUsuario.Name = "tbxLabelUsuario"
        Me.tbxLabelUsuario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.489R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.tbxLabelUsuario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.tbxLabelUsuario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tbxLabelUsuario.Value = "Usuario :"
        '
        'txtUsuario
        '
        Me.txtUsuario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.289R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtUsuario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtUsuario.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtUsuario.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtUsuario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtUsuario.Value = ""
        '
        'txtInterno
        '
        Me.txtInterno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.45R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.txtInterno.Name = "txtInterno"
        Me.txtInterno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtInterno.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtInterno.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.txtInterno.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtInterno.Style.Font.Bold = True
        Me.txtInterno.Style.Font.Italic = True
        Me.txtInterno.Style.Font.Name = "Times New Roman"
        Me.txtInterno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtInterno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtInterno.Value = "Interno"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.3R))
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977R), Telerik.Reporting.Drawing.Unit.Cm(0.488R))
        Me.txtObservaciones.Value = "TextBox11"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(2.688R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.394R))
        Me.TextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Italic = True
        Me.TextBox4.Value = "Sucursal Destino"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtSucDestinoDireccion, Me.txtSucDestinoTelefono, Me.txtSucDestinoDescripcion})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(3.082R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(1.218R))
        Me.Panel2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'txtSucDestinoDireccion
        '
        Me.txtSucDestinoDireccion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.406R))
        Me.txtSucDestinoDireccion.Name = "txtSucDestinoDireccion"
        Me.txtSucDestinoDireccion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.499R), Telerik.Reporting.Drawing.Unit.Cm(0.406R))
        Me.txtSucDestinoDireccion.Value = ""
        '
        'txtSucDestinoTelefono
        '
        Me.txtSucDestinoTelefono.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.812R))
        Me.txtSucDestinoTelefono.Name = "txtSucDestinoTelefono"
        Me.txtSucDestinoTelefono.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.499R), Telerik.Reporting.Drawing.Unit.Cm(0.406R))
        Me.txtSucDestinoTelefono.Value = ""
        '
        'txtSucDestinoDescripcion
        '
        Me.txtSucDestinoDescripcion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSucDestinoDescripcion.Name = "txtSucDestinoDescripcion"
        Me.txtSucDestinoDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.499R), Telerik.Reporting.Drawing.Unit.Cm(0.406R))
        Me.txtSucDestinoDescripcion.Value = ""
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtSucOrigenDescripcion, Me.txtSucOrigenTelefono, Me.txtSucOrigenDireccion})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.023R), Telerik.Reporting.Drawing.Unit.Cm(3.082R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.477R), Telerik.Reporting.Drawing.Unit.Cm(1.218R))
        Me.Panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'txtSucOrigenDescripcion
        '
        Me.txtSucOrigenDescripcion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSucOrigenDescripcion.Name = "txtSucOrigenDescripcion"
        Me.txtSucOrigenDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.477R), Telerik.Reporting.Drawing.Unit.Cm(0.406R))
        Me.txtSucOrigenDescripcion.Value = ""
        '
        'txtSucOrigenTelefono
        '
        Me.txtSucOrigenTelefono.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.001R), Telerik.Reporting.Drawing.Unit.Cm(0.812R))
        Me.txtSucOrigenTelefono.Name = "txtSucOrigenTelefono"
        Me.txtSucOrigenTelefono.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.476R), Telerik.Reporting.Drawing.Unit.Cm(0.406R))
        Me.txtSucOrigenTelefono.Value = ""
        '
        'txtSucOrigenDireccion
        '
        Me.txtSucOrigenDireccion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.001R), Telerik.Reporting.Drawing.Unit.Cm(0.406R))
        Me.txtSucOrigenDireccion.Name = "txtSucOrigenDireccion"
        Me.txtSucOrigenDireccion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.476R), Telerik.Reporting.Drawing.Unit.Cm(0.406R))
        Me.txtSucOrigenDireccion.Value = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.023R), Telerik.Reporting.Drawing.Unit.Cm(2.688R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.394R))
        Me.TextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Italic = True
        Me.TextBox1.Value = "Sucursal Origen"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.0R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.901R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Italic = True
        Me.TextBox5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.TextBox5.Value = "Cantidad"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.901R), Telerik.Reporting.Drawing.Unit.Cm(5.0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.099R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Italic = True
        Me.TextBox6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.TextBox6.Value = "Cod. Barra"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(5.0R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Italic = True
        Me.TextBox7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.TextBox7.Style.Visible = True
        Me.TextBox7.Value = "Producto"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, Me.TextBox9, Me.TextBox10})
        Me.detail.Name = "detail"
        '
        'TextBox8
        '
        Me.TextBox8.Format = "{0:N2}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.023R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.877R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.Value = "=Sum(cantidad)"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.901R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.099R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.TextBox9.Value = "=codBarra"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.TextBox10.Value = "=descripcion"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.4R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxTotalProductos, Me.TextBox11, Me.TextBox12, Me.TextBox13})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'tbxTotalProductos
        '
        Me.tbxTotalProductos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.265R), Telerik.Reporting.Drawing.Unit.Cm(0.503R))
        Me.tbxTotalProductos.Name = "tbxTotalProductos"
        Me.tbxTotalProductos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.977R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.tbxTotalProductos.Style.Font.Bold = True
        Me.tbxTotalProductos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tbxTotalProductos.Value = "=""Total de productos:  "" + sum(cantidad)"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.911R), Telerik.Reporting.Drawing.Unit.Cm(0.503R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Value = "Apellido y Nombre: "
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.319R), Telerik.Reporting.Drawing.Unit.Cm(1.005R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.899R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Value = "DNI: "
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.903R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.786R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Value = "Firma - Recibi Conforme "
        '
        'rptRemitoStockInterno
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.ReportFooterSection1})
        Me.Name = "rptRemitoStockInterno"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents tbxLabelNumRemito As Telerik.Reporting.TextBox
    Friend WithEvents txtNroRemito As Telerik.Reporting.TextBox
    Friend WithEvents tbxLabelFechaRemito As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaRemito As Telerik.Reporting.TextBox
    Friend WithEvents tbxLabelUsuario As Telerik.Reporting.TextBox
    Friend WithEvents txtUsuario As Telerik.Reporting.TextBox
    Friend WithEvents txtInterno As Telerik.Reporting.TextBox
    Friend WithEvents txtObservaciones As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents txtSucDestinoDireccion As Telerik.Reporting.TextBox
    Friend WithEvents txtSucDestinoTelefono As Telerik.Reporting.TextBox
    Friend WithEvents txtSucDestinoDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents txtSucOrigenDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents txtSucOrigenTelefono As Telerik.Reporting.TextBox
    Friend WithEvents txtSucOrigenDireccion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents tbxTotalProductos As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
End Class
