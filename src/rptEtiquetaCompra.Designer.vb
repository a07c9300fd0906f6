Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Class rptEtiquetaCompra
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents txtCodigoProveedor As Telerik.Reporting.TextBox
    Friend WithEvents txtNroFactura As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents txtGarantia As Telerik.Reporting.TextBox
    Friend WithEvents txtCodebar As Telerik.Reporting.TextBox
    Friend WithEvents txtCodebar2 As Telerik.Reporting.TextBox
    Friend WithEvents txtCodebar3 As Telerik.Reporting.TextBox
    Private Sub InitializeComponent()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.txtCodigoProveedor = New Telerik.Reporting.TextBox()
        Me.txtNroFactura = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txtGarantia = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtCodebar2 = New Telerik.Reporting.TextBox()
        Me.txtCodebar = New Telerik.Reporting.TextBox()
        Me.txtCodebar3 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.18R), Telerik.Reporting.Drawing.Unit.Cm(0.344R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.Font.Underline = False
        Me.TextBox11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "CP"
        '
        'txtCodigoProveedor
        '
        Me.txtCodigoProveedor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7R), Telerik.Reporting.Drawing.Unit.Cm(0.344R))
        Me.txtCodigoProveedor.Name = "txtCodigoProveedor"
        Me.txtCodigoProveedor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtCodigoProveedor.Style.Font.Bold = False
        Me.txtCodigoProveedor.Style.Font.Italic = False
        Me.txtCodigoProveedor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodigoProveedor.Style.Font.Underline = False
        Me.txtCodigoProveedor.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtCodigoProveedor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCodigoProveedor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodigoProveedor.Value = "00000000"
        '
        'txtNroFactura
        '
        Me.txtNroFactura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.194R), Telerik.Reporting.Drawing.Unit.Cm(0.344R))
        Me.txtNroFactura.Name = "txtNroFactura"
        Me.txtNroFactura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtNroFactura.Style.Font.Bold = False
        Me.txtNroFactura.Style.Font.Italic = False
        Me.txtNroFactura.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNroFactura.Style.Font.Underline = False
        Me.txtNroFactura.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtNroFactura.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNroFactura.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroFactura.Value = "1234-56789012"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.694R), Telerik.Reporting.Drawing.Unit.Cm(0.344R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.Font.Underline = False
        Me.TextBox3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "NF"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.18R), Telerik.Reporting.Drawing.Unit.Cm(0.787R))
        Me.TextBox4.Name = "TextBox11"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.Font.Underline = False
        Me.TextBox4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Garantía:"
        '
        'txtGarantia
        '
        Me.txtGarantia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.48R), Telerik.Reporting.Drawing.Unit.Cm(0.787R))
        Me.txtGarantia.Name = "txtGarantia"
        Me.txtGarantia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.52R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtGarantia.Style.Font.Bold = False
        Me.txtGarantia.Style.Font.Italic = False
        Me.txtGarantia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtGarantia.Style.Font.Underline = False
        Me.txtGarantia.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtGarantia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtGarantia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtGarantia.Value = "30 días"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(2.8R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCodebar2, Me.txtGarantia, Me.TextBox4, Me.txtCodigoProveedor, Me.TextBox11, Me.txtNroFactura, Me.TextBox3, Me.txtCodebar, Me.txtCodebar3})
        Me.detail.Name = "detail"
        '
        'txtCodebar2
        '
        Me.txtCodebar2.CanGrow = False
        Me.txtCodebar2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.587R))
        Me.txtCodebar2.Multiline = False
        Me.txtCodebar2.Name = "txtCodebar2"
        Me.txtCodebar2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCodebar2.Style.Font.Bold = False
        Me.txtCodebar2.Style.Font.Name = "3 of 9 Barcode"
        Me.txtCodebar2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.txtCodebar2.Style.Font.Strikeout = False
        Me.txtCodebar2.Style.Font.Underline = False
        Me.txtCodebar2.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.txtCodebar2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtCodebar2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCodebar2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtCodebar2.TextWrap = False
        Me.txtCodebar2.Value = "*12345678*"
        '
        'txtCodebar
        '
        Me.txtCodebar.CanGrow = False
        Me.txtCodebar.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.187R))
        Me.txtCodebar.Multiline = False
        Me.txtCodebar.Name = "txtCodebar"
        Me.txtCodebar.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCodebar.Style.Font.Bold = False
        Me.txtCodebar.Style.Font.Name = "3 of 9 Barcode"
        Me.txtCodebar.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.txtCodebar.Style.Font.Strikeout = False
        Me.txtCodebar.Style.Font.Underline = False
        Me.txtCodebar.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.txtCodebar.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtCodebar.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCodebar.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtCodebar.TextWrap = False
        Me.txtCodebar.Value = "*12345678*"
        '
        'txtCodebar3
        '
        Me.txtCodebar3.CanGrow = False
        Me.txtCodebar3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.txtCodebar3.Multiline = False
        Me.txtCodebar3.Name = "txtCodebar3"
        Me.txtCodebar3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCodebar3.Style.Font.Bold = False
        Me.txtCodebar3.Style.Font.Name = "3 of 9 Barcode"
        Me.txtCodebar3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.txtCodebar3.Style.Font.Strikeout = False
        Me.txtCodebar3.Style.Font.Underline = False
        Me.txtCodebar3.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.txtCodebar3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtCodebar3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCodebar3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtCodebar3.TextWrap = False
        Me.txtCodebar3.Value = "*12345678*"
        '
        'rptEtiquetaCompra
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "rptEtiquetaCompra"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(1.5R), Telerik.Reporting.Drawing.Unit.Mm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(29R), Telerik.Reporting.Drawing.Unit.Mm(48R))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(4.5R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
