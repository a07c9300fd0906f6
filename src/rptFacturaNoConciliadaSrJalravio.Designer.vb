<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptFacturaNoConciliadaSrJalravio
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents tbxLabelTotalLinea As Telerik.Reporting.TextBox
    Friend WithEvents tbxLabelPrecioUnitario As Telerik.Reporting.TextBox
    Friend WithEvents tbxLabelCantidad As Telerik.Reporting.TextBox
    Friend WithEvents tbxLabelDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents tbxLabelCondicionDeVenta As Telerik.Reporting.TextBox
    Friend WithEvents tbxDomicilio As Telerik.Reporting.TextBox
    Friend WithEvents tbxSr As Telerik.Reporting.TextBox
    Friend WithEvents tbxLabelDomicilio As Telerik.Reporting.TextBox
    Friend WithEvents tbxLabelSr As Telerik.Reporting.TextBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents tbxSucursal As Telerik.Reporting.TextBox
    Friend WithEvents tbxDireccion As Telerik.Reporting.TextBox
    Friend WithEvents tbxTelefono As Telerik.Reporting.TextBox
    Friend WithEvents tbxRazonSocial As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents tbxLabelNumFactura As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents tbxNumFactura As Telerik.Reporting.TextBox
    Friend WithEvents tbxLabelFechaFactura As Telerik.Reporting.TextBox
    Friend WithEvents tbxFechaFactura As Telerik.Reporting.TextBox
    Friend WithEvents tbxCondicionDeVenta As Telerik.Reporting.TextBox
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents tbxCantidad As Telerik.Reporting.TextBox
    Friend WithEvents tbxDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents tbxPrecioUnitario As Telerik.Reporting.TextBox
    Friend WithEvents tbxPrecioTotalLinea As Telerik.Reporting.TextBox
    Friend WithEvents tbxTotal As Telerik.Reporting.TextBox
    Friend WithEvents tbxLabelTotal As Telerik.Reporting.TextBox
    Friend WithEvents tbxCampo1 As Telerik.Reporting.TextBox
    Friend WithEvents tbxCampo2 As Telerik.Reporting.TextBox
    Friend WithEvents tbxCampo3 As Telerik.Reporting.TextBox
    Friend WithEvents tbxCampo4 As Telerik.Reporting.TextBox
    Friend WithEvents txtNoVenta As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Private Sub InitializeComponent()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.tbxCantidad = New Telerik.Reporting.TextBox()
        Me.tbxDescripcion = New Telerik.Reporting.TextBox()
        Me.tbxPrecioUnitario = New Telerik.Reporting.TextBox()
        Me.tbxPrecioTotalLinea = New Telerik.Reporting.TextBox()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.tbxLabelTotalLinea = New Telerik.Reporting.TextBox()
        Me.tbxLabelPrecioUnitario = New Telerik.Reporting.TextBox()
        Me.tbxLabelCantidad = New Telerik.Reporting.TextBox()
        Me.tbxLabelDescripcion = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.tbxLabelCondicionDeVenta = New Telerik.Reporting.TextBox()
        Me.tbxDomicilio = New Telerik.Reporting.TextBox()
        Me.tbxSr = New Telerik.Reporting.TextBox()
        Me.tbxLabelDomicilio = New Telerik.Reporting.TextBox()
        Me.tbxLabelSr = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.tbxSucursal = New Telerik.Reporting.TextBox()
        Me.tbxDireccion = New Telerik.Reporting.TextBox()
        Me.tbxTelefono = New Telerik.Reporting.TextBox()
        Me.tbxRazonSocial = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.tbxLabelNumFactura = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.tbxNumFactura = New Telerik.Reporting.TextBox()
        Me.tbxLabelFechaFactura = New Telerik.Reporting.TextBox()
        Me.tbxFechaFactura = New Telerik.Reporting.TextBox()
        Me.tbxCondicionDeVenta = New Telerik.Reporting.TextBox()
        Me.txtNoVenta = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.tbxTotal = New Telerik.Reporting.TextBox()
        Me.tbxLabelTotal = New Telerik.Reporting.TextBox()
        Me.tbxCampo1 = New Telerik.Reporting.TextBox()
        Me.tbxCampo2 = New Telerik.Reporting.TextBox()
        Me.tbxCampo3 = New Telerik.Reporting.TextBox()
        Me.tbxCampo4 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.50010013580322266R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxCantidad, Me.tbxDescripcion, Me.tbxPrecioUnitario, Me.tbxPrecioTotalLinea})
        Me.detail.Name = "detail"
        '
        'tbxCantidad
        '
        Me.tbxCantidad.Format = "{0:N2}"
        Me.tbxCantidad.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.18770979344844818R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxCantidad.Name = "tbxCantidad"
        Me.tbxCantidad.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.3978381156921387R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxCantidad.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxCantidad.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxCantidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tbxCantidad.Value = "=cantidad"
        '
        'tbxDescripcion
        '
        Me.tbxDescripcion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.9897899627685547R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxDescripcion.Name = "tbxDescripcion"
        Me.tbxDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(11.660616874694824R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxDescripcion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxDescripcion.Value = "=descripcion"
        '
        'tbxPrecioUnitario
        '
        Me.tbxPrecioUnitario.Format = "{0:C2}"
        Me.tbxPrecioUnitario.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.843124389648438R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxPrecioUnitario.Name = "tbxPrecioUnitario"
        Me.tbxPrecioUnitario.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.490432024002075R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxPrecioUnitario.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxPrecioUnitario.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxPrecioUnitario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tbxPrecioUnitario.Value = "=precioUnitario"
        '
        'tbxPrecioTotalLinea
        '
        Me.tbxPrecioTotalLinea.Format = "{0:C2}"
        Me.tbxPrecioTotalLinea.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(17.779998779296875R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxPrecioTotalLinea.Name = "tbxPrecioTotalLinea"
        Me.tbxPrecioTotalLinea.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.3440780639648438R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxPrecioTotalLinea.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxPrecioTotalLinea.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxPrecioTotalLinea.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tbxPrecioTotalLinea.Value = "=precioTotalLinea"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(5.1999998092651367R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxLabelTotalLinea, Me.tbxLabelPrecioUnitario, Me.tbxLabelCantidad, Me.tbxLabelDescripcion, Me.TextBox1, Me.tbxLabelCondicionDeVenta, Me.tbxDomicilio, Me.tbxSr, Me.tbxLabelDomicilio, Me.tbxLabelSr, Me.Panel2, Me.TextBox3, Me.tbxCondicionDeVenta, Me.txtNoVenta, Me.picLogoEmpresa, Me.tbxNumFactura, Me.tbxLabelNumFactura, Me.tbxLabelFechaFactura, Me.tbxFechaFactura})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'tbxLabelTotalLinea
        '
        Me.tbxLabelTotalLinea.Format = "{0:C2}"
        Me.tbxLabelTotalLinea.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(17.779998779296875R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.5999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelTotalLinea.Name = "tbxLabelTotalLinea"
        Me.tbxLabelTotalLinea.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.765932083129883R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelTotalLinea.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.tbxLabelTotalLinea.Style.Font.Bold = True
        Me.tbxLabelTotalLinea.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxLabelTotalLinea.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tbxLabelTotalLinea.Value = "Sub Total"
        '
        'tbxLabelPrecioUnitario
        '
        Me.tbxLabelPrecioUnitario.Format = "{0:C2}"
        Me.tbxLabelPrecioUnitario.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.843124389648438R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.5999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelPrecioUnitario.Name = "tbxLabelPrecioUnitario"
        Me.tbxLabelPrecioUnitario.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.765932083129883R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelPrecioUnitario.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.tbxLabelPrecioUnitario.Style.Font.Bold = True
        Me.tbxLabelPrecioUnitario.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxLabelPrecioUnitario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tbxLabelPrecioUnitario.Value = "Precio"
        '
        'tbxLabelCantidad
        '
        Me.tbxLabelCantidad.Format = "{0:N2}"
        Me.tbxLabelCantidad.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.16876715421676636R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.5999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelCantidad.Name = "tbxLabelCantidad"
        Me.tbxLabelCantidad.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.639864206314087R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelCantidad.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.tbxLabelCantidad.Style.Font.Bold = True
        Me.tbxLabelCantidad.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxLabelCantidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tbxLabelCantidad.Value = "Cant."
        '
        'tbxLabelDescripcion
        '
        Me.tbxLabelDescripcion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.9897916316986084R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.5999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelDescripcion.Name = "tbxLabelDescripcion"
        Me.tbxLabelDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(11.660615921020508R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelDescripcion.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.tbxLabelDescripcion.Style.Font.Bold = True
        Me.tbxLabelDescripcion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxLabelDescripcion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tbxLabelDescripcion.Value = "Producto"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(7.2358527183532715R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.4645709991455078R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.691041946411133R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.56297069787979126R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Style.Font.Italic = True
        Me.TextBox1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Value = "Documento no válido como factura"
        '
        'tbxLabelCondicionDeVenta
        '
        Me.tbxLabelCondicionDeVenta.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.16876715421676636R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.0002002716064453R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelCondicionDeVenta.Name = "tbxLabelCondicionDeVenta"
        Me.tbxLabelCondicionDeVenta.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.2580306529998779R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39979994297027588R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelCondicionDeVenta.Style.Font.Bold = True
        Me.tbxLabelCondicionDeVenta.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxLabelCondicionDeVenta.Value = "Cond. de Vta.:"
        '
        'tbxDomicilio
        '
        Me.tbxDomicilio.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.0902082920074463R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.6273391246795654R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxDomicilio.Name = "tbxDomicilio"
        Me.tbxDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(11.976370811462402R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.37266093492507935R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxDomicilio.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        '
        'tbxSr
        '
        Me.tbxSr.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.0902082920074463R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.0271387100219727R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxSr.Name = "tbxSr"
        Me.tbxSr.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(11.97636890411377R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50000017881393433R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxSr.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        '
        'tbxLabelDomicilio
        '
        Me.tbxLabelDomicilio.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.16876715421676636R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.5273392200469971R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelDomicilio.Name = "tbxLabelDomicilio"
        Me.tbxLabelDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8950788974761963R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.47266089916229248R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelDomicilio.Style.Font.Bold = True
        Me.tbxLabelDomicilio.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxLabelDomicilio.Value = "Domicilio"
        '
        'tbxLabelSr
        '
        Me.tbxLabelSr.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.16876715421676636R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.026134967803955R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelSr.Name = "tbxLabelSr"
        Me.tbxLabelSr.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8950788974761963R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50100380182266235R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelSr.Style.Font.Bold = True
        Me.tbxLabelSr.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxLabelSr.Value = "Sr. /es. :"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxSucursal, Me.tbxDireccion, Me.tbxTelefono, Me.tbxRazonSocial, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.545930862426758R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.026437520980835R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Panel2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        '
        'tbxSucursal
        '
        Me.tbxSucursal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.8000000715255737R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60029947757720947R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxSucursal.Name = "tbxSucursal"
        Me.tbxSucursal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.099999904632568R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39960026741027832R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxSucursal.Style.Font.Name = "Arial"
        Me.tbxSucursal.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxSucursal.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxSucursal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'tbxDireccion
        '
        Me.tbxDireccion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.8000000715255737R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0000996589660645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxDireccion.Name = "tbxDireccion"
        Me.tbxDireccion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.1002006530761719R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2995009124279022R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxDireccion.Style.Font.Name = "Arial"
        Me.tbxDireccion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxDireccion.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxDireccion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'tbxTelefono
        '
        Me.tbxTelefono.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.7997997999191284R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.4005986452102661R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxTelefono.Name = "tbxTelefono"
        Me.tbxTelefono.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.1002006530761719R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39930140972137451R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxTelefono.Style.Font.Name = "Arial"
        Me.tbxTelefono.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxTelefono.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxTelefono.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'tbxRazonSocial
        '
        Me.tbxRazonSocial.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.8000000715255737R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.20019963383674622R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxRazonSocial.Name = "tbxRazonSocial"
        Me.tbxRazonSocial.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.099999904632568R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39979991316795349R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxRazonSocial.Style.Font.Name = "Arial"
        Me.tbxRazonSocial.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxRazonSocial.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxRazonSocial.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxRazonSocial.Style.Visible = False
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.01343102753162384R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.20019984245300293R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7865688800811768R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39979991316795349R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox13.Style.Font.Name = "Arial"
        Me.TextBox13.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox13.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox13.Style.Visible = False
        Me.TextBox13.Value = "Empresa:"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.01343102753162384R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6001995205879211R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7865688800811768R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39970028400421143R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox14.Style.Font.Name = "Arial"
        Me.TextBox14.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox14.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.Value = "Sucursal:"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.01343102753162384R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0000996589660645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7865688800811768R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2995009124279022R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox15.Style.Font.Name = "Arial"
        Me.TextBox15.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox15.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox15.Value = "Dirección:"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.01343102753162384R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.4005986452102661R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7865688800811768R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39930140972137451R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox16.Style.Font.Name = "Arial"
        Me.TextBox16.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox16.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Value = "Teléfono:"
        '
        'tbxLabelNumFactura
        '
        Me.tbxLabelNumFactura.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(11.605944633483887R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.0267379283905029R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelNumFactura.Name = "tbxLabelNumFactura"
        Me.tbxLabelNumFactura.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4795749187469482R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelNumFactura.Style.Font.Bold = True
        Me.tbxLabelNumFactura.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(11.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxLabelNumFactura.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tbxLabelNumFactura.Value = "Nro.:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(7.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.11178399622440338R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.1000001430511475R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.18791663646698R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Italic = False
        Me.TextBox3.Style.Font.Name = "Times New Roman"
        Me.TextBox3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(30.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Value = "X"
        '
        'tbxNumFactura
        '
        Me.tbxNumFactura.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.085719108581543R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.0267379283905029R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxNumFactura.Name = "tbxNumFactura"
        Me.tbxNumFactura.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.4791555404663086R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxNumFactura.Style.Font.Bold = True
        Me.tbxNumFactura.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(11.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxNumFactura.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxNumFactura.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxNumFactura.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'tbxLabelFechaFactura
        '
        Me.tbxLabelFechaFactura.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(11.552611351013184R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.5269381999969482R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelFechaFactura.Name = "tbxLabelFechaFactura"
        Me.tbxLabelFechaFactura.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4795749187469482R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelFechaFactura.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxLabelFechaFactura.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tbxLabelFechaFactura.Value = "Fecha :"
        '
        'tbxFechaFactura
        '
        Me.tbxFechaFactura.Format = "{0:f}"
        Me.tbxFechaFactura.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.085719108581543R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.5269381999969482R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxFechaFactura.Name = "tbxFechaFactura"
        Me.tbxFechaFactura.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.4258222579956055R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxFechaFactura.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxFechaFactura.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxFechaFactura.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxFechaFactura.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'tbxCondicionDeVenta
        '
        Me.tbxCondicionDeVenta.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.4269981384277344R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.0002002716064453R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxCondicionDeVenta.Name = "tbxCondicionDeVenta"
        Me.tbxCondicionDeVenta.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.268098831176758R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39979994297027588R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxCondicionDeVenta.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        '
        'txtNoVenta
        '
        Me.txtNoVenta.Format = "{0:f}"
        Me.txtNoVenta.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.345730781555176R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.0271387100219727R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtNoVenta.Name = "txtNoVenta"
        Me.txtNoVenta.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.69409704208374R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtNoVenta.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtNoVenta.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtNoVenta.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtNoVenta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNoVenta.Style.Visible = False
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.4545829296112061R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.picLogoEmpresa.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(1.6999002695083618R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxTotal, Me.tbxLabelTotal, Me.tbxCampo1, Me.tbxCampo2, Me.tbxCampo3, Me.tbxCampo4})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        Me.PageFooterSection1.PrintOnFirstPage = True
        '
        'tbxTotal
        '
        Me.tbxTotal.Anchoring = Telerik.Reporting.AnchoringStyles.Right
        Me.tbxTotal.Format = "{0:C2}"
        Me.tbxTotal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.36560821533203R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.79959911108016968R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxTotal.Name = "tbxTotal"
        Me.tbxTotal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.1459312438964844R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.80030119419097901R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxTotal.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tbxTotal.Style.Visible = True
        '
        'tbxLabelTotal
        '
        Me.tbxLabelTotal.Anchoring = Telerik.Reporting.AnchoringStyles.Right
        Me.tbxLabelTotal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(17.218944549560547R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.19939835369586945R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelTotal.Name = "tbxLabelTotal"
        Me.tbxLabelTotal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.2960479259490967R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000008344650269R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxLabelTotal.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.tbxLabelTotal.Style.Font.Bold = True
        Me.tbxLabelTotal.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxLabelTotal.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxLabelTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tbxLabelTotal.Style.Visible = True
        Me.tbxLabelTotal.Value = "TOTAL $"
        '
        'tbxCampo1
        '
        Me.tbxCampo1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.11843269318342209R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxCampo1.Name = "tbxCampo1"
        Me.tbxCampo1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(15.831233024597168R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39979994297027588R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxCampo1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxCampo1.Style.Visible = False
        '
        'tbxCampo2
        '
        Me.tbxCampo2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.11843269318342209R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40010073781013489R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxCampo2.Name = "tbxCampo2"
        Me.tbxCampo2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(15.831233024597168R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39979913830757141R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxCampo2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxCampo2.Style.Visible = False
        '
        'tbxCampo3
        '
        Me.tbxCampo3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.18770979344844818R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.80010050535202026R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxCampo3.Name = "tbxCampo3"
        Me.tbxCampo3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(15.831233024597168R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39979913830757141R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxCampo3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxCampo3.Style.Visible = False
        '
        'tbxCampo4
        '
        Me.tbxCampo4.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.16876715421676636R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.2005008459091187R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxCampo4.Name = "tbxCampo4"
        Me.tbxCampo4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(15.831233024597168R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39939865469932556R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxCampo4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxCampo4.Style.Visible = False
        '
        'rptFacturaNoConciliadaSrJalravio
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.PageHeaderSection1, Me.PageFooterSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(210.0R, Telerik.Reporting.Drawing.UnitType.Mm), New Telerik.Reporting.Drawing.Unit(145.0R, Telerik.Reporting.Drawing.UnitType.Mm))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(20.799898147583008R, Telerik.Reporting.Drawing.UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
