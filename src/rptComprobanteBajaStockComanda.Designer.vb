Partial Class rptComprobanteBajaStockComanda

    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.txtTitCant = New Telerik.Reporting.TextBox()
        Me.txtTitProducto = New Telerik.Reporting.TextBox()
        Me.txtTitConcepto = New Telerik.Reporting.TextBox()
        Me.txtTitSubtotal = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.tblProductos = New Telerik.Reporting.Table()
        Me.txtCant = New Telerik.Reporting.TextBox()
        Me.txtProducto = New Telerik.Reporting.TextBox()
        Me.txtConcepto = New Telerik.Reporting.TextBox()
        Me.txtSubtotal = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtTotalProductos = New Telerik.Reporting.TextBox()
        Me.txtTotal = New Telerik.Reporting.TextBox()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtTitulo = New Telerik.Reporting.TextBox()
        Me.txtNoValido = New Telerik.Reporting.TextBox()
        Me.txtRazonSocial = New Telerik.Reporting.TextBox()
        Me.txtSucursal = New Telerik.Reporting.TextBox()
        Me.lblNro = New Telerik.Reporting.TextBox()
        Me.txtNroComprobante = New Telerik.Reporting.TextBox()
        Me.lblFecha = New Telerik.Reporting.TextBox()
        Me.txtFecha = New Telerik.Reporting.TextBox()
        Me.lblEntidad = New Telerik.Reporting.TextBox()
        Me.txtEntidad = New Telerik.Reporting.TextBox()
        Me.lblUsuario = New Telerik.Reporting.TextBox()
        Me.txtUsuario = New Telerik.Reporting.TextBox()
        Me.txtObservacion = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'txtTitCant
        '
        Me.txtTitCant.Name = "txtTitCant"
        Me.txtTitCant.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtTitCant.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTitCant.Style.Font.Bold = True
        Me.txtTitCant.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitCant.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitCant.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitCant.Value = "Cant."
        '
        'txtTitProducto
        '
        Me.txtTitProducto.Name = "txtTitProducto"
        Me.txtTitProducto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtTitProducto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTitProducto.Style.Font.Bold = True
        Me.txtTitProducto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitProducto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitProducto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitProducto.Value = "Producto"
        '
        'txtTitConcepto
        '
        Me.txtTitConcepto.Name = "txtTitConcepto"
        Me.txtTitConcepto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtTitConcepto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTitConcepto.Style.Font.Bold = True
        Me.txtTitConcepto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitConcepto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitConcepto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitConcepto.Value = "Concepto"
        '
        'txtTitSubtotal
        '
        Me.txtTitSubtotal.Name = "txtTitSubtotal"
        Me.txtTitSubtotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtTitSubtotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTitSubtotal.Style.Font.Bold = True
        Me.txtTitSubtotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitSubtotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitSubtotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitSubtotal.Value = "Subtotal"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.1R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tblProductos})
        Me.detail.Name = "detail"
        '
        'tblProductos
        '
        Me.tblProductos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.tblProductos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.3R)))
        Me.tblProductos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.tblProductos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.tblProductos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.45R)))
        Me.tblProductos.Body.SetCellContent(0, 0, Me.txtCant)
        Me.tblProductos.Body.SetCellContent(0, 1, Me.txtProducto)
        Me.tblProductos.Body.SetCellContent(0, 2, Me.txtConcepto)
        Me.tblProductos.Body.SetCellContent(0, 3, Me.txtSubtotal)
        TableGroup1.Name = "grpCant"
        TableGroup1.ReportItem = Me.txtTitCant
        Me.tblProductos.ColumnGroups.Add(TableGroup1)
        TableGroup2.Name = "grpProducto"
        TableGroup2.ReportItem = Me.txtTitProducto
        Me.tblProductos.ColumnGroups.Add(TableGroup2)
        TableGroup3.Name = "grpConcepto"
        TableGroup3.ReportItem = Me.txtTitConcepto
        Me.tblProductos.ColumnGroups.Add(TableGroup3)
        TableGroup4.Name = "grpSubtotal"
        TableGroup4.ReportItem = Me.txtTitSubtotal
        Me.tblProductos.ColumnGroups.Add(TableGroup4)
        Me.tblProductos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCant, Me.txtProducto, Me.txtConcepto, Me.txtSubtotal, Me.txtTitCant, Me.txtTitProducto, Me.txtTitConcepto, Me.txtTitSubtotal})
        Me.tblProductos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.tblProductos.Name = "tblProductos"
        TableGroup5.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup5.Name = "grpDetalle"
        Me.tblProductos.RowGroups.Add(TableGroup5)
        Me.tblProductos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.tblProductos.Style.Font.Name = "Arial"
        Me.tblProductos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        '
        'txtCant
        '
        Me.txtCant.CanGrow = True
        Me.txtCant.Format = "{0:G29}"
        Me.txtCant.Name = "txtCant"
        Me.txtCant.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtCant.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCant.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCant.Style.Font.Bold = False
        Me.txtCant.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCant.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.05R)
        Me.txtCant.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.05R)
        Me.txtCant.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCant.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCant.Value = "=cant"
        '
        'txtProducto
        '
        Me.txtProducto.CanGrow = True
        Me.txtProducto.Name = "txtProducto"
        Me.txtProducto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtProducto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtProducto.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtProducto.Style.Font.Bold = False
        Me.txtProducto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtProducto.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.05R)
        Me.txtProducto.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.05R)
        Me.txtProducto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtProducto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtProducto.Value = "=producto"
        '
        'txtConcepto
        '
        Me.txtConcepto.CanGrow = True
        Me.txtConcepto.Name = "txtConcepto"
        Me.txtConcepto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtConcepto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtConcepto.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtConcepto.Style.Font.Bold = False
        Me.txtConcepto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtConcepto.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.05R)
        Me.txtConcepto.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.05R)
        Me.txtConcepto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtConcepto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtConcepto.Value = "=concepto"
        '
        'txtSubtotal
        '
        Me.txtSubtotal.CanGrow = True
        Me.txtSubtotal.Format = "{0:C2}"
        Me.txtSubtotal.Name = "txtSubtotal"
        Me.txtSubtotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtSubtotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtSubtotal.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtSubtotal.Style.Font.Bold = False
        Me.txtSubtotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtSubtotal.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.05R)
        Me.txtSubtotal.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.05R)
        Me.txtSubtotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubtotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotal.Value = "=subtotal"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotalProductos, Me.txtTotal, Me.txtImpresion})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtTotalProductos
        '
        Me.txtTotalProductos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.txtTotalProductos.Name = "txtTotalProductos"
        Me.txtTotalProductos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtTotalProductos.Style.Font.Bold = True
        Me.txtTotalProductos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTotalProductos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTotalProductos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalProductos.Value = ""
        '
        'txtTotal
        '
        Me.txtTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTotal.Style.Font.Bold = True
        Me.txtTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotal.Value = ""
        '
        'txtImpresion
        '
        Me.txtImpresion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(1.15R))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.txtImpresion.Style.Font.Bold = False
        Me.txtImpresion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtImpresion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImpresion.Value = ""
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.CanShrink = True
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.3R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.txtNoValido, Me.txtRazonSocial, Me.txtSucursal, Me.lblNro, Me.txtNroComprobante, Me.lblFecha, Me.txtFecha, Me.lblEntidad, Me.txtEntidad, Me.lblUsuario, Me.txtUsuario, Me.txtObservacion})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitulo.Style.Font.Bold = True
        Me.txtTitulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo.Value = "Baja Stock"
        '
        'txtNoValido
        '
        Me.txtNoValido.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.txtNoValido.Name = "txtNoValido"
        Me.txtNoValido.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtNoValido.Style.Font.Bold = False
        Me.txtNoValido.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNoValido.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNoValido.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNoValido.Value = "Documento no válido como factura"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.CanGrow = True
        Me.txtRazonSocial.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtRazonSocial.Style.Font.Bold = True
        Me.txtRazonSocial.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRazonSocial.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtRazonSocial.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRazonSocial.Value = ""
        '
        'txtSucursal
        '
        Me.txtSucursal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txtSucursal.Name = "txtSucursal"
        Me.txtSucursal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtSucursal.Style.Font.Bold = False
        Me.txtSucursal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtSucursal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSucursal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSucursal.Value = ""
        '
        'lblNro
        '
        Me.lblNro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.lblNro.Name = "lblNro"
        Me.lblNro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.lblNro.Style.Font.Bold = True
        Me.lblNro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.lblNro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblNro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblNro.Value = "Nro.:"
        '
        'txtNroComprobante
        '
        Me.txtNroComprobante.CanGrow = True
        Me.txtNroComprobante.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.txtNroComprobante.Name = "txtNroComprobante"
        Me.txtNroComprobante.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtNroComprobante.Style.Font.Bold = False
        Me.txtNroComprobante.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.txtNroComprobante.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNroComprobante.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroComprobante.Value = ""
        '
        'lblFecha
        '
        Me.lblFecha.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.lblFecha.Style.Font.Bold = True
        Me.lblFecha.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.lblFecha.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblFecha.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblFecha.Value = "Fecha:"
        '
        'txtFecha
        '
        Me.txtFecha.CanGrow = True
        Me.txtFecha.Format = "{0:d}"
        Me.txtFecha.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFecha.Style.Font.Bold = False
        Me.txtFecha.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.txtFecha.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFecha.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFecha.Value = ""
        '
        'lblEntidad
        '
        Me.lblEntidad.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.lblEntidad.Name = "lblEntidad"
        Me.lblEntidad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.lblEntidad.Style.Font.Bold = True
        Me.lblEntidad.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.lblEntidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblEntidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblEntidad.Value = "Entidad:"
        '
        'txtEntidad
        '
        Me.txtEntidad.CanGrow = True
        Me.txtEntidad.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.txtEntidad.Name = "txtEntidad"
        Me.txtEntidad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtEntidad.Style.Font.Bold = False
        Me.txtEntidad.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.txtEntidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEntidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEntidad.Value = ""
        '
        'lblUsuario
        '
        Me.lblUsuario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(3.2R))
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.lblUsuario.Style.Font.Bold = True
        Me.lblUsuario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.lblUsuario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblUsuario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblUsuario.Value = "Usuario:"
        '
        'txtUsuario
        '
        Me.txtUsuario.CanGrow = True
        Me.txtUsuario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(3.2R))
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtUsuario.Style.Font.Bold = False
        Me.txtUsuario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.txtUsuario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtUsuario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtUsuario.Value = ""
        '
        'txtObservacion
        '
        Me.txtObservacion.CanGrow = True
        Me.txtObservacion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.txtObservacion.Name = "txtObservacion"
        Me.txtObservacion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtObservacion.Style.Font.Bold = False
        Me.txtObservacion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.txtObservacion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtObservacion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtObservacion.Value = ""
        '
        'rptComprobanteBajaStockComanda
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "rptComprobanteBajaStockComanda"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(79.0R), Telerik.Reporting.Drawing.Unit.Mm(297.0R))
        Me.Style.Font.Name = "Arial"
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(7.3R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents tblProductos As Telerik.Reporting.Table
    Friend WithEvents txtTitCant As Telerik.Reporting.TextBox
    Friend WithEvents txtTitProducto As Telerik.Reporting.TextBox
    Friend WithEvents txtTitConcepto As Telerik.Reporting.TextBox
    Friend WithEvents txtTitSubtotal As Telerik.Reporting.TextBox
    Friend WithEvents txtCant As Telerik.Reporting.TextBox
    Friend WithEvents txtProducto As Telerik.Reporting.TextBox
    Friend WithEvents txtConcepto As Telerik.Reporting.TextBox
    Friend WithEvents txtSubtotal As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalProductos As Telerik.Reporting.TextBox
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtNoValido As Telerik.Reporting.TextBox
    Friend WithEvents txtRazonSocial As Telerik.Reporting.TextBox
    Friend WithEvents txtSucursal As Telerik.Reporting.TextBox
    Friend WithEvents lblNro As Telerik.Reporting.TextBox
    Friend WithEvents txtNroComprobante As Telerik.Reporting.TextBox
    Friend WithEvents lblFecha As Telerik.Reporting.TextBox
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents lblEntidad As Telerik.Reporting.TextBox
    Friend WithEvents txtEntidad As Telerik.Reporting.TextBox
    Friend WithEvents lblUsuario As Telerik.Reporting.TextBox
    Friend WithEvents txtUsuario As Telerik.Reporting.TextBox
    Friend WithEvents txtObservacion As Telerik.Reporting.TextBox
End Class
