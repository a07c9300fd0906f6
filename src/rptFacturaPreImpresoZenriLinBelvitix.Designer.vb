Partial Class rptFacturaPreImpresoZenriLinBelvitix
    Inherits Telerik.Reporting.Report

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub InitializeComponent()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.SubReport1 = New Telerik.Reporting.SubReport()
        Me.SubReport2 = New Telerik.Reporting.SubReport()
        Me.SubReport3 = New Telerik.Reporting.SubReport()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(29.0R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubReport1, Me.SubReport2, Me.SubReport3})
        Me.detail.Name = "detail"
        '
        'SubReport1
        '
        Me.SubReport1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.8R), Telerik.Reporting.Drawing.Unit.Cm(9.66R))
        '
        'SubReport2
        '
        Me.SubReport2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.66R))
        Me.SubReport2.Name = "SubReport2"
        Me.SubReport2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.8R), Telerik.Reporting.Drawing.Unit.Cm(9.66R))
        '
        'SubReport3
        '
        Me.SubReport3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(19.34R))
        Me.SubReport3.Name = "SubReport3"
        Me.SubReport3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.8R), Telerik.Reporting.Drawing.Unit.Cm(9.66R))
        '
        'rptFacturaPreImpresoZenriLinBelvitix
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "rptFacturaPreImpresoZenriLinBelvitix"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(1.0R), Telerik.Reporting.Drawing.Unit.Mm(1.0R), Telerik.Reporting.Drawing.Unit.Mm(1.0R), Telerik.Reporting.Drawing.Unit.Mm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(20.8R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents SubReport1 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport2 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport3 As Telerik.Reporting.SubReport
End Class
