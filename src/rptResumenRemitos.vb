Option Compare Text

Imports System.Drawing.Printing
Imports modEntities.ClsVariablesSesion
Imports modFunciones.FuncUtiles
Imports Telerik.Reporting
Imports modEntities
Imports Telerik.Reporting.Drawing

''' <summary>
''' A4 portrait with zero margins and a report width of 21 cm, the full sheet width, so every row
''' fits on one page width.
''' </summary>
Public Class rptResumenRemitos
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' Column headings in the report header, printed once at the top. Each shares its left edge
    ''' with the detail box below it: txtTitCuenta over num_remito at 0.2 cm, TextBox1 over v_fecha
    ''' at 2.5 cm, txtTitDebe over v_detalle at 4.7 cm, txtTitHaber over v_cantidadLineas at 15.8 cm
    ''' and txtTitSaldoAct over v_totalCosto at 18.3 cm.
    ''' </summary>
    Friend WithEvents txtTitDebe As Telerik.Reporting.TextBox
    Friend WithEvents txtTitHaber As Telerik.Reporting.TextBox
    Friend WithEvents txtTitCuenta As Telerik.Reporting.TextBox
    Friend WithEvents txtTitSaldoAct As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents txtId As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Both start empty in the designer. CargarDatos fills them with the print time and the filter
    ''' summary.
    ''' </summary>
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Takes its image from the branch header bytes in CargarDatos. ScaleProportional keeps the
    ''' logo's aspect inside the 6 by 2.6 cm box.
    ''' </summary>
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Report-footer totals, printed once after the last row. This box sums v_cantidadLineas and
    ''' TextBox6 sums v_totalCosto over every row of the data source.
    ''' </summary>
    Friend WithEvents txtSaldoMadre As Telerik.Reporting.TextBox
    Friend WithEvents txtTitSaldoMadre As Telerik.Reporting.TextBox
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Page footer showing "Página n de m" from the report's PageNumber and PageCount.
    ''' </summary>
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.txtFechas = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtId = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txtDescripcion = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtTitSaldoAct = New Telerik.Reporting.TextBox()
        Me.txtTitHaber = New Telerik.Reporting.TextBox()
        Me.txtTitCuenta = New Telerik.Reporting.TextBox()
        Me.txtTitDebe = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtSaldoMadre = New Telerik.Reporting.TextBox()
        Me.txtTitSaldoMadre = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(3.3973159790039062R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion, Me.txtFechas, Me.TextBox7, Me.picLogoEmpresa})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.txtImpresion.Format = "{0:g}"
        Me.txtImpresion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.679483413696289R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpresion.Style.Font.Bold = True
        Me.txtImpresion.Style.Font.Italic = True
        Me.txtImpresion.Style.Font.Name = "Courier New"
        Me.txtImpresion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpresion.Value = ""
        Me.txtFechas.Format = ""
        Me.txtFechas.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.323541641235352R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.8139582872390747R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFechas.Name = "txtFechas"
        Me.txtFechas.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.64073371887207R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.583357810974121R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFechas.Style.Font.Bold = True
        Me.txtFechas.Style.Font.Italic = True
        Me.txtFechas.Style.Font.Name = "Courier New"
        Me.txtFechas.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFechas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFechas.Value = ""
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.323541641235352R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.64073371887207R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.5999001264572144R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox7.Style.Font.Bold = False
        Me.TextBox7.Style.Font.Italic = True
        Me.TextBox7.Style.Font.Name = "Courier New"
        Me.TextBox7.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(18.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Remitos"
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.34395831823349R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.21208339929580688R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.9793829917907715R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.6000001430511475R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.40288397669792175R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.txtId, Me.TextBox4, Me.txtDescripcion, Me.TextBox3})
        Me.detail.Name = "detail"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(18.299999237060547R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox5.Name = "txtDescripcion"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.379483938217163R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox5.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.Value = "=v_totalCosto"
        Me.txtId.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.19999989867210388R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00020024616969749331R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtId.Name = "txtId"
        Me.txtId.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.299999952316284R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39990007877349854R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtId.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtId.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtId.Value = "=num_remito"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.700000286102295R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Name = "txtDescripcion"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(11.099800109863281R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox3.Value = "=v_detalle"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.799997329711914R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Name = "txtDescripcion"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.3000025749206543R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Value = "=v_cantidadLineas"
        Me.txtDescripcion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.5002002716064453R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.199599504470825R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDescripcion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtDescripcion.Value = "=v_fecha"
        Me.ReportHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(0.8186257481575012R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitSaldoAct, Me.txtTitHaber, Me.txtTitCuenta, Me.txtTitDebe, Me.TextBox1})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.txtTitSaldoAct.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(18.299999237060547R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3026841878890991R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitSaldoAct.Name = "txtTitSaldoAct"
        Me.txtTitSaldoAct.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4997990131378174R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5159411430358887R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitSaldoAct.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitSaldoAct.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitSaldoAct.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTitSaldoAct.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitSaldoAct.Style.Color = System.Drawing.Color.Black
        Me.txtTitSaldoAct.Style.Font.Bold = True
        Me.txtTitSaldoAct.Style.Font.Name = "Courier New"
        Me.txtTitSaldoAct.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitSaldoAct.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitSaldoAct.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitSaldoAct.Value = "Importe Total"
        Me.txtTitHaber.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.799999237060547R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3026841878890991R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitHaber.Name = "txtTitHaber"
        Me.txtTitHaber.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4997990131378174R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5159411430358887R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitHaber.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitHaber.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitHaber.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTitHaber.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitHaber.Style.Color = System.Drawing.Color.Black
        Me.txtTitHaber.Style.Font.Bold = True
        Me.txtTitHaber.Style.Font.Name = "Courier New"
        Me.txtTitHaber.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitHaber.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitHaber.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitHaber.Value = "Cant Total"
        Me.txtTitCuenta.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.19999989867210388R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3026841878890991R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitCuenta.Name = "txtTitCuenta"
        Me.txtTitCuenta.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.299999952316284R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5159415006637573R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitCuenta.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitCuenta.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitCuenta.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTitCuenta.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitCuenta.Style.Color = System.Drawing.Color.Black
        Me.txtTitCuenta.Style.Font.Bold = True
        Me.txtTitCuenta.Style.Font.Name = "Courier New"
        Me.txtTitCuenta.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitCuenta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitCuenta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitCuenta.Value = "Nro"
        Me.txtTitDebe.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.700000286102295R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3026841878890991R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitDebe.Name = "txtTitDebe"
        Me.txtTitDebe.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(11.099800109863281R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5159411430358887R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitDebe.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTitDebe.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtTitDebe.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTitDebe.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitDebe.Style.Color = System.Drawing.Color.Black
        Me.txtTitDebe.Style.Font.Bold = True
        Me.txtTitDebe.Style.Font.Name = "Courier New"
        Me.txtTitDebe.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitDebe.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitDebe.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDebe.Value = "Detalle"
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.5002002716064453R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3026841878890991R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Name = "txtTitCuenta"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.199599504470825R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5159415006637573R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox1.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox1.Style.Color = System.Drawing.Color.Black
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Name = "Courier New"
        Me.TextBox1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Fecha"
        Me.ReportFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0.5999993085861206R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox6, Me.txtSaldoMadre, Me.txtTitSaldoMadre})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(18.305213928222656R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox6.Name = "txtSaldoMadre"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.3742692470550537R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Value = "=sum(v_totalCosto)"
        Me.txtSaldoMadre.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.80000114440918R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSaldoMadre.Name = "txtSaldoMadre"
        Me.txtSaldoMadre.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.2999987602233887R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSaldoMadre.Style.Font.Bold = True
        Me.txtSaldoMadre.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtSaldoMadre.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSaldoMadre.Value = "=sum(v_cantidadLineas)"
        Me.txtTitSaldoMadre.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.499999046325684R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitSaldoMadre.Name = "txtTitSaldoMadre"
        Me.txtTitSaldoMadre.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.299802303314209R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitSaldoMadre.Style.Font.Bold = True
        Me.txtTitSaldoMadre.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitSaldoMadre.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTitSaldoMadre.Value = "Total:"
        Me.pageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0.7116666436195374R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.21166665852069855R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(20.999698638916016R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox8.Style.Font.Name = "Courier New"
        Me.TextBox8.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Value = "= ""Página : ""  + PageNumber + "" de "" + PageCount"
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(20.99989891052246R, Telerik.Reporting.Drawing.UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

#Region "INIT REPORT"

    ''' <summary>
    ''' Builds the layout only. CargarDatos reads Instancia, so it must be set elsewhere first.
    ''' </summary>
    Public Sub New()
        Me.InitializeComponent()
    End Sub

    Public Sub New(ByVal clsVarSes As ClsVariablesSesion)
        Me.InitializeComponent()
        ' Stores the session that CargarDatos reads for the logo, branch id and print time.
        Instancia = clsVarSes
    End Sub

