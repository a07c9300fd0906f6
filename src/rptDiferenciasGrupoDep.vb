''' <summary>
''' Width 29.7 cm with zero margins fills landscape A4 exactly; anything wider spills off the page.
''' </summary>
Public Class rptDiferenciasGrupoDep
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Header is 4.21 cm tall and holds every item; the column titles end exactly at its bottom
    ''' edge.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' Detail holds no items, so each row is a blank 0.49 cm strip.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Title boxes abut: account ends at 13.17 cm, then debit, credit and balance follow, each 2.5
    ''' cm wide.
    ''' </summary>
    Friend WithEvents txtTitDebe As Telerik.Reporting.TextBox
    Friend WithEvents txtTitHaber As Telerik.Reporting.TextBox
    Friend WithEvents txtTitCuenta As Telerik.Reporting.TextBox
    Friend WithEvents txtTitSaldoAct As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Format {0:g} shows a date as short date plus time; the value starts empty.
    ''' </summary>
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Same x and width as TextBox1, starting just below its bottom at 1.88 cm.
    ''' </summary>
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Scales proportionally inside 5.98 by 2.6 cm, with 0.2 cm padding.
    ''' </summary>
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtTitDebe = New Telerik.Reporting.TextBox()
        Me.txtTitHaber = New Telerik.Reporting.TextBox()
        Me.txtTitCuenta = New Telerik.Reporting.TextBox()
        Me.txtTitSaldoAct = New Telerik.Reporting.TextBox()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.txtFechas = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        'pageHeaderSection1
        Me.pageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(4.208441257476807R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitDebe, Me.txtTitHaber, Me.txtTitCuenta, Me.txtTitSaldoAct, Me.txtImpresion, Me.txtFechas, Me.TextBox1, Me.picLogoEmpresa})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        'detail
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.4915587306022644R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Name = "detail"
        'pageFooterSection1
        Me.pageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(3R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        'txtTitDebe
        Me.txtTitDebe.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.17229175567627R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.692499876022339R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitDebe.Name = "txtTitDebe"
        Me.txtTitDebe.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4997990131378174R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5159411430358887R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitDebe.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitDebe.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitDebe.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTitDebe.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitDebe.Style.Color = System.Drawing.Color.Black
        Me.txtTitDebe.Style.Font.Bold = True
        Me.txtTitDebe.Style.Font.Name = "Courier New"
        Me.txtTitDebe.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitDebe.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitDebe.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDebe.Value = ""
        'txtTitHaber
        Me.txtTitHaber.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.672290802001953R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.692499876022339R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitHaber.Name = "txtTitHaber"
        Me.txtTitHaber.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4997990131378174R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5159411430358887R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitHaber.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitHaber.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitHaber.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTitHaber.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitHaber.Style.Color = System.Drawing.Color.Black
        Me.txtTitHaber.Style.Font.Bold = True
        Me.txtTitHaber.Style.Font.Name = "Courier New"
        Me.txtTitHaber.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitHaber.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitHaber.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitHaber.Value = ""
        'txtTitCuenta
        Me.txtTitCuenta.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.06187485530972481R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.692499876022339R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitCuenta.Name = "txtTitCuenta"
        Me.txtTitCuenta.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(13.099798202514648R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5159415006637573R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitCuenta.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitCuenta.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitCuenta.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTitCuenta.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitCuenta.Style.Color = System.Drawing.Color.Black
        Me.txtTitCuenta.Style.Font.Bold = True
        Me.txtTitCuenta.Style.Font.Name = "Courier New"
        Me.txtTitCuenta.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitCuenta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitCuenta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitCuenta.Value = ""
        'txtTitSaldoAct
        Me.txtTitSaldoAct.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(18.17228889465332R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.692499876022339R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitSaldoAct.Name = "txtTitSaldoAct"
        Me.txtTitSaldoAct.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4997990131378174R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5159411430358887R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitSaldoAct.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitSaldoAct.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitSaldoAct.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTitSaldoAct.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitSaldoAct.Style.Color = System.Drawing.Color.Black
        Me.txtTitSaldoAct.Style.Font.Bold = True
        Me.txtTitSaldoAct.Style.Font.Name = "Courier New"
        Me.txtTitSaldoAct.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitSaldoAct.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitSaldoAct.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitSaldoAct.Value = ""
        'txtImpresion
        Me.txtImpresion.Format = "{0:g}"
        Me.txtImpresion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(23.69999885559082R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.279374897480011R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.679483413696289R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpresion.Style.Font.Bold = True
        Me.txtImpresion.Style.Font.Italic = True
        Me.txtImpresion.Style.Font.Name = "Courier New"
        Me.txtImpresion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpresion.Value = ""
        'txtFechas
        Me.txtFechas.Format = ""
        Me.txtFechas.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.279582977294922R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.8933331966400146R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFechas.Name = "txtFechas"
        Me.txtFechas.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(17.420217514038086R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.583357810974121R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFechas.Style.Font.Bold = True
        Me.txtFechas.Style.Font.Italic = True
        Me.txtFechas.Style.Font.Name = "Courier New"
        Me.txtFechas.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFechas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFechas.Value = ""
        'TextBox1
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.279582977294922R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.279374897480011R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(17.420217514038086R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.5999001264572144R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Italic = True
        Me.TextBox1.Style.Font.Name = "Courier New"
        Me.TextBox1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(18R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Informe de Novedades"
        'picLogoEmpresa
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.299999862909317R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.19999989867210388R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.9793829917907715R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.6000001430511475R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        'rptDiferenciasGrupoDep
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(29.699901580810547R, Telerik.Reporting.Drawing.UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
