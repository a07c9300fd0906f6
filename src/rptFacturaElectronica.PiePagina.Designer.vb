Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rptFacturaElectronica
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptFacturaElectronica))
        Dim reportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        CType(Me.txtPieVtoCAE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLineaPie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPieDePagina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPagos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlLeyendaCtaCte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLeyendaClienteCtaCte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PiePagina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PageFooterSection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PageHeaderSection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLeyendaFacAMonotributo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'txtPieVtoCAE
        '
        Me.txtPieVtoCAE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.098R), Telerik.Reporting.Drawing.Unit.Cm(6.332999999999999R))
        Me.txtPieVtoCAE.Name = "txtPieVtoCAE"
        Me.txtPieVtoCAE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6449999999999996R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPieVtoCAE.Style.Font.Bold = False
        Me.txtPieVtoCAE.Style.Font.Italic = False
        Me.txtPieVtoCAE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtPieVtoCAE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtPieVtoCAE.Value = ""
        '
        'TextBox43
        '
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.398R), Telerik.Reporting.Drawing.Unit.Cm(6.332999999999999R))
        Me.TextBox43.Name = "TextBox8"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.598R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox43.Style.Font.Bold = True
        Me.TextBox43.Style.Font.Italic = False
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox43.Value = "Fecha de Vto. de CAE:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.098R), Telerik.Reporting.Drawing.Unit.Cm(6.098R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.797999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Italic = False
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Value = "Esta Administracíon Federal no se responsabiliza por los datos ingresados en el d" &
    "etalle de la operación"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(5.063R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.797999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.298R))
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Italic = False
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox22.Value = "Comprobante Autorizado"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.098R), Telerik.Reporting.Drawing.Unit.Cm(6.6979999999999995R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.797999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.298R))
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Italic = False
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Value = "Factura Generada por Zentanix ERP"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(5.1979999999999995R))
        Me.PictureBox1.MimeType = "image/png"
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.198R), Telerik.Reporting.Drawing.Unit.Cm(0.825R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.PictureBox1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.19799999999999998R)
        Me.PictureBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.19799999999999998R)
        Me.PictureBox1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.19799999999999998R)
        Me.PictureBox1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.19799999999999998R)
        Me.PictureBox1.Value = CType(resources.GetObject("PictureBox1.Value"), Object)
        '
        'txtLineaPie
        '
        Me.txtLineaPie.CanGrow = False
        Me.txtLineaPie.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(7.098R))
        Me.txtLineaPie.Name = "txtLineaPie"
        Me.txtLineaPie.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.298R))
        Me.txtLineaPie.Style.BorderColor.Top = System.Drawing.Color.DimGray
        Me.txtLineaPie.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtLineaPie.Style.Font.Bold = False
        Me.txtLineaPie.Style.Font.Italic = False
        Me.txtLineaPie.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtLineaPie.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtLineaPie.Value = ""
        '
        'txtPieDePagina
        '
        Me.txtPieDePagina.CanGrow = False
        Me.txtPieDePagina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(7.1979999999999995R))
        Me.txtPieDePagina.Name = "txtPieDePagina"
        Me.txtPieDePagina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.805999999999997R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.txtPieDePagina.Style.Font.Bold = False
        Me.txtPieDePagina.Style.Font.Italic = False
        Me.txtPieDePagina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPieDePagina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtPieDePagina.Value = ""
        '
        'txtPagos
        '
        Me.txtPagos.CanGrow = False
        Me.txtPagos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.184R), Telerik.Reporting.Drawing.Unit.Cm(2.098R))
        Me.txtPagos.Name = "txtPagos"
        Me.txtPagos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.402R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.txtPagos.Style.Font.Bold = False
        Me.txtPagos.Style.Font.Italic = False
        Me.txtPagos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPagos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtPagos.Value = ""
        '
        'pnlLeyendaCtaCte
        '
        Me.pnlLeyendaCtaCte.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtLeyendaClienteCtaCte})
        Me.pnlLeyendaCtaCte.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0019999999999999996R), Telerik.Reporting.Drawing.Unit.Cm(0.09799999999999999R))
        Me.pnlLeyendaCtaCte.Name = "pnlLeyendaCtaCte"
        Me.pnlLeyendaCtaCte.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.930999999999997R), Telerik.Reporting.Drawing.Unit.Cm(1.8019999999999998R))
        Me.pnlLeyendaCtaCte.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlLeyendaCtaCte.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlLeyendaCtaCte.Style.Color = System.Drawing.Color.Black
        Me.pnlLeyendaCtaCte.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.pnlLeyendaCtaCte.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.pnlLeyendaCtaCte.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.pnlLeyendaCtaCte.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.pnlLeyendaCtaCte.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.pnlLeyendaCtaCte.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.pnlLeyendaCtaCte.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.pnlLeyendaCtaCte.Style.Visible = True
        '
        'txtLeyendaClienteCtaCte
        '
        Me.txtLeyendaClienteCtaCte.CanGrow = True
        Me.txtLeyendaClienteCtaCte.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtLeyendaClienteCtaCte.Name = "txtLeyendaClienteCtaCte"
        Me.txtLeyendaClienteCtaCte.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.730999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.9269999999999999R))
        Me.txtLeyendaClienteCtaCte.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtLeyendaClienteCtaCte.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtLeyendaClienteCtaCte.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtLeyendaClienteCtaCte.Style.Font.Bold = True
        Me.txtLeyendaClienteCtaCte.Style.Font.Italic = False
        Me.txtLeyendaClienteCtaCte.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtLeyendaClienteCtaCte.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtLeyendaClienteCtaCte.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtLeyendaClienteCtaCte.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtLeyendaClienteCtaCte.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtLeyendaClienteCtaCte.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.txtLeyendaClienteCtaCte.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLeyendaClienteCtaCte.Value = ""
        '
        'PiePagina
        '
        Me.PiePagina.CanGrow = False
        Me.PiePagina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19799999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.19799999999999998R))
        Me.PiePagina.Name = "PiePagina"
        Me.PiePagina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.645999999999997R), Telerik.Reporting.Drawing.Unit.Cm(0.39799999999999996R))
        Me.PiePagina.Style.Font.Bold = False
        Me.PiePagina.Style.Font.Italic = False
        Me.PiePagina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.PiePagina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.PiePagina.Value = "= ""Página "" + PageNumber + "" de "" + PageCount"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.598R)
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PiePagina})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(7.5R)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFacCopia, Me.pnlCabecera, Me.pnlFechas, Me.pnlCliente})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'txtLeyendaFacAMonotributo
        '
        Me.txtLeyendaFacAMonotributo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6409999999999996R), Telerik.Reporting.Drawing.Unit.Cm(2.698R))
        Me.txtLeyendaFacAMonotributo.Name = "txtLeyendaFacAMonotributo"
        Me.txtLeyendaFacAMonotributo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.654R), Telerik.Reporting.Drawing.Unit.Cm(1.202R))
        Me.txtLeyendaFacAMonotributo.Style.Font.Bold = True
        Me.txtLeyendaFacAMonotributo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtLeyendaFacAMonotributo.Style.Visible = False
        Me.txtLeyendaFacAMonotributo.Value = ""
        '
        'Filters
        '
        Me.Filters.Add(New Telerik.Reporting.Filter("=idCopia", Telerik.Reporting.FilterOperator.[In], "=parameters.parCopias.Value"))
        '
        'rptFacturaElectronica
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.PageFooterSection1, Me.PageHeaderSection1})
        Me.Name = "rptFacturaElectronica"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        reportParameter1.AutoRefresh = True
        reportParameter1.MultiValue = True
        reportParameter1.Name = "parCopias"
        reportParameter1.Text = "Imprimir"
        reportParameter1.Visible = True
        Me.ReportParameters.Add(reportParameter1)
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.002R)
        CType(Me.txtPieVtoCAE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLineaPie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPieDePagina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPagos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlLeyendaCtaCte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeyendaClienteCtaCte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PiePagina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PageFooterSection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PageHeaderSection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeyendaFacAMonotributo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
