Partial Class rptFacturaPreImpreso
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtCantidad As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents txtPrecioU As Telerik.Reporting.TextBox
    Friend WithEvents txtValorVentaEX As Telerik.Reporting.TextBox
    Friend WithEvents txtValorVenta5 As Telerik.Reporting.TextBox
    Friend WithEvents txtValorVenta10 As Telerik.Reporting.TextBox
    Friend WithEvents txtImporteTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtIVA5 As Telerik.Reporting.TextBox
    Friend WithEvents txtIVA10 As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalIVA As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtDomicilio As Telerik.Reporting.TextBox
    Friend WithEvents txtRuc As Telerik.Reporting.TextBox
    Friend WithEvents txtDia As Telerik.Reporting.TextBox
    Friend WithEvents txtNroFactura As Telerik.Reporting.TextBox
    Friend WithEvents txtFormaPago As Telerik.Reporting.TextBox
    Friend WithEvents txtTelefono As Telerik.Reporting.TextBox
    Friend WithEvents txtMes As Telerik.Reporting.TextBox
    Friend WithEvents txtAño As Telerik.Reporting.TextBox
    Private Sub InitializeComponent()
        detail = New Telerik.Reporting.DetailSection()
        txtCantidad = New Telerik.Reporting.TextBox()
        txtDescripcion = New Telerik.Reporting.TextBox()
        txtPrecioU = New Telerik.Reporting.TextBox()
        txtValorVentaEX = New Telerik.Reporting.TextBox()
        txtValorVenta5 = New Telerik.Reporting.TextBox()
        txtValorVenta10 = New Telerik.Reporting.TextBox()
        ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        txtImporteTotal = New Telerik.Reporting.TextBox()
        txtIVA5 = New Telerik.Reporting.TextBox()
        txtIVA10 = New Telerik.Reporting.TextBox()
        txtTotalIVA = New Telerik.Reporting.TextBox()
        ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        txtCliente = New Telerik.Reporting.TextBox()
        txtDomicilio = New Telerik.Reporting.TextBox()
        txtRuc = New Telerik.Reporting.TextBox()
        txtDia = New Telerik.Reporting.TextBox()
        txtNroFactura = New Telerik.Reporting.TextBox()
        txtFormaPago = New Telerik.Reporting.TextBox()
        txtTelefono = New Telerik.Reporting.TextBox()
        txtMes = New Telerik.Reporting.TextBox()
        txtAño = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCantidad, Me.txtDescripcion, Me.txtPrecioU, Me.txtValorVentaEX, Me.txtValorVenta5, Me.txtValorVenta10})
        Me.detail.KeepTogether = True
        Me.detail.Name = "detail"
        Me.detail.PageBreak = Telerik.Reporting.PageBreak.None
        '
        'txtCantidad
        '
        Me.txtCantidad.Action = Nothing
        Me.txtCantidad.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtCantidad.Multiline = False
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtCantidad.Style.Font.Bold = False
        Me.txtCantidad.Style.Font.Name = "Courier New"
        Me.txtCantidad.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCantidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCantidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCantidad.Value = "=vCantidad"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Action = Nothing
        Me.txtDescripcion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDescripcion.Multiline = False
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtDescripcion.Style.Font.Bold = False
        Me.txtDescripcion.Style.Font.Name = "Courier New"
        Me.txtDescripcion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDescripcion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcion.Value = "=descripcion"
        '
        'txtPrecioU
        '
        Me.txtPrecioU.Action = Nothing
        Me.txtPrecioU.Format = "{0:N2}"
        Me.txtPrecioU.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtPrecioU.Multiline = False
        Me.txtPrecioU.Name = "txtPrecioU"
        Me.txtPrecioU.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtPrecioU.Style.Font.Bold = False
        Me.txtPrecioU.Style.Font.Name = "Courier New"
        Me.txtPrecioU.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPrecioU.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecioU.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecioU.Value = "=vPrecio"
        '
        'txtValorVentaEX
        '
        Me.txtValorVentaEX.Action = Nothing
        Me.txtValorVentaEX.Format = "{0}"
        Me.txtValorVentaEX.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtValorVentaEX.Multiline = False
        Me.txtValorVentaEX.Name = "txtValorVentaEX"
        Me.txtValorVentaEX.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtValorVentaEX.Style.Font.Bold = False
        Me.txtValorVentaEX.Style.Font.Name = "Courier New"
        Me.txtValorVentaEX.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtValorVentaEX.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtValorVentaEX.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtValorVentaEX.Value = "=vExento"
        '
        'txtValorVenta5
        '
        Me.txtValorVenta5.Action = Nothing
        Me.txtValorVenta5.Format = "{0}"
        Me.txtValorVenta5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtValorVenta5.Multiline = False
        Me.txtValorVenta5.Name = "txtValorVenta5"
        Me.txtValorVenta5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtValorVenta5.Style.Font.Bold = False
        Me.txtValorVenta5.Style.Font.Name = "Courier New"
        Me.txtValorVenta5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtValorVenta5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtValorVenta5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtValorVenta5.Value = "=vIVA5"
        '
        'txtValorVenta10
        '
        Me.txtValorVenta10.Action = Nothing
        Me.txtValorVenta10.Format = "{0}"
        Me.txtValorVenta10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtValorVenta10.Multiline = False
        Me.txtValorVenta10.Name = "txtValorVenta10"
        Me.txtValorVenta10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtValorVenta10.Style.Font.Bold = False
        Me.txtValorVenta10.Style.Font.Name = "Courier New"
        Me.txtValorVenta10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtValorVenta10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtValorVenta10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtValorVenta10.Value = "=vIVA10"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.1R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImporteTotal, Me.txtIVA5, Me.txtIVA10, Me.txtTotalIVA, Me.txtNroFactura})
        Me.ReportFooterSection1.KeepTogether = True
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtImporteTotal
        '
        Me.txtImporteTotal.Action = Nothing
        Me.txtImporteTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtImporteTotal.Name = "txtImporteTotal"
        Me.txtImporteTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.7R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.txtImporteTotal.Style.Font.Bold = True
        Me.txtImporteTotal.Style.Font.Name = "Courier New"
        Me.txtImporteTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtImporteTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtImporteTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteTotal.Value = ""
        '
        'txtIVA5
        '
        Me.txtIVA5.Action = Nothing
        Me.txtIVA5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(1.159R))
        Me.txtIVA5.Name = "txtIVA5"
        Me.txtIVA5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtIVA5.Style.Font.Bold = False
        Me.txtIVA5.Style.Font.Name = "Courier New"
        Me.txtIVA5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIVA5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIVA5.Value = ""
        '
        'txtIVA10
        '
        Me.txtIVA10.Action = Nothing
        Me.txtIVA10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(1.159R))
        Me.txtIVA10.Name = "txtIVA10"
        Me.txtIVA10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtIVA10.Style.Font.Bold = False
        Me.txtIVA10.Style.Font.Name = "Courier New"
        Me.txtIVA10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIVA10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIVA10.Value = ""
        '
        'txtTotalIVA
        '
        Me.txtTotalIVA.Action = Nothing
        Me.txtTotalIVA.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.4R), Telerik.Reporting.Drawing.Unit.Cm(1.159R))
        Me.txtTotalIVA.Name = "txtTotalIVA"
        Me.txtTotalIVA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtTotalIVA.Style.Font.Bold = False
        Me.txtTotalIVA.Style.Font.Name = "Courier New"
        Me.txtTotalIVA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTotalIVA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTotalIVA.Value = ""
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.9R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCliente, Me.txtDomicilio, Me.txtRuc, Me.txtDia, Me.txtFormaPago, Me.txtTelefono, Me.txtMes, Me.txtAño})
        Me.ReportHeaderSection1.KeepTogether = True
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txtCliente
        '
        Me.txtCliente.Action = Nothing
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(4.1R))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtCliente.Style.Font.Bold = False
        Me.txtCliente.Style.Font.Name = "Courier New"
        Me.txtCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCliente.Value = ""
        '
        'txtDomicilio
        '
        Me.txtDomicilio.Action = Nothing
        Me.txtDomicilio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(4.8R))
        Me.txtDomicilio.Name = "txtDomicilio"
        Me.txtDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.4R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtDomicilio.Style.Font.Bold = False
        Me.txtDomicilio.Style.Font.Name = "Courier New"
        Me.txtDomicilio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDomicilio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDomicilio.Value = ""
        '
        'txtRuc
        '
        Me.txtRuc.Action = Nothing
        Me.txtRuc.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.305R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.txtRuc.Name = "txtRuc"
        Me.txtRuc.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.402R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtRuc.Style.Font.Bold = False
        Me.txtRuc.Style.Font.Name = "Courier New"
        Me.txtRuc.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtRuc.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRuc.Value = ""
        '
        'txtDia
        '
        Me.txtDia.Action = Nothing
        Me.txtDia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.419R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.txtDia.Name = "txtDia"
        Me.txtDia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.txtDia.Style.Font.Bold = False
        Me.txtDia.Style.Font.Name = "Courier New"
        Me.txtDia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtDia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia.Value = ""
        '
        'txtNroFactura
        '
        Me.txtNroFactura.Action = Nothing
        Me.txtNroFactura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.9R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.txtNroFactura.Name = "txtNroFactura"
        Me.txtNroFactura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtNroFactura.Style.Font.Bold = False
        Me.txtNroFactura.Style.Font.Name = "Courier New"
        Me.txtNroFactura.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNroFactura.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtNroFactura.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroFactura.Value = ""
        '
        'txtFormaPago
        '
        Me.txtFormaPago.Action = Nothing
        Me.txtFormaPago.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.0R), Telerik.Reporting.Drawing.Unit.Cm(3.794R))
        Me.txtFormaPago.Name = "txtFormaPago"
        Me.txtFormaPago.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFormaPago.Style.Font.Bold = False
        Me.txtFormaPago.Style.Font.Name = "Courier New"
        Me.txtFormaPago.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFormaPago.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFormaPago.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFormaPago.Value = ""
        '
        'txtTelefono
        '
        Me.txtTelefono.Action = Nothing
        Me.txtTelefono.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.7R), Telerik.Reporting.Drawing.Unit.Cm(4.8R))
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtTelefono.Style.Font.Bold = False
        Me.txtTelefono.Style.Font.Name = "Courier New"
        Me.txtTelefono.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelefono.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelefono.Value = ""
        '
        'txtMes
        '
        Me.txtMes.Action = Nothing
        Me.txtMes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.txtMes.Name = "txtMes"
        Me.txtMes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.txtMes.Style.Font.Bold = False
        Me.txtMes.Style.Font.Name = "Courier New"
        Me.txtMes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtMes.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMes.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMes.Value = ""
        '
        'txtAño
        '
        Me.txtAño.Action = Nothing
        Me.txtAño.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.7R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.txtAño.Name = "txtAño"
        Me.txtAño.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.txtAño.Style.Font.Bold = False
        Me.txtAño.Style.Font.Name = "Courier New"
        Me.txtAño.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAño.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtAño.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAño.Value = ""
        '
        'rptFacturaPreImpreso
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "rptFacturaPreImpreso"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(21.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
