Partial Class subReportePedidoPribeVex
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
        Me.txtColProducto = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.txtX = New Telerik.Reporting.TextBox()
        Me.txtFechaCreacion = New Telerik.Reporting.TextBox()
        Me.txtNroPedido = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtComprobante = New Telerik.Reporting.TextBox()
        Me.txtDatosEmpresa = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtObservaciones = New Telerik.Reporting.TextBox()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.txtCuiODni = New Telerik.Reporting.TextBox()
        Me.txtDomicilio = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctrPedido = New Telerik.Reporting.Crosstab()
        Me.txtDescripcionProd = New Telerik.Reporting.TextBox()
        Me.txtPrecio = New Telerik.Reporting.TextBox()
        Me.txtTotalLinea = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtTotal = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.txtPiePagina = New Telerik.Reporting.TextBox()
        Me.txtCantidad = New Telerik.Reporting.TextBox()
        Me.txtArticulos = New Telerik.Reporting.TextBox()
        Me.txtFormaPagoTit = New Telerik.Reporting.TextBox()
        Me.txtFormasPago = New Telerik.Reporting.TextBox()
        Me.txtOE = New Telerik.Reporting.TextBox()
        Me.txtDetallePromocion = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtFechaImpresion = New Telerik.Reporting.TextBox()
        Me.pnlCliente = New Telerik.Reporting.Panel()
        Me.txtTitDni = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txtVendedor = New Telerik.Reporting.TextBox()
        Me.txtVendedorApeyNomb = New Telerik.Reporting.TextBox()
        Me.txtChofer = New Telerik.Reporting.TextBox()
        Me.txtChoferApeyNom = New Telerik.Reporting.TextBox()
        Me.txtEsCopia = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.txtColProducto.Name = "txtColProducto"
        Me.txtColProducto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.954R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtColProducto.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtColProducto.Style.Font.Bold = True
        Me.txtColProducto.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.txtColProducto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColProducto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColProducto.StyleName = ""
        Me.txtColProducto.Value = "Producto"
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.57R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.StyleName = ""
        Me.TextBox1.Value = "P/U"
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.933R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.StyleName = ""
        Me.TextBox2.Value = "Bonif."
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.796R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.StyleName = ""
        Me.TextBox24.Value = "SubTotal"
        Me.TextBox15.Format = ""
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.489R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "=cantidad"
        Me.txtX.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.1R), Telerik.Reporting.Drawing.Unit.Cm(0.329R))
        Me.txtX.Name = "txtX"
        Me.txtX.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(1.241R))
        Me.txtX.Style.Font.Bold = True
        Me.txtX.Style.Font.Italic = False
        Me.txtX.Style.Font.Name = "Calibri"
        Me.txtX.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(30.0R)
        Me.txtX.Style.Font.Strikeout = False
        Me.txtX.Style.Font.Underline = False
        Me.txtX.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtX.Value = "X"
        Me.txtFechaCreacion.Format = "{0:d}"
        Me.txtFechaCreacion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.636R), Telerik.Reporting.Drawing.Unit.Cm(1.559R))
        Me.txtFechaCreacion.Name = "txtFechaCreacion"
        Me.txtFechaCreacion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.206R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtFechaCreacion.Style.Font.Name = "Calibri Light"
        Me.txtFechaCreacion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFechaCreacion.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtFechaCreacion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFechaCreacion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaCreacion.Value = "99/99/9999 99:99"
        Me.txtNroPedido.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.636R), Telerik.Reporting.Drawing.Unit.Cm(0.892R))
        Me.txtNroPedido.Name = "txtNroPedido"
        Me.txtNroPedido.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.206R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtNroPedido.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNroPedido.Style.Font.Bold = True
        Me.txtNroPedido.Style.Font.Name = "Calibri Light"
        Me.txtNroPedido.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNroPedido.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtNroPedido.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtNroPedido.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroPedido.Value = "9999-99999999"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.029R), Telerik.Reporting.Drawing.Unit.Cm(1.559R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.607R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Calibri"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Fecha:"
        Me.txtComprobante.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.7R), Telerik.Reporting.Drawing.Unit.Cm(0.892R))
        Me.txtComprobante.Name = "txtComprobante"
        Me.txtComprobante.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.936R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtComprobante.Style.Font.Bold = True
        Me.txtComprobante.Style.Font.Name = "Calibri"
        Me.txtComprobante.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtComprobante.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtComprobante.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtComprobante.Value = "Pedido Nro."
        Me.txtDatosEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.089R), Telerik.Reporting.Drawing.Unit.Cm(2.7R))
        Me.txtDatosEmpresa.Name = "txtDatosEmpresa"
        Me.txtDatosEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.911R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.txtDatosEmpresa.Style.Font.Name = "Calibri"
        Me.txtDatosEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDatosEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtDatosEmpresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDatosEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDatosEmpresa.Value = ""
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.921R), Telerik.Reporting.Drawing.Unit.Cm(2.7R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtObservaciones.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.763R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.txtObservaciones.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtObservaciones.Style.Font.Name = "Calibri"
        Me.txtObservaciones.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtObservaciones.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtObservaciones.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtObservaciones.Value = "=observaciones"
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.31R), Telerik.Reporting.Drawing.Unit.Cm(0.239R))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.624R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCliente.Style.Font.Name = "Calibri"
        Me.txtCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCliente.Value = ""
        Me.txtCuiODni.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.721R), Telerik.Reporting.Drawing.Unit.Cm(0.239R))
        Me.txtCuiODni.Name = "txtCuiODni"
        Me.txtCuiODni.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCuiODni.Style.Font.Name = "Calibri"
        Me.txtCuiODni.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCuiODni.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCuiODni.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCuiODni.Value = ""
        Me.txtDomicilio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.721R), Telerik.Reporting.Drawing.Unit.Cm(0.839R))
        Me.txtDomicilio.Name = "txtDomicilio"
        Me.txtDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.799R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDomicilio.Style.Font.Name = "Calibri"
        Me.txtDomicilio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtDomicilio.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDomicilio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDomicilio.Value = ""
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.021R), Telerik.Reporting.Drawing.Unit.Cm(0.239R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.289R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Name = "Calibri"
        Me.TextBox11.Style.Font.Underline = False
        Me.TextBox11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "Cliente:"
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctrPedido})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.ctrPedido.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.954R)))
        Me.ctrPedido.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.57R)))
        Me.ctrPedido.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.933R)))
        Me.ctrPedido.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.796R)))
        Me.ctrPedido.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctrPedido.Body.SetCellContent(0, 0, Me.txtDescripcionProd)
        Me.ctrPedido.Body.SetCellContent(0, 1, Me.txtPrecio)
        Me.ctrPedido.Body.SetCellContent(0, 3, Me.txtTotalLinea)
        Me.ctrPedido.Body.SetCellContent(0, 2, Me.TextBox7)
        TableGroup3.Name = "group2"
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.Name = "group14"
        TableGroup2.ReportItem = Me.txtColProducto
        TableGroup5.Name = "group7"
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Name = "group15"
        TableGroup4.ReportItem = Me.TextBox1
        TableGroup7.Name = "group1"
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Name = "group"
        TableGroup6.ReportItem = Me.TextBox2
        TableGroup9.Name = "group18"
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Name = "group17"
        TableGroup8.ReportItem = Me.TextBox24
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup4)
        TableGroup1.ChildGroups.Add(TableGroup6)
        TableGroup1.ChildGroups.Add(TableGroup8)
        TableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup1.Name = "columnGroup"
        Me.ctrPedido.ColumnGroups.Add(TableGroup1)
        Me.ctrPedido.Corner.SetCellContent(0, 0, Me.TextBox28)
        Me.ctrPedido.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox28, Me.txtDescripcionProd, Me.txtPrecio, Me.TextBox7, Me.txtTotalLinea, Me.txtColProducto, Me.TextBox1, Me.TextBox2, Me.TextBox24, Me.TextBox15})
        Me.ctrPedido.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.092R))
        Me.ctrPedido.Name = "ctrPedido"
        TableGroup10.Groupings.Add(New Telerik.Reporting.Grouping("=id"))
        TableGroup10.Name = "rowGroup1"
        TableGroup10.ReportItem = Me.TextBox15
        Me.ctrPedido.RowGroups.Add(TableGroup10)
        Me.ctrPedido.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.742R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.ctrPedido.Style.Font.Name = "Calibri"
        Me.ctrPedido.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcionProd.Name = "txtDescripcionProd"
        Me.txtDescripcionProd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.954R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDescripcionProd.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDescripcionProd.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDescripcionProd.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcionProd.Value = "=descripcion"
        Me.txtPrecio.Format = "{0:C2}"
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.57R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPrecio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPrecio.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtPrecio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecio.StyleName = ""
        Me.txtPrecio.Value = "=precio"
        Me.txtTotalLinea.Format = "{0:C2}"
        Me.txtTotalLinea.Name = "txtTotalLinea"
        Me.txtTotalLinea.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.796R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTotalLinea.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTotalLinea.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtTotalLinea.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalLinea.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalLinea.StyleName = ""
        Me.txtTotalLinea.Value = "=v_Subtotal"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.933R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "=bonificacion"
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.489R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox28.Style.Font.Bold = True
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "Cant."
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.021R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotal, Me.TextBox4, Me.txtObservaciones, Me.TextBox5, Me.TextBox9, Me.txtPiePagina, Me.txtCantidad, Me.txtArticulos, Me.txtFormaPagoTit, Me.txtFormasPago, Me.txtOE, Me.txtDetallePromocion})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.ReportFooterSection1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotal.Format = "{0:C2}"
        Me.txtTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.636R), Telerik.Reporting.Drawing.Unit.Cm(0.165R))
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.206R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.txtTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotal.Style.Font.Bold = True
        Me.txtTotal.Style.Font.Name = "Calibri"
        Me.txtTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotal.Value = "$999.999,99"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.226R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.41R), Telerik.Reporting.Drawing.Unit.Cm(0.63R))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Name = "Calibri"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Total:"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.TextBox5.Name = "TextBox7"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.441R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Name = "Calibri"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Observaciones:"
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.159R), Telerik.Reporting.Drawing.Unit.Cm(3.8R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.763R), Telerik.Reporting.Drawing.Unit.Cm(0.221R))
        Me.TextBox9.Style.BorderColor.Top = System.Drawing.Color.DimGray
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox9.Style.Font.Italic = False
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.TextBox9.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox9.Value = ""
        Me.txtPiePagina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.txtPiePagina.Name = "txtPiePagina"
        Me.txtPiePagina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtPiePagina.Style.Font.Bold = False
        Me.txtPiePagina.Style.Font.Name = "Calibri"
        Me.txtPiePagina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtPiePagina.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtPiePagina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPiePagina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtPiePagina.Value = ""
        Me.txtCantidad.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.921R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtCantidad.Style.Font.Bold = True
        Me.txtCantidad.Style.Font.Name = "Calibri"
        Me.txtCantidad.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtCantidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCantidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCantidad.Value = "Bultos:"
        Me.txtArticulos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtArticulos.Name = "txtArticulos"
        Me.txtArticulos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.921R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtArticulos.Style.Font.Bold = True
        Me.txtArticulos.Style.Font.Name = "Calibri"
        Me.txtArticulos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtArticulos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtArticulos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtArticulos.Value = "Articulos:"
        Me.txtFormaPagoTit.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtFormaPagoTit.Name = "txtFormaPagoTit"
        Me.txtFormaPagoTit.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.78R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFormaPagoTit.Style.Font.Bold = True
        Me.txtFormaPagoTit.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFormaPagoTit.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFormaPagoTit.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFormaPagoTit.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtFormaPagoTit.Value = "Formas de Pago:"
        Me.txtFormasPago.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFormasPago.Name = "txtFormasPago"
        Me.txtFormasPago.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.226R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.txtFormasPago.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.5R)
        Me.txtFormasPago.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFormasPago.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtFormasPago.Value = ""
        Me.txtOE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.4R), Telerik.Reporting.Drawing.Unit.Cm(2.7R))
        Me.txtOE.Name = "txtOE"
        Me.txtOE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.442R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtOE.Style.Font.Bold = True
        Me.txtOE.Style.Font.Italic = True
        Me.txtOE.Style.Font.Name = "Calibri"
        Me.txtOE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.5R)
        Me.txtOE.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtOE.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtOE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtOE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtOE.Value = "(Generado con Entrega Posterior)"
        Me.txtDetallePromocion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txtDetallePromocion.Name = "txtDetallePromocion"
        Me.txtDetallePromocion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDetallePromocion.Style.Font.Bold = True
        Me.txtDetallePromocion.Style.Font.Name = "Calibri"
        Me.txtDetallePromocion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtDetallePromocion.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtDetallePromocion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDetallePromocion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDetallePromocion.Value = ""
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.3R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox3, Me.txtComprobante, Me.txtX, Me.txtFechaCreacion, Me.txtNroPedido, Me.txtFechaImpresion, Me.pnlCliente, Me.txtVendedor, Me.txtVendedorApeyNomb, Me.txtChofer, Me.txtChoferApeyNom, Me.txtDatosEmpresa, Me.txtEsCopia})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFechaImpresion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.4R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtFechaImpresion.Name = "txtFechaImpresion"
        Me.txtFechaImpresion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.4R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFechaImpresion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFechaImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFechaImpresion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaImpresion.Value = "10/10/2015 20:30:50"
        Me.pnlCliente.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11, Me.txtCliente, Me.txtCuiODni, Me.txtTitDni, Me.TextBox8, Me.txtDomicilio})
        Me.pnlCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.pnlCliente.Name = "pnlCliente"
        Me.pnlCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.763R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.pnlCliente.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlCliente.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.pnlCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDni.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.934R), Telerik.Reporting.Drawing.Unit.Cm(0.239R))
        Me.txtTitDni.Name = "txtTitDni"
        Me.txtTitDni.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.787R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTitDni.Style.Font.Bold = True
        Me.txtTitDni.Style.Font.Name = "Calibri"
        Me.txtTitDni.Style.Font.Underline = False
        Me.txtTitDni.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtTitDni.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDni.Value = "CUIT/CUIL:"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.021R), Telerik.Reporting.Drawing.Unit.Cm(0.839R))
        Me.TextBox8.Name = "TextBox11"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Name = "Calibri"
        Me.TextBox8.Style.Font.Underline = False
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "Domicilio:"
        Me.txtVendedor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.593R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.txtVendedor.Name = "txtVendedor"
        Me.txtVendedor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.607R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtVendedor.Style.Font.Bold = True
        Me.txtVendedor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtVendedor.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtVendedor.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtVendedor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtVendedor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtVendedor.Value = "Vendedor:"
        Me.txtVendedorApeyNomb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.2R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.txtVendedorApeyNomb.Name = "txtVendedorApeyNomb"
        Me.txtVendedorApeyNomb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.642R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtVendedorApeyNomb.Style.Font.Bold = False
        Me.txtVendedorApeyNomb.Style.Font.Name = "Calibri"
        Me.txtVendedorApeyNomb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtVendedorApeyNomb.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtVendedorApeyNomb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtVendedorApeyNomb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtVendedorApeyNomb.Value = ""
        Me.txtChofer.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.593R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.txtChofer.Name = "txtChofer"
        Me.txtChofer.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.607R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtChofer.Style.Font.Bold = True
        Me.txtChofer.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtChofer.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtChofer.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtChofer.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtChofer.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtChofer.Value = "Chofer:"
        Me.txtChoferApeyNom.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.2R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.txtChoferApeyNom.Name = "txtChoferApeyNom"
        Me.txtChoferApeyNom.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.642R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtChoferApeyNom.Style.Font.Bold = False
        Me.txtChoferApeyNom.Style.Font.Name = "Calibri"
        Me.txtChoferApeyNom.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtChoferApeyNom.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtChoferApeyNom.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtChoferApeyNom.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtChoferApeyNom.Value = ""
        Me.txtEsCopia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.532R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.txtEsCopia.Name = "txtEsCopia"
        Me.txtEsCopia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.936R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtEsCopia.Style.Font.Bold = True
        Me.txtEsCopia.Style.Font.Name = "Calibri"
        Me.txtEsCopia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.txtEsCopia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtEsCopia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEsCopia.Value = "ES COPIA"
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "rtpFacturaPrueba"
        Me.PageSettings.ColumnCount = 1
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Style.Font.Name = "Calibri"
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(14.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtX As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaCreacion As Telerik.Reporting.TextBox
    Friend WithEvents txtNroPedido As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents txtComprobante As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtDatosEmpresa As Telerik.Reporting.TextBox
    Friend WithEvents txtCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtCuiODni As Telerik.Reporting.TextBox
    Friend WithEvents txtObservaciones As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtDomicilio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtFechaImpresion As Telerik.Reporting.TextBox
    Friend WithEvents pnlCliente As Telerik.Reporting.Panel
    Friend WithEvents txtTitDni As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents ctrPedido As Telerik.Reporting.Crosstab
    Friend WithEvents txtDescripcionProd As Telerik.Reporting.TextBox
    Friend WithEvents txtPrecio As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalLinea As Telerik.Reporting.TextBox
    Friend WithEvents txtColProducto As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents txtPiePagina As Telerik.Reporting.TextBox
    Friend WithEvents txtVendedor As Telerik.Reporting.TextBox
    Friend WithEvents txtVendedorApeyNomb As Telerik.Reporting.TextBox
    Friend WithEvents txtChofer As Telerik.Reporting.TextBox
    Friend WithEvents txtChoferApeyNom As Telerik.Reporting.TextBox
    Friend WithEvents txtCantidad As Telerik.Reporting.TextBox
    Friend WithEvents txtArticulos As Telerik.Reporting.TextBox
    Friend WithEvents txtFormaPagoTit As Telerik.Reporting.TextBox
    Friend WithEvents txtFormasPago As Telerik.Reporting.TextBox
    Friend WithEvents txtOE As Telerik.Reporting.TextBox
    Friend WithEvents txtDetallePromocion As Telerik.Reporting.TextBox
    Friend WithEvents txtEsCopia As Telerik.Reporting.TextBox
End Class
