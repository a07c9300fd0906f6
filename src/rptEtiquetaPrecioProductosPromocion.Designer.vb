Partial Class rptEtiquetaPrecioProductosPromocion
    Inherits Telerik.Reporting.Report

    'NOTA: el Diseñador necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador.
    'No lo modifique con el editor de código.
    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Code128Encoder1 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Crosstab1 = New Telerik.Reporting.Crosstab()
        Me.txTituloPrecio = New Telerik.Reporting.TextBox()
        Me.txtNombrePromocion = New Telerik.Reporting.TextBox()
        Me.txtDescripcion = New Telerik.Reporting.TextBox()
        Me.Barcode2 = New Telerik.Reporting.Barcode()
        Me.txtPrecioVenta = New Telerik.Reporting.TextBox()
        Me.txtPrecioPromocion = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(8.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Crosstab1})
        Me.detail.KeepTogether = True
        Me.detail.Name = "detail"
        '
        'Crosstab1
        '
        Me.Crosstab1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.47R)))
        Me.Crosstab1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.53R)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3R)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1R)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.7R)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3R)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.9R)))
        Me.Crosstab1.Body.SetCellContent(3, 0, Me.txTituloPrecio)
        Me.Crosstab1.Body.SetCellContent(3, 1, Me.txtNombrePromocion)
        Me.Crosstab1.Body.SetCellContent(1, 0, Me.txtDescripcion, 1, 2)
        Me.Crosstab1.Body.SetCellContent(2, 0, Me.Barcode2, 1, 2)
        Me.Crosstab1.Body.SetCellContent(4, 0, Me.txtPrecioVenta)
        Me.Crosstab1.Body.SetCellContent(4, 1, Me.txtPrecioPromocion)
        Me.Crosstab1.Body.SetCellContent(0, 0, Me.TextBox1, 1, 2)
        TableGroup2.Name = "group1"
        TableGroup3.Name = "group"
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup3)
        TableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("=col"))
        TableGroup1.Name = "ColumnGroup"
        Me.Crosstab1.ColumnGroups.Add(TableGroup1)
        Me.Crosstab1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.txtDescripcion, Me.Barcode2, Me.txTituloPrecio, Me.txtNombrePromocion, Me.txtPrecioVenta, Me.txtPrecioPromocion})
        Me.Crosstab1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Crosstab1.Name = "Crosstab1"
        TableGroup4.Name = "group3"
        TableGroup5.Name = "Group3"
        TableGroup6.Name = "Group2"
        TableGroup7.Name = "group2"
        TableGroup8.Name = "Group1"
        TableGroup9.ChildGroups.Add(TableGroup4)
        TableGroup9.ChildGroups.Add(TableGroup5)
        TableGroup9.ChildGroups.Add(TableGroup6)
        TableGroup9.ChildGroups.Add(TableGroup7)
        TableGroup9.ChildGroups.Add(TableGroup8)
        TableGroup9.Groupings.Add(New Telerik.Reporting.Grouping("=id"))
        TableGroup9.GroupKeepTogether = True
        TableGroup9.Name = "RowGroup"
        Me.Crosstab1.RowGroups.Add(TableGroup9)
        Me.Crosstab1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(3.2R))
        Me.Crosstab1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Crosstab1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.Crosstab1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.Crosstab1.Style.Visible = True
        '
        'txTituloPrecio
        '
        Me.txTituloPrecio.Name = "txTituloPrecio"
        Me.txTituloPrecio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.47R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txTituloPrecio.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txTituloPrecio.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txTituloPrecio.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txTituloPrecio.Style.Font.Bold = True
        Me.txTituloPrecio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txTituloPrecio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txTituloPrecio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txTituloPrecio.StyleName = ""
        Me.txTituloPrecio.Value = "=colTxtPrecio"
        '
        'txtNombrePromocion
        '
        Me.txtNombrePromocion.Name = "txtNombrePromocion"
        Me.txtNombrePromocion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.53R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtNombrePromocion.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtNombrePromocion.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtNombrePromocion.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtNombrePromocion.Style.Font.Bold = True
        Me.txtNombrePromocion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNombrePromocion.Style.Font.Underline = False
        Me.txtNombrePromocion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNombrePromocion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNombrePromocion.StyleName = ""
        Me.txtNombrePromocion.Value = "=nombrePromocion"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.txtDescripcion.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtDescripcion.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtDescripcion.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtDescripcion.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDescripcion.Style.Font.Bold = True
        Me.txtDescripcion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtDescripcion.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDescripcion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDescripcion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcion.StyleName = ""
        Me.txtDescripcion.Value = "=descripcion"
        '
        'Barcode2
        '
        Code128Encoder1.ShowText = False
        Me.Barcode2.Encoder = Code128Encoder1
        Me.Barcode2.Name = "Barcode2"
        Me.Barcode2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Barcode2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Barcode2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Barcode2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Barcode2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Barcode2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.Barcode2.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.Barcode2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Barcode2.StyleName = ""
        Me.Barcode2.Value = "=cod_bar"
        '
        'txtPrecioVenta
        '
        Me.txtPrecioVenta.Format = "{0:C2}"
        Me.txtPrecioVenta.Name = "txtPrecioVenta"
        Me.txtPrecioVenta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.47R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txtPrecioVenta.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtPrecioVenta.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtPrecioVenta.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtPrecioVenta.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPrecioVenta.Style.Font.Bold = True
        Me.txtPrecioVenta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.txtPrecioVenta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrecioVenta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecioVenta.StyleName = ""
        Me.txtPrecioVenta.Value = "=precioVenta"
        '
        'txtPrecioPromocion
        '
        Me.txtPrecioPromocion.Format = "{0:C2}"
        Me.txtPrecioPromocion.Name = "txtPrecioPromocion"
        Me.txtPrecioPromocion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.53R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txtPrecioPromocion.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtPrecioPromocion.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtPrecioPromocion.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtPrecioPromocion.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPrecioPromocion.Style.Font.Bold = True
        Me.txtPrecioPromocion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.txtPrecioPromocion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrecioPromocion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecioPromocion.StyleName = ""
        Me.txtPrecioPromocion.Value = "=precioPromocion"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.TextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.StyleName = ""
        Me.TextBox1.Value = "=vFechaImpYCodBarra"
        '
        'rptEtiquetaPrecioProductos
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "rptEtiquetaPrecioProductos"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(20.8R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents txTituloPrecio As Telerik.Reporting.TextBox
    Friend WithEvents txtNombrePromocion As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents Barcode2 As Telerik.Reporting.Barcode
    Friend WithEvents txtPrecioVenta As Telerik.Reporting.TextBox
    Friend WithEvents txtPrecioPromocion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
End Class
