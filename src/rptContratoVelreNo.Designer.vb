Partial Class rptContratoVelreNo
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents SubReportTerminos As Telerik.Reporting.SubReport
    Friend WithEvents SubReportGarantes As Telerik.Reporting.SubReport
    Friend WithEvents SubReportAnexo1 As Telerik.Reporting.SubReport
    Public Sub New()
        Initializecomponent()
    End Sub

    Private Sub InitializeComponent()
        Dim InstanceReportSource1 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.SubReportTerminos = New Telerik.Reporting.SubReport()
        Me.SubReportGarantes = New Telerik.Reporting.SubReport()
        Me.SubReportAnexo1 = New Telerik.Reporting.SubReport()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.499R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.199R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.199R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.199R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.199R)
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(16.2R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubReportTerminos, Me.SubReportGarantes, Me.SubReportAnexo1})
        Me.detail.Name = "detail"
        '
        'SubReportTerminos
        '
        Me.SubReportTerminos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.SubReportTerminos.Name = "SubReportTerminos"
        InstanceReportSource1.ReportDocument = Nothing
        Me.SubReportTerminos.ReportSource = InstanceReportSource1
        Me.SubReportTerminos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        '
        'SubReportGarantes
        '
        Me.SubReportGarantes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(6.0R))
        Me.SubReportGarantes.Name = "SubReportGarantes"
        Me.SubReportGarantes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        '
        'SubReportAnexo1
        '
        Me.SubReportAnexo1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.SubReportAnexo1.Name = "SubReportAnexo1"
        Me.SubReportAnexo1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        '
        'rptGenerico
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail})
        Me.Name = "rptGenerico"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
