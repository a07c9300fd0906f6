Partial Class rptSubSeccionDatosGarante
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents HtmlPage2 As Telerik.Reporting.HtmlTextBox
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSubSeccionDatosGarante))
        Dim reportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter2 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter3 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter4 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter5 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.HtmlPage2 = New Telerik.Reporting.HtmlTextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        ' 
        ' detail
        ' 
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(7.2R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlPage2})
        Me.detail.Name = "detail"
        ' 
        ' HtmlPage2
        ' 
        Me.HtmlPage2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.HtmlPage2.Name = "HtmlPage2"
        Me.HtmlPage2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.657R), Telerik.Reporting.Drawing.Unit.Cm(7.1R))
        Me.HtmlPage2.Value = resources.GetString("HtmlPage2.Value")
        ' 
        ' rptGenerico
        ' 
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "rptGenerico"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        reportParameter1.AllowNull = True
        reportParameter1.Name = "CLIENTE_APEYNOM"
        reportParameter1.Visible = True
        reportParameter2.AllowNull = True
        reportParameter2.Name = "CLIENTE_DNI"
        reportParameter2.Visible = True
        reportParameter3.AllowNull = True
        reportParameter3.Name = "CLIENTE_DOMICILIO"
        reportParameter3.Visible = True
        reportParameter4.AllowNull = True
        reportParameter4.Name = "CLIENTE_TELEFONOS"
        reportParameter4.Visible = True
        reportParameter5.AllowNull = True
        reportParameter5.Name = "TIPO_ENTIDAD"
        reportParameter5.Visible = True
        Me.ReportParameters.Add(reportParameter1)
        Me.ReportParameters.Add(reportParameter2)
        Me.ReportParameters.Add(reportParameter3)
        Me.ReportParameters.Add(reportParameter4)
        Me.ReportParameters.Add(reportParameter5)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
