Partial Class rptPedidoDuplicado
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents tbxSeparador As Telerik.Reporting.TextBox
    Friend WithEvents srIzq As Telerik.Reporting.SubReport
    Friend WithEvents srDer As Telerik.Reporting.SubReport

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.tbxSeparador = New Telerik.Reporting.TextBox()
        Me.srIzq = New Telerik.Reporting.SubReport()
        Me.srDer = New Telerik.Reporting.SubReport()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(3.3R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxSeparador, Me.srIzq, Me.srDer})
        Me.detail.Name = "detail"
        Me.detail.PageBreak = Telerik.Reporting.PageBreak.None
        '
        'tbxSeparador
        '
        Me.tbxSeparador.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.tbxSeparador.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.87R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.tbxSeparador.Name = "tbxSeparador"
        Me.tbxSeparador.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(3.3R))
        Me.tbxSeparador.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.tbxSeparador.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tbxSeparador.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxSeparador.Value = ""
        '
        'srIzq
        '
        Me.srIzq.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.srIzq.Name = "srIzq"
        Me.srIzq.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14R), Telerik.Reporting.Drawing.Unit.Cm(2.9R))
        Me.srIzq.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'srDer
        '
        Me.srDer.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.srDer.Name = "srDer"
        Me.srDer.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14R), Telerik.Reporting.Drawing.Unit.Cm(2.9R))
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8R)
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8R)
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'rptPedidoDuplicado
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.PageHeaderSection1, Me.PageFooterSection1})
        Me.Name = "rptPedidoDuplicado"
        Me.PageNumberingStyle = Telerik.Reporting.PageNumberingStyle.ResetNumberingAndCount
        Me.PageSettings.ColumnCount = 1
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(29.7R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
