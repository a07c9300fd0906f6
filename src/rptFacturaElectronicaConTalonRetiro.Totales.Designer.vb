Partial Class rptFacturaElectronicaConTalonRetiro
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart4()
        Dim QrCodeEncoder2 As Telerik.Reporting.Barcodes.QRCodeEncoder = New Telerik.Reporting.Barcodes.QRCodeEncoder()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptFacturaElectronicaConTalonRetiro))
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.txtPieFactura.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPieFactura.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtPieFactura.Value = ""
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(12.5R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PanelFooter, Me.pnlTalonRetiro})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.ReportFooterSection1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.ReportFooterSection1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.PanelFooter.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
            Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.PanelFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtLeyendaVencimiento, Me.txtPieFactura, Me.codigoBarra, Me.txtCuentaBancaria, Me.imgFirma, Me.txtNAclaracion, Me.TextBox15, Me.txtPieCAE, Me.txtPieVtoCAE, Me.TextBox43, Me.TextBox4, Me.TextBox22, Me.TextBox24, Me.PictureBox1, Me.txtLineaPie, Me.txtPieDePagina, Me.txtPagos, Me.pnlTotales})
        Me.PanelFooter.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PanelFooter.Name = "PanelFooter"
        Me.PanelFooter.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(8.749R))
        Me.PanelFooter.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.PanelFooter.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.PanelFooter.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.codigoBarra.Encoder = QrCodeEncoder2
        Me.codigoBarra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.14R), Telerik.Reporting.Drawing.Unit.Cm(3.85R))
        Me.codigoBarra.Name = "codigoBarra"
        Me.codigoBarra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.501R), Telerik.Reporting.Drawing.Unit.Cm(3.534R))
        Me.codigoBarra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.codigoBarra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtCuentaBancaria.CanGrow = False
        Me.txtCuentaBancaria.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.699R), Telerik.Reporting.Drawing.Unit.Cm(4.85R))
        Me.txtCuentaBancaria.Name = "txtCuentaBancaria"
        Me.txtCuentaBancaria.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.155R), Telerik.Reporting.Drawing.Unit.Cm(1.734R))
        Me.txtCuentaBancaria.Style.Font.Bold = False
        Me.txtCuentaBancaria.Style.Font.Italic = False
        Me.txtCuentaBancaria.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCuentaBancaria.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCuentaBancaria.Value = ""
        Me.imgFirma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.299R), Telerik.Reporting.Drawing.Unit.Cm(5.084R))
        Me.imgFirma.Name = "imgFirma"
        Me.imgFirma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.414R), Telerik.Reporting.Drawing.Unit.Cm(1.126R))
        Me.imgFirma.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.imgFirma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.imgFirma.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.199R)
        Me.imgFirma.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.199R)
        Me.imgFirma.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.199R)
        Me.imgFirma.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.199R)
        Me.txtNAclaracion.CanGrow = False
        Me.txtNAclaracion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.299R), Telerik.Reporting.Drawing.Unit.Cm(6.084R))
        Me.txtNAclaracion.Name = "txtNAclaracion"
        Me.txtNAclaracion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.435R), Telerik.Reporting.Drawing.Unit.Cm(0.626R))
        Me.txtNAclaracion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNAclaracion.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.099R)
        Me.txtNAclaracion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNAclaracion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtNAclaracion.Value = ""
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(6.584R))
        Me.TextBox15.Name = "TextBox8"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Italic = False
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox15.Value = "CAE N°:"
        Me.txtPieCAE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.925R), Telerik.Reporting.Drawing.Unit.Cm(6.584R))
        Me.txtPieCAE.Name = "txtPieCAE"
        Me.txtPieCAE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.813R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPieCAE.Style.Font.Bold = False
        Me.txtPieCAE.Style.Font.Italic = False
        Me.txtPieCAE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtPieCAE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtPieCAE.Value = ""
        Me.txtPieVtoCAE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.099R), Telerik.Reporting.Drawing.Unit.Cm(7.184R))
        Me.txtPieVtoCAE.Name = "txtPieVtoCAE"
        Me.txtPieVtoCAE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.646R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPieVtoCAE.Style.Font.Bold = False
        Me.txtPieVtoCAE.Style.Font.Italic = False
        Me.txtPieVtoCAE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtPieVtoCAE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtPieVtoCAE.Value = ""
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.399R), Telerik.Reporting.Drawing.Unit.Cm(7.184R))
        Me.TextBox43.Name = "TextBox8"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.599R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox43.Style.Font.Bold = True
        Me.TextBox43.Style.Font.Italic = False
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox43.Value = "Fecha de Vto. de CAE:"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.099R), Telerik.Reporting.Drawing.Unit.Cm(6.949R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.799R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Italic = False
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Value = "Esta Administracíon Federal no se responsabiliza por los datos ingresados en el d" &
            "etalle de la operación"
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(5.914R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.799R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Italic = False
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox22.Value = "Comprobante Autorizado"
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.099R), Telerik.Reporting.Drawing.Unit.Cm(7.549R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.799R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Italic = False
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Value = "Factura Generada por Zentanix ERP"
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(6.049R))
        Me.PictureBox1.MimeType = "image/png"
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.199R), Telerik.Reporting.Drawing.Unit.Cm(0.826R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.PictureBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.PictureBox1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.199R)
        Me.PictureBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.199R)
        Me.PictureBox1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.199R)
        Me.PictureBox1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.199R)
        Me.PictureBox1.Value = CType(resources.GetObject("PictureBox1.Value"), Object)
        Me.txtLineaPie.CanGrow = False
        Me.txtLineaPie.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(7.949R))
        Me.txtLineaPie.Name = "txtLineaPie"
        Me.txtLineaPie.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtLineaPie.Style.BorderColor.Top = System.Drawing.Color.DimGray
        Me.txtLineaPie.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtLineaPie.Style.Font.Bold = False
        Me.txtLineaPie.Style.Font.Italic = False
        Me.txtLineaPie.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtLineaPie.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtLineaPie.Value = ""
        Me.txtPieDePagina.CanGrow = False
        Me.txtPieDePagina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(8.049R))
        Me.txtPieDePagina.Name = "txtPieDePagina"
        Me.txtPieDePagina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.807R), Telerik.Reporting.Drawing.Unit.Cm(0.599R))
        Me.txtPieDePagina.Style.Font.Bold = False
        Me.txtPieDePagina.Style.Font.Italic = False
        Me.txtPieDePagina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPieDePagina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtPieDePagina.Value = ""
        Me.txtPagos.CanGrow = False
        Me.txtPagos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.185R), Telerik.Reporting.Drawing.Unit.Cm(2.949R))
        Me.txtPagos.Name = "txtPagos"
        Me.txtPagos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.403R), Telerik.Reporting.Drawing.Unit.Cm(0.599R))
        Me.txtPagos.Style.Font.Bold = False
        Me.txtPagos.Style.Font.Italic = False
        Me.txtPagos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPagos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtPagos.Value = ""
        Me.pnlTotales.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
            Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.pnlTotales.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.crtOtrosTributos, Me.crtTotalesFacA, Me.crtTotalesFac, Me.txtLeyendaArca, Me.crtTotalesFacADiscr, Me.txtLeyendaFacAMonotributo})
        Me.pnlTotales.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.85R))
        Me.pnlTotales.Name = "pnlTotales"
        Me.pnlTotales.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.935R), Telerik.Reporting.Drawing.Unit.Cm(7.098R))
        Me.pnlTotales.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlTotales.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlTotales.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.crtOtrosTributos.Anchoring = Telerik.Reporting.AnchoringStyles.Left
        Me.crtOtrosTributos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.999R)))
        Me.crtOtrosTributos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.354R)))
        Me.crtOtrosTributos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.531R)))
        Me.crtOtrosTributos.Body.SetCellContent(0, 0, Me.TextBox36)
        Me.crtOtrosTributos.Body.SetCellContent(1, 0, Me.TextBox40)
        TableGroup2.Name = "Group8"
        TableGroup2.ReportItem = Me.TextBox41
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup1.Name = "ColumnGroup"
        TableGroup1.ReportItem = Me.TextBox54
        Me.crtOtrosTributos.ColumnGroups.Add(TableGroup1)
        Me.crtOtrosTributos.Corner.SetCellContent(1, 0, Me.TextBox46)
        Me.crtOtrosTributos.Corner.SetCellContent(1, 2, Me.TextBox47)
        Me.crtOtrosTributos.Corner.SetCellContent(1, 1, Me.TextBox48)
        Me.crtOtrosTributos.Corner.SetCellContent(0, 0, Me.TextBox59, 1, 3)
        Me.crtOtrosTributos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox59, Me.TextBox46, Me.TextBox48, Me.TextBox47, Me.TextBox36, Me.TextBox40, Me.TextBox54, Me.TextBox41, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox37})
        Me.crtOtrosTributos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.266R), Telerik.Reporting.Drawing.Unit.Cm(0.099R))
        Me.crtOtrosTributos.Name = "crtOtrosTributos"
        TableGroup6.Name = "Group3"
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.Name = "Group1"
        TableGroup5.ReportItem = Me.TextBox52
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Name = "Group2"
        TableGroup4.ReportItem = Me.TextBox51
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.Groupings.Add(New Telerik.Reporting.Grouping("='RowGroup'"))
        TableGroup3.Name = "RowGroup"
        TableGroup3.ReportItem = Me.TextBox50
        TableGroup8.Name = "Group7"
        TableGroup7.ChildGroups.Add(TableGroup8)
        TableGroup7.Name = "Group4"
        TableGroup7.ReportItem = Me.TextBox37
        Me.crtOtrosTributos.RowGroups.Add(TableGroup3)
        Me.crtOtrosTributos.RowGroups.Add(TableGroup7)
        Me.crtOtrosTributos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.321R), Telerik.Reporting.Drawing.Unit.Cm(1.947R))
        Me.crtOtrosTributos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Format = "{0:C2}"
        Me.TextBox36.Name = "TextBox17"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.999R), Telerik.Reporting.Drawing.Unit.Cm(0.354R))
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox36.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox36.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "=importeIIBB"
        Me.TextBox40.Format = "{0:C2}"
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.999R), Telerik.Reporting.Drawing.Unit.Cm(0.531R))
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox40.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox40.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.StyleName = ""
        Me.TextBox46.Name = "TextBox13"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.179R), Telerik.Reporting.Drawing.Unit.Cm(0.531R))
        Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox46.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox46.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "Descripción"
        Me.TextBox47.Name = "TextBox23"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.366R), Telerik.Reporting.Drawing.Unit.Cm(0.531R))
        Me.TextBox47.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox47.Style.Font.Bold = True
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox47.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox47.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.StyleName = ""
        Me.TextBox47.Value = "Alíc. %"
        Me.TextBox48.Name = "TextBox25"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.777R), Telerik.Reporting.Drawing.Unit.Cm(0.531R))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox48.Style.Font.Bold = True
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox48.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox48.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.StyleName = ""
        Me.TextBox48.Value = "Detalle"
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.322R), Telerik.Reporting.Drawing.Unit.Cm(0.531R))
        Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox59.Style.Font.Bold = True
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox59.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox59.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.StyleName = ""
        Me.TextBox59.Value = "Otros Tributos"
        Me.crtTotalesFacA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.139R)))
        Me.crtTotalesFacA.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.487R)))
        Me.crtTotalesFacA.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.487R)))
        Me.crtTotalesFacA.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.487R)))
        Me.crtTotalesFacA.Body.SetCellContent(0, 0, Me.txtImpuestosValFacA)
        Me.crtTotalesFacA.Body.SetCellContent(1, 0, Me.txtImporteOTFacA)
        Me.crtTotalesFacA.Body.SetCellContent(2, 0, Me.txtImporteTotalFacA)
        TableGroup10.Name = "Group8"
        TableGroup10.ReportItem = Me.txtImporteGravadoFacA
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup9.Name = "ColumnGroup"
        Me.crtTotalesFacA.ColumnGroups.Add(TableGroup9)
        Me.crtTotalesFacA.Corner.SetCellContent(0, 0, Me.TextBox45)
        Me.crtTotalesFacA.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox45, Me.txtImpuestosValFacA, Me.txtImporteOTFacA, Me.txtImporteTotalFacA, Me.txtImporteGravadoFacA, Me.TextBox55, Me.TextBox58, Me.TextBox72})
        Me.crtTotalesFacA.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.099R), Telerik.Reporting.Drawing.Unit.Cm(0.099R))
        Me.crtTotalesFacA.Name = "crtTotalesFacA"
        TableGroup12.Name = "Group3"
        TableGroup11.ChildGroups.Add(TableGroup12)
        TableGroup11.Groupings.Add(New Telerik.Reporting.Grouping("='RowGroup'"))
        TableGroup11.Name = "RowGroup"
        TableGroup11.ReportItem = Me.TextBox55
        TableGroup14.Name = "Group7"
        TableGroup13.ChildGroups.Add(TableGroup14)
        TableGroup13.Name = "Group4"
        TableGroup13.ReportItem = Me.TextBox58
        TableGroup16.Name = "Group2"
        TableGroup15.ChildGroups.Add(TableGroup16)
        TableGroup15.Name = "Group1"
        TableGroup15.ReportItem = Me.TextBox72
        Me.crtTotalesFacA.RowGroups.Add(TableGroup11)
        Me.crtTotalesFacA.RowGroups.Add(TableGroup13)
        Me.crtTotalesFacA.RowGroups.Add(TableGroup15)
        Me.crtTotalesFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.832R), Telerik.Reporting.Drawing.Unit.Cm(1.948R))
        Me.crtTotalesFacA.Style.Font.Bold = True
        Me.crtTotalesFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.crtTotalesFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.crtTotalesFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.crtTotalesFacA.StyleName = ""
        Me.txtImpuestosValFacA.Format = "{0:C2}"
        Me.txtImpuestosValFacA.Name = "txtImpuestosValFacA"
        Me.txtImpuestosValFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.139R), Telerik.Reporting.Drawing.Unit.Cm(0.487R))
        Me.txtImpuestosValFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImpuestosValFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpuestosValFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImpuestosValFacA.Value = "=fe_TotalIva"
        Me.txtImporteOTFacA.Format = "{0:C2}"
        Me.txtImporteOTFacA.Name = "txtImporteOTFacA"
        Me.txtImporteOTFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.139R), Telerik.Reporting.Drawing.Unit.Cm(0.487R))
        Me.txtImporteOTFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImporteOTFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteOTFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteOTFacA.StyleName = ""
        Me.txtImporteOTFacA.Value = "=fe_ImporteOtrosTributos"
        Me.txtImporteTotalFacA.Format = "{0:C2}"
        Me.txtImporteTotalFacA.Name = "txtImporteTotalFacA"
        Me.txtImporteTotalFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.139R), Telerik.Reporting.Drawing.Unit.Cm(0.487R))
        Me.txtImporteTotalFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtImporteTotalFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteTotalFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteTotalFacA.StyleName = ""
        Me.txtImporteTotalFacA.Value = "=fe_ImporteTotal"
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.693R), Telerik.Reporting.Drawing.Unit.Cm(0.487R))
        Me.TextBox45.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox45.Style.Font.Bold = True
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "Importe Neto Gravado: $"
        Me.crtTotalesFac.Anchoring = Telerik.Reporting.AnchoringStyles.Right
        Me.crtTotalesFac.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.105R)))
        Me.crtTotalesFac.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.499R)))
        Me.crtTotalesFac.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.549R)))
        Me.crtTotalesFac.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.499R)))
        Me.crtTotalesFac.Body.SetCellContent(0, 0, Me.txtImporteSubtotalFac)
        Me.crtTotalesFac.Body.SetCellContent(2, 0, Me.txtImporteTotalFac)
        Me.crtTotalesFac.Body.SetCellContent(1, 0, Me.txtImporteOTFac)
        TableGroup18.Name = "Group8"
        TableGroup17.ChildGroups.Add(TableGroup18)
        TableGroup17.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup17.Name = "ColumnGroup"
        Me.crtTotalesFac.ColumnGroups.Add(TableGroup17)
        Me.crtTotalesFac.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImporteSubtotalFac, Me.txtImporteOTFac, Me.txtImporteTotalFac, Me.TextBox44, Me.TextBox57, Me.TextBox77})
        Me.crtTotalesFac.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.952R), Telerik.Reporting.Drawing.Unit.Cm(0.099R))
        Me.crtTotalesFac.Name = "crtTotalesFac"
        TableGroup20.Name = "Group7"
        TableGroup19.ChildGroups.Add(TableGroup20)
        TableGroup19.Name = "Group4"
        TableGroup19.ReportItem = Me.TextBox44
        TableGroup22.Name = "Group5"
        TableGroup21.ChildGroups.Add(TableGroup22)
        TableGroup21.Name = "Group3"
        TableGroup21.ReportItem = Me.TextBox57
        TableGroup24.Name = "Group2"
        TableGroup23.ChildGroups.Add(TableGroup24)
        TableGroup23.Name = "Group1"
        TableGroup23.ReportItem = Me.TextBox77
        Me.crtTotalesFac.RowGroups.Add(TableGroup19)
        Me.crtTotalesFac.RowGroups.Add(TableGroup21)
        Me.crtTotalesFac.RowGroups.Add(TableGroup23)
        Me.crtTotalesFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.762R), Telerik.Reporting.Drawing.Unit.Cm(1.547R))
        Me.txtImporteSubtotalFac.Format = "{0:C2}"
        Me.txtImporteSubtotalFac.Name = "txtImporteSubtotalFac"
        Me.txtImporteSubtotalFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.105R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtImporteSubtotalFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImporteSubtotalFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteSubtotalFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteSubtotalFac.StyleName = ""
        Me.txtImporteSubtotalFac.Value = "=ImporteSubtotal"
        Me.txtImporteTotalFac.Format = "{0:C2}"
        Me.txtImporteTotalFac.Name = "txtImporteTotalFac"
        Me.txtImporteTotalFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.105R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtImporteTotalFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtImporteTotalFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteTotalFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteTotalFac.StyleName = ""
        Me.txtImporteTotalFac.Value = "=fe_ImporteTotal"
        Me.txtImporteOTFac.Name = "txtImporteOTFac"
        Me.txtImporteOTFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.105R), Telerik.Reporting.Drawing.Unit.Cm(0.549R))
        Me.txtImporteOTFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteOTFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteOTFac.StyleName = ""
        Me.txtImporteOTFac.Value = "=fe_ImporteOtrosTributos"
        Me.txtLeyendaArca.CanGrow = True
        Me.txtLeyendaArca.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.643R), Telerik.Reporting.Drawing.Unit.Cm(4.001R))
        Me.txtLeyendaArca.Name = "txtLeyendaArca"
        Me.txtLeyendaArca.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.655R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtLeyendaArca.Style.Font.Bold = True
        Me.txtLeyendaArca.Style.Font.Italic = False
        Me.txtLeyendaArca.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtLeyendaArca.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtLeyendaArca.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtLeyendaArca.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtLeyendaArca.Style.Visible = False
        Me.txtLeyendaArca.Value = ""
        Me.crtTotalesFacADiscr.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.123R)))
        Me.crtTotalesFacADiscr.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.499R)))
        Me.crtTotalesFacADiscr.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.499R)))
        Me.crtTotalesFacADiscr.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.499R)))
        Me.crtTotalesFacADiscr.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.499R)))
        Me.crtTotalesFacADiscr.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.499R)))
        Me.crtTotalesFacADiscr.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.499R)))
        Me.crtTotalesFacADiscr.Body.SetCellContent(0, 0, Me.TextBox85)
        Me.crtTotalesFacADiscr.Body.SetCellContent(1, 0, Me.TextBox95)
        Me.crtTotalesFacADiscr.Body.SetCellContent(2, 0, Me.TextBox105)
        Me.crtTotalesFacADiscr.Body.SetCellContent(3, 0, Me.TextBox110)
        Me.crtTotalesFacADiscr.Body.SetCellContent(4, 0, Me.TextBox116)
        Me.crtTotalesFacADiscr.Body.SetCellContent(5, 0, Me.TextBox118)
        TableGroup25.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup25.Name = "ColumnGroup"
        TableGroup25.ReportItem = Me.TextBox86
        Me.crtTotalesFacADiscr.ColumnGroups.Add(TableGroup25)
        Me.crtTotalesFacADiscr.Corner.SetCellContent(0, 0, Me.TextBox90)
        Me.crtTotalesFacADiscr.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox90, Me.TextBox85, Me.TextBox95, Me.TextBox105, Me.TextBox110, Me.TextBox116, Me.TextBox118, Me.TextBox86, Me.TextBox91, Me.TextBox94, Me.TextBox104, Me.TextBox109, Me.TextBox115, Me.TextBox117})
        Me.crtTotalesFacADiscr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.099R), Telerik.Reporting.Drawing.Unit.Cm(0.099R))
        Me.crtTotalesFacADiscr.Name = "crtTotalesFacADiscr"
    End Sub
End Class