#End Region

    ''' <summary>
    ''' Entidad narrows the notes to one customer or supplier. tipoRemito is "AMBOS", "EMITIDOS" or
    ''' "RECIBIDOS".
    ''' </summary>
    Public Sub CargarDatos(desde As Date, hasta As Date, Optional Entidad As entidad = Nothing, Optional tipoRemito$ = "AMBOS", Optional pendientes? As Boolean = True)

        Me.picLogoEmpresa.Value = Bytes2Image(Instancia.Sucursal.pic_header_reporte)
        Me.txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbNewLine
        If Entidad IsNot Nothing Then
            ' Only the first linked supplier name is shown, and only when the entity has one.
            Me.txtFechas.Value &= Entidad.AyN & If(Entidad.lst_Proveedor.Count > 0, " - " & Entidad.lst_Proveedor.First.fnombre, "") & vbNewLine
        End If
        If tipoRemito <> "AMBOS" Then
            Me.txtFechas.Value &= "(" & tipoRemito & IIf(pendientes.GetValueOrDefault, " - Pendientes", " - Todos") & ")"
        Else
            Me.txtFechas.Value &= IIf(pendientes.GetValueOrDefault, "Pendientes", "Todos")
        End If

        ' The print stamp uses the session's FechaHora, not the machine clock.
        Dim fechaImpresion As Date = Instancia.FechaHora
        Me.txtImpresion.Value = "Impresión: " & fechaImpresion.ToShortDateString & " " & fechaImpresion.ToShortTimeString

        'PENDIENTES
        Dim _pendientes$ = "ambos"
        ' When pendientes is Nothing, neither test is true, because Not Nothing is still Nothing.
        ' The filter then stays "ambos".
        If (pendientes) Then _pendientes = "si"
        If (Not pendientes) Then _pendientes = "no"

        Dim idPv% = 0
        ' With no entity the id stays 0, and prmCargarEntidades below is also False.
        If Entidad IsNot Nothing Then idPv = Entidad.id

        ' Option Compare Text makes these comparisons case-insensitive. A tipoRemito that is none
        ' of the three values leaves both branch ids at 0.
        Dim prmEmisorReceptor As Boolean = (tipoRemito = "AMBOS")
        ' For example, "RECIBIDOS" gives emisor 0, receptor the current branch id and
        ' prmEmisorReceptor False. "AMBOS" puts the branch id in both and sets prmEmisorReceptor
        ' True.
        Dim prmIdSucEmisor As Integer = IIf(tipoRemito.ToUpper = "EMITIDOS" Or tipoRemito.ToUpper = "AMBOS", Instancia.Sucursal.id, 0)
        Dim prmIdSucReceptor As Integer = IIf(tipoRemito.ToUpper = "RECIBIDOS" Or tipoRemito.ToUpper = "AMBOS", Instancia.Sucursal.id, 0)
        Dim prmIdRem As Integer = 0
        Dim prmEstado As String = _pendientes 'no, si , ambos
        Dim prmF1 As Date = desde, prmF2 As Date = hasta
        Dim prmFactEstado? As Boolean = False
        Dim prmRetParcial As Boolean = True
        Dim prmCargarEntidades As Boolean = (Entidad IsNot Nothing)
        Dim prmIdPv As Integer = idPv
        Dim prmIdPr As Integer = 0
        Dim prmAnulado? As Boolean = Nothing
        ' The arguments are positional. Swapping two of the same type still compiles, so this
        ' order must match FillListByParameters.
        Dim remitos = remito.FillListByParameters(prmEmisorReceptor,
                                                  prmIdSucEmisor, prmIdSucReceptor, prmIdRem, prmEstado, prmF1, prmF2,
                                                  prmFactEstado, prmRetParcial, prmCargarEntidades, prmIdPv, prmIdPr,
                                                  prmAnulado, Nothing, False)
        ' The detail and footer boxes bind to num_remito, v_fecha, v_detalle, v_cantidadLineas and
        ' v_totalCosto. The returned items must expose these names.
        Me.DataSource = remitos
    End Sub

End Class
