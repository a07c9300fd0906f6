Partial Class rptEtiquetaPrecioMayorista
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents txtPrecio As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode
    Friend WithEvents txtFechaYCodBarra As Telerik.Reporting.TextBox
    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Code128Encoder1 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Crosstab1 = New Telerik.Reporting.Crosstab()
        Me.txtPrecio = New Telerik.Reporting.TextBox()
        Me.txtDescripcion = New Telerik.Reporting.TextBox()
        Me.Barcode1 = New Telerik.Reporting.Barcode()
        Me.txtFechaYCodBarra = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(5.0R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Crosstab1})
        Me.detail.KeepTogether = True
        Me.detail.Name = "detail"
        '
        'Crosstab1
        '
        Me.Crosstab1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0R)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4R)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1.2R)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1.4R)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.9R)))
        Me.Crosstab1.Body.SetCellContent(2, 0, Me.txtPrecio)
        Me.Crosstab1.Body.SetCellContent(1, 0, Me.txtDescripcion)
        Me.Crosstab1.Body.SetCellContent(3, 0, Me.Barcode1)
        Me.Crosstab1.Body.SetCellContent(0, 0, Me.txtFechaYCodBarra)
        TableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("=col"))
        TableGroup1.Name = "ColumnGroup"
        Me.Crosstab1.ColumnGroups.Add(TableGroup1)
        Me.Crosstab1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFechaYCodBarra, Me.txtDescripcion, Me.txtPrecio, Me.Barcode1})
        Me.Crosstab1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.Crosstab1.Name = "Crosstab1"
        TableGroup3.Name = "Group4"
        TableGroup4.Name = "Group3"
        TableGroup5.Name = "Group2"
        TableGroup6.Name = "Group1"
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.ChildGroups.Add(TableGroup4)
        TableGroup2.ChildGroups.Add(TableGroup5)
        TableGroup2.ChildGroups.Add(TableGroup6)
        TableGroup2.Groupings.Add(New Telerik.Reporting.Grouping("=id"))
        TableGroup2.GroupKeepTogether = True
        TableGroup2.Name = "RowGroup"
        Me.Crosstab1.RowGroups.Add(TableGroup2)
        Me.Crosstab1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(3.9R))
        Me.Crosstab1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.Crosstab1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.Crosstab1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.Crosstab1.Style.Visible = True
        '
        'txtPrecio
        '
        Me.txtPrecio.Format = "{0:C2}"
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.txtPrecio.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrecio.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrecio.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPrecio.Style.Font.Bold = True
        Me.txtPrecio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(20.0R)
        Me.txtPrecio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrecio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecio.StyleName = ""
        Me.txtPrecio.Value = "=precioVenta"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.txtDescripcion.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtDescripcion.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDescripcion.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDescripcion.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDescripcion.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDescripcion.Style.Color = System.Drawing.Color.Black
        Me.txtDescripcion.Style.Font.Bold = True
        Me.txtDescripcion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtDescripcion.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDescripcion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDescripcion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcion.StyleName = ""
        Me.txtDescripcion.Value = "=descripcion"
        '
        'Barcode1
        '
        Me.Barcode1.Encoder = Code128Encoder1
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Barcode1.Stretch = False
        Me.Barcode1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Barcode1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Barcode1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Barcode1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Barcode1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Barcode1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.Barcode1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.Barcode1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Barcode1.StyleName = ""
        Me.Barcode1.Value = "=cod_bar_prov"
        '
        'txtFechaYCodBarra
        '
        Me.txtFechaYCodBarra.Name = "txtFechaYCodBarra"
        Me.txtFechaYCodBarra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFechaYCodBarra.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFechaYCodBarra.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFechaYCodBarra.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFechaYCodBarra.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFechaYCodBarra.Style.Font.Bold = False
        Me.txtFechaYCodBarra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFechaYCodBarra.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtFechaYCodBarra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFechaYCodBarra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaYCodBarra.StyleName = ""
        Me.txtFechaYCodBarra.Value = "=vFechaImpYCodBarra"
        '
        'rptEtiquetaPrecioMayorista
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "rptEtiquetaPrecioProductosVerduleria"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(20.8R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
