Partial Class subRptGraficoTorta
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents Chart1 As Telerik.Reporting.Chart
    Friend WithEvents tbxTitulo As Telerik.Reporting.TextBox
    Private Sub InitializeComponent()
        Dim chartmarginslegend1 As Telerik.Reporting.Charting.Styles.ChartMarginsLegend = New Telerik.Reporting.Charting.Styles.ChartMarginsLegend()
        Dim chartpaddingslegend1 As Telerik.Reporting.Charting.Styles.ChartPaddingsLegend = New Telerik.Reporting.Charting.Styles.ChartPaddingsLegend()
        Dim chartseries1 As Telerik.Reporting.Charting.ChartSeries = New Telerik.Reporting.Charting.ChartSeries()
        Dim chartseriesitem1 As Telerik.Reporting.Charting.ChartSeriesItem = New Telerik.Reporting.Charting.ChartSeriesItem()
        Dim chartseriesitem2 As Telerik.Reporting.Charting.ChartSeriesItem = New Telerik.Reporting.Charting.ChartSeriesItem()
        Dim chartseriesitem3 As Telerik.Reporting.Charting.ChartSeriesItem = New Telerik.Reporting.Charting.ChartSeriesItem()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Chart1 = New Telerik.Reporting.Chart()
        Me.tbxTitulo = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(2.4000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(15.399897575378418R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Chart1, Me.tbxTitulo})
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
        Me.Chart1.DefaultType = Telerik.Reporting.Charting.ChartSeriesType.Pie
        Me.Chart1.ImageFormat = System.Drawing.Imaging.ImageFormat.Emf
        chartmarginslegend1.Top = New Telerik.Reporting.Charting.Styles.Unit(15.0R, Telerik.Reporting.Charting.Styles.UnitType.Percentage)
        Me.Chart1.Legend.Appearance.Dimensions.Margins = chartmarginslegend1
        chartpaddingslegend1.Bottom = New Telerik.Reporting.Charting.Styles.Unit(6.0R, Telerik.Reporting.Charting.Styles.UnitType.Pixel)
        chartpaddingslegend1.Right = New Telerik.Reporting.Charting.Styles.Unit(8.0R, Telerik.Reporting.Charting.Styles.UnitType.Pixel)
        Me.Chart1.Legend.Appearance.Dimensions.Paddings = chartpaddingslegend1
        Me.Chart1.Legend.Appearance.ItemMarkerAppearance.Figure = "Circle"
        Me.Chart1.Legend.Appearance.ItemTextAppearance.TextProperties.Color = System.Drawing.Color.Black
        Me.Chart1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999994456768036R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Chart1.Name = "Chart1"
        Me.Chart1.PlotArea.Appearance.FillStyle.FillType = Telerik.Reporting.Charting.Styles.FillType.Solid
        Me.Chart1.PlotArea.Appearance.FillStyle.MainColor = System.Drawing.Color.Empty
        Me.Chart1.PlotArea.XAxis.Appearance.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Chart1.PlotArea.XAxis.Appearance.LabelAppearance.RotationAngle = 2.0!
        Me.Chart1.PlotArea.XAxis.Appearance.MajorGridLines.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Chart1.PlotArea.XAxis.Appearance.MajorGridLines.Width = 0.0!
        Me.Chart1.PlotArea.XAxis.Appearance.MajorTick.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Chart1.PlotArea.XAxis.Appearance.TextAppearance.TextProperties.Color = System.Drawing.Color.Black
        Me.Chart1.PlotArea.XAxis.AxisLabel.Appearance.Position.AlignedPosition = Telerik.Reporting.Charting.Styles.AlignedPositions.Center
        Me.Chart1.PlotArea.XAxis.AxisLabel.TextBlock.Appearance.TextProperties.Color = System.Drawing.Color.Black
        Me.Chart1.PlotArea.XAxis.AxisLabel.TextBlock.Text = "Título"
        Me.Chart1.PlotArea.XAxis.MaxValue = 3.0R
        Me.Chart1.PlotArea.XAxis.MinValue = 1.0R
        Me.Chart1.PlotArea.YAxis.Appearance.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Chart1.PlotArea.YAxis.Appearance.MajorGridLines.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Chart1.PlotArea.YAxis.Appearance.MajorTick.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Chart1.PlotArea.YAxis.Appearance.MinorGridLines.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Chart1.PlotArea.YAxis.Appearance.MinorTick.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Chart1.PlotArea.YAxis.Appearance.TextAppearance.TextProperties.Color = System.Drawing.Color.Black
        Me.Chart1.PlotArea.YAxis.AxisLabel.TextBlock.Appearance.TextProperties.Color = System.Drawing.Color.Black
        chartseriesitem1.Label.TextBlock.Text = "Prueba 1"
        chartseriesitem1.Name = "Item 1"
        chartseriesitem1.YValue = 15.0R
        chartseriesitem2.Label.TextBlock.Text = "Prueba 2"
        chartseriesitem2.Name = "Item 2"
        chartseriesitem2.YValue = 55.0R
        chartseriesitem3.Label.TextBlock.Text = "Prueba 3"
        chartseriesitem3.Name = "Item 3"
        chartseriesitem3.YValue = 2.0R
        chartseries1.Items.AddRange(New Telerik.Reporting.Charting.ChartSeriesItem() {chartseriesitem1, chartseriesitem2, chartseriesitem3})
        chartseries1.Name = "Series 1"
        chartseries1.Type = Telerik.Reporting.Charting.ChartSeriesType.Pie
        chartseries1.Appearance.Border.Color = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(167, Byte), Integer))
        chartseries1.Appearance.FillStyle.FillType = Telerik.Reporting.Charting.Styles.FillType.Solid
        chartseries1.Appearance.FillStyle.MainColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(167, Byte), Integer))
        chartseries1.Appearance.LabelAppearance.Distance = 4
        chartseries1.Appearance.LabelAppearance.RotationAngle = 1.0!
        chartseries1.Appearance.TextAppearance.TextProperties.Color = System.Drawing.Color.Black
        Me.Chart1.Series.AddRange(New Telerik.Reporting.Charting.ChartSeries() {chartseries1})
        Me.Chart1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(27.699800491333008R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(14.599898338317871R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Chart1.Skin = "Office2007"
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
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0.5001010894775391R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'subRptGraficoTorta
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
        Me.Name = "subRptGraficoTorta"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
