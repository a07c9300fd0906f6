Partial Class rptTicketBolsa
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim Code128Encoder1 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.txtNroBolsa = New Telerik.Reporting.TextBox()
        Me.txtCodBarBolsa = New Telerik.Reporting.Barcode()
        Me.Shape1 = New Telerik.Reporting.Shape()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(4.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCliente, Me.txtNroBolsa, Me.txtCodBarBolsa, Me.Shape1})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.Font.Name = "Courier New"
        Me.detail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        '
        'txtCliente
        '
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txtCliente.Style.Font.Bold = True
        Me.txtCliente.Style.Font.Italic = False
        Me.txtCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtCliente.Style.Font.Underline = False
        Me.txtCliente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtCliente.Style.Visible = True
        Me.txtCliente.Value = "Nombre Cliente"
        '
        'txtNroBolsa
        '
        Me.txtNroBolsa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(3.938R))
        Me.txtNroBolsa.Name = "txtNroBolsa"
        Me.txtNroBolsa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtNroBolsa.Style.Font.Bold = True
        Me.txtNroBolsa.Style.Font.Italic = False
        Me.txtNroBolsa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNroBolsa.Style.Font.Underline = False
        Me.txtNroBolsa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNroBolsa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroBolsa.Style.Visible = True
        Me.txtNroBolsa.Value = "Nro. Bolsa"
        '
        'txtCodBarBolsa
        '
        Me.txtCodBarBolsa.Encoder = Code128Encoder1
        Me.txtCodBarBolsa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtCodBarBolsa.Name = "txtCodBarBolsa"
        Me.txtCodBarBolsa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.txtCodBarBolsa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCodBarBolsa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        '
        'rptTicketBolsa
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "rptGenerico"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(55.0R), Telerik.Reporting.Drawing.Unit.Mm(45.0R))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(5.5R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtNroBolsa As Telerik.Reporting.TextBox
    Friend WithEvents txtCodBarBolsa As Telerik.Reporting.Barcode
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
End Class
