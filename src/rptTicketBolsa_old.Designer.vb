Partial Class rptTicketBolsa_old
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtCodBolsa As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtNroBolsa As Telerik.Reporting.TextBox
    Friend WithEvents txtCodBarBolsa As Telerik.Reporting.Barcode

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim Code128Encoder6 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Me.txtCodBolsa = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.txtNroBolsa = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtCodBarBolsa = New Telerik.Reporting.Barcode()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'txtCodBolsa
        '
        Me.txtCodBolsa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.txtCodBolsa.Name = "txtCodBolsa"
        Me.txtCodBolsa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCodBolsa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodBolsa.Style.Font.Bold = True
        Me.txtCodBolsa.Style.Font.Italic = False
        Me.txtCodBolsa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtCodBolsa.Style.Font.Underline = False
        Me.txtCodBolsa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCodBolsa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodBolsa.Style.Visible = True
        Me.txtCodBolsa.Value = "Nro Cod Bolsa"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCliente, Me.txtNroBolsa})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.detail.Style.Font.Name = "Courier New"
        Me.detail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        '
        'txtCliente
        '
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.291R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3R), Telerik.Reporting.Drawing.Unit.Cm(0.562R))
        Me.txtCliente.Style.Font.Bold = True
        Me.txtCliente.Style.Font.Italic = False
        Me.txtCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtCliente.Style.Font.Underline = False
        Me.txtCliente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCliente.Style.Visible = True
        Me.txtCliente.Value = "Nombre Cliente"
        '
        'txtNroBolsa
        '
        Me.txtNroBolsa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.879R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.txtNroBolsa.Name = "txtNroBolsa"
        Me.txtNroBolsa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.121R), Telerik.Reporting.Drawing.Unit.Cm(0.562R))
        Me.txtNroBolsa.Style.Font.Bold = True
        Me.txtNroBolsa.Style.Font.Italic = False
        Me.txtNroBolsa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNroBolsa.Style.Font.Underline = False
        Me.txtNroBolsa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNroBolsa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroBolsa.Style.Visible = True
        Me.txtNroBolsa.Value = "Nro. Bolsa"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCodBolsa, Me.txtCodBarBolsa})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtCodBarBolsa
        '
        Me.txtCodBarBolsa.Encoder = Code128Encoder6
        Me.txtCodBarBolsa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtCodBarBolsa.Name = "txtCodBarBolsa"
        Me.txtCodBarBolsa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.txtCodBarBolsa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodBarBolsa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCodBarBolsa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        '
        'rptGenerico
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "rptGenerico"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(79.0R), Telerik.Reporting.Drawing.Unit.Mm(50.0R))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(7.9R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
