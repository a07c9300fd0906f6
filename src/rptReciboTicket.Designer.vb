Partial Class rptReciboTicket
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
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.tbxCuit = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbLineas = New Telerik.Reporting.Crosstab()
        Me.txtDescripcion = New Telerik.Reporting.TextBox()
        Me.txtSubTotal = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtImporteLetras = New Telerik.Reporting.TextBox()
        Me.ctbPagos = New Telerik.Reporting.Crosstab()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtTotal = New Telerik.Reporting.TextBox()
        Me.txtImporteTotal = New Telerik.Reporting.TextBox()
        Me.txtNroCuit = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtCopiaComprobante = New Telerik.Reporting.TextBox()
        Me.txtCodLocacidadSuc = New Telerik.Reporting.TextBox()
        Me.txtComprobante = New Telerik.Reporting.TextBox()
        Me.txtRazonSocial = New Telerik.Reporting.TextBox()
        Me.txtMarcaEmpresa = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.txtNombreCliente = New Telerik.Reporting.TextBox()
        Me.txtLegajo = New Telerik.Reporting.TextBox()
        Me.txtDireccionCliente = New Telerik.Reporting.TextBox()
        Me.txtLocalidad = New Telerik.Reporting.TextBox()
        Me.txtCodPostalCliente = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtNroRecibo = New Telerik.Reporting.TextBox()
        Me.txtFecha = New Telerik.Reporting.TextBox()
        Me.txtHora = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'tbxCuit
        '
        Me.tbxCuit.Format = ""
        Me.tbxCuit.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.tbxCuit.Name = "tbxCuit"
        Me.tbxCuit.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.392R))
        Me.tbxCuit.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.tbxCuit.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.tbxCuit.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.tbxCuit.Style.Color = System.Drawing.Color.Black
        Me.tbxCuit.Style.Font.Bold = False
        Me.tbxCuit.Style.Font.Italic = False
        Me.tbxCuit.Style.Font.Name = "Lucida Fax"
        Me.tbxCuit.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tbxCuit.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxCuit.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxCuit.Value = "CUIT:"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.1R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbLineas})
        Me.detail.Name = "detail"
        Me.detail.Style.Font.Name = "Courier New"
        Me.detail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        '
        'ctbLineas
        '
        Me.ctbLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.915R)))
        Me.ctbLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.945R)))
        Me.ctbLineas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.7R)))
        Me.ctbLineas.Body.SetCellContent(0, 0, Me.txtDescripcion)
        Me.ctbLineas.Body.SetCellContent(0, 1, Me.txtSubTotal)
        TableGroup2.Name = "Group3"
        TableGroup3.Name = "Group4"
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup3)
        TableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup1.Name = "ColumnGroup"
        Me.ctbLineas.ColumnGroups.Add(TableGroup1)
        Me.ctbLineas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDescripcion, Me.txtSubTotal})
        Me.ctbLineas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.123R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.ctbLineas.Name = "ctbLineas"
        TableGroup5.Name = "RowGroup"
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Groupings.Add(New Telerik.Reporting.Grouping("=id"))
        TableGroup4.Name = "iddescripcion"
        TableGroup4.Sortings.Add(New Telerik.Reporting.Sorting("=descripcion", Telerik.Reporting.SortDirection.Asc))
        Me.ctbLineas.RowGroups.Add(TableGroup4)
        Me.ctbLineas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.859R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.ctbLineas.Style.Font.Name = "Arial"
        Me.ctbLineas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.915R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.txtDescripcion.Style.Color = System.Drawing.Color.Black
        Me.txtDescripcion.Style.Font.Name = "Lucida Fax"
        Me.txtDescripcion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDescripcion.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDescripcion.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDescripcion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDescripcion.StyleName = ""
        Me.txtDescripcion.Value = "=descripcion"
        '
        'txtSubTotal
        '
        Me.txtSubTotal.Format = "{0:C2}"
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.945R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.txtSubTotal.Style.Color = System.Drawing.Color.Black
        Me.txtSubTotal.Style.Font.Bold = False
        Me.txtSubTotal.Style.Font.Name = "Lucida Fax"
        Me.txtSubTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSubTotal.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtSubTotal.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtSubTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtSubTotal.StyleName = ""
        Me.txtSubTotal.Value = "=importe"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.2R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImporteLetras, Me.ctbPagos, Me.txtTotal, Me.txtImporteTotal})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtImporteLetras
        '
        Me.txtImporteLetras.Format = ""
        Me.txtImporteLetras.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.txtImporteLetras.Name = "txtImporteLetras"
        Me.txtImporteLetras.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.923R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.txtImporteLetras.Style.Color = System.Drawing.Color.Black
        Me.txtImporteLetras.Style.Font.Bold = False
        Me.txtImporteLetras.Style.Font.Italic = False
        Me.txtImporteLetras.Style.Font.Name = "Lucida Fax"
        Me.txtImporteLetras.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImporteLetras.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtImporteLetras.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteLetras.Value = "SON:"
        '
        'ctbPagos
        '
        Me.ctbPagos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.276R)))
        Me.ctbPagos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.567R)))
        Me.ctbPagos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.541R)))
        Me.ctbPagos.Body.SetCellContent(0, 0, Me.TextBox1)
        Me.ctbPagos.Body.SetCellContent(0, 1, Me.TextBox3)
        TableGroup7.Name = "Group3"
        TableGroup8.Name = "Group4"
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.ChildGroups.Add(TableGroup8)
        TableGroup6.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup6.Name = "ColumnGroup"
        Me.ctbPagos.ColumnGroups.Add(TableGroup6)
        Me.ctbPagos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox3})
        Me.ctbPagos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.119R), Telerik.Reporting.Drawing.Unit.Cm(3.2R))
        Me.ctbPagos.Name = "ctbPagos"
        TableGroup10.Name = "RowGroup"
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.Groupings.Add(New Telerik.Reporting.Grouping("=id"))
        TableGroup9.Name = "iddescripcion"
        TableGroup9.Sortings.Add(New Telerik.Reporting.Sorting("=vDescripcionPago", Telerik.Reporting.SortDirection.Asc))
        Me.ctbPagos.RowGroups.Add(TableGroup9)
        Me.ctbPagos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.844R), Telerik.Reporting.Drawing.Unit.Cm(0.541R))
        Me.ctbPagos.Style.Font.Name = "Arial"
        Me.ctbPagos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.276R), Telerik.Reporting.Drawing.Unit.Cm(0.541R))
        Me.TextBox1.Style.Color = System.Drawing.Color.Black
        Me.TextBox1.Style.Font.Name = "Lucida Fax"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox1.StyleName = ""
        Me.TextBox1.Value = "=vDescripcionPago"
        '
        'TextBox3
        '
        Me.TextBox3.Format = "{0:C2}"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.567R), Telerik.Reporting.Drawing.Unit.Cm(0.541R))
        Me.TextBox3.Style.Color = System.Drawing.Color.Black
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Name = "Lucida Fax"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox3.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox3.StyleName = ""
        Me.TextBox3.Value = "=vImportePago"
        '
        'txtTotal
        '
        Me.txtTotal.Format = ""
        Me.txtTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.txtTotal.Style.Color = System.Drawing.Color.Black
        Me.txtTotal.Style.Font.Bold = False
        Me.txtTotal.Style.Font.Italic = False
        Me.txtTotal.Style.Font.Name = "Lucida Fax"
        Me.txtTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotal.Style.Visible = True
        Me.txtTotal.Value = "TOTAL:"
        '
        'txtImporteTotal
        '
        Me.txtImporteTotal.Format = ""
        Me.txtImporteTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.txtImporteTotal.Name = "txtImporteTotal"
        Me.txtImporteTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.563R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.txtImporteTotal.Style.Color = System.Drawing.Color.Black
        Me.txtImporteTotal.Style.Font.Bold = False
        Me.txtImporteTotal.Style.Font.Italic = False
        Me.txtImporteTotal.Style.Font.Name = "Lucida Fax"
        Me.txtImporteTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImporteTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteTotal.Style.Visible = True
        Me.txtImporteTotal.Value = "$ ............"
        '
        'txtNroCuit
        '
        Me.txtNroCuit.Format = ""
        Me.txtNroCuit.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.txtNroCuit.Name = "txtNroCuit"
        Me.txtNroCuit.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.723R), Telerik.Reporting.Drawing.Unit.Cm(0.392R))
        Me.txtNroCuit.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNroCuit.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNroCuit.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNroCuit.Style.Color = System.Drawing.Color.Black
        Me.txtNroCuit.Style.Font.Bold = False
        Me.txtNroCuit.Style.Font.Italic = False
        Me.txtNroCuit.Style.Font.Name = "Lucida Fax"
        Me.txtNroCuit.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNroCuit.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNroCuit.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroCuit.Value = "00000000001"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(9.15R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxCuit, Me.txtCopiaComprobante, Me.txtCodLocacidadSuc, Me.txtNroCuit, Me.txtComprobante, Me.txtRazonSocial, Me.txtMarcaEmpresa, Me.Panel1, Me.Panel2, Me.txtNroRecibo, Me.txtFecha, Me.txtHora})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        '
        'txtCopiaComprobante
        '
        Me.txtCopiaComprobante.Format = ""
        Me.txtCopiaComprobante.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.123R), Telerik.Reporting.Drawing.Unit.Cm(3.35R))
        Me.txtCopiaComprobante.Name = "txtCopiaComprobante"
        Me.txtCopiaComprobante.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtCopiaComprobante.Style.Color = System.Drawing.Color.Black
        Me.txtCopiaComprobante.Style.Font.Bold = False
        Me.txtCopiaComprobante.Style.Font.Italic = False
        Me.txtCopiaComprobante.Style.Font.Name = "Lucida Fax"
        Me.txtCopiaComprobante.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCopiaComprobante.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCopiaComprobante.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCopiaComprobante.Style.Visible = True
        Me.txtCopiaComprobante.Value = "ORIGINAL"
        '
        'txtCodLocacidadSuc
        '
        Me.txtCodLocacidadSuc.Format = ""
        Me.txtCodLocacidadSuc.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.223R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.txtCodLocacidadSuc.Name = "txtCodLocacidadSuc"
        Me.txtCodLocacidadSuc.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.8R), Telerik.Reporting.Drawing.Unit.Cm(0.392R))
        Me.txtCodLocacidadSuc.Style.Color = System.Drawing.Color.Black
        Me.txtCodLocacidadSuc.Style.Font.Bold = False
        Me.txtCodLocacidadSuc.Style.Font.Italic = False
        Me.txtCodLocacidadSuc.Style.Font.Name = "Lucida Fax"
        Me.txtCodLocacidadSuc.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCodLocacidadSuc.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCodLocacidadSuc.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodLocacidadSuc.Value = "CP - LOCALIDAD - PROVINCIA"
        '
        'txtComprobante
        '
        Me.txtComprobante.Format = ""
        Me.txtComprobante.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.123R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.txtComprobante.Name = "txtComprobante"
        Me.txtComprobante.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.768R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtComprobante.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtComprobante.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtComprobante.Style.Color = System.Drawing.Color.Black
        Me.txtComprobante.Style.Font.Bold = False
        Me.txtComprobante.Style.Font.Italic = False
        Me.txtComprobante.Style.Font.Name = "Lucida Fax"
        Me.txtComprobante.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtComprobante.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtComprobante.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtComprobante.Value = "RECIBO"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.Format = ""
        Me.txtRazonSocial.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.823R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRazonSocial.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRazonSocial.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtRazonSocial.Style.Color = System.Drawing.Color.Black
        Me.txtRazonSocial.Style.Font.Bold = False
        Me.txtRazonSocial.Style.Font.Italic = False
        Me.txtRazonSocial.Style.Font.Name = "Lucida Fax"
        Me.txtRazonSocial.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtRazonSocial.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtRazonSocial.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtRazonSocial.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRazonSocial.Value = "Razon Social"
        '
        'txtMarcaEmpresa
        '
        Me.txtMarcaEmpresa.Format = ""
        Me.txtMarcaEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.123R), Telerik.Reporting.Drawing.Unit.Cm(2.65R))
        Me.txtMarcaEmpresa.Name = "txtMarcaEmpresa"
        Me.txtMarcaEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.863R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtMarcaEmpresa.Style.Color = System.Drawing.Color.Black
        Me.txtMarcaEmpresa.Style.Font.Bold = False
        Me.txtMarcaEmpresa.Style.Font.Italic = False
        Me.txtMarcaEmpresa.Style.Font.Name = "Lucida Fax"
        Me.txtMarcaEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMarcaEmpresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMarcaEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMarcaEmpresa.Value = "MARCA EJEMPLO"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNombreCliente, Me.txtLegajo, Me.txtDireccionCliente, Me.txtLocalidad, Me.txtCodPostalCliente})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.163R), Telerik.Reporting.Drawing.Unit.Cm(5.45R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.86R), Telerik.Reporting.Drawing.Unit.Cm(2.9R))
        Me.Panel1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        '
        'txtNombreCliente
        '
        Me.txtNombreCliente.Format = ""
        Me.txtNombreCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.06R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.txtNombreCliente.Name = "txtNombreCliente"
        Me.txtNombreCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.668R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtNombreCliente.Style.Color = System.Drawing.Color.Black
        Me.txtNombreCliente.Style.Font.Bold = False
        Me.txtNombreCliente.Style.Font.Italic = False
        Me.txtNombreCliente.Style.Font.Name = "Lucida Fax"
        Me.txtNombreCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNombreCliente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNombreCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNombreCliente.Style.Visible = True
        Me.txtNombreCliente.TextWrap = False
        Me.txtNombreCliente.Value = "Sr/a: Apellido, nombre"
        '
        'txtLegajo
        '
        Me.txtLegajo.Format = ""
        Me.txtLegajo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.06R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.txtLegajo.Name = "txtLegajo"
        Me.txtLegajo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtLegajo.Style.Color = System.Drawing.Color.Black
        Me.txtLegajo.Style.Font.Bold = False
        Me.txtLegajo.Style.Font.Italic = False
        Me.txtLegajo.Style.Font.Name = "Lucida Fax"
        Me.txtLegajo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtLegajo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtLegajo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLegajo.Style.Visible = True
        Me.txtLegajo.Value = "Legajo"
        '
        'txtDireccionCliente
        '
        Me.txtDireccionCliente.Format = ""
        Me.txtDireccionCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.037R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.txtDireccionCliente.Name = "txtDireccionCliente"
        Me.txtDireccionCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.691R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtDireccionCliente.Style.Color = System.Drawing.Color.Black
        Me.txtDireccionCliente.Style.Font.Bold = False
        Me.txtDireccionCliente.Style.Font.Italic = False
        Me.txtDireccionCliente.Style.Font.Name = "Lucida Fax"
        Me.txtDireccionCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDireccionCliente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDireccionCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDireccionCliente.Style.Visible = True
        Me.txtDireccionCliente.TextWrap = False
        Me.txtDireccionCliente.Value = "Dirección"
        '
        'txtLocalidad
        '
        Me.txtLocalidad.Format = ""
        Me.txtLocalidad.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.06R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.txtLocalidad.Name = "txtLocalidad"
        Me.txtLocalidad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.477R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.txtLocalidad.Style.Color = System.Drawing.Color.Black
        Me.txtLocalidad.Style.Font.Bold = False
        Me.txtLocalidad.Style.Font.Italic = False
        Me.txtLocalidad.Style.Font.Name = "Lucida Fax"
        Me.txtLocalidad.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtLocalidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtLocalidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtLocalidad.Style.Visible = True
        Me.txtLocalidad.Value = "Localidad"
        '
        'txtCodPostalCliente
        '
        Me.txtCodPostalCliente.Format = ""
        Me.txtCodPostalCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.737R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.txtCodPostalCliente.Name = "txtCodPostalCliente"
        Me.txtCodPostalCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.991R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtCodPostalCliente.Style.Color = System.Drawing.Color.Black
        Me.txtCodPostalCliente.Style.Font.Bold = False
        Me.txtCodPostalCliente.Style.Font.Italic = False
        Me.txtCodPostalCliente.Style.Font.Name = "Lucida Fax"
        Me.txtCodPostalCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodPostalCliente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCodPostalCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodPostalCliente.Style.Visible = True
        Me.txtCodPostalCliente.Value = "Cod. Postal"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(8.35R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.909R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Panel2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox2
        '
        Me.TextBox2.Format = ""
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.019R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.89R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox2.Style.Color = System.Drawing.Color.Black
        Me.TextBox2.Style.Font.Bold = False
        Me.TextBox2.Style.Font.Italic = False
        Me.TextBox2.Style.Font.Name = "Lucida Fax"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Style.Visible = True
        Me.TextBox2.Value = " DESCRIPCIÓN                                        IMPORTE"
        '
        'txtNroRecibo
        '
        Me.txtNroRecibo.Format = ""
        Me.txtNroRecibo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.163R), Telerik.Reporting.Drawing.Unit.Cm(4.15R))
        Me.txtNroRecibo.Name = "txtNroRecibo"
        Me.txtNroRecibo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.837R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtNroRecibo.Style.Color = System.Drawing.Color.Black
        Me.txtNroRecibo.Style.Font.Bold = False
        Me.txtNroRecibo.Style.Font.Italic = False
        Me.txtNroRecibo.Style.Font.Name = "Lucida Fax"
        Me.txtNroRecibo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNroRecibo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNroRecibo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroRecibo.Style.Visible = True
        Me.txtNroRecibo.Value = "NRO.:"
        '
        'txtFecha
        '
        Me.txtFecha.Format = ""
        Me.txtFecha.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.1R), Telerik.Reporting.Drawing.Unit.Cm(4.15R))
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.886R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFecha.Style.Color = System.Drawing.Color.Black
        Me.txtFecha.Style.Font.Bold = False
        Me.txtFecha.Style.Font.Italic = False
        Me.txtFecha.Style.Font.Name = "Lucida Fax"
        Me.txtFecha.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFecha.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFecha.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFecha.Style.Visible = True
        Me.txtFecha.Value = "FECHA: 01/01/2020"
        '
        'txtHora
        '
        Me.txtHora.Format = ""
        Me.txtHora.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.1R), Telerik.Reporting.Drawing.Unit.Cm(4.65R))
        Me.txtHora.Name = "txtHora"
        Me.txtHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.609R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtHora.Style.Color = System.Drawing.Color.Black
        Me.txtHora.Style.Font.Bold = False
        Me.txtHora.Style.Font.Italic = False
        Me.txtHora.Style.Font.Name = "Lucida Fax"
        Me.txtHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHora.Style.Visible = True
        Me.txtHora.Value = "HORA:"
        '
        'rptReciboTicket
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "rptGenerico"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(79.0R), Telerik.Reporting.Drawing.Unit.Mm(297.0R))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05R)
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(7.8R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents tbxCuit As Telerik.Reporting.TextBox
    Friend WithEvents ctbLineas As Telerik.Reporting.Crosstab
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtNroCuit As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtCopiaComprobante As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents txtSubTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtComprobante As Telerik.Reporting.TextBox
    Friend WithEvents txtRazonSocial As Telerik.Reporting.TextBox
    Friend WithEvents txtMarcaEmpresa As Telerik.Reporting.TextBox
    Friend WithEvents txtCodLocacidadSuc As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents txtNroRecibo As Telerik.Reporting.TextBox
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents txtHora As Telerik.Reporting.TextBox
    Friend WithEvents txtNombreCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtLegajo As Telerik.Reporting.TextBox
    Friend WithEvents txtDireccionCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtLocalidad As Telerik.Reporting.TextBox
    Friend WithEvents txtCodPostalCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtImporteLetras As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents ctbPagos As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtImporteTotal As Telerik.Reporting.TextBox
End Class
