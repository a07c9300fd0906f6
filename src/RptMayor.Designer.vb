Imports modEntities
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Class RptMayor
    
    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.txtSaldoMadre = New Telerik.Reporting.TextBox()
        Me.txtTitSaldoMadre = New Telerik.Reporting.TextBox()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.txtMadreId = New Telerik.Reporting.TextBox()
        Me.txtMadreDescripcion = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.txtSaldoAnte = New Telerik.Reporting.TextBox()
        Me.txtId = New Telerik.Reporting.TextBox()
        Me.txtTitSaldoAnte = New Telerik.Reporting.TextBox()
        Me.txtDescripcion = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtFechas = New Telerik.Reporting.TextBox()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.txtTitSaldoAct = New Telerik.Reporting.TextBox()
        Me.txtTitCuenta = New Telerik.Reporting.TextBox()
        Me.txtTitHaber = New Telerik.Reporting.TextBox()
        Me.txtTitDebe = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtHaber = New Telerik.Reporting.TextBox()
        Me.txtDebe = New Telerik.Reporting.TextBox()
        Me.txtSaldoAct = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtFechahora = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4R)
        Me.GroupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtSaldoMadre, Me.txtTitSaldoMadre})
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        Me.GroupFooterSection1.Style.Visible = True
        '
        'txtSaldoMadre
        '
        Me.txtSaldoMadre.Format = "{0:N2}"
        Me.txtSaldoMadre.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.201R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtSaldoMadre.Name = "txtSaldoMadre"
        Me.txtSaldoMadre.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.319R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtSaldoMadre.Style.Font.Bold = True
        Me.txtSaldoMadre.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSaldoMadre.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSaldoMadre.Value = "=sum(SaldoAnte)+sum(debe)-sum(haber)"
        '
        'txtTitSaldoMadre
        '
        Me.txtTitSaldoMadre.Format = "{0:N2}"
        Me.txtTitSaldoMadre.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTitSaldoMadre.Name = "txtTitSaldoMadre"
        Me.txtTitSaldoMadre.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtTitSaldoMadre.Style.Font.Bold = True
        Me.txtTitSaldoMadre.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitSaldoMadre.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTitSaldoMadre.Value = "Saldo {vCuentaMadre}:"
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMadreId, Me.txtMadreDescripcion})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        '
        'txtMadreId
        '
        Me.txtMadreId.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMadreId.Name = "txtMadreId"
        Me.txtMadreId.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtMadreId.Style.Font.Bold = True
        Me.txtMadreId.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMadreId.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtMadreId.Value = "=madre_id"
        '
        'txtMadreDescripcion
        '
        Me.txtMadreDescripcion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.481R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMadreDescripcion.Name = "txtMadreDescripcion"
        Me.txtMadreDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.719R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtMadreDescripcion.Style.Font.Bold = True
        Me.txtMadreDescripcion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMadreDescripcion.Value = "=vCuentaMadre"
        '
        'GroupFooterSection2
        '
        Me.GroupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.416R)
        Me.GroupFooterSection2.Name = "GroupFooterSection2"
        Me.GroupFooterSection2.Style.Visible = False
        '
        'GroupHeaderSection2
        '
        Me.GroupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.416R)
        Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtSaldoAnte, Me.txtId, Me.txtTitSaldoAnte, Me.txtDescripcion})
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        '
        'txtSaldoAnte
        '
        Me.txtSaldoAnte.Format = "{0:N2}"
        Me.txtSaldoAnte.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.201R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtSaldoAnte.Name = "txtSaldoAnte"
        Me.txtSaldoAnte.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.319R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtSaldoAnte.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSaldoAnte.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSaldoAnte.Value = "= First(SaldoAnte)"
        '
        'txtId
        '
        Me.txtId.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.32R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtId.Name = "txtId"
        Me.txtId.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtId.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtId.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtId.Value = "=cuenta_id"
        '
        'txtTitSaldoAnte
        '
        Me.txtTitSaldoAnte.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTitSaldoAnte.Name = "txtTitSaldoAnte"
        Me.txtTitSaldoAnte.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtTitSaldoAnte.Style.Font.Bold = False
        Me.txtTitSaldoAnte.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitSaldoAnte.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTitSaldoAnte.Value = "Saldo Anterior:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.834R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.366R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtDescripcion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDescripcion.Value = "=Cuenta_Descripcion"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.016R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox1, Me.txtFechas, Me.txtImpresion, Me.txtTitSaldoAct, Me.txtTitCuenta, Me.txtTitHaber, Me.txtTitDebe})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.32R), Telerik.Reporting.Drawing.Unit.Cm(0.019R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.979R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.3R), Telerik.Reporting.Drawing.Unit.Cm(0.099R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.641R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Italic = True
        Me.TextBox1.Style.Font.Name = "Courier New"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Libro Mayor"
        '
        'txtFechas
        '
        Me.txtFechas.Format = ""
        Me.txtFechas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.3R), Telerik.Reporting.Drawing.Unit.Cm(1.712R))
        Me.txtFechas.Name = "txtFechas"
        Me.txtFechas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.641R), Telerik.Reporting.Drawing.Unit.Cm(1.583R))
        Me.txtFechas.Style.Font.Bold = True
        Me.txtFechas.Style.Font.Italic = True
        Me.txtFechas.Style.Font.Name = "Courier New"
        Me.txtFechas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFechas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFechas.Value = ""
        '
        'txtImpresion
        '
        Me.txtImpresion.Format = "{0:g}"
        Me.txtImpresion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.941R), Telerik.Reporting.Drawing.Unit.Cm(0.099R))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.679R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtImpresion.Style.Font.Bold = True
        Me.txtImpresion.Style.Font.Italic = True
        Me.txtImpresion.Style.Font.Name = "Courier New"
        Me.txtImpresion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpresion.Value = ""
        '
        'txtTitSaldoAct
        '
        Me.txtTitSaldoAct.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.201R), Telerik.Reporting.Drawing.Unit.Cm(3.5R))
        Me.txtTitSaldoAct.Name = "txtTitSaldoAct"
        Me.txtTitSaldoAct.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.516R))
        Me.txtTitSaldoAct.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitSaldoAct.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitSaldoAct.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitSaldoAct.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtTitSaldoAct.Style.Color = System.Drawing.Color.Black
        Me.txtTitSaldoAct.Style.Font.Bold = True
        Me.txtTitSaldoAct.Style.Font.Name = "Courier New"
        Me.txtTitSaldoAct.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitSaldoAct.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitSaldoAct.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitSaldoAct.Value = "Saldo"
        '
        'txtTitCuenta
        '
        Me.txtTitCuenta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(3.5R))
        Me.txtTitCuenta.Name = "txtTitCuenta"
        Me.txtTitCuenta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.1R), Telerik.Reporting.Drawing.Unit.Cm(0.516R))
        Me.txtTitCuenta.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitCuenta.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitCuenta.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitCuenta.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtTitCuenta.Style.Color = System.Drawing.Color.Black
        Me.txtTitCuenta.Style.Font.Bold = True
        Me.txtTitCuenta.Style.Font.Name = "Courier New"
        Me.txtTitCuenta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitCuenta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitCuenta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitCuenta.Value = "Cuenta"
        '
        'txtTitHaber
        '
        Me.txtTitHaber.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(3.5R))
        Me.txtTitHaber.Name = "txtTitHaber"
        Me.txtTitHaber.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.516R))
        Me.txtTitHaber.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitHaber.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitHaber.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitHaber.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtTitHaber.Style.Color = System.Drawing.Color.Black
        Me.txtTitHaber.Style.Font.Bold = True
        Me.txtTitHaber.Style.Font.Name = "Courier New"
        Me.txtTitHaber.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitHaber.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitHaber.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitHaber.Value = "Haber"
        '
        'txtTitDebe
        '
        Me.txtTitDebe.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(3.5R))
        Me.txtTitDebe.Name = "txtTitDebe"
        Me.txtTitDebe.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.516R))
        Me.txtTitDebe.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitDebe.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitDebe.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitDebe.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtTitDebe.Style.Color = System.Drawing.Color.Black
        Me.txtTitDebe.Style.Font.Bold = True
        Me.txtTitDebe.Style.Font.Name = "Courier New"
        Me.txtTitDebe.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitDebe.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitDebe.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDebe.Value = "Debe"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtHaber, Me.txtDebe, Me.txtSaldoAct, Me.TextBox2, Me.TextBox3, Me.txtFechahora})
        Me.detail.Name = "detail"
        '
        'txtHaber
        '
        Me.txtHaber.Format = "{0:N2}"
        Me.txtHaber.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHaber.Name = "txtHaber"
        Me.txtHaber.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtHaber.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtHaber.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtHaber.Value = "=haber"
        '
        'txtDebe
        '
        Me.txtDebe.Format = "{0:N2}"
        Me.txtDebe.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtDebe.Name = "txtDebe"
        Me.txtDebe.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtDebe.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDebe.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtDebe.Value = "=debe"
        '
        'txtSaldoAct
        '
        Me.txtSaldoAct.Format = "{0:N2}"
        Me.txtSaldoAct.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.201R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtSaldoAct.Name = "txtSaldoAct"
        Me.txtSaldoAct.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.319R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtSaldoAct.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSaldoAct.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSaldoAct.Value = "=saldo"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox2.Multiline = False
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Value = "=vEntidadAyN"
        '
        'TextBox3
        '
        Me.TextBox3.Format = ""
        Me.TextBox3.KeepTogether = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.32R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.88R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox3.TextWrap = True
        Me.TextBox3.Value = "=v_observacion"
        '
        'txtFechahora
        '
        Me.txtFechahora.Format = "{0:d}"
        Me.txtFechahora.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtFechahora.Multiline = False
        Me.txtFechahora.Name = "txtFechahora"
        Me.txtFechahora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFechahora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFechahora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFechahora.Value = "=Fecha"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(21.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Style.Font.Name = "Courier New"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Value = "= ""Página : ""  + PageNumber + "" de "" + PageCount"
        '
        'grpMadre
        '
        group2.GroupFooter = Me.GroupFooterSection1
        group2.GroupHeader = Me.GroupHeaderSection1
        group2.Groupings.Add(New Telerik.Reporting.Grouping("=madre_id"))
        group2.Name = "grpMadre"
        group2.Sortings.Add(New Telerik.Reporting.Sorting("cuenta_id", Telerik.Reporting.SortDirection.Asc))
        '
        'grpCuenta
        '
        group3.GroupFooter = Me.GroupFooterSection2
        group3.GroupHeader = Me.GroupHeaderSection2
        group3.Groupings.Add(New Telerik.Reporting.Grouping("=cuenta_id"))
        group3.Name = "grpCuenta"
        group3.Sortings.Add(New Telerik.Reporting.Sorting("cuenta_id", Telerik.Reporting.SortDirection.Asc))
        '
        'RptMayor
        '
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group2, group3})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.GroupHeaderSection2, Me.GroupFooterSection2, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "RptMayor"
        Me.PageSettings.ColumnCount = 1
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(25.4R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(21.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtTitCuenta As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents grpMadre As Telerik.Reporting.Group
    Friend WithEvents GroupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents GroupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents grpCuenta As Telerik.Reporting.Group
    Friend WithEvents GroupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents GroupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents txtHaber As Telerik.Reporting.TextBox
    Friend WithEvents txtDebe As Telerik.Reporting.TextBox
    Friend WithEvents txtSaldoMadre As Telerik.Reporting.TextBox
    Friend WithEvents txtTitSaldoAnte As Telerik.Reporting.TextBox
    Friend WithEvents txtSaldoAnte As Telerik.Reporting.TextBox
    Friend WithEvents txtTitSaldoAct As Telerik.Reporting.TextBox
    Friend WithEvents txtTitHaber As Telerik.Reporting.TextBox
    Friend WithEvents txtTitDebe As Telerik.Reporting.TextBox
    Friend WithEvents txtMadreId As Telerik.Reporting.TextBox
    Friend WithEvents txtMadreDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents txtId As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents txtTitSaldoMadre As Telerik.Reporting.TextBox
    Friend WithEvents txtSaldoAct As Telerik.Reporting.TextBox
    Friend WithEvents txtFechahora As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
End Class
