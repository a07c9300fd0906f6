Partial Class rptSubTerminosContrato
    
    #Region "Component Designer generated code"
    
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSubTerminosContrato))
        Dim reportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter2 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter3 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter4 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter5 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter6 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter7 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter8 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter9 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter10 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter11 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.HtmlPage1 = New Telerik.Reporting.HtmlTextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(25.1R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox13, Me.HtmlPage1})
        Me.detail.Name = "detail"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.199R), Telerik.Reporting.Drawing.Unit.Cm(0.399R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.657R), Telerik.Reporting.Drawing.Unit.Cm(0.799R))
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Italic = False
        Me.TextBox13.Style.Font.Name = "Trebuchet MS"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox13.Style.Font.Underline = False
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Style.Visible = True
        Me.TextBox13.Value = "CONTRATO DE ADHESIÓN Y/O APERTURA DE CRÉDITO TALRIRIO CONFORT.-"
        '
        'HtmlPage1
        '
        Me.HtmlPage1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.199R), Telerik.Reporting.Drawing.Unit.Cm(1.399R))
        Me.HtmlPage1.Name = "HtmlPage1"
        Me.HtmlPage1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.657R), Telerik.Reporting.Drawing.Unit.Cm(22.601R))
        Me.HtmlPage1.Value = resources.GetString("HtmlPage1.Value")
        '
        'rptGenerico
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "rptGenerico"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        reportParameter1.Name = "EMPRESA_RAZON_SOCIAL"
        reportParameter2.Name = "EMPRESA_DNI"
        reportParameter3.Name = "EMPRESA_MARCA"
        reportParameter4.Name = "IMPORTE_TOTAL_LETRAS"
        reportParameter5.Name = "IMPORTE_TOTAL"
        reportParameter6.Name = "DESCRIPCION_FACTURA"
        reportParameter7.Name = "CUOTAS_LETRAS"
        reportParameter8.Name = "CUOTAS"
        reportParameter9.Name = "IMPORTE_CUOTAS_LETRAS"
        reportParameter10.Name = "IMPORTE_CUOTAS"
        reportParameter11.Name = "LOCALIDAD_SUCURSAL"
        Me.ReportParameters.Add(reportParameter1)
        Me.ReportParameters.Add(reportParameter2)
        Me.ReportParameters.Add(reportParameter3)
        Me.ReportParameters.Add(reportParameter4)
        Me.ReportParameters.Add(reportParameter5)
        Me.ReportParameters.Add(reportParameter6)
        Me.ReportParameters.Add(reportParameter7)
        Me.ReportParameters.Add(reportParameter8)
        Me.ReportParameters.Add(reportParameter9)
        Me.ReportParameters.Add(reportParameter10)
        Me.ReportParameters.Add(reportParameter11)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents HtmlPage1 As Telerik.Reporting.HtmlTextBox
    #End Region
End Class
