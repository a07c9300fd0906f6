Partial Class rptSolicitudAltaSocio
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtDatosCabecera As Telerik.Reporting.TextBox
    Friend WithEvents txtTitulo1 As Telerik.Reporting.TextBox
    Friend WithEvents htmlTextSolicitud As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextDatosPersonales As Telerik.Reporting.HtmlTextBox
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSolicitudAltaSocio))
        Dim reportParameter15 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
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
        Dim reportParameter12 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter13 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter14 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter16 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter17 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter18 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter19 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter20 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter21 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter22 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtDatosCabecera = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtTitulo1 = New Telerik.Reporting.TextBox()
        Me.htmlTextSolicitud = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextDatosPersonales = New Telerik.Reporting.HtmlTextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.txtDatosCabecera})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(2.7R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        '
        'txtDatosCabecera
        '
        Me.txtDatosCabecera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.txtDatosCabecera.Name = "txtDatosCabecera"
        Me.txtDatosCabecera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDatosCabecera.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDatosCabecera.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDatosCabecera.Style.Font.Name = "Times New Roman"
        Me.txtDatosCabecera.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDatosCabecera.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDatosCabecera.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDatosCabecera.Value = "Direccion......... Tel. .......... Matrícula INAES N° .... CUIT N° ..........."
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(23.3R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo1, Me.htmlTextSolicitud, Me.HtmlTextDatosPersonales})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtTitulo1
        '
        Me.txtTitulo1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtTitulo1.Name = "txtTitulo1"
        Me.txtTitulo1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.491R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitulo1.Style.Font.Bold = True
        Me.txtTitulo1.Style.Font.Name = "Times New Roman"
        Me.txtTitulo1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtTitulo1.Style.Font.Underline = True
        Me.txtTitulo1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitulo1.Value = "SOLICITUD DE INGRESO - SOCIO ADHERENTE"
        '
        'htmlTextSolicitud
        '
        Me.htmlTextSolicitud.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.htmlTextSolicitud.Name = "htmlTextSolicitud"
        Me.htmlTextSolicitud.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.491R), Telerik.Reporting.Drawing.Unit.Cm(9.9R))
        Me.htmlTextSolicitud.Value = resources.GetString("htmlTextSolicitud.Value")
        '
        'HtmlTextDatosPersonales
        '
        Me.HtmlTextDatosPersonales.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(11.1R))
        Me.HtmlTextDatosPersonales.Name = "HtmlTextDatosPersonales"
        Me.HtmlTextDatosPersonales.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.491R), Telerik.Reporting.Drawing.Unit.Cm(11.2R))
        Me.HtmlTextDatosPersonales.Style.Font.Name = "Times New Roman"
        Me.HtmlTextDatosPersonales.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.HtmlTextDatosPersonales.Value = resources.GetString("HtmlTextDatosPersonales.Value")
        '
        'rptGenerico
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail})
        Me.Name = "rptGenerico"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        reportParameter15.AllowNull = True
        reportParameter15.Name = "LEGAJO_CLIENTE"
        reportParameter1.AllowNull = True
        reportParameter1.Name = "RAZON_SOCIAL_EMPRESA"
        reportParameter2.AllowNull = True
        reportParameter2.Name = "LUGAR_FECHA"
        reportParameter3.AllowNull = True
        reportParameter3.Name = "DIRECCION_SUCURSAL"
        reportParameter4.AllowNull = True
        reportParameter4.Name = "APEYNOM_SOCIO"
        reportParameter5.AllowNull = True
        reportParameter5.Name = "DNI_SOCIO"
        reportParameter6.AllowNull = True
        reportParameter6.Name = "DOMICILIO_SOCIO"
        reportParameter7.AllowNull = True
        reportParameter7.Name = "LOCALIDAD_SOCIO"
        reportParameter8.AllowNull = True
        reportParameter8.Name = "COD_POSTAL_SOCIO"
        reportParameter9.AllowNull = True
        reportParameter9.Name = "CUIL_SOCIO"
        reportParameter10.AllowNull = True
        reportParameter10.Name = "FECHA_NACIMIENTO"
        reportParameter11.AllowNull = True
        reportParameter11.Name = "ESTADO_CIVIL"
        reportParameter12.AllowNull = True
        reportParameter12.Name = "SEXO"
        reportParameter13.AllowNull = True
        reportParameter13.Name = "TELEFONO"
        reportParameter14.AllowNull = True
        reportParameter14.Name = "CELULAR"
        reportParameter16.AllowNull = True
        reportParameter16.Name = "REDES"
        reportParameter17.AllowNull = True
        reportParameter17.Name = "EMAIL"
        reportParameter18.AllowNull = True
        reportParameter18.Name = "LUGAR_TRABAJO"
        reportParameter19.AllowNull = True
        reportParameter19.Name = "JURISDICCION"
        reportParameter20.AllowNull = True
        reportParameter20.Name = "DOMICILIO_LABORAL"
        reportParameter21.AllowNull = True
        reportParameter21.Name = "TELEFONO_LABORAL"
        reportParameter22.AllowNull = True
        reportParameter22.Name = "PROVINCIA_SOCIO"
        Me.ReportParameters.Add(reportParameter15)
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
        Me.ReportParameters.Add(reportParameter12)
        Me.ReportParameters.Add(reportParameter13)
        Me.ReportParameters.Add(reportParameter14)
        Me.ReportParameters.Add(reportParameter16)
        Me.ReportParameters.Add(reportParameter17)
        Me.ReportParameters.Add(reportParameter18)
        Me.ReportParameters.Add(reportParameter19)
        Me.ReportParameters.Add(reportParameter20)
        Me.ReportParameters.Add(reportParameter21)
        Me.ReportParameters.Add(reportParameter22)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
