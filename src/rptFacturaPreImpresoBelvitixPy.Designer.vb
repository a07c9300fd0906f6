Partial Class rptFacturaPreImpresoBelvitixPy
    Inherits Telerik.Reporting.Report

    'Required by the Telerik Reporting designer
    Private Sub InitializeComponent()
        Dim TableGroup1 As New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As New Telerik.Reporting.TableGroup()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbFactura = New Telerik.Reporting.Crosstab()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtFecha = New Telerik.Reporting.TextBox()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.txtDomicilio = New Telerik.Reporting.TextBox()
        Me.txtCuit = New Telerik.Reporting.TextBox()
        Me.txtImporteTotal = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtImpIva = New Telerik.Reporting.TextBox()
        Me.txtImpIva2 = New Telerik.Reporting.TextBox()
        Me.txtTotalImpIva = New Telerik.Reporting.TextBox()
        Me.txtTotalImp1 = New Telerik.Reporting.TextBox()
        Me.txtTotalImp2 = New Telerik.Reporting.TextBox()
        Me.txtTotalExento = New Telerik.Reporting.TextBox()
        Me.txtNroFactura = New Telerik.Reporting.TextBox()
        Me.txtFormaPagoContado = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtMes = New Telerik.Reporting.TextBox()
        Me.txtAnio = New Telerik.Reporting.TextBox()
        Me.txtDia = New Telerik.Reporting.TextBox()
        Me.txtFormaPagoCredito = New Telerik.Reporting.TextBox()
        Me.txtTotalLetras = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(17.297082901000977R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0099999997764825821R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.478646993637085R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000000596046448R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox5.Style.Font.Name = "Courier New"
        Me.TextBox5.Value = "=vCantidad"
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(14.348506927490234R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbFactura})
        Me.detail.Name = "detail"
        '
        'ctbFactura
        '
        Me.ctbFactura.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(9.0986423492431641R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbFactura.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(1.8412493467330933R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbFactura.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(2.0396890640258789R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbFactura.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(2.2248950004577637R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbFactura.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(2.0926041603088379R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbFactura.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.40000003576278687R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbFactura.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.ctbFactura.Body.SetCellContent(0, 4, Me.TextBox4)
        Me.ctbFactura.Body.SetCellContent(0, 1, Me.TextBox6)
        Me.ctbFactura.Body.SetCellContent(0, 3, Me.TextBox7)
        Me.ctbFactura.Body.SetCellContent(0, 2, Me.TextBox8)
        TableGroup2.Name = "Group1"
        TableGroup3.Name = "Group3"
        TableGroup4.Name = "Group5"
        TableGroup5.Name = "Group4"
        TableGroup6.Name = "Group2"
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup3)
        TableGroup1.ChildGroups.Add(TableGroup4)
        TableGroup1.ChildGroups.Add(TableGroup5)
        TableGroup1.ChildGroups.Add(TableGroup6)
        TableGroup1.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("='ColumnGroup'")})
        TableGroup1.Name = "ColumnGroup"
        TableGroup1.ReportItem = Me.TextBox3
        Me.ctbFactura.ColumnGroups.Add(TableGroup1)
        Me.ctbFactura.Corner.SetCellContent(0, 0, Me.TextBox1)
        Me.ctbFactura.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox4, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox3, Me.TextBox1, Me.TextBox5})
        Me.ctbFactura.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.1999998092651367R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.ctbFactura.Name = "ctbFactura"
        TableGroup7.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=codigo")})
        TableGroup7.Name = "RowGroup"
        TableGroup7.ReportItem = Me.TextBox5
        Me.ctbFactura.RowGroups.Add(TableGroup7)
        Me.ctbFactura.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.775728225708008R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41000002622604372R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.0986452102661133R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000000596046448R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Style.Font.Name = "Courier New"
        Me.TextBox2.Value = "=descripcion"
        '
        'TextBox4
        '
        Me.TextBox4.Format = "{0:N0}"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0926039218902588R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000000596046448R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Style.Font.Name = "Courier New"
        Me.TextBox4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox4.StyleName = ""
        Me.TextBox4.Value = "= IIf(vSubtotalIva2<>0,vSubtotalIva2,"""")"
        '
        'TextBox6
        '
        Me.TextBox6.Format = "{0:N0}"
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8412495851516724R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000000596046448R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox6.Style.Font.Name = "Courier New"
        Me.TextBox6.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox6.StyleName = ""
        Me.TextBox6.Value = "= IIf(unitario<>0,unitario,"""")"
        '
        'TextBox7
        '
        Me.TextBox7.Format = "{0:N0}"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.2248954772949219R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000000596046448R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox7.Style.Font.Name = "Courier New"
        Me.TextBox7.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "= IIf(vSubtotalIva1<>0,vSubtotalIva1,"""")"
        '
        'TextBox8
        '
        Me.TextBox8.Format = "{0:N0}"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0396890640258789R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000000596046448R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox8.Style.Font.Name = "Courier New"
        Me.TextBox8.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox8.StyleName = ""
        Me.TextBox8.Value = "= IIf(vSubtotalExento<>0,vSubtotalExento,"""")"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.478646993637085R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0099999997764825821R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'txtFecha
        '
        Me.txtFecha.Action = Nothing
        Me.txtFecha.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.0999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.2000007629394531R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40020033717155457R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFecha.Style.Font.Bold = False
        Me.txtFecha.Style.Font.Name = "Courier New"
        Me.txtFecha.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFecha.Value = ""
        '
        'txtCliente
        '
        Me.txtCliente.Action = Nothing
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.9000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.20881986618042R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.5999984741210937R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39665335416793823R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCliente.Style.Font.Bold = False
        Me.txtCliente.Style.Font.Name = "Courier New"
        Me.txtCliente.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCliente.Value = ""
        '
        'txtDomicilio
        '
        Me.txtDomicilio.Action = Nothing
        Me.txtDomicilio.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.8999998569488525R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.6999998092651367R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDomicilio.Name = "txtDomicilio"
        Me.txtDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(11.599998474121094R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000104904174805R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDomicilio.Style.Font.Bold = False
        Me.txtDomicilio.Style.Font.Name = "Courier New"
        Me.txtDomicilio.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtDomicilio.Value = ""
        '
        'txtCuit
        '
        Me.txtCuit.Action = Nothing
        Me.txtCuit.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.4000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.6999993324279785R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCuit.Name = "txtCuit"
        Me.txtCuit.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.2000007629394531R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000051259994507R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCuit.Style.Font.Bold = False
        Me.txtCuit.Style.Font.Name = "Courier New"
        Me.txtCuit.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCuit.Value = ""
        '
        'txtImporteTotal
        '
        Me.txtImporteTotal.Action = Nothing
        Me.txtImporteTotal.Format = "{0:N0}"
        Me.txtImporteTotal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.000001907348633R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.6999986171722412R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImporteTotal.Name = "txtImporteTotal"
        Me.txtImporteTotal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.7998952865600586R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImporteTotal.Style.Font.Bold = True
        Me.txtImporteTotal.Style.Font.Name = "Courier New"
        Me.txtImporteTotal.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImporteTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteTotal.Value = ""
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(4.6603121757507324R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImporteTotal, Me.txtImpIva, Me.txtImpIva2, Me.txtTotalImpIva, Me.txtTotalImp1, Me.txtTotalImp2, Me.txtTotalExento, Me.txtNroFactura, Me.txtTotalLetras})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BackgroundImage.MimeType = "image/jpeg"
        '
        'txtImpIva
        '
        Me.txtImpIva.Action = Nothing
        Me.txtImpIva.Format = "{0:N2}"
        Me.txtImpIva.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.90000057220459R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.4955899715423584R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpIva.Name = "txtImpIva"
        Me.txtImpIva.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.5000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60420876741409302R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpIva.Style.Font.Bold = False
        Me.txtImpIva.Style.Font.Name = "Courier New"
        Me.txtImpIva.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImpIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpIva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImpIva.Value = ""
        '
        'txtImpIva2
        '
        Me.txtImpIva2.Action = Nothing
        Me.txtImpIva2.Format = "{0:N2}"
        Me.txtImpIva2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.399999618530273R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.4955899715423584R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpIva2.Name = "txtImpIva2"
        Me.txtImpIva2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4000005722045898R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60420876741409302R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpIva2.Style.Font.Bold = False
        Me.txtImpIva2.Style.Font.Name = "Courier New"
        Me.txtImpIva2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImpIva2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpIva2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImpIva2.Value = ""
        '
        'txtTotalImpIva
        '
        Me.txtTotalImpIva.Action = Nothing
        Me.txtTotalImpIva.Format = "{0:N0}"
        Me.txtTotalImpIva.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.4955899715423584R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTotalImpIva.Name = "txtTotalImpIva"
        Me.txtTotalImpIva.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.2998991012573242R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60420876741409302R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTotalImpIva.Style.Font.Bold = False
        Me.txtTotalImpIva.Style.Font.Name = "Courier New"
        Me.txtTotalImpIva.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTotalImpIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalImpIva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalImpIva.Value = ""
        '
        'txtTotalImp1
        '
        Me.txtTotalImp1.Action = Nothing
        Me.txtTotalImp1.Format = "{0:N0}"
        Me.txtTotalImp1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.9471808671951294R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTotalImp1.Name = "txtTotalImp1"
        Me.txtTotalImp1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0999994277954102R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60420876741409302R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTotalImp1.Style.Font.Bold = False
        Me.txtTotalImp1.Style.Font.Name = "Courier New"
        Me.txtTotalImp1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTotalImp1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalImp1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalImp1.Value = ""
        '
        'txtTotalImp2
        '
        Me.txtTotalImp2.Action = Nothing
        Me.txtTotalImp2.Format = "{0:N0}"
        Me.txtTotalImp2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(17.673124313354492R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.9471808671951294R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTotalImp2.Name = "txtTotalImp2"
        Me.txtTotalImp2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.1267735958099365R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60420876741409302R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTotalImp2.Style.Font.Bold = False
        Me.txtTotalImp2.Style.Font.Name = "Courier New"
        Me.txtTotalImp2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTotalImp2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalImp2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalImp2.Value = ""
        '
        'txtTotalExento
        '
        Me.txtTotalExento.Action = Nothing
        Me.txtTotalExento.Format = "{0:N0}"
        Me.txtTotalExento.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.399798393249512R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.9471808671951294R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTotalExento.Name = "txtTotalExento"
        Me.txtTotalExento.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0002002716064453R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60420876741409302R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTotalExento.Style.Font.Bold = False
        Me.txtTotalExento.Style.Font.Name = "Courier New"
        Me.txtTotalExento.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTotalExento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalExento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalExento.Value = ""
        '
        'txtNroFactura
        '
        Me.txtNroFactura.Action = Nothing
        Me.txtNroFactura.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.9046490504406393E-05R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.2600131034851074R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtNroFactura.Name = "txtNroFactura"
        Me.txtNroFactura.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.1999011039733887R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40020033717155457R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtNroFactura.Style.Font.Bold = False
        Me.txtNroFactura.Style.Font.Italic = True
        Me.txtNroFactura.Style.Font.Name = "Courier New"
        Me.txtNroFactura.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtNroFactura.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtNroFactura.Value = ""
        '
        'txtFormaPagoContado
        '
        Me.txtFormaPagoContado.Action = Nothing
        Me.txtFormaPagoContado.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.1000008583068848R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFormaPagoContado.Name = "txtFormaPagoContado"
        Me.txtFormaPagoContado.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.29999756813049316R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFormaPagoContado.Style.Font.Bold = True
        Me.txtFormaPagoContado.Style.Font.Name = "Arial Narrow"
        Me.txtFormaPagoContado.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFormaPagoContado.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFormaPagoContado.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFormaPagoContado.Value = ""
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(8.199999809265137R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCliente, Me.txtDomicilio, Me.txtCuit, Me.txtFecha, Me.txtMes, Me.txtAnio, Me.txtDia, Me.txtFormaPagoContado, Me.txtFormaPagoCredito})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BackgroundImage.MimeType = "image/jpeg"
        '
        'txtMes
        '
        Me.txtMes.Action = Nothing
        Me.txtMes.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.979063034057617R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.6000003814697266R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMes.Name = "txtMes"
        Me.txtMes.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.94999998807907105R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.8002009391784668R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMes.Style.Font.Bold = True
        Me.txtMes.Style.Font.Name = "Arial"
        Me.txtMes.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(16.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtMes.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMes.Value = "00"
        '
        'txtAnio
        '
        Me.txtAnio.Action = Nothing
        Me.txtAnio.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(18.347084045410156R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.6000003814697266R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtAnio.Name = "txtAnio"
        Me.txtAnio.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.94999998807907105R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.8002009391784668R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtAnio.Style.Font.Bold = True
        Me.txtAnio.Style.Font.Name = "Arial"
        Me.txtAnio.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(16.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtAnio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnio.Value = "00"
        '
        'txtDia
        '
        Me.txtDia.Action = Nothing
        Me.txtDia.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.627240180969238R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.6000003814697266R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDia.Name = "txtDia"
        Me.txtDia.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.94630283117294312R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.8002009391784668R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDia.Style.Font.Bold = True
        Me.txtDia.Style.Font.Name = "Arial"
        Me.txtDia.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(16.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtDia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia.Value = "00"
        '
        'txtFormaPagoCredito
        '
        Me.txtFormaPagoCredito.Action = Nothing
        Me.txtFormaPagoCredito.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(17.552921295166016R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.1000008583068848R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFormaPagoCredito.Name = "txtFormaPagoCredito"
        Me.txtFormaPagoCredito.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.29999756813049316R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFormaPagoCredito.Style.Font.Bold = True
        Me.txtFormaPagoCredito.Style.Font.Name = "Arial Narrow"
        Me.txtFormaPagoCredito.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFormaPagoCredito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFormaPagoCredito.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFormaPagoCredito.Value = ""
        '
        'txtTotalLetras
        '
        Me.txtTotalLetras.Action = Nothing
        Me.txtTotalLetras.Format = "{0}"
        Me.txtTotalLetras.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.9000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.6999986171722412R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTotalLetras.Name = "txtTotalLetras"
        Me.txtTotalLetras.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(12.499999046325684R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTotalLetras.Style.Font.Bold = False
        Me.txtTotalLetras.Style.Font.Name = "Consolas"
        Me.txtTotalLetras.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTotalLetras.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTotalLetras.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtTotalLetras.Value = ""
        '
        'rptFacturaPreImpresoBelvitixPy
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(21.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents txtCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtDomicilio As Telerik.Reporting.TextBox
    Friend WithEvents txtCuit As Telerik.Reporting.TextBox
    Friend WithEvents txtImporteTotal As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtImpIva As Telerik.Reporting.TextBox
    Friend WithEvents txtFormaPagoContado As Telerik.Reporting.TextBox
    Friend WithEvents txtMes As Telerik.Reporting.TextBox
    Friend WithEvents txtAnio As Telerik.Reporting.TextBox
    Friend WithEvents txtDia As Telerik.Reporting.TextBox
    Friend WithEvents txtImpIva2 As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalImpIva As Telerik.Reporting.TextBox
    Friend WithEvents txtFormaPagoCredito As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalImp1 As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalImp2 As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalExento As Telerik.Reporting.TextBox
    Friend WithEvents ctbFactura As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents txtNroFactura As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalLetras As Telerik.Reporting.TextBox
End Class
