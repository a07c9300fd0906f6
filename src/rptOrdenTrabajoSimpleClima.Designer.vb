Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Class rptOrdenTrabajoSimpleClima
    Private Sub InitializeComponent()
        Dim parEstadoEquipo1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.srIzq = New Telerik.Reporting.SubReport()
        Me.srDer = New Telerik.Reporting.SubReport()
        Me.tbxSeparador = New Telerik.Reporting.TextBox()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageSettings
        '
        Me.PageSettings.ColumnCount = 1
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(2.8999998569488525R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.srIzq, Me.srDer, Me.tbxSeparador})
        Me.detail.Name = "detail"
        '
        'srIzq
        '
        Me.srIzq.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(9.992122068069875E-05R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.srIzq.Name = "srIzq"
        Me.srIzq.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(16.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.8997998237609863R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'srDer
        '
        Me.srDer.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.69999885559082R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.srDer.Name = "srDer"
        Me.srDer.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(12.600000381469727R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.8997998237609863R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'tbxSeparador
        '
        Me.tbxSeparador.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.tbxSeparador.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.567506790161133R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxSeparador.Name = "tbxSeparador"
        Me.tbxSeparador.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.13229165971279144R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.8997998237609863R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxSeparador.Style.BorderStyle.Left = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.tbxSeparador.Value = "TextBox1"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(0.800000011920929R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0.800000011920929R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0.800000011920929R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'rptOrdenTrabajoSimpleClima
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.PageHeaderSection1, Me.PageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.PageNumberingStyle = CType(2, Telerik.Reporting.PageNumberingStyle)
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        parEstadoEquipo1.AllowBlank = False
        parEstadoEquipo1.AutoRefresh = True
        parEstadoEquipo1.Name = "parEstadoEquipo"
        parEstadoEquipo1.Text = "Estado del Equipo"
        parEstadoEquipo1.Type = Telerik.Reporting.ReportParameterType.[Boolean]
        Me.ReportParameters.Add(parEstadoEquipo1)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(29.700000762939453R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.Name = "rptOrdenTrabajoSimpleClima"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents srIzq As Telerik.Reporting.SubReport
    Friend WithEvents srDer As Telerik.Reporting.SubReport
    Friend WithEvents PageHeaderSection1 As PageHeaderSection
    Friend WithEvents PageFooterSection1 As PageFooterSection
    Friend WithEvents ReportHeaderSection1 As ReportHeaderSection
    Friend WithEvents ReportFooterSection1 As ReportFooterSection
    Friend WithEvents tbxSeparador As Telerik.Reporting.TextBox
End Class
