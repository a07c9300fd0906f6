Partial Class subRptGrafico
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents Chart1 As Telerik.Reporting.Chart
    Friend WithEvents tbxObservacion As Telerik.Reporting.TextBox
    Friend WithEvents tbxTitulo As Telerik.Reporting.TextBox
    Private Sub InitializeComponent()
        Dim ChartMargins1 As Telerik.Reporting.Charting.Styles.ChartMargins = New Telerik.Reporting.Charting.Styles.ChartMargins()
        Dim ChartPaddings1 As Telerik.Reporting.Charting.Styles.ChartPaddings = New Telerik.Reporting.Charting.Styles.ChartPaddings()
        Dim ChartSeries1 As Telerik.Reporting.Charting.ChartSeries = New Telerik.Reporting.Charting.ChartSeries()
        Dim ChartSeriesItem1 As Telerik.Reporting.Charting.ChartSeriesItem = New Telerik.Reporting.Charting.ChartSeriesItem()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Chart1 = New Telerik.Reporting.Chart()
        Me.tbxObservacion = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.tbxTitulo = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(2.4000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(14.599898338317871R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Chart1, Me.tbxObservacion, Me.tbxTitulo})
        Me.detail.Name = "detail"
        '
        'Chart1
        '
        Me.Chart1.Appearance.Border.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Chart1.BitmapResolution = 96.0!
        Me.Chart1.ChartTitle.Appearance.FillStyle.MainColor = System.Drawing.Color.Empty
        Me.Chart1.ChartTitle.TextBlock.Appearance.TextProperties.Color = System.Drawing.Color.Black
        Me.Chart1.ChartTitle.TextBlock.Appearance.TextProperties.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Chart1.ChartTitle.TextBlock.Text = ""
        Me.Chart1.ImageFormat = System.Drawing.Imaging.ImageFormat.Emf
        ChartMargins1.Right = New Telerik.Reporting.Charting.Styles.Unit(2.0R, Telerik.Reporting.Charting.Styles.UnitType.Percentage)
        ChartMargins1.Top = New Telerik.Reporting.Charting.Styles.Unit(15.0R, Telerik.Reporting.Charting.Styles.UnitType.Percentage)
        Me.Chart1.Legend.Appearance.Dimensions.Margins = ChartMargins1
        ChartPaddings1.Bottom = New Telerik.Reporting.Charting.Styles.Unit(6.0R, Telerik.Reporting.Charting.Styles.UnitType.Pixel)
        ChartPaddings1.Left = New Telerik.Reporting.Charting.Styles.Unit(3.0R, Telerik.Reporting.Charting.Styles.UnitType.Pixel)
        ChartPaddings1.Right = New Telerik.Reporting.Charting.Styles.Unit(8.0R, Telerik.Reporting.Charting.Styles.UnitType.Pixel)
        ChartPaddings1.Top = New Telerik.Reporting.Charting.Styles.Unit(2.0R, Telerik.Reporting.Charting.Styles.UnitType.Pixel)
        Me.Chart1.Legend.Appearance.Dimensions.Paddings = ChartPaddings1
        Me.Chart1.Legend.Appearance.ItemMarkerAppearance.Figure = "Square"
        Me.Chart1.Legend.Appearance.ItemTextAppearance.TextProperties.Color = System.Drawing.Color.Black
        Me.Chart1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Chart1.Name = "Chart1"
        Me.Chart1.PlotArea.Appearance.FillStyle.FillType = Telerik.Reporting.Charting.Styles.FillType.Solid
        Me.Chart1.PlotArea.Appearance.FillStyle.MainColor = System.Drawing.Color.Empty
        Me.Chart1.PlotArea.DataTable.Appearance.Position.Auto = False
        Me.Chart1.PlotArea.DataTable.Appearance.Position.X = 0.0!
        Me.Chart1.PlotArea.DataTable.Appearance.Position.Y = 0.0!
        Me.Chart1.PlotArea.XAxis.Appearance.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Chart1.PlotArea.XAxis.Appearance.LabelAppearance.Visible = False
        Me.Chart1.PlotArea.XAxis.Appearance.MajorGridLines.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Chart1.PlotArea.XAxis.Appearance.MajorGridLines.Width = 0.0!
        Me.Chart1.PlotArea.XAxis.Appearance.MajorTick.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Chart1.PlotArea.XAxis.Appearance.MajorTick.Visible = False
        Me.Chart1.PlotArea.XAxis.Appearance.TextAppearance.TextProperties.Color = System.Drawing.Color.Black
        Me.Chart1.PlotArea.XAxis.AxisLabel.TextBlock.Appearance.TextProperties.Color = System.Drawing.Color.Black
        Me.Chart1.PlotArea.XAxis.AxisLabel.TextBlock.Text = ""
        Me.Chart1.PlotArea.YAxis.Appearance.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Chart1.PlotArea.YAxis.Appearance.MajorGridLines.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Chart1.PlotArea.YAxis.Appearance.MajorTick.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Chart1.PlotArea.YAxis.Appearance.MinorGridLines.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Chart1.PlotArea.YAxis.Appearance.MinorTick.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Chart1.PlotArea.YAxis.Appearance.TextAppearance.TextProperties.Color = System.Drawing.Color.Black
        Me.Chart1.PlotArea.YAxis.AxisLabel.TextBlock.Appearance.TextProperties.Color = System.Drawing.Color.Black
        Me.Chart1.PlotArea.YAxis.MaxValue = 10.0R
        ChartSeries1.Appearance.Border.Color = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(167, Byte), Integer))
        ChartSeries1.Appearance.FillStyle.FillType = Telerik.Reporting.Charting.Styles.FillType.Solid
        ChartSeries1.Appearance.FillStyle.MainColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(167, Byte), Integer))
        ChartSeries1.Appearance.TextAppearance.TextProperties.Color = System.Drawing.Color.Black
        ChartSeriesItem1.Label.TextBlock.Text = "Usuario 3"
        ChartSeriesItem1.Name = "Usuario 3"
        ChartSeriesItem1.XValue = 7.0R
        ChartSeriesItem1.XValue2 = 8.0R
        ChartSeriesItem1.YValue = 10.0R
        ChartSeriesItem1.YValue2 = 5.0R
        ChartSeries1.Items.AddRange(New Telerik.Reporting.Charting.ChartSeriesItem() {ChartSeriesItem1})
        ChartSeries1.Name = "Series 3"
        Me.Chart1.Series.AddRange(New Telerik.Reporting.Charting.ChartSeries() {ChartSeries1})
        Me.Chart1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(27.699800491333008R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(14.599898338317871R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Chart1.Skin = "Office2007"
        '
        'tbxObservacion
        '
        Me.tbxObservacion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.19999989867210388R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(13.09999942779541R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxObservacion.Name = "tbxObservacion"
        Me.tbxObservacion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(11.899999618530273R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.4997981786727905R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxObservacion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxObservacion.Value = "* Observaciones"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0.5001010894775391R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'tbxTitulo
        '
        Me.tbxTitulo.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.500000476837158R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.299999862909317R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxTitulo.Name = "tbxTitulo"
        Me.tbxTitulo.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(11.899999618530273R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.4997981786727905R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxTitulo.Style.Font.Bold = True
        Me.tbxTitulo.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(12.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tbxTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxTitulo.Value = "Título"
        '
        'subRptGrafico
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(27.699901580810547R, Telerik.Reporting.Drawing.UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
