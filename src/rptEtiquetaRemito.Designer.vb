Partial Class rptEtiquetaRemito
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents txtCodigoProveedor As Telerik.Reporting.TextBox
    Friend WithEvents txtNroFactura As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents txtGarantia As Telerik.Reporting.TextBox
    Private Sub InitializeComponent()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.txtCodigoProveedor = New Telerik.Reporting.TextBox()
        Me.txtNroFactura = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txtGarantia = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtCodebar = New Telerik.Reporting.TextBox()
        Me.txtCodebar2 = New Telerik.Reporting.TextBox()
        Me.txtCodebar3 = New Telerik.Reporting.Barcode()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.17979992926120758R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3442707657814026R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.51999998092651367R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999463558197R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox11.Style.Font.Underline = False
        Me.TextBox11.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "CP"
        '
        'txtCodigoProveedor
        '
        Me.txtCodigoProveedor.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.70000004768371582R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3442707657814026R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCodigoProveedor.Name = "txtCodigoProveedor"
        Me.txtCodigoProveedor.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.89980012178421021R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999463558197R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCodigoProveedor.Style.Font.Bold = False
        Me.txtCodigoProveedor.Style.Font.Italic = False
        Me.txtCodigoProveedor.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCodigoProveedor.Style.Font.Underline = False
        Me.txtCodigoProveedor.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtCodigoProveedor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCodigoProveedor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodigoProveedor.Value = "00000000"
        '
        'txtNroFactura
        '
        Me.txtNroFactura.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.1942710876464844R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.34427061676979065R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtNroFactura.Name = "txtNroFactura"
        Me.txtNroFactura.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999463558197R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtNroFactura.Style.Font.Bold = False
        Me.txtNroFactura.Style.Font.Italic = False
        Me.txtNroFactura.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtNroFactura.Style.Font.Underline = False
        Me.txtNroFactura.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtNroFactura.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNroFactura.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroFactura.Value = "1234-56789012"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.6942709684371948R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3442707657814026R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999463558197R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox3.Style.Font.Underline = False
        Me.TextBox3.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "NF"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.17979992926120758R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.7869442105293274R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Name = "TextBox11"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2998987436294556R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3000001311302185R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox4.Style.Font.Underline = False
        Me.TextBox4.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Garantía:"
        '
        'txtGarantia
        '
        Me.txtGarantia.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.4798988103866577R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.7869442105293274R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtGarantia.Name = "txtGarantia"
        Me.txtGarantia.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5201013088226318R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3000001311302185R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtGarantia.Style.Font.Bold = False
        Me.txtGarantia.Style.Font.Italic = False
        Me.txtGarantia.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtGarantia.Style.Font.Underline = False
        Me.txtGarantia.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtGarantia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtGarantia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtGarantia.Value = "30 días"
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(2.7999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCodebar3, Me.txtCodebar2, Me.txtGarantia, Me.TextBox4, Me.txtCodigoProveedor, Me.TextBox11, Me.txtNroFactura, Me.TextBox3, Me.txtCodebar})
        Me.detail.Name = "detail"
        '
        'txtCodebar
        '
        Me.txtCodebar.CanGrow = False
        Me.txtCodebar.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.9988516012672333E-05R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.1869443655014038R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCodebar.Multiline = False
        Me.txtCodebar.Name = "txtCodebar"
        Me.txtCodebar.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.4997997283935547R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCodebar.Style.Font.Bold = False
        Me.txtCodebar.Style.Font.Name = "3 of 9 Barcode"
        Me.txtCodebar.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(0.69999998807907105R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtCodebar.Style.Font.Strikeout = False
        Me.txtCodebar.Style.Font.Underline = False
        Me.txtCodebar.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.txtCodebar.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtCodebar.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCodebar.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtCodebar.TextWrap = False
        Me.txtCodebar.Value = "*12345678*"
        '
        'txtCodebar2
        '
        Me.txtCodebar2.CanGrow = False
        Me.txtCodebar2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.9988516012672333E-05R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.5869444608688354R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCodebar2.Multiline = False
        Me.txtCodebar2.Name = "txtCodebar2"
        Me.txtCodebar2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.4997997283935547R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCodebar2.Style.Font.Bold = False
        Me.txtCodebar2.Style.Font.Name = "3 of 9 Barcode"
        Me.txtCodebar2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(0.69999998807907105R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtCodebar2.Style.Font.Strikeout = False
        Me.txtCodebar2.Style.Font.Underline = False
        Me.txtCodebar2.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.txtCodebar2.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtCodebar2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCodebar2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtCodebar2.TextWrap = False
        Me.txtCodebar2.Value = "*12345678*"
        '
        'txtCodebar3
        '
        Me.txtCodebar3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.9988516012672333E-05R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.9869441986083984R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCodebar3.Name = "txtCodebar3"
        Me.txtCodebar3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.4997997283935547R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCodebar3.Style.Font.Bold = False
        Me.txtCodebar3.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.txtCodebar3.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtCodebar3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtCodebar3.Value = "*12345678*"
        '
        'rptEtiquetaRemito
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(1.5R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(1.5R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(29.0R, Telerik.Reporting.Drawing.UnitType.Mm), New Telerik.Reporting.Drawing.Unit(48.0R, Telerik.Reporting.Drawing.UnitType.Mm))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(4.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.Name = "rptEtiquetaCompra"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtCodebar As Telerik.Reporting.TextBox
    Friend WithEvents txtCodebar3 As Telerik.Reporting.Barcode
    Friend WithEvents txtCodebar2 As Telerik.Reporting.TextBox
End Class
