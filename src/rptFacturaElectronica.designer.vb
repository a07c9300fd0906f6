Partial Class rptFacturaElectronica
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Me.txtTitBultosA = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.txtTitBonificacionFacA = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.txtCantidadFacA = New Telerik.Reporting.TextBox()
        Me.txtDescripcionFacA = New Telerik.Reporting.TextBox()
        Me.txtCodigoFacA = New Telerik.Reporting.TextBox()
        Me.txtTitBultos = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.txtTitBonificacionFac = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.txtCantidadFac = New Telerik.Reporting.TextBox()
        Me.txtDescripcionFac = New Telerik.Reporting.TextBox()
        Me.txtCodigoFac = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtTitBonifFac = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.txtSubtotIvaFacANueva = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.txtDescripcionFacANueva = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.txtImporteGravadoFacA = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox115 = New Telerik.Reporting.TextBox()
        Me.TextBox117 = New Telerik.Reporting.TextBox()
        Me.txtFacCopia = New Telerik.Reporting.TextBox()
        Me.pnlCabecera = New Telerik.Reporting.Panel()
        Me.txtFacTipoCod = New Telerik.Reporting.TextBox()
        Me.txtInicioActiv = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.txtFacFecha = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.txtFacNro = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.txtFacPtoVta = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtFacTipo = New Telerik.Reporting.TextBox()
        Me.txtFacTipoFactura = New Telerik.Reporting.TextBox()
        Me.txtFacRazonSocial = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.txtFacCuit = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txtFacCondicionIva = New Telerik.Reporting.TextBox()
        Me.txtIngresosBrutos = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtFacNombreFantasia = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.txtMail = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.txtTelefonoCelular = New Telerik.Reporting.TextBox()
        Me.txtTitVencimiento = New Telerik.Reporting.TextBox()
        Me.txtVencimiento = New Telerik.Reporting.TextBox()
        Me.txtDireccion = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.txtEsCopia = New Telerik.Reporting.TextBox()
        Me.pnlFechas = New Telerik.Reporting.Panel()
        Me.lblFechaDesde = New Telerik.Reporting.TextBox()
        Me.txtFacDesde = New Telerik.Reporting.TextBox()
        Me.lblFechaHasta = New Telerik.Reporting.TextBox()
        Me.lblVtoPago = New Telerik.Reporting.TextBox()
        Me.txtFacVtoPago = New Telerik.Reporting.TextBox()
        Me.txtFacHasta = New Telerik.Reporting.TextBox()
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
        Me.txtTitCondicionVenta = New Telerik.Reporting.TextBox()
        Me.txtCondicionVenta = New Telerik.Reporting.TextBox()
        Me.lblVendedor = New Telerik.Reporting.TextBox()
        Me.txtNombreVendedor = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.crtLineasFacA = New Telerik.Reporting.Crosstab()
        Me.txtPrecioFacA = New Telerik.Reporting.TextBox()
        Me.txtBonificacionFacA = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.txtTitDescripcionFacA = New Telerik.Reporting.TextBox()
        Me.crtLineasFac = New Telerik.Reporting.Crosstab()
        Me.txtPrecioFac = New Telerik.Reporting.TextBox()
        Me.txtBonificacionFac = New Telerik.Reporting.TextBox()
        Me.txtSubtotalFac = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.txtTitDescripcionFac = New Telerik.Reporting.TextBox()
        Me.crtLineasNueva = New Telerik.Reporting.Crosstab()
        Me.txtSubtotIvaNueva = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.txtTitDescripcionFacANueva = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.PanelFooter = New Telerik.Reporting.Panel()
        Me.pnlTotales = New Telerik.Reporting.Panel()
        Me.crtOtrosTributos = New Telerik.Reporting.Crosstab()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.crtTotalesFacA = New Telerik.Reporting.Crosstab()
        Me.txtImpuestosValFacA = New Telerik.Reporting.TextBox()
        Me.txtImporteOTFacA = New Telerik.Reporting.TextBox()
        Me.txtImporteTotalFacA = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.txtLeyendaVencimiento = New Telerik.Reporting.TextBox()
        Me.crtTotalesFac = New Telerik.Reporting.Crosstab()
        Me.txtImporteSubtotalFac = New Telerik.Reporting.TextBox()
        Me.txtImporteTotalFac = New Telerik.Reporting.TextBox()
        Me.txtImporteOTFac = New Telerik.Reporting.TextBox()
        Me.txtLeyendaArca = New Telerik.Reporting.TextBox()
        Me.crtTotalesFacADiscr = New Telerik.Reporting.Crosstab()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox116 = New Telerik.Reporting.TextBox()
        Me.TextBox118 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.txtPieFactura = New Telerik.Reporting.TextBox()
        Me.codigoBarra = New Telerik.Reporting.Barcode()
        Me.txtCuentaBancaria = New Telerik.Reporting.TextBox()
        Me.imgFirma = New Telerik.Reporting.PictureBox()
        Me.txtNAclaracion = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.txtPieCAE = New Telerik.Reporting.TextBox()
        Me.txtPieVtoCAE = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.txtLineaPie = New Telerik.Reporting.TextBox()
        Me.txtPieDePagina = New Telerik.Reporting.TextBox()
        Me.txtPagos = New Telerik.Reporting.TextBox()
        Me.pnlLeyendaCtaCte = New Telerik.Reporting.Panel()
        Me.txtLeyendaClienteCtaCte = New Telerik.Reporting.TextBox()
        Me.PiePagina = New Telerik.Reporting.TextBox()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtLeyendaFacAMonotributo = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'txtTitBultosA
        '
        Me.txtTitBultosA.Name = "txtTitBultosA"
        Me.txtTitBultosA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0279999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.txtTitBultosA.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitBultosA.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTitBultosA.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBultosA.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitBultosA.Style.Font.Bold = True
        Me.txtTitBultosA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitBultosA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitBultosA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitBultosA.StyleName = ""
        Me.txtTitBultosA.Value = "Bultos"
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7859999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "Precio Unit."
        '
        'txtTitBonificacionFacA
        '
        Me.txtTitBonificacionFacA.Name = "txtTitBonificacionFacA"
        Me.txtTitBonificacionFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1099999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.txtTitBonificacionFacA.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitBonificacionFacA.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTitBonificacionFacA.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBonificacionFacA.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitBonificacionFacA.Style.Font.Bold = True
        Me.txtTitBonificacionFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitBonificacionFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitBonificacionFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitBonificacionFacA.StyleName = ""
        Me.txtTitBonificacionFacA.Value = "Bonif"
        '
        'TextBox75
        '
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.998R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.TextBox75.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox75.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox75.Style.Font.Bold = True
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox75.StyleName = ""
        Me.TextBox75.Value = "Subtotal"
        '
        'TextBox73
        '
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.975R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.TextBox73.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox73.Style.Font.Bold = True
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.StyleName = ""
        Me.TextBox73.Value = "IVA"
        '
        'txtCantidadFacA
        '
        Me.txtCantidadFacA.Format = "{0:N2}"
        Me.txtCantidadFacA.Multiline = True
        Me.txtCantidadFacA.Name = "txtCantidadFacA"
        Me.txtCantidadFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0279999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtCantidadFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCantidadFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCantidadFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCantidadFacA.StyleName = ""
        Me.txtCantidadFacA.Value = "=cantidad"
        '
        'txtDescripcionFacA
        '
        Me.txtDescripcionFacA.Multiline = True
        Me.txtDescripcionFacA.Name = "txtDescripcionFacA"
        Me.txtDescripcionFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.672999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtDescripcionFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDescripcionFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDescripcionFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcionFacA.StyleName = ""
        Me.txtDescripcionFacA.Value = "=descripcion"
        '
        'txtCodigoFacA
        '
        Me.txtCodigoFacA.Multiline = True
        Me.txtCodigoFacA.Name = "txtCodigoFacA"
        Me.txtCodigoFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.284R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtCodigoFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCodigoFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCodigoFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodigoFacA.Value = "=codigo"
        '
        'txtTitBultos
        '
        Me.txtTitBultos.Name = "txtTitBultos"
        Me.txtTitBultos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0279999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.txtTitBultos.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitBultos.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTitBultos.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBultos.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitBultos.Style.Font.Bold = True
        Me.txtTitBultos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitBultos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitBultos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitBultos.StyleName = ""
        Me.txtTitBultos.Value = "Bultos"
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.473R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox61.Style.Font.Bold = True
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "Precio Unit."
        '
        'txtTitBonificacionFac
        '
        Me.txtTitBonificacionFac.Name = "txtTitBonificacionFac"
        Me.txtTitBonificacionFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0919999999999996R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.txtTitBonificacionFac.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitBonificacionFac.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTitBonificacionFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBonificacionFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitBonificacionFac.Style.Font.Bold = True
        Me.txtTitBonificacionFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitBonificacionFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitBonificacionFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitBonificacionFac.StyleName = ""
        Me.txtTitBonificacionFac.Value = "Bonif"
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5239999999999996R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.TextBox63.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox63.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox63.Style.Font.Bold = True
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.StyleName = ""
        Me.TextBox63.Value = "Subtotal"
        '
        'txtCantidadFac
        '
        Me.txtCantidadFac.Format = "{0:N2}"
        Me.txtCantidadFac.Multiline = True
        Me.txtCantidadFac.Name = "txtCantidadFac"
        Me.txtCantidadFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2759999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtCantidadFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCantidadFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCantidadFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCantidadFac.StyleName = ""
        Me.txtCantidadFac.Value = "=cantidad"
        '
        'txtDescripcionFac
        '
        Me.txtDescripcionFac.Multiline = True
        Me.txtDescripcionFac.Name = "txtDescripcionFac"
        Me.txtDescripcionFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.585R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtDescripcionFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDescripcionFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDescripcionFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcionFac.StyleName = ""
        Me.txtDescripcionFac.Value = "=descripcion"
        '
        'txtCodigoFac
        '
        Me.txtCodigoFac.Multiline = True
        Me.txtCodigoFac.Name = "txtCodigoFac"
        Me.txtCodigoFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8949999999999996R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtCodigoFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCodigoFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCodigoFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodigoFac.Value = "=codigo"
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0279999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.TextBox60.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox60.Style.Font.Bold = True
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.StyleName = ""
        Me.TextBox60.Value = "Bultos"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7859999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.StyleName = ""
        Me.TextBox3.Value = "Precio Unit."
        '
        'txtTitBonifFac
        '
        Me.txtTitBonifFac.Name = "txtTitBonifFac"
        Me.txtTitBonifFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7599999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.txtTitBonifFac.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitBonifFac.Style.Font.Bold = True
        Me.txtTitBonifFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitBonifFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitBonifFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitBonifFac.StyleName = ""
        Me.txtTitBonifFac.Value = "Bonif"
        '
        'TextBox64
        '
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.998R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox64.Style.Font.Bold = True
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.StyleName = ""
        Me.TextBox64.Value = "Subtotal"
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.975R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox34.Style.Font.Bold = True
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.StyleName = ""
        Me.TextBox34.Value = "IVA"
        '
        'txtSubtotIvaFacANueva
        '
        Me.txtSubtotIvaFacANueva.Name = "txtSubtotIvaFacANueva"
        Me.txtSubtotIvaFacANueva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.998R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.txtSubtotIvaFacANueva.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtSubtotIvaFacANueva.Style.Font.Bold = True
        Me.txtSubtotIvaFacANueva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtSubtotIvaFacANueva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSubtotIvaFacANueva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotIvaFacANueva.StyleName = ""
        Me.txtSubtotIvaFacANueva.Value = "Subtotal c/IVA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox30
        '
        Me.TextBox30.Format = "{0:N2}"
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.178R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.StyleName = ""
        Me.TextBox30.Value = "=cantidad"
        '
        'txtDescripcionFacANueva
        '
        Me.txtDescripcionFacANueva.Name = "txtDescripcionFacANueva"
        Me.txtDescripcionFacANueva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.837999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtDescripcionFacANueva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDescripcionFacANueva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcionFacANueva.StyleName = ""
        Me.txtDescripcionFacANueva.Value = "=descripcion"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.284R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "=codigo"
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox18"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.998R), Telerik.Reporting.Drawing.Unit.Cm(0.5299999999999999R))
        Me.TextBox41.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox41.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox41.Style.Font.Bold = True
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox41.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox41.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "Importe"
        '
        'TextBox54
        '
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.998R), Telerik.Reporting.Drawing.Unit.Cm(0.5299999999999999R))
        Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox54.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox54.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox54.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.StyleName = ""
        '
        'TextBox52
        '
        Me.TextBox52.Format = "{0:N2}"
        Me.TextBox52.Name = "TextBox22"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.365R), Telerik.Reporting.Drawing.Unit.Cm(0.354R))
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox52.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox52.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.StyleName = ""
        Me.TextBox52.Value = "=porcentajeIIBB"
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox24"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.776R), Telerik.Reporting.Drawing.Unit.Cm(0.353R))
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox51.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox51.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.StyleName = ""
        Me.TextBox51.Value = "=detalleIIBB"
        '
        'TextBox50
        '
        Me.TextBox50.Name = "TextBox20"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.178R), Telerik.Reporting.Drawing.Unit.Cm(0.353R))
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox50.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox50.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "=descripcionIIBB"
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.321R), Telerik.Reporting.Drawing.Unit.Cm(0.5299999999999999R))
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox37.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox37.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.StyleName = ""
        Me.TextBox37.Value = "Importe Otros Tributos: $"
        '
        'txtImporteGravadoFacA
        '
        Me.txtImporteGravadoFacA.Format = "{0:C2}"
        Me.txtImporteGravadoFacA.Name = "txtImporteGravadoFacA"
        Me.txtImporteGravadoFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.138R), Telerik.Reporting.Drawing.Unit.Cm(0.486R))
        Me.txtImporteGravadoFacA.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtImporteGravadoFacA.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtImporteGravadoFacA.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtImporteGravadoFacA.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtImporteGravadoFacA.Style.Font.Bold = True
        Me.txtImporteGravadoFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImporteGravadoFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteGravadoFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteGravadoFacA.Value = "=fe_ImporteGravado"
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.691999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.486R))
        Me.TextBox55.Style.Font.Bold = True
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "Total I.V.A:"
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.691999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.486R))
        Me.TextBox58.Style.Font.Bold = True
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.StyleName = ""
        Me.TextBox58.Value = "Importe Otros Tributos: $"
        '
        'TextBox72
        '
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.691999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.486R))
        Me.TextBox72.Style.Font.Bold = True
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.StyleName = ""
        Me.TextBox72.Value = "Importe Total: $"
        '
        'TextBox44
        '
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.656R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox44.Style.Font.Bold = True
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.StyleName = ""
        Me.TextBox44.Value = "Subtotal"
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.656R), Telerik.Reporting.Drawing.Unit.Cm(0.5479999999999999R))
        Me.TextBox57.Style.Font.Bold = True
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.StyleName = ""
        Me.TextBox57.Value = "Importe Otros Tributos: $"
        '
        'TextBox77
        '
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.656R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox77.Style.Font.Bold = True
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.StyleName = ""
        Me.TextBox77.Value = "Importe Total: $"
        '
        'TextBox86
        '
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.122R), Telerik.Reporting.Drawing.Unit.Cm(0.26299999999999996R))
        '
        'TextBox91
        '
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.675R), Telerik.Reporting.Drawing.Unit.Cm(0.498R))
        Me.TextBox91.Style.Font.Bold = True
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "Importe Neto Gravado: $"
        '
        'TextBox94
        '
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.675R), Telerik.Reporting.Drawing.Unit.Cm(0.498R))
        Me.TextBox94.Style.Font.Bold = True
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.StyleName = ""
        Me.TextBox94.Value = "Importe Op. Exentas: $"
        '
        'TextBox104
        '
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.675R), Telerik.Reporting.Drawing.Unit.Cm(0.498R))
        Me.TextBox104.Style.Font.Bold = True
        Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox104.StyleName = ""
        Me.TextBox104.Value = "Importe Op. No Gravadas: $"
        '
        'TextBox109
        '
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.675R), Telerik.Reporting.Drawing.Unit.Cm(0.498R))
        Me.TextBox109.Style.Font.Bold = True
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.StyleName = ""
        Me.TextBox109.Value = "=vIva"
        '
        'TextBox115
        '
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.675R), Telerik.Reporting.Drawing.Unit.Cm(0.498R))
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
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.675R), Telerik.Reporting.Drawing.Unit.Cm(0.498R))
        Me.TextBox117.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox117.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
