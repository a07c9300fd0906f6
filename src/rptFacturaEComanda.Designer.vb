Imports Telerik.Reporting.Drawing

Partial Class rptFacturaEComanda
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim QrCodeEncoder1 As Telerik.Reporting.Barcodes.QRCodeEncoder = New Telerik.Reporting.Barcodes.QRCodeEncoder()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.txtValorNetoSinIva = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txtNombEmpresa = New Telerik.Reporting.TextBox()
        Me.tbxCajero = New Telerik.Reporting.TextBox()
        Me.tbxCuit = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbLineas = New Telerik.Reporting.Crosstab()
        Me.txtDescripcion = New Telerik.Reporting.TextBox()
        Me.txtSubTotal = New Telerik.Reporting.TextBox()
        Me.ctbIva = New Telerik.Reporting.Crosstab()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtTipoPago = New Telerik.Reporting.TextBox()
        Me.txtTotal = New Telerik.Reporting.TextBox()
        Me.txtTotalFactura = New Telerik.Reporting.TextBox()
        Me.txtTotalTipoPago = New Telerik.Reporting.TextBox()
        Me.txtNroCajero = New Telerik.Reporting.TextBox()
        Me.txtVtoCAE = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.codigoBarra = New Telerik.Reporting.Barcode()
        Me.txtPagos = New Telerik.Reporting.TextBox()
        Me.txtLeyendaArca = New Telerik.Reporting.TextBox()
        Me.txtNroCuit = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtCondIVA = New Telerik.Reporting.TextBox()
        Me.txtIngresosBrutos = New Telerik.Reporting.TextBox()
        Me.txtDireccEmpresa = New Telerik.Reporting.TextBox()
        Me.txtRazonSocial = New Telerik.Reporting.TextBox()
        Me.txtNroIngBrutos = New Telerik.Reporting.TextBox()
        Me.txtCodPostalEmpresa = New Telerik.Reporting.TextBox()
        Me.txtTelefonoEmpresa = New Telerik.Reporting.TextBox()
        Me.txtNroPV = New Telerik.Reporting.TextBox()
        Me.txtFechaFactura = New Telerik.Reporting.TextBox()
        Me.txtHoraFactura = New Telerik.Reporting.TextBox()
        Me.txtNroTicket = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtFacTipo = New Telerik.Reporting.TextBox()
        Me.txtFacTipoCod = New Telerik.Reporting.TextBox()
        Me.txtCliApeYNom = New Telerik.Reporting.TextBox()
        Me.txtCliCondIva = New Telerik.Reporting.TextBox()
        Me.txtCliCuit = New Telerik.Reporting.TextBox()
        Me.txtLeyendaFacAMonotributo = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(Unit.Cm(5.281R), Unit.Cm(0.26399999999999996R))
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Name = "Lucida Fax"
        Me.TextBox7.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox7.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox7.StyleName = ""
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New SizeU(Unit.Cm(1.7979999999999998R), Unit.Cm(0.26399999999999996R))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Name = "Lucida Fax"
        Me.TextBox9.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox9.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        '
        'txtValorNetoSinIva
        '
        Me.txtValorNetoSinIva.Name = "txtValorNetoSinIva"
        Me.txtValorNetoSinIva.Size = New SizeU(Unit.Cm(2.105R), Unit.Cm(0.39899999999999997R))
        Me.txtValorNetoSinIva.Style.Font.Bold = True
        Me.txtValorNetoSinIva.Style.TextAlign = HorizontalAlign.Right
        Me.txtValorNetoSinIva.Value = "=sum( cDbl(subtotal) )"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(Unit.Cm(4.8919999999999995R), Unit.Cm(0.39899999999999997R))
        Me.TextBox8.Value = "=""IVA "" + iva + "" "" + tipo_iva"
        '
        'txtNombEmpresa
        '
        Me.txtNombEmpresa.Location = New PointU(Unit.Cm(0.122R), Unit.Cm(0.19899999999999998R))
        Me.txtNombEmpresa.Name = "txtNombEmpresa"
        Me.txtNombEmpresa.Size = New SizeU(Unit.Cm(6.898999999999999R), Unit.Cm(1.0R))
        Me.txtNombEmpresa.Style.Font.Bold = True
        Me.txtNombEmpresa.Style.Font.Italic = False
        Me.txtNombEmpresa.Style.Font.Size = Unit.Point(18.0R)
        Me.txtNombEmpresa.Style.Font.Underline = False
        Me.txtNombEmpresa.Style.TextAlign = HorizontalAlign.Center
        Me.txtNombEmpresa.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtNombEmpresa.Style.Visible = True
        Me.txtNombEmpresa.Value = "Comercio Ejemplo"
        '
        'tbxCajero
        '
        Me.tbxCajero.Format = "{0:g}"
        Me.tbxCajero.Location = New PointU(Unit.Cm(0.122R), Unit.Cm(1.0R))
        Me.tbxCajero.Name = "tbxCajero"
        Me.tbxCajero.Size = New SizeU(Unit.Cm(1.799R), Unit.Cm(0.39899999999999997R))
        Me.tbxCajero.Style.Font.Bold = False
        Me.tbxCajero.Style.Font.Name = "Lucida Fax"
        Me.tbxCajero.Style.Font.Size = Unit.Point(9.0R)
        Me.tbxCajero.Style.TextAlign = HorizontalAlign.Left
        Me.tbxCajero.Style.VerticalAlign = VerticalAlign.Middle
        Me.tbxCajero.Value = "CAJERO"
        '
        'tbxCuit
        '
        Me.tbxCuit.Format = ""
        Me.tbxCuit.Location = New PointU(Unit.Cm(2.022R), Unit.Cm(1.599R))
        Me.tbxCuit.Name = "tbxCuit"
        Me.tbxCuit.Size = New SizeU(Unit.Cm(1.0R), Unit.Cm(0.39099999999999996R))
        Me.tbxCuit.Style.BorderStyle.Bottom = BorderType.Solid
        Me.tbxCuit.Style.BorderStyle.Left = BorderType.Solid
        Me.tbxCuit.Style.BorderStyle.Top = BorderType.Solid
        Me.tbxCuit.Style.Font.Bold = False
        Me.tbxCuit.Style.Font.Italic = False
        Me.tbxCuit.Style.Font.Name = "Lucida Fax"
        Me.tbxCuit.Style.Font.Size = Unit.Point(8.0R)
        Me.tbxCuit.Style.TextAlign = HorizontalAlign.Left
        Me.tbxCuit.Style.VerticalAlign = VerticalAlign.Middle
        Me.tbxCuit.Value = "CUIT:"
        '
        'detail
        '
        Me.detail.Height = Unit.Cm(2.199R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbLineas, Me.ctbIva})
        Me.detail.Name = "detail"
        Me.detail.Style.Font.Name = "Courier New"
        Me.detail.Style.Font.Size = Unit.Point(8.0R)
        '
        'ctbLineas
        '
        Me.ctbLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(5.281999999999999R)))
        Me.ctbLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(1.7979999999999998R)))
        Me.ctbLineas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Unit.Cm(0.434R)))
        Me.ctbLineas.Body.SetCellContent(0, 0, Me.txtDescripcion)
        Me.ctbLineas.Body.SetCellContent(0, 1, Me.txtSubTotal)
        TableGroup3.Name = "Group3"
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.Name = "group1"
        TableGroup2.ReportItem = Me.TextBox7
        TableGroup5.Name = "Group4"
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Name = "group2"
        TableGroup4.ReportItem = Me.TextBox9
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup4)
        TableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup1.Name = "ColumnGroup"
        Me.ctbLineas.ColumnGroups.Add(TableGroup1)
        Me.ctbLineas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDescripcion, Me.txtSubTotal, Me.TextBox7, Me.TextBox9})
        Me.ctbLineas.Location = New PointU(Unit.Cm(0.122R), Unit.Cm(0.19899999999999998R))
        Me.ctbLineas.Name = "ctbLineas"
        TableGroup7.Name = "RowGroup"
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Groupings.Add(New Telerik.Reporting.Grouping("=descripcion"))
        TableGroup6.Groupings.Add(New Telerik.Reporting.Grouping("=precio"))
        TableGroup6.Groupings.Add(New Telerik.Reporting.Grouping("=codigo"))
        TableGroup6.Groupings.Add(New Telerik.Reporting.Grouping("=iva"))
        TableGroup6.Groupings.Add(New Telerik.Reporting.Grouping("=bonificacion"))
        TableGroup6.Groupings.Add(New Telerik.Reporting.Grouping("=tipo_iva"))
        TableGroup6.Name = "descripcionpreciocodigo"
        TableGroup6.Sortings.Add(New Telerik.Reporting.Sorting("=descripcion", Telerik.Reporting.SortDirection.Asc))
        TableGroup6.Sortings.Add(New Telerik.Reporting.Sorting("=precio", Telerik.Reporting.SortDirection.Asc))
        TableGroup6.Sortings.Add(New Telerik.Reporting.Sorting("=codigo", Telerik.Reporting.SortDirection.Asc))
        Me.ctbLineas.RowGroups.Add(TableGroup6)
        Me.ctbLineas.Size = New SizeU(Unit.Cm(7.079999999999999R), Unit.Cm(0.699R))
        Me.ctbLineas.Style.Font.Name = "Arial"
        Me.ctbLineas.Style.Font.Size = Unit.Point(9.0R)
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New SizeU(Unit.Cm(5.281R), Unit.Cm(0.434R))
        Me.txtDescripcion.Style.Font.Name = "Lucida Fax"
        Me.txtDescripcion.Style.Font.Size = Unit.Point(8.0R)
        Me.txtDescripcion.Style.VerticalAlign = VerticalAlign.Top
        Me.txtDescripcion.StyleName = ""
        Me.txtDescripcion.Value = "=vDescLinea"
        '
        'txtSubTotal
        '
        Me.txtSubTotal.Format = "{0:N2}"
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.Size = New SizeU(Unit.Cm(1.7979999999999998R), Unit.Cm(0.434R))
        Me.txtSubTotal.Style.Font.Bold = True
        Me.txtSubTotal.Style.Font.Name = "Lucida Fax"
        Me.txtSubTotal.Style.Font.Size = Unit.Point(8.0R)
        Me.txtSubTotal.Style.TextAlign = HorizontalAlign.Right
        Me.txtSubTotal.Style.VerticalAlign = VerticalAlign.Top
        Me.txtSubTotal.StyleName = ""
        Me.txtSubTotal.Value = "=sum( iif(fac_tipo=""A"", CDbl(subtotal) , CDbl(subtotal_con_iva) ) )"
        '
        'ctbIva
        '
        Me.ctbIva.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(2.105R)))
        Me.ctbIva.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Unit.Cm(0.39899999999999997R)))
        Me.ctbIva.Body.SetCellContent(0, 0, Me.TextBox6)
        TableGroup8.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup8.Name = "columnGroup"
        TableGroup8.ReportItem = Me.txtValorNetoSinIva
        Me.ctbIva.ColumnGroups.Add(TableGroup8)
        Me.ctbIva.Corner.SetCellContent(0, 0, Me.TextBox5)
        Me.ctbIva.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.TextBox6, Me.txtValorNetoSinIva, Me.TextBox8})
        Me.ctbIva.Location = New PointU(Unit.Cm(0.16199999999999998R), Unit.Cm(1.1989999999999998R))
        Me.ctbIva.Name = "ctbIva"
        TableGroup9.Filters.Add(New Telerik.Reporting.Filter("=CDbl(subtotal_con_iva) - CDbl(subtotal)", Telerik.Reporting.FilterOperator.NotEqual, "=0"))
        TableGroup9.Groupings.Add(New Telerik.Reporting.Grouping("=iva"))
        TableGroup9.Groupings.Add(New Telerik.Reporting.Grouping("=tipo_iva"))
        TableGroup9.Name = "rowGroup"
        TableGroup9.ReportItem = Me.TextBox8
        Me.ctbIva.RowGroups.Add(TableGroup9)
        Me.ctbIva.Size = New SizeU(Unit.Cm(6.997999999999999R), Unit.Cm(0.7989999999999999R))
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(Unit.Cm(2.105R), Unit.Cm(0.39899999999999997R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox6.Value = "=sum( cDbl(subtotal_con_iva) - cDbl(subtotal) )"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(Unit.Cm(4.8919999999999995R), Unit.Cm(0.39899999999999997R))
        Me.TextBox5.Value = "NETO SIN IVA"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Unit.Cm(7.5R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxCajero, Me.txtTipoPago, Me.txtTotal, Me.txtTotalFactura, Me.txtTotalTipoPago, Me.txtNroCajero, Me.txtVtoCAE, Me.TextBox4, Me.codigoBarra, Me.txtPagos, Me.txtLeyendaArca, Me.txtLeyendaFacAMonotributo})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtTipoPago
        '
        Me.txtTipoPago.Format = ""
        Me.txtTipoPago.Location = New PointU(Unit.Cm(0.122R), Unit.Cm(5.2989999999999995R))
        Me.txtTipoPago.Name = "txtTipoPago"
        Me.txtTipoPago.Size = New SizeU(Unit.Cm(3.8009999999999997R), Unit.Cm(0.5R))
        Me.txtTipoPago.Style.Font.Bold = False
        Me.txtTipoPago.Style.Font.Italic = False
        Me.txtTipoPago.Style.Font.Name = "Lucida Fax"
        Me.txtTipoPago.Style.Font.Size = Unit.Point(10.0R)
        Me.txtTipoPago.Style.TextAlign = HorizontalAlign.Left
        Me.txtTipoPago.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTipoPago.Style.Visible = False
        Me.txtTipoPago.Value = "TIPO PAGO"
        '
        'txtTotal
        '
        Me.txtTotal.Format = ""
        Me.txtTotal.Location = New PointU(Unit.Cm(0.122R), Unit.Cm(0.0R))
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New SizeU(Unit.Cm(1.3989999999999998R), Unit.Cm(0.39899999999999997R))
        Me.txtTotal.Style.Font.Bold = True
        Me.txtTotal.Style.Font.Italic = False
        Me.txtTotal.Style.Font.Name = "Lucida Fax"
        Me.txtTotal.Style.Font.Size = Unit.Point(10.0R)
        Me.txtTotal.Style.TextAlign = HorizontalAlign.Left
        Me.txtTotal.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTotal.Value = "TOTAL"
        '
        'txtTotalFactura
        '
        Me.txtTotalFactura.Format = "{0:C2}"
        Me.txtTotalFactura.Location = New PointU(Unit.Cm(4.063R), Unit.Cm(0.0R))
        Me.txtTotalFactura.Name = "txtTotalFactura"
        Me.txtTotalFactura.Size = New SizeU(Unit.Cm(3.0959999999999996R), Unit.Cm(0.418R))
        Me.txtTotalFactura.Style.Font.Bold = True
        Me.txtTotalFactura.Style.Font.Italic = False
        Me.txtTotalFactura.Style.Font.Name = "Lucida Fax"
        Me.txtTotalFactura.Style.Font.Size = Unit.Point(9.0R)
        Me.txtTotalFactura.Style.TextAlign = HorizontalAlign.Right
        Me.txtTotalFactura.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTotalFactura.Value = ""
        '
        'txtTotalTipoPago
        '
        Me.txtTotalTipoPago.Format = "{0:C2}"
        Me.txtTotalTipoPago.Location = New PointU(Unit.Cm(4.063R), Unit.Cm(5.313999999999999R))
        Me.txtTotalTipoPago.Name = "txtTotalTipoPago"
        Me.txtTotalTipoPago.Size = New SizeU(Unit.Cm(3.0959999999999996R), Unit.Cm(0.5R))
        Me.txtTotalTipoPago.Style.Font.Bold = True
        Me.txtTotalTipoPago.Style.Font.Italic = False
        Me.txtTotalTipoPago.Style.Font.Name = "Lucida Fax"
        Me.txtTotalTipoPago.Style.Font.Size = Unit.Point(9.0R)
        Me.txtTotalTipoPago.Style.TextAlign = HorizontalAlign.Right
        Me.txtTotalTipoPago.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTotalTipoPago.Style.Visible = False
        Me.txtTotalTipoPago.Value = ""
        '
        'txtNroCajero
        '
        Me.txtNroCajero.Format = "{0:g}"
        Me.txtNroCajero.Location = New PointU(Unit.Cm(1.922R), Unit.Cm(1.0R))
        Me.txtNroCajero.Name = "txtNroCajero"
        Me.txtNroCajero.Size = New SizeU(Unit.Cm(0.699R), Unit.Cm(0.39899999999999997R))
        Me.txtNroCajero.Style.Font.Bold = False
        Me.txtNroCajero.Style.Font.Name = "Lucida Fax"
        Me.txtNroCajero.Style.Font.Size = Unit.Point(9.0R)
        Me.txtNroCajero.Style.TextAlign = HorizontalAlign.Left
        Me.txtNroCajero.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtNroCajero.Value = "N°"
        '
        'txtVtoCAE
        '
        Me.txtVtoCAE.Format = "{0:g}"
        Me.txtVtoCAE.Location = New PointU(Unit.Cm(2.8219999999999996R), Unit.Cm(7.013999999999999R))
        Me.txtVtoCAE.Name = "txtVtoCAE"
        Me.txtVtoCAE.Size = New SizeU(Unit.Cm(2.199R), Unit.Cm(0.39899999999999997R))
        Me.txtVtoCAE.Style.Font.Bold = False
        Me.txtVtoCAE.Style.Font.Name = "Lucida Fax"
        Me.txtVtoCAE.Style.Font.Size = Unit.Point(8.0R)
        Me.txtVtoCAE.Style.TextAlign = HorizontalAlign.Right
        Me.txtVtoCAE.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtVtoCAE.Value = "VTO. C.A.E"
        '
        'TextBox4
        '
        Me.TextBox4.Format = "{0:g}"
        Me.TextBox4.Location = New PointU(Unit.Cm(1.8219999999999998R), Unit.Cm(7.013999999999999R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(Unit.Cm(1.0R), Unit.Cm(0.39899999999999997R))
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Name = "Lucida Fax"
        Me.TextBox4.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox4.Value = "VTO.:"
        '
        'codigoBarra
        '
        Me.codigoBarra.Encoder = QrCodeEncoder1
        Me.codigoBarra.Location = New PointU(Unit.Cm(1.6219999999999999R), Unit.Cm(3.614R))
        Me.codigoBarra.Name = "codigoBarra"
        Me.codigoBarra.Size = New SizeU(Unit.Cm(3.699R), Unit.Cm(3.3989999999999996R))
        Me.codigoBarra.Stretch = True
        Me.codigoBarra.Style.TextAlign = HorizontalAlign.Right
        Me.codigoBarra.Style.VerticalAlign = VerticalAlign.Bottom
        '
        'txtPagos
        '
        Me.txtPagos.CanGrow = False
        Me.txtPagos.Location = New PointU(Unit.Cm(0.122R), Unit.Cm(0.418R))
        Me.txtPagos.Name = "txtPagos"
        Me.txtPagos.Size = New SizeU(Unit.Cm(7.037999999999999R), Unit.Cm(0.599R))
        Me.txtPagos.Style.Font.Bold = False
        Me.txtPagos.Style.Font.Italic = False
        Me.txtPagos.Style.Font.Size = Unit.Point(7.0R)
        Me.txtPagos.Style.TextAlign = HorizontalAlign.Left
        Me.txtPagos.Value = ""
        '
        'txtLeyendaArca
        '
        Me.txtLeyendaArca.CanGrow = True
        Me.txtLeyendaArca.Location = New PointU(Unit.Cm(0.22199999999999998R), Unit.Cm(2.714R))
        Me.txtLeyendaArca.Name = "txtLeyendaArca"
        Me.txtLeyendaArca.Size = New SizeU(Unit.Cm(7.476R), Unit.Cm(0.8989999999999999R))
        Me.txtLeyendaArca.Style.Font.Bold = True
        Me.txtLeyendaArca.Style.Font.Italic = False
        Me.txtLeyendaArca.Style.Font.Size = Unit.Point(7.0R)
        Me.txtLeyendaArca.Style.Padding.Bottom = Unit.Cm(0.0R)
        Me.txtLeyendaArca.Style.Padding.Top = Unit.Cm(0.0R)
        Me.txtLeyendaArca.Style.TextAlign = HorizontalAlign.Left
        Me.txtLeyendaArca.Style.Visible = True
        Me.txtLeyendaArca.Value = ""
        '
        'txtNroCuit
        '
        Me.txtNroCuit.Format = ""
        Me.txtNroCuit.Location = New PointU(Unit.Cm(3.122R), Unit.Cm(1.599R))
        Me.txtNroCuit.Name = "txtNroCuit"
        Me.txtNroCuit.Size = New SizeU(Unit.Cm(2.299R), Unit.Cm(0.39099999999999996R))
        Me.txtNroCuit.Style.BorderStyle.Bottom = BorderType.Solid
        Me.txtNroCuit.Style.BorderStyle.Right = BorderType.Solid
        Me.txtNroCuit.Style.BorderStyle.Top = BorderType.Solid
        Me.txtNroCuit.Style.Font.Bold = False
        Me.txtNroCuit.Style.Font.Italic = False
        Me.txtNroCuit.Style.Font.Name = "Lucida Fax"
        Me.txtNroCuit.Style.Font.Size = Unit.Point(8.0R)
        Me.txtNroCuit.Style.TextAlign = HorizontalAlign.Left
        Me.txtNroCuit.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtNroCuit.Value = "00000000001"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Unit.Cm(6.0R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNombEmpresa, Me.tbxCuit, Me.txtCondIVA, Me.txtIngresosBrutos, Me.txtNroCuit, Me.txtDireccEmpresa, Me.txtRazonSocial, Me.txtNroIngBrutos, Me.txtCodPostalEmpresa, Me.txtTelefonoEmpresa, Me.txtNroPV, Me.txtFechaFactura, Me.txtHoraFactura, Me.txtNroTicket, Me.TextBox2, Me.TextBox12, Me.TextBox10, Me.txtFacTipo, Me.txtFacTipoCod, Me.txtCliApeYNom, Me.txtCliCondIva, Me.txtCliCuit})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txtCondIVA
        '
        Me.txtCondIVA.Format = ""
        Me.txtCondIVA.Location = New PointU(Unit.Cm(0.122R), Unit.Cm(3.199R))
        Me.txtCondIVA.Name = "txtCondIVA"
        Me.txtCondIVA.Size = New SizeU(Unit.Cm(6.898999999999999R), Unit.Cm(0.39899999999999997R))
        Me.txtCondIVA.Style.Font.Bold = False
        Me.txtCondIVA.Style.Font.Italic = False
        Me.txtCondIVA.Style.Font.Name = "Lucida Fax"
        Me.txtCondIVA.Style.Font.Size = Unit.Point(8.0R)
        Me.txtCondIVA.Style.TextAlign = HorizontalAlign.Center
        Me.txtCondIVA.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtCondIVA.Style.Visible = True
        Me.txtCondIVA.Value = "Condicion del vendedor frente al IVA"
        '
        'txtIngresosBrutos
        '
        Me.txtIngresosBrutos.Format = ""
        Me.txtIngresosBrutos.Location = New PointU(Unit.Cm(1.222R), Unit.Cm(2.0R))
        Me.txtIngresosBrutos.Name = "txtIngresosBrutos"
        Me.txtIngresosBrutos.Size = New SizeU(Unit.Cm(2.299R), Unit.Cm(0.39099999999999996R))
        Me.txtIngresosBrutos.Style.Font.Bold = False
        Me.txtIngresosBrutos.Style.Font.Italic = False
        Me.txtIngresosBrutos.Style.Font.Name = "Lucida Fax"
        Me.txtIngresosBrutos.Style.Font.Size = Unit.Point(8.0R)
        Me.txtIngresosBrutos.Style.TextAlign = HorizontalAlign.Left
        Me.txtIngresosBrutos.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtIngresosBrutos.Value = "INGR. BRUTOS:"
        '
        'txtDireccEmpresa
        '
        Me.txtDireccEmpresa.Format = ""
        Me.txtDireccEmpresa.Location = New PointU(Unit.Cm(0.122R), Unit.Cm(2.5R))
        Me.txtDireccEmpresa.Name = "txtDireccEmpresa"
        Me.txtDireccEmpresa.Size = New SizeU(Unit.Cm(6.898999999999999R), Unit.Cm(0.39899999999999997R))
        Me.txtDireccEmpresa.Style.Font.Bold = False
        Me.txtDireccEmpresa.Style.Font.Italic = False
        Me.txtDireccEmpresa.Style.Font.Name = "Lucida Fax"
        Me.txtDireccEmpresa.Style.Font.Size = Unit.Point(8.0R)
        Me.txtDireccEmpresa.Style.TextAlign = HorizontalAlign.Center
        Me.txtDireccEmpresa.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtDireccEmpresa.Value = "DIRECCION DE LA EMPRESA"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.Format = ""
        Me.txtRazonSocial.Location = New PointU(Unit.Cm(0.122R), Unit.Cm(1.1989999999999998R))
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Size = New SizeU(Unit.Cm(6.898999999999999R), Unit.Cm(0.39899999999999997R))
        Me.txtRazonSocial.Style.Font.Bold = True
        Me.txtRazonSocial.Style.Font.Italic = False
        Me.txtRazonSocial.Style.Font.Name = "Lucida Fax"
        Me.txtRazonSocial.Style.Font.Size = Unit.Point(10.0R)
        Me.txtRazonSocial.Style.TextAlign = HorizontalAlign.Center
        Me.txtRazonSocial.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtRazonSocial.Value = "Razon Social"
        '
        'txtNroIngBrutos
        '
        Me.txtNroIngBrutos.Format = ""
        Me.txtNroIngBrutos.Location = New PointU(Unit.Cm(3.722R), Unit.Cm(2.0R))
        Me.txtNroIngBrutos.Name = "txtNroIngBrutos"
        Me.txtNroIngBrutos.Size = New SizeU(Unit.Cm(2.3529999999999998R), Unit.Cm(0.39099999999999996R))
        Me.txtNroIngBrutos.Style.Font.Bold = False
        Me.txtNroIngBrutos.Style.Font.Italic = False
        Me.txtNroIngBrutos.Style.Font.Name = "Lucida Fax"
        Me.txtNroIngBrutos.Style.Font.Size = Unit.Point(8.0R)
        Me.txtNroIngBrutos.Style.TextAlign = HorizontalAlign.Left
        Me.txtNroIngBrutos.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtNroIngBrutos.Value = "000-000000-1"
        '
        'txtCodPostalEmpresa
        '
        Me.txtCodPostalEmpresa.Format = ""
        Me.txtCodPostalEmpresa.Location = New PointU(Unit.Cm(0.122R), Unit.Cm(2.8989999999999996R))
        Me.txtCodPostalEmpresa.Name = "txtCodPostalEmpresa"
        Me.txtCodPostalEmpresa.Size = New SizeU(Unit.Cm(6.898999999999999R), Unit.Cm(0.299R))
        Me.txtCodPostalEmpresa.Style.Font.Bold = False
        Me.txtCodPostalEmpresa.Style.Font.Italic = False
        Me.txtCodPostalEmpresa.Style.Font.Name = "Lucida Fax"
        Me.txtCodPostalEmpresa.Style.Font.Size = Unit.Point(8.0R)
        Me.txtCodPostalEmpresa.Style.TextAlign = HorizontalAlign.Center
        Me.txtCodPostalEmpresa.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtCodPostalEmpresa.Value = "CP. 1000 - C.A.B.A"
        '
        'txtTelefonoEmpresa
        '
        Me.txtTelefonoEmpresa.Format = ""
        Me.txtTelefonoEmpresa.Location = New PointU(Unit.Cm(2.722R), Unit.Cm(3.5989999999999998R))
        Me.txtTelefonoEmpresa.Name = "txtTelefonoEmpresa"
        Me.txtTelefonoEmpresa.Size = New SizeU(Unit.Cm(4.0R), Unit.Cm(0.5R))
        Me.txtTelefonoEmpresa.Style.Font.Bold = False
        Me.txtTelefonoEmpresa.Style.Font.Italic = False
        Me.txtTelefonoEmpresa.Style.Font.Name = "Lucida Fax"
        Me.txtTelefonoEmpresa.Style.Font.Size = Unit.Point(12.0R)
        Me.txtTelefonoEmpresa.Style.TextAlign = HorizontalAlign.Left
        Me.txtTelefonoEmpresa.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTelefonoEmpresa.Style.Visible = True
        Me.txtTelefonoEmpresa.Value = "(0000)000000"
        '
        'txtNroPV
        '
        Me.txtNroPV.Format = ""
        Me.txtNroPV.Location = New PointU(Unit.Cm(1.8219999999999998R), Unit.Cm(4.398999999999999R))
        Me.txtNroPV.Name = "txtNroPV"
        Me.txtNroPV.Size = New SizeU(Unit.Cm(0.8989999999999999R), Unit.Cm(0.299R))
        Me.txtNroPV.Style.Font.Bold = False
        Me.txtNroPV.Style.Font.Italic = False
        Me.txtNroPV.Style.Font.Name = "Lucida Fax"
        Me.txtNroPV.Style.Font.Size = Unit.Point(8.0R)
        Me.txtNroPV.Style.TextAlign = HorizontalAlign.Right
        Me.txtNroPV.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtNroPV.Value = "0014"
        '
        'txtFechaFactura
        '
        Me.txtFechaFactura.Format = ""
        Me.txtFechaFactura.Location = New PointU(Unit.Cm(4.893999999999999R), Unit.Cm(4.404R))
        Me.txtFechaFactura.Name = "txtFechaFactura"
        Me.txtFechaFactura.Size = New SizeU(Unit.Cm(2.199R), Unit.Cm(0.306R))
        Me.txtFechaFactura.Style.Font.Bold = False
        Me.txtFechaFactura.Style.Font.Italic = False
        Me.txtFechaFactura.Style.Font.Name = "Lucida Fax"
        Me.txtFechaFactura.Style.Font.Size = Unit.Point(8.0R)
        Me.txtFechaFactura.Style.TextAlign = HorizontalAlign.Right
        Me.txtFechaFactura.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFechaFactura.Value = "FECHA FACTURA"
        '
        'txtHoraFactura
        '
        Me.txtHoraFactura.Format = ""
        Me.txtHoraFactura.Location = New PointU(Unit.Cm(4.893999999999999R), Unit.Cm(4.813R))
        Me.txtHoraFactura.Name = "txtHoraFactura"
        Me.txtHoraFactura.Size = New SizeU(Unit.Cm(2.199R), Unit.Cm(0.306R))
        Me.txtHoraFactura.Style.Font.Bold = False
        Me.txtHoraFactura.Style.Font.Italic = False
        Me.txtHoraFactura.Style.Font.Name = "Lucida Fax"
        Me.txtHoraFactura.Style.Font.Size = Unit.Point(8.0R)
        Me.txtHoraFactura.Style.TextAlign = HorizontalAlign.Right
        Me.txtHoraFactura.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtHoraFactura.Value = "HORA FACTURA"
        '
        'txtNroTicket
        '
        Me.txtNroTicket.Format = ""
        Me.txtNroTicket.Location = New PointU(Unit.Cm(0.9219999999999999R), Unit.Cm(4.800999999999999R))
        Me.txtNroTicket.Name = "txtNroTicket"
        Me.txtNroTicket.Size = New SizeU(Unit.Cm(1.799R), Unit.Cm(0.306R))
        Me.txtNroTicket.Style.Font.Bold = False
        Me.txtNroTicket.Style.Font.Italic = False
        Me.txtNroTicket.Style.Font.Name = "Lucida Fax"
        Me.txtNroTicket.Style.Font.Size = Unit.Point(8.0R)
        Me.txtNroTicket.Style.TextAlign = HorizontalAlign.Right
        Me.txtNroTicket.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtNroTicket.Value = "00000001"
        '
        'TextBox2
        '
        Me.TextBox2.Format = ""
        Me.TextBox2.Location = New PointU(Unit.Cm(1.5219999999999998R), Unit.Cm(3.5989999999999998R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(Unit.Cm(1.1989999999999998R), Unit.Cm(0.5R))
        Me.TextBox2.Style.Font.Bold = False
        Me.TextBox2.Style.Font.Italic = False
        Me.TextBox2.Style.Font.Name = "Lucida Fax"
        Me.TextBox2.Style.Font.Size = Unit.Point(12.0R)
        Me.TextBox2.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox2.Value = "TEL."
        '
        'TextBox12
        '
        Me.TextBox12.Location = New PointU(Unit.Cm(0.122R), Unit.Cm(4.800999999999999R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New SizeU(Unit.Cm(0.7989999999999999R), Unit.Cm(0.299R))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Italic = False
        Me.TextBox12.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox12.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox12.Value = "Nro:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New PointU(Unit.Cm(0.122R), Unit.Cm(4.401R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New SizeU(Unit.Cm(1.599R), Unit.Cm(0.299R))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Italic = False
        Me.TextBox10.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox10.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox10.Value = "P. de Venta:"
        '
        'txtFacTipo
        '
        Me.txtFacTipo.Location = New PointU(Unit.Cm(2.8219999999999996R), Unit.Cm(4.183R))
        Me.txtFacTipo.Name = "txtFacTipo"
        Me.txtFacTipo.Size = New SizeU(Unit.Cm(1.6989999999999998R), Unit.Cm(0.599R))
        Me.txtFacTipo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFacTipo.Style.BorderStyle.Bottom = BorderType.Solid
        Me.txtFacTipo.Style.BorderStyle.Default = BorderType.Dashed
        Me.txtFacTipo.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.txtFacTipo.Style.Font.Bold = False
        Me.txtFacTipo.Style.Font.Italic = False
        Me.txtFacTipo.Style.Font.Size = Unit.Point(16.0R)
        Me.txtFacTipo.Style.TextAlign = HorizontalAlign.Center
        Me.txtFacTipo.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFacTipo.Value = "Tipo"
        '
        'txtFacTipoCod
        '
        Me.txtFacTipoCod.Location = New PointU(Unit.Cm(2.8219999999999996R), Unit.Cm(4.792999999999999R))
        Me.txtFacTipoCod.Name = "txtFacTipoCod"
        Me.txtFacTipoCod.Size = New SizeU(Unit.Cm(1.6989999999999998R), Unit.Cm(0.39899999999999997R))
        Me.txtFacTipoCod.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFacTipoCod.Style.BorderStyle.Default = BorderType.Dashed
        Me.txtFacTipoCod.Style.BorderStyle.Top = BorderType.Solid
        Me.txtFacTipoCod.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.txtFacTipoCod.Style.Font.Bold = True
        Me.txtFacTipoCod.Style.Font.Italic = False
        Me.txtFacTipoCod.Style.Font.Size = Unit.Point(8.0R)
        Me.txtFacTipoCod.Style.TextAlign = HorizontalAlign.Center
        Me.txtFacTipoCod.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFacTipoCod.Value = "COD. 00"
        '
        'txtCliApeYNom
        '
        Me.txtCliApeYNom.Location = New PointU(Unit.Cm(0.122R), Unit.Cm(5.2989999999999995R))
        Me.txtCliApeYNom.Name = "txtCliApeYNom"
        Me.txtCliApeYNom.Size = New SizeU(Unit.Cm(4.398999999999999R), Unit.Cm(0.311R))
        Me.txtCliApeYNom.Style.Font.Bold = False
        Me.txtCliApeYNom.Style.Font.Italic = False
        Me.txtCliApeYNom.Style.Font.Size = Unit.Point(7.0R)
        Me.txtCliApeYNom.Style.TextAlign = HorizontalAlign.Left
        Me.txtCliApeYNom.Value = "00000000000"
        '
        'txtCliCondIva
        '
        Me.txtCliCondIva.Location = New PointU(Unit.Cm(0.122R), Unit.Cm(5.699R))
        Me.txtCliCondIva.Name = "txtCliCondIva"
        Me.txtCliCondIva.Size = New SizeU(Unit.Cm(4.901999999999999R), Unit.Cm(0.299R))
        Me.txtCliCondIva.Style.Font.Bold = False
        Me.txtCliCondIva.Style.Font.Italic = False
        Me.txtCliCondIva.Style.Font.Size = Unit.Point(7.0R)
        Me.txtCliCondIva.Style.TextAlign = HorizontalAlign.Left
        Me.txtCliCondIva.Value = "IVA Responsable Inscripto"
        '
        'txtCliCuit
        '
        Me.txtCliCuit.Location = New PointU(Unit.Cm(4.893999999999999R), Unit.Cm(5.311R))
        Me.txtCliCuit.Name = "txtCliCuit"
        Me.txtCliCuit.Size = New SizeU(Unit.Cm(2.239R), Unit.Cm(0.299R))
        Me.txtCliCuit.Style.Font.Bold = False
        Me.txtCliCuit.Style.Font.Italic = False
        Me.txtCliCuit.Style.Font.Size = Unit.Point(7.0R)
        Me.txtCliCuit.Style.TextAlign = HorizontalAlign.Right
        Me.txtCliCuit.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtCliCuit.Value = "00000000000"
        '
        'txtLeyendaFacAMonotributo
        '
        Me.txtLeyendaFacAMonotributo.CanGrow = True
        Me.txtLeyendaFacAMonotributo.Location = New PointU(Unit.Cm(0.22399999999999998R), Unit.Cm(1.7999999999999998R))
        Me.txtLeyendaFacAMonotributo.Name = "txtLeyendaFacAMonotributo"
        Me.txtLeyendaFacAMonotributo.Size = New SizeU(Unit.Cm(7.475R), Unit.Cm(0.8979999999999999R))
        Me.txtLeyendaFacAMonotributo.Style.Font.Bold = True
        Me.txtLeyendaFacAMonotributo.Style.Font.Italic = False
        Me.txtLeyendaFacAMonotributo.Style.Font.Size = Unit.Point(7.0R)
        Me.txtLeyendaFacAMonotributo.Style.Padding.Bottom = Unit.Cm(0.0R)
        Me.txtLeyendaFacAMonotributo.Style.Padding.Top = Unit.Cm(0.0R)
        Me.txtLeyendaFacAMonotributo.Style.TextAlign = HorizontalAlign.Left
        Me.txtLeyendaFacAMonotributo.Style.Visible = True
        Me.txtLeyendaFacAMonotributo.Value = ""
        '
        'rptFacturaEComanda
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "rptGenerico"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New MarginsU(Unit.Cm(0.0R), Unit.Cm(0.0R), Unit.Cm(0.0R), Unit.Cm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New SizeU(Unit.Mm(79.0R), Unit.Mm(297.0R))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Unit.Cm(7.898999999999999R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtNombEmpresa As Telerik.Reporting.TextBox
    Friend WithEvents tbxCajero As Telerik.Reporting.TextBox
    Friend WithEvents tbxCuit As Telerik.Reporting.TextBox
    Friend WithEvents ctbLineas As Telerik.Reporting.Crosstab
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtNroCuit As Telerik.Reporting.TextBox
    Friend WithEvents txtTipoPago As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtCondIVA As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents txtSubTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtIngresosBrutos As Telerik.Reporting.TextBox
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalFactura As Telerik.Reporting.TextBox
    Friend WithEvents txtDireccEmpresa As Telerik.Reporting.TextBox
    Friend WithEvents txtRazonSocial As Telerik.Reporting.TextBox
    Friend WithEvents txtNroIngBrutos As Telerik.Reporting.TextBox
    Friend WithEvents txtCodPostalEmpresa As Telerik.Reporting.TextBox
    Friend WithEvents txtTelefonoEmpresa As Telerik.Reporting.TextBox
    Friend WithEvents txtNroPV As Telerik.Reporting.TextBox
    Friend WithEvents txtHoraFactura As Telerik.Reporting.TextBox
    Friend WithEvents txtNroTicket As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalTipoPago As Telerik.Reporting.TextBox
    Friend WithEvents txtNroCajero As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents txtVtoCAE As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaFactura As Telerik.Reporting.TextBox
    Friend WithEvents txtFacTipo As Telerik.Reporting.TextBox
    Friend WithEvents txtFacTipoCod As Telerik.Reporting.TextBox
    Friend WithEvents txtCliApeYNom As Telerik.Reporting.TextBox
    Friend WithEvents txtCliCondIva As Telerik.Reporting.TextBox
    Friend WithEvents txtCliCuit As Telerik.Reporting.TextBox
    Friend WithEvents ctbIva As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents txtValorNetoSinIva As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents codigoBarra As Telerik.Reporting.Barcode
    Friend WithEvents txtPagos As Telerik.Reporting.TextBox
    Friend WithEvents txtLeyendaArca As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents txtLeyendaFacAMonotributo As Telerik.Reporting.TextBox
End Class
