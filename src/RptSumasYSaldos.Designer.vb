Partial Class RptSumasYSaldos
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtTitCuenta = New Telerik.Reporting.TextBox()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.txtFechas = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtTitSaldoAnt = New Telerik.Reporting.TextBox()
        Me.txtTitDebe = New Telerik.Reporting.TextBox()
        Me.txtTitHaber = New Telerik.Reporting.TextBox()
        Me.txtTitSaldoAct = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtDescripcion = New Telerik.Reporting.TextBox()
        Me.txtId = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtSaldoAnt = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.grpMadre = New Telerik.Reporting.Group()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.txtMadreDescripcion = New Telerik.Reporting.TextBox()
        Me.txtMadreId = New Telerik.Reporting.TextBox()
        Me.txtMadreSaldoAnt = New Telerik.Reporting.TextBox()
        Me.txtMadreDebe = New Telerik.Reporting.TextBox()
        Me.txtMadreHaber = New Telerik.Reporting.TextBox()
        Me.txtMadreSaldoAct = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(3.799799919128418R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitCuenta, Me.txtImpresion, Me.txtFechas, Me.TextBox1, Me.picLogoEmpresa, Me.txtTitSaldoAnt, Me.txtTitDebe, Me.txtTitHaber, Me.txtTitSaldoAct})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtTitCuenta
        '
        Me.txtTitCuenta.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.283658027648926R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitCuenta.Name = "txtTitCuenta"
        Me.txtTitCuenta.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(10.300002098083496R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5159415006637573R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitCuenta.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitCuenta.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitCuenta.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitCuenta.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitCuenta.Style.Color = System.Drawing.Color.Black
        Me.txtTitCuenta.Style.Font.Bold = True
        Me.txtTitCuenta.Style.Font.Name = "Courier New"
        Me.txtTitCuenta.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitCuenta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitCuenta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitCuenta.Value = "Cuenta"
        '
        'txtImpresion
        '
        Me.txtImpresion.Format = "{0:g}"
        Me.txtImpresion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.020516395568848R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.09999994933605194R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.679483413696289R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpresion.Style.Font.Bold = True
        Me.txtImpresion.Style.Font.Italic = True
        Me.txtImpresion.Style.Font.Name = "Courier New"
        Me.txtImpresion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpresion.Value = ""
        '
        'txtFechas
        '
        Me.txtFechas.Format = ""
        Me.txtFechas.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.37958288192749R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.700100064277649R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFechas.Name = "txtFechas"
        Me.txtFechas.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.64073371887207R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.583357810974121R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFechas.Style.Font.Bold = True
        Me.txtFechas.Style.Font.Italic = True
        Me.txtFechas.Style.Font.Name = "Courier New"
        Me.txtFechas.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFechas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFechas.Value = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.37958288192749R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.09999994933605194R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.64073371887207R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.5999001264572144R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Italic = True
        Me.TextBox1.Style.Font.Name = "Courier New"
        Me.TextBox1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(18.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Value = "Balance de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sumas y Saldos"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(9.992122068069875E-05R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.9793829917907715R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.6000001430511475R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.picLogoEmpresa.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        '
        'txtTitSaldoAnt
        '
        Me.txtTitSaldoAnt.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.700203895568848R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.283658027648926R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitSaldoAnt.Name = "txtTitSaldoAnt"
        Me.txtTitSaldoAnt.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4997990131378174R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5159411430358887R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitSaldoAnt.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitSaldoAnt.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitSaldoAnt.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitSaldoAnt.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitSaldoAnt.Style.Color = System.Drawing.Color.Black
        Me.txtTitSaldoAnt.Style.Font.Bold = True
        Me.txtTitSaldoAnt.Style.Font.Name = "Courier New"
        Me.txtTitSaldoAnt.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitSaldoAnt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitSaldoAnt.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitSaldoAnt.Value = "Saldo Anterior"
        '
        'txtTitDebe
        '
        Me.txtTitDebe.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.200202941894531R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.283658027648926R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitDebe.Name = "txtTitDebe"
        Me.txtTitDebe.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4997990131378174R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5159411430358887R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitDebe.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitDebe.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitDebe.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitDebe.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitDebe.Style.Color = System.Drawing.Color.Black
        Me.txtTitDebe.Style.Font.Bold = True
        Me.txtTitDebe.Style.Font.Name = "Courier New"
        Me.txtTitDebe.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitDebe.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitDebe.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDebe.Value = "Debe"
        '
        'txtTitHaber
        '
        Me.txtTitHaber.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.700201988220215R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.283658027648926R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitHaber.Name = "txtTitHaber"
        Me.txtTitHaber.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4997990131378174R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5159411430358887R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitHaber.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitHaber.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitHaber.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitHaber.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitHaber.Style.Color = System.Drawing.Color.Black
        Me.txtTitHaber.Style.Font.Bold = True
        Me.txtTitHaber.Style.Font.Name = "Courier New"
        Me.txtTitHaber.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitHaber.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitHaber.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitHaber.Value = "Haber"
        '
        'txtTitSaldoAct
        '
        Me.txtTitSaldoAct.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(18.2002010345459R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.283658027648926R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitSaldoAct.Name = "txtTitSaldoAct"
        Me.txtTitSaldoAct.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4997990131378174R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5159411430358887R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitSaldoAct.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitSaldoAct.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitSaldoAct.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitSaldoAct.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitSaldoAct.Style.Color = System.Drawing.Color.Black
        Me.txtTitSaldoAct.Style.Font.Bold = True
        Me.txtTitSaldoAct.Style.Font.Name = "Courier New"
        Me.txtTitSaldoAct.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitSaldoAct.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitSaldoAct.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitSaldoAct.Value = "Saldo"
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDescripcion, Me.txtId, Me.TextBox2, Me.txtSaldoAnt, Me.TextBox3, Me.TextBox5})
        Me.detail.Name = "detail"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.1000001430511475R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.600002765655518R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDescripcion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtDescripcion.Value = "=Cuenta_Descripcion"
        '
        'txtId
        '
        Me.txtId.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.5997992753982544R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtId.Name = "txtId"
        Me.txtId.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.200000047683716R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtId.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtId.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtId.Value = "=cuenta_id"
        '
        'TextBox2
        '
        Me.TextBox2.Format = "{0:N2}"
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.200201988220215R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Name = "txtSaldoAnt"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.2997984886169434R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Value = "=debe"
        '
        'txtSaldoAnt
        '
        Me.txtSaldoAnt.Format = "{0:N2}"
        Me.txtSaldoAnt.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.700202941894531R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSaldoAnt.Name = "txtSaldoAnt"
        Me.txtSaldoAnt.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.199798345565796R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSaldoAnt.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtSaldoAnt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSaldoAnt.Value = "=SaldoAnte"
        '
        'TextBox3
        '
        Me.TextBox3.Format = "{0:N2}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.700201034545898R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Name = "txtSaldoAnt"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.299800157546997R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Value = "=haber"
        '
        'TextBox5
        '
        Me.TextBox5.Format = "{0:N2}"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(18.2002010345459R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox5.Name = "txtSaldoAnt"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.199798345565796R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox5.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.Value = "=saldo"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0.7000000476837158R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.19999989867210388R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(20.999799728393555R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Style.Font.Name = "Courier New"
        Me.TextBox4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Value = "= ""Página : ""  + PageNumber + "" de "" + PageCount"
        '
        'grpMadre
        '
        Me.grpMadre.GroupFooter = Me.GroupFooterSection1
        Me.grpMadre.GroupHeader = Me.GroupHeaderSection1
        Me.grpMadre.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=madre_id")})
        Me.grpMadre.Name = "grpMadre"
        Me.grpMadre.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("madre_id", Telerik.Reporting.SortDirection.Asc), New Telerik.Reporting.Sorting("id", Telerik.Reporting.SortDirection.Asc)})
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0.4999997615814209R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        Me.GroupFooterSection1.Style.Visible = False
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMadreDescripcion, Me.txtMadreId, Me.txtMadreSaldoAnt, Me.txtMadreDebe, Me.txtMadreHaber, Me.txtMadreSaldoAct})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        '
        'txtMadreDescripcion
        '
        Me.txtMadreDescripcion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.799999713897705R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMadreDescripcion.Name = "txtMadreDescripcion"
        Me.txtMadreDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.900002956390381R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMadreDescripcion.Style.Font.Bold = True
        Me.txtMadreDescripcion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtMadreDescripcion.Value = "=vCuentaMadre"
        '
        'txtMadreId
        '
        Me.txtMadreId.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMadreId.Name = "txtMadreId"
        Me.txtMadreId.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.200000047683716R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMadreId.Style.Font.Bold = True
        Me.txtMadreId.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtMadreId.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtMadreId.Value = "=madre_id"
        '
        'txtMadreSaldoAnt
        '
        Me.txtMadreSaldoAnt.Format = "{0:N2}"
        Me.txtMadreSaldoAnt.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.700202941894531R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMadreSaldoAnt.Name = "txtMadreSaldoAnt"
        Me.txtMadreSaldoAnt.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.199798345565796R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMadreSaldoAnt.Style.Font.Bold = True
        Me.txtMadreSaldoAnt.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtMadreSaldoAnt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtMadreSaldoAnt.Value = "=SUM(SaldoAnte)"
        '
        'txtMadreDebe
        '
        Me.txtMadreDebe.Format = "{0:N2}"
        Me.txtMadreDebe.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.200201988220215R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMadreDebe.Name = "txtMadreDebe"
        Me.txtMadreDebe.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.2997984886169434R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMadreDebe.Style.Font.Bold = True
        Me.txtMadreDebe.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtMadreDebe.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtMadreDebe.Value = "=SUM(debe)"
        '
        'txtMadreHaber
        '
        Me.txtMadreHaber.Format = "{0:N2}"
        Me.txtMadreHaber.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.700201034545898R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMadreHaber.Name = "txtMadreHaber"
        Me.txtMadreHaber.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.299800157546997R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMadreHaber.Style.Font.Bold = True
        Me.txtMadreHaber.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtMadreHaber.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtMadreHaber.Value = "=SUM(haber)"
        '
        'txtMadreSaldoAct
        '
        Me.txtMadreSaldoAct.Format = "{0:N2}"
        Me.txtMadreSaldoAct.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(18.2002010345459R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMadreSaldoAct.Name = "txtMadreSaldoAct"
        Me.txtMadreSaldoAct.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.199798345565796R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMadreSaldoAct.Style.Font.Bold = True
        Me.txtMadreSaldoAct.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtMadreSaldoAct.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtMadreSaldoAct.Value = "=SUM(saldo)"
        '
        'RptSumasYSaldos
        '
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Me.grpMadre})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(20.99989891052246R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.Name = "RptSumasYSaldos"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtTitCuenta As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents grpMadre As Telerik.Reporting.Group
    Friend WithEvents GroupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents GroupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents txtTitSaldoAnt As Telerik.Reporting.TextBox
    Friend WithEvents txtTitDebe As Telerik.Reporting.TextBox
    Friend WithEvents txtTitHaber As Telerik.Reporting.TextBox
    Friend WithEvents txtTitSaldoAct As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents txtId As Telerik.Reporting.TextBox
    Friend WithEvents txtMadreDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents txtMadreId As Telerik.Reporting.TextBox
    Friend WithEvents txtSaldoAnt As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents txtMadreSaldoAnt As Telerik.Reporting.TextBox
    Friend WithEvents txtMadreDebe As Telerik.Reporting.TextBox
    Friend WithEvents txtMadreHaber As Telerik.Reporting.TextBox
    Friend WithEvents txtMadreSaldoAct As Telerik.Reporting.TextBox
End Class
