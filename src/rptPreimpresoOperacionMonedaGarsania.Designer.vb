Partial Class rptPreimpresoOperacionMonedaGarsania
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtDescripcion = New Telerik.Reporting.TextBox()
        Me.txtPrecioU = New Telerik.Reporting.TextBox()
        Me.txtSubtotal = New Telerik.Reporting.TextBox()
        Me.txtFecha = New Telerik.Reporting.TextBox()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.txtDomicilio = New Telerik.Reporting.TextBox()
        Me.txtCuit = New Telerik.Reporting.TextBox()
        Me.txtImporteTotal = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.60000020265579224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDescripcion, Me.txtPrecioU, Me.txtSubtotal})
        Me.detail.Name = "detail"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Action = Nothing
        Me.txtDescripcion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.89959943294525146R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(13.000401496887207R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDescripcion.Style.Font.Bold = False
        Me.txtDescripcion.Style.Font.Name = "Courier New"
        Me.txtDescripcion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtDescripcion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcion.Value = "=observacion"
        '
        'txtPrecioU
        '
        Me.txtPrecioU.Action = Nothing
        Me.txtPrecioU.Format = "{0:N2}"
        Me.txtPrecioU.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.100001335144043R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPrecioU.Name = "txtPrecioU"
        Me.txtPrecioU.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPrecioU.Style.Font.Bold = False
        Me.txtPrecioU.Style.Font.Name = "Courier New"
        Me.txtPrecioU.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtPrecioU.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecioU.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecioU.Value = "=vPagosPesos"
        '
        'txtSubtotal
        '
        Me.txtSubtotal.Action = Nothing
        Me.txtSubtotal.Format = "{0:N2}"
        Me.txtSubtotal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.600200653076172R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSubtotal.Name = "txtSubtotal"
        Me.txtSubtotal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.2017803192138672R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSubtotal.Style.Font.Bold = False
        Me.txtSubtotal.Style.Font.Name = "Courier New"
        Me.txtSubtotal.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtSubtotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubtotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotal.Value = "=vPagosPesos"
        '
        'txtFecha
        '
        Me.txtFecha.Action = Nothing
        Me.txtFecha.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.200000762939453R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.8019828796386719R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFecha.Style.Font.Bold = False
        Me.txtFecha.Style.Font.Name = "Courier New"
        Me.txtFecha.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(12.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFecha.Value = ""
        '
        'txtCliente
        '
        Me.txtCliente.Action = Nothing
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.5000007152557373R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.9000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(17.301979064941406R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCliente.Style.Font.Bold = False
        Me.txtCliente.Style.Font.Name = "Courier New"
        Me.txtCliente.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(12.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCliente.Value = ""
        '
        'txtDomicilio
        '
        Me.txtDomicilio.Action = Nothing
        Me.txtDomicilio.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.5000007152557373R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.6000003814697266R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDomicilio.Name = "txtDomicilio"
        Me.txtDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(17.301979064941406R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDomicilio.Style.Font.Bold = False
        Me.txtDomicilio.Style.Font.Name = "Courier New"
        Me.txtDomicilio.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(12.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtDomicilio.Value = ""
        '
        'txtCuit
        '
        Me.txtCuit.Action = Nothing
        Me.txtCuit.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.40000057220459R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.1999993324279785R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCuit.Name = "txtCuit"
        Me.txtCuit.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.4019813537597656R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCuit.Style.Font.Bold = False
        Me.txtCuit.Style.Font.Name = "Courier New"
        Me.txtCuit.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(12.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCuit.Value = ""
        '
        'txtImporteTotal
        '
        Me.txtImporteTotal.Action = Nothing
        Me.txtImporteTotal.Format = "{0:N2}"
        Me.txtImporteTotal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.699901580810547R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImporteTotal.Name = "txtImporteTotal"
        Me.txtImporteTotal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.102079153060913R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImporteTotal.Style.Font.Bold = True
        Me.txtImporteTotal.Style.Font.Name = "Courier New"
        Me.txtImporteTotal.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImporteTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteTotal.Value = "=vPagosPesos"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(2.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImporteTotal})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(7.8000001907348633R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCliente, Me.txtDomicilio, Me.txtCuit, Me.txtFecha})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'rptPreimpresoOperacionMonedaGarsania
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Legal
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(20.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents txtCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtDomicilio As Telerik.Reporting.TextBox
    Friend WithEvents txtCuit As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents txtPrecioU As Telerik.Reporting.TextBox
    Friend WithEvents txtSubtotal As Telerik.Reporting.TextBox
    Friend WithEvents txtImporteTotal As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
End Class
