Partial Class rptEtiquetaPrecioProductosVerduleria
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim CSSCode128 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Crosstab1 = New Telerik.Reporting.Crosstab()
        Me.txtPrecio = New Telerik.Reporting.TextBox()
        Me.txtDescripcion = New Telerik.Reporting.TextBox()
        Me.Barcode1 = New Telerik.Reporting.Barcode()
        Me.txtTituloOferta = New Telerik.Reporting.TextBox()
        Me.txtFechaYCodBarra = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(21.0R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Crosstab1})
        Me.detail.KeepTogether = True
        Me.detail.Name = "detail"
        '
        'Crosstab1
        '
        Me.Crosstab1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(14.0R)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.9R)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(2.9R)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1.9R)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(2.9R)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.9R)))
        Me.Crosstab1.Body.SetCellContent(3, 0, Me.txtPrecio)
        Me.Crosstab1.Body.SetCellContent(2, 0, Me.txtDescripcion)
        Me.Crosstab1.Body.SetCellContent(4, 0, Me.Barcode1)
        Me.Crosstab1.Body.SetCellContent(1, 0, Me.txtTituloOferta)
        Me.Crosstab1.Body.SetCellContent(0, 0, Me.txtFechaYCodBarra)
        tableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("=col"))
        tableGroup1.Name = "ColumnGroup"
        Me.Crosstab1.ColumnGroups.Add(tableGroup1)
        Me.Crosstab1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTituloOferta, Me.txtDescripcion, Me.txtPrecio, Me.Barcode1, Me.txtFechaYCodBarra})
        Me.Crosstab1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.Crosstab1.Name = "Crosstab1"
        tableGroup2.Name = "group"
        tableGroup3.Name = "Group4"
        tableGroup4.Name = "Group3"
        tableGroup5.Name = "Group2"
        tableGroup6.Name = "Group1"
        tableGroup7.ChildGroups.Add(tableGroup2)
        tableGroup7.ChildGroups.Add(tableGroup3)
        tableGroup7.ChildGroups.Add(tableGroup4)
        tableGroup7.ChildGroups.Add(tableGroup5)
        tableGroup7.ChildGroups.Add(tableGroup6)
        tableGroup7.Groupings.Add(New Telerik.Reporting.Grouping("=id"))
        tableGroup7.GroupKeepTogether = True
        tableGroup7.Name = "RowGroup"
        Me.Crosstab1.RowGroups.Add(tableGroup7)
        Me.Crosstab1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.0R), Telerik.Reporting.Drawing.Unit.Cm(9.5R))
        Me.Crosstab1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Crosstab1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.Crosstab1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.Crosstab1.Style.Visible = True
        '
        'txtPrecio
        '
        Me.txtPrecio.Format = "{0:C2}"
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.0R), Telerik.Reporting.Drawing.Unit.Cm(2.9R))
        Me.txtPrecio.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPrecio.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPrecio.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPrecio.Style.Font.Bold = True
        Me.txtPrecio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(60.0R)
        Me.txtPrecio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrecio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecio.StyleName = ""
        Me.txtPrecio.Value = "=precioVenta"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.0R), Telerik.Reporting.Drawing.Unit.Cm(1.9R))
        Me.txtDescripcion.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtDescripcion.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDescripcion.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDescripcion.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDescripcion.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDescripcion.Style.Color = System.Drawing.Color.Black
        Me.txtDescripcion.Style.Font.Bold = True
        Me.txtDescripcion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(25.0R)
        Me.txtDescripcion.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDescripcion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDescripcion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcion.StyleName = ""
        Me.txtDescripcion.Value = "=descripcion"
        '
        'Barcode1
        '
        CSSCode128.ShowText = False
        Me.Barcode1.Encoder = CSSCode128
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Barcode1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.Barcode1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Barcode1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.Barcode1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Barcode1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.Barcode1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.Barcode1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Barcode1.StyleName = ""
        Me.Barcode1.Value = "=cod_bar"
        '
        'txtTituloOferta
        '
        Me.txtTituloOferta.Name = "txtTituloOferta"
        Me.txtTituloOferta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.0R), Telerik.Reporting.Drawing.Unit.Cm(2.9R))
        Me.txtTituloOferta.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTituloOferta.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTituloOferta.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTituloOferta.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTituloOferta.Style.Font.Bold = True
        Me.txtTituloOferta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(60.0R)
        Me.txtTituloOferta.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtTituloOferta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloOferta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloOferta.StyleName = ""
        Me.txtTituloOferta.Value = "OFERTA"
        '
        'txtFechaYCodBarra
        '
        Me.txtFechaYCodBarra.Name = "txtFechaYCodBarra"
        Me.txtFechaYCodBarra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txtFechaYCodBarra.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFechaYCodBarra.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFechaYCodBarra.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFechaYCodBarra.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFechaYCodBarra.Style.Font.Bold = False
        Me.txtFechaYCodBarra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.txtFechaYCodBarra.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtFechaYCodBarra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFechaYCodBarra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaYCodBarra.StyleName = ""
        Me.txtFechaYCodBarra.Value = "=vFechaImpYCodBarra"
        '
        'rptEtiquetaPrecioProductosVerduleria
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "rptEtiquetaPrecioProductosVerduleria"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(29.5R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents txtPrecio As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode
    Friend WithEvents txtTituloOferta As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaYCodBarra As Telerik.Reporting.TextBox
End Class
