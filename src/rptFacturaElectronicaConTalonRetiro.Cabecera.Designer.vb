Partial Class rptFacturaElectronicaConTalonRetiro
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
        Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.676R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox115.Style.Font.Bold = True
        Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox115.StyleName = ""
        Me.TextBox115.Value = "Importe Otros Tributos: $"
        '
        'TextBox117
        '
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.676R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox117.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox117.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox117.Style.Font.Bold = True
        Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox117.StyleName = ""
        Me.TextBox117.Value = "Importe Total: $"
        '
        'txtFacCopia
        '
        Me.txtFacCopia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.003R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtFacCopia.Name = "txtFacCopia"
        Me.txtFacCopia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFacCopia.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFacCopia.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFacCopia.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFacCopia.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFacCopia.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFacCopia.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFacCopia.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFacCopia.Style.Font.Bold = False
        Me.txtFacCopia.Style.Font.Italic = False
        Me.txtFacCopia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFacCopia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFacCopia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFacCopia.Value = "=tipoCopia"
        '
        'pnlCabecera
        '
        Me.pnlCabecera.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFacTipoCod, Me.txtInicioActiv, Me.TextBox21, Me.txtFacFecha, Me.TextBox14, Me.txtFacNro, Me.TextBox12, Me.txtFacPtoVta, Me.TextBox10, Me.txtFacTipo, Me.txtFacTipoFactura, Me.txtFacRazonSocial, Me.TextBox2, Me.TextBox16, Me.txtFacCuit, Me.TextBox8, Me.txtFacCondicionIva, Me.txtIngresosBrutos, Me.TextBox19, Me.picLogoEmpresa, Me.txtFacNombreFantasia, Me.TextBox7, Me.txtMail, Me.TextBox29, Me.txtTelefonoCelular, Me.txtTitVencimiento, Me.txtVencimiento, Me.txtDireccion, Me.TextBox32})
        Me.pnlCabecera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.pnlCabecera.Name = "pnlCabecera"
        Me.pnlCabecera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(4.099R))
        Me.pnlCabecera.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlCabecera.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlCabecera.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtFacTipoCod
        '
        Me.txtFacTipoCod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.449R), Telerik.Reporting.Drawing.Unit.Cm(1.104R))
        Me.txtFacTipoCod.Name = "txtFacTipoCod"
        Me.txtFacTipoCod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.099R), Telerik.Reporting.Drawing.Unit.Cm(0.599R))
        Me.txtFacTipoCod.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFacTipoCod.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFacTipoCod.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFacTipoCod.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFacTipoCod.Style.Font.Bold = True
        Me.txtFacTipoCod.Style.Font.Italic = False
        Me.txtFacTipoCod.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFacTipoCod.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFacTipoCod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFacTipoCod.Value = "COD. 00"
        '
        'txtInicioActiv
        '
        Me.txtInicioActiv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.995R), Telerik.Reporting.Drawing.Unit.Cm(3.399R))
        Me.txtInicioActiv.Name = "txtInicioActiv"
        Me.txtInicioActiv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.899R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtInicioActiv.Style.Font.Bold = False
        Me.txtInicioActiv.Style.Font.Italic = False
        Me.txtInicioActiv.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtInicioActiv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtInicioActiv.Value = "99/99/9999"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.973R), Telerik.Reporting.Drawing.Unit.Cm(3.399R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Italic = False
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox21.Value = "Fecha de Inicio de Actividades:"
        '
        'txtFacFecha
        '
        Me.txtFacFecha.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.487R), Telerik.Reporting.Drawing.Unit.Cm(2.103R))
        Me.txtFacFecha.Name = "txtFacFecha"
        Me.txtFacFecha.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.699R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtFacFecha.Style.Font.Bold = True
        Me.txtFacFecha.Style.Font.Italic = False
        Me.txtFacFecha.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFacFecha.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacFecha.Value = "=fe_FechaEmision"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.973R), Telerik.Reporting.Drawing.Unit.Cm(2.103R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Italic = False
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.Value = "Fecha de Emisión:"
        '
        'txtFacNro
        '
        Me.txtFacNro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.477R), Telerik.Reporting.Drawing.Unit.Cm(1.679R))
        Me.txtFacNro.Name = "txtFacNro"
        Me.txtFacNro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.399R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtFacNro.Style.Font.Bold = True
        Me.txtFacNro.Style.Font.Italic = False
        Me.txtFacNro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFacNro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacNro.Value = "=fe_NumeroComprobante"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.699R), Telerik.Reporting.Drawing.Unit.Cm(1.679R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.699R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Italic = False
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox12.Value = "Comp. Nro:"
        '
        'txtFacPtoVta
        '
        Me.txtFacPtoVta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.174R), Telerik.Reporting.Drawing.Unit.Cm(1.692R))
        Me.txtFacPtoVta.Name = "txtFacPtoVta"
        Me.txtFacPtoVta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.899R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtFacPtoVta.Style.Font.Bold = True
        Me.txtFacPtoVta.Style.Font.Italic = False
        Me.txtFacPtoVta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFacPtoVta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacPtoVta.Value = "=fe_NumeroPuntoVenta"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.973R), Telerik.Reporting.Drawing.Unit.Cm(1.679R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.199R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Italic = False
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox10.Value = "Punto de Venta:"
        '
        'txtFacTipo
        '
        Me.txtFacTipo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.449R), Telerik.Reporting.Drawing.Unit.Cm(0.099R))
        Me.txtFacTipo.Name = "txtFacTipo"
        Me.txtFacTipo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.099R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtFacTipo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFacTipo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFacTipo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFacTipo.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFacTipo.Style.Font.Bold = False
        Me.txtFacTipo.Style.Font.Italic = False
        Me.txtFacTipo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(24.0R)
        Me.txtFacTipo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFacTipo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFacTipo.Value = "Tipo"
        '
        'txtFacTipoFactura
        '
        Me.txtFacTipoFactura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.973R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtFacTipoFactura.Name = "txtFacTipoFactura"
        Me.txtFacTipoFactura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.899R), Telerik.Reporting.Drawing.Unit.Cm(1.599R))
        Me.txtFacTipoFactura.Style.Font.Bold = False
        Me.txtFacTipoFactura.Style.Font.Italic = False
        Me.txtFacTipoFactura.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.txtFacTipoFactura.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFacTipoFactura.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFacTipoFactura.Value = "=tipo_factura"
        '
        'txtFacRazonSocial
        '
        Me.txtFacRazonSocial.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.179R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.txtFacRazonSocial.Name = "txtFacRazonSocial"
        Me.txtFacRazonSocial.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtFacRazonSocial.Style.Font.Bold = False
        Me.txtFacRazonSocial.Style.Font.Italic = False
        Me.txtFacRazonSocial.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFacRazonSocial.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacRazonSocial.Value = "Razon Social:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.168R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Italic = False
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.Value = "Razon Social:"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.973R), Telerik.Reporting.Drawing.Unit.Cm(2.579R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.025R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Italic = False
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Value = "CUIT:"
        '
        'txtFacCuit
        '
        Me.txtFacCuit.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(2.579R))
        Me.txtFacCuit.Name = "txtFacCuit"
        Me.txtFacCuit.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.887R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtFacCuit.Style.Font.Bold = False
        Me.txtFacCuit.Style.Font.Italic = False
        Me.txtFacCuit.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFacCuit.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacCuit.Value = "00000000000"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.168R), Telerik.Reporting.Drawing.Unit.Cm(3.098R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.109R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Italic = False
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox8.Value = "Condición frente al IVA:"
        '
        'txtFacCondicionIva
        '
        Me.txtFacCondicionIva.CanGrow = False
        Me.txtFacCondicionIva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.289R), Telerik.Reporting.Drawing.Unit.Cm(3.098R))
        Me.txtFacCondicionIva.Name = "txtFacCondicionIva"
        Me.txtFacCondicionIva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.888R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtFacCondicionIva.Style.Font.Bold = True
        Me.txtFacCondicionIva.Style.Font.Italic = False
        Me.txtFacCondicionIva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFacCondicionIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacCondicionIva.Value = "IVA Responsable Inscripto"
        '
        'txtIngresosBrutos
        '
        Me.txtIngresosBrutos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.487R), Telerik.Reporting.Drawing.Unit.Cm(3.002R))
        Me.txtIngresosBrutos.Name = "txtIngresosBrutos"
        Me.txtIngresosBrutos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.399R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtIngresosBrutos.Style.Font.Bold = False
        Me.txtIngresosBrutos.Style.Font.Italic = False
        Me.txtIngresosBrutos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtIngresosBrutos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIngresosBrutos.Value = "000-000000-0"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.973R), Telerik.Reporting.Drawing.Unit.Cm(3.002R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.Font.Italic = False
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox19.Value = "Ingresos Brutos:"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.02R), Telerik.Reporting.Drawing.Unit.Cm(2.403R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.199R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.199R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.199R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.199R)
        '
        'txtFacNombreFantasia
        '
        Me.txtFacNombreFantasia.CanGrow = False
        Me.txtFacNombreFantasia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtFacNombreFantasia.Name = "txtFacNombreFantasia"
        Me.txtFacNombreFantasia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.02R), Telerik.Reporting.Drawing.Unit.Cm(2.403R))
        Me.txtFacNombreFantasia.Style.Font.Bold = False
        Me.txtFacNombreFantasia.Style.Font.Italic = False
        Me.txtFacNombreFantasia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.txtFacNombreFantasia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFacNombreFantasia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFacNombreFantasia.Value = "Nombre Fantasia"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.168R), Telerik.Reporting.Drawing.Unit.Cm(3.699R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.13R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Italic = False
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.Value = "Correo:"
        '
        'txtMail
        '
        Me.txtMail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.299R), Telerik.Reporting.Drawing.Unit.Cm(3.699R))
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.879R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtMail.Style.Font.Bold = False
        Me.txtMail.Style.Font.Italic = False
        Me.txtMail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtMail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMail.Value = "mail"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.168R), Telerik.Reporting.Drawing.Unit.Cm(3.398R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.53R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.Font.Italic = False
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox29.Value = "Teléfonos:"
        '
        'txtTelefonoCelular
        '
        Me.txtTelefonoCelular.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.699R), Telerik.Reporting.Drawing.Unit.Cm(3.398R))
        Me.txtTelefonoCelular.Name = "txtTelefonoCelular"
        Me.txtTelefonoCelular.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.479R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtTelefonoCelular.Style.Font.Bold = False
        Me.txtTelefonoCelular.Style.Font.Italic = False
        Me.txtTelefonoCelular.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTelefonoCelular.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTelefonoCelular.Value = "teléfono & celular"
        '
        'txtTitVencimiento
        '
        Me.txtTitVencimiento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.399R), Telerik.Reporting.Drawing.Unit.Cm(2.103R))
        Me.txtTitVencimiento.Name = "txtTitVencimiento"
        Me.txtTitVencimiento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.695R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtTitVencimiento.Style.Font.Bold = True
        Me.txtTitVencimiento.Style.Font.Italic = False
        Me.txtTitVencimiento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitVencimiento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTitVencimiento.Value = "Vencimiento:"
        '
        'txtVencimiento
        '
        Me.txtVencimiento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.147R), Telerik.Reporting.Drawing.Unit.Cm(2.103R))
        Me.txtVencimiento.Name = "txtVencimiento"
        Me.txtVencimiento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.699R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtVencimiento.Style.Font.Bold = True
        Me.txtVencimiento.Style.Font.Italic = False
        Me.txtVencimiento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtVencimiento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtVencimiento.Value = ""
        '
        'txtDireccion
        '
        Me.txtDireccion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.799R), Telerik.Reporting.Drawing.Unit.Cm(2.799R))
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.379R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtDireccion.Style.Font.Bold = False
        Me.txtDireccion.Style.Font.Italic = False
        Me.txtDireccion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDireccion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDireccion.Value = "direccion"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.168R), Telerik.Reporting.Drawing.Unit.Cm(2.799R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.53R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox32.Style.Font.Bold = True
        Me.TextBox32.Style.Font.Italic = False
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox32.Value = "Dirección:"
        '
        'pnlFechas
        '
        Me.pnlFechas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lblFechaDesde, Me.txtFacDesde, Me.lblFechaHasta, Me.lblVtoPago, Me.txtFacVtoPago, Me.txtFacHasta})
        Me.pnlFechas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.003R), Telerik.Reporting.Drawing.Unit.Cm(4.6R))
        Me.pnlFechas.Name = "pnlFechas"
        Me.pnlFechas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.699R))
        Me.pnlFechas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlFechas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlFechas.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'lblFechaDesde
        '
        Me.lblFechaDesde.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.178R), Telerik.Reporting.Drawing.Unit.Cm(0.199R))
        Me.lblFechaDesde.Name = "lblFechaDesde"
        Me.lblFechaDesde.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.459R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.lblFechaDesde.Style.Font.Bold = True
        Me.lblFechaDesde.Style.Font.Italic = False
        Me.lblFechaDesde.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.lblFechaDesde.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblFechaDesde.Value = "Período Facturado Desde:"
        '
        'txtFacDesde
        '
        Me.txtFacDesde.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.639R), Telerik.Reporting.Drawing.Unit.Cm(0.199R))
        Me.txtFacDesde.Name = "txtFacDesde"
        Me.txtFacDesde.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.159R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtFacDesde.Style.Font.Bold = False
        Me.txtFacDesde.Style.Font.Italic = False
        Me.txtFacDesde.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFacDesde.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacDesde.Value = ""
        '
        'lblFechaHasta
        '
        Me.lblFechaHasta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.399R), Telerik.Reporting.Drawing.Unit.Cm(0.199R))
        Me.lblFechaHasta.Name = "lblFechaHasta"
        Me.lblFechaHasta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.099R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.lblFechaHasta.Style.Font.Bold = True
        Me.lblFechaHasta.Style.Font.Italic = False
        Me.lblFechaHasta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.lblFechaHasta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblFechaHasta.Value = "Hasta:"
        '
        'lblVtoPago
        '
        Me.lblVtoPago.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.lblVtoPago.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.973R), Telerik.Reporting.Drawing.Unit.Cm(0.199R))
        Me.lblVtoPago.Name = "lblVtoPago"
        Me.lblVtoPago.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.459R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.lblVtoPago.Style.Font.Bold = True
        Me.lblVtoPago.Style.Font.Italic = False
        Me.lblVtoPago.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.lblVtoPago.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblVtoPago.Value = "Fecha de Vto. para el pago:"
        '
        'txtFacVtoPago
        '
        Me.txtFacVtoPago.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtFacVtoPago.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.434R), Telerik.Reporting.Drawing.Unit.Cm(0.199R))
        Me.txtFacVtoPago.Name = "txtFacVtoPago"
        Me.txtFacVtoPago.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.159R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtFacVtoPago.Style.Font.Bold = False
        Me.txtFacVtoPago.Style.Font.Italic = False
        Me.txtFacVtoPago.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFacVtoPago.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacVtoPago.Value = ""
        '
        'txtFacHasta
        '
        Me.txtFacHasta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.607R), Telerik.Reporting.Drawing.Unit.Cm(0.199R))
        Me.txtFacHasta.Name = "txtFacHasta"
        Me.txtFacHasta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.159R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtFacHasta.Style.Font.Bold = False
        Me.txtFacHasta.Style.Font.Italic = False
        Me.txtFacHasta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFacHasta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacHasta.Value = ""
        '
        'pnlCliente
        '
        Me.pnlCliente.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCliCuit, Me.lblDocTipo, Me.TextBox5, Me.txtCliApeYNom, Me.TextBox9, Me.txtCliCondIva, Me.TextBox6, Me.txtFacDomicilioComercial, Me.TextBox1, Me.txtObservaciones, Me.TextBox17, Me.txtCliTel, Me.txtTitCondicionVenta, Me.txtCondicionVenta, Me.lblVendedor, Me.txtNombreVendedor})
        Me.pnlCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(5.3R))
        Me.pnlCliente.Name = "pnlCliente"
        Me.pnlCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.pnlCliente.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.pnlCliente.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlCliente.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtCliCuit
        '
        Me.txtCliCuit.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.099R))
        Me.txtCliCuit.Name = "txtCliCuit"
        Me.txtCliCuit.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.299R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtCliCuit.Style.Font.Bold = False
        Me.txtCliCuit.Style.Font.Italic = False
        Me.txtCliCuit.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCliCuit.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCliCuit.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCliCuit.Value = "00000000000"
        '
        'lblDocTipo
        '
        Me.lblDocTipo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.185R), Telerik.Reporting.Drawing.Unit.Cm(0.099R))
        Me.lblDocTipo.Name = "lblDocTipo"
        Me.lblDocTipo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.813R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.lblDocTipo.Style.Font.Bold = True
        Me.lblDocTipo.Style.Font.Italic = False
        Me.lblDocTipo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.lblDocTipo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblDocTipo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblDocTipo.Value = "CUIT:"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.199R), Telerik.Reporting.Drawing.Unit.Cm(0.099R))
        Me.TextBox5.Name = "TextBox16"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.798R), Telerik.Reporting.Drawing.Unit.Cm(0.31R))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Italic = False
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.Value = "Razón Social:"
        '
        'txtCliApeYNom
        '
        Me.txtCliApeYNom.CanGrow = False
        Me.txtCliApeYNom.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.998R), Telerik.Reporting.Drawing.Unit.Cm(0.099R))
        Me.txtCliApeYNom.Name = "txtCliApeYNom"
        Me.txtCliApeYNom.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.875R), Telerik.Reporting.Drawing.Unit.Cm(0.31R))
        Me.txtCliApeYNom.Style.Font.Bold = False
        Me.txtCliApeYNom.Style.Font.Italic = False
        Me.txtCliApeYNom.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCliApeYNom.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCliApeYNom.Value = "00000000000"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.168R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox9.Name = "TextBox8"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.93R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Italic = False
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Value = "Condición frente al IVA:"
        '
        'txtCliCondIva
        '
        Me.txtCliCondIva.CanGrow = False
        Me.txtCliCondIva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.099R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCliCondIva.Name = "txtCliCondIva"
        Me.txtCliCondIva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.099R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtCliCondIva.Style.Font.Bold = False
        Me.txtCliCondIva.Style.Font.Italic = False
        Me.txtCliCondIva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCliCondIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCliCondIva.Value = "IVA Responsable Inscripto"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.199R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.599R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Italic = False
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Value = "Domicilio Comercial:"
        '
        'txtFacDomicilioComercial
        '
        Me.txtFacDomicilioComercial.CanGrow = False
        Me.txtFacDomicilioComercial.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.799R), Telerik.Reporting.Drawing.Unit.Cm(0.488R))
        Me.txtFacDomicilioComercial.Name = "txtFacDomicilioComercial"
        Me.txtFacDomicilioComercial.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.073R), Telerik.Reporting.Drawing.Unit.Cm(0.31R))
        Me.txtFacDomicilioComercial.Style.Font.Bold = False
        Me.txtFacDomicilioComercial.Style.Font.Italic = False
        Me.txtFacDomicilioComercial.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFacDomicilioComercial.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacDomicilioComercial.Value = "Domicilio comercial (...)"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.2R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.899R), Telerik.Reporting.Drawing.Unit.Cm(0.411R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Italic = False
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox1.Value = "Obs.:"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.CanGrow = False
        Me.txtObservaciones.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.884R), Telerik.Reporting.Drawing.Unit.Cm(1.087R))
        Me.txtObservaciones.Style.Font.Bold = False
        Me.txtObservaciones.Style.Font.Italic = False
        Me.txtObservaciones.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtObservaciones.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtObservaciones.Value = ""
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.185R), Telerik.Reporting.Drawing.Unit.Cm(1.299R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.413R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.Font.Italic = False
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "Telefono:"
        '
        'txtCliTel
        '
        Me.txtCliTel.CanGrow = False
        Me.txtCliTel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.599R), Telerik.Reporting.Drawing.Unit.Cm(1.299R))
        Me.txtCliTel.Name = "txtCliTel"
        Me.txtCliTel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.899R), Telerik.Reporting.Drawing.Unit.Cm(0.699R))
        Me.txtCliTel.Style.Font.Bold = False
        Me.txtCliTel.Style.Font.Italic = False
        Me.txtCliTel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCliTel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCliTel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtCliTel.Value = "00000000000"
        '
        'txtTitCondicionVenta
        '
        Me.txtTitCondicionVenta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(1.311R))
    End Sub

End Class
