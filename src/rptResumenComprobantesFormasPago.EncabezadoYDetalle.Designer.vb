Imports Microsoft.VisualBasic
Imports System
Partial Class rptResumenComprobantesFormasPago
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart2()
        Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox124.StyleName = ""
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.10000000894069672R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.19999998807907104R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox123.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox123.StyleName = ""
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(11.852919578552246R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.699999988079071R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox113.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox113.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.Font.Bold = True
        Me.TextBox113.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox113.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox113.StyleName = ""
        Me.TextBox113.Value = "=""TOTAL GENERAL"""
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.699999988079071R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox112.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox112.StyleName = ""
        Me.TextBox112.Value = ""
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.10000000894069672R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.699999988079071R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox111.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox111.StyleName = ""
        Me.TextBox111.Value = ""
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.699999988079071R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox110.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.StyleName = ""
        Me.TextBox110.Value = ""
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.699999988079071R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox109.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.StyleName = ""
        Me.TextBox109.Value = ""
        Me.PageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(2.8000001907348633R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFechaImpresion, Me.TextBox11, Me.TextBox25, Me.txtSucursal, Me.TextBox1, Me.txtHasta, Me.txtDesde, Me.TextBox3, Me.TextBox2, Me.picLogoEmpresa})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        Me.txtFechaImpresion.Format = ""
        Me.txtFechaImpresion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.4271879196167R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFechaImpresion.Name = "txtFechaImpresion"
        Me.txtFechaImpresion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.725732326507568R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFechaImpresion.Style.Font.Bold = True
        Me.txtFechaImpresion.Style.Font.Italic = True
        Me.txtFechaImpresion.Style.Font.Name = "Courier New"
        Me.txtFechaImpresion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFechaImpresion.Value = ""
        Me.TextBox11.Format = "{0}"
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.899999618530273R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.5269904136657715R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Name = "Courier New"
        Me.TextBox11.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Value = "Fecha de Impresión :"
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.700000286102295R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0005000829696655R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2999000549316406R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Name = "Courier New"
        Me.TextBox25.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox25.Value = "De"
        Me.txtSucursal.Format = ""
        Me.txtSucursal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.000100135803223R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0005000829696655R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSucursal.Name = "txtSucursal"
        Me.txtSucursal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.296451568603516R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000834465027R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSucursal.Style.Font.Bold = True
        Me.txtSucursal.Style.Font.Italic = True
        Me.txtSucursal.Style.Font.Name = "Courier New"
        Me.txtSucursal.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtSucursal.Value = ""
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.700000286102295R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40030017495155334R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.527091026306152R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Italic = True
        Me.TextBox1.Style.Font.Name = "Courier New"
        Me.TextBox1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(15.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox1.Value = "Resumen de Comprobantes"
        Me.txtHasta.Format = ""
        Me.txtHasta.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.003541946411133R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.6007002592086792R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtHasta.Name = "txtHasta"
        Me.txtHasta.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.5996997356414795R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000834465027R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtHasta.Style.Font.Bold = True
        Me.txtHasta.Style.Font.Italic = True
        Me.txtHasta.Style.Font.Name = "Courier New"
        Me.txtHasta.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtHasta.Value = ""
        Me.txtDesde.Format = ""
        Me.txtDesde.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.10010051727295R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.6007002592086792R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDesde.Name = "txtDesde"
        Me.txtDesde.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.5996997356414795R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000834465027R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDesde.Style.Font.Bold = True
        Me.txtDesde.Style.Font.Italic = True
        Me.txtDesde.Style.Font.Name = "Courier New"
        Me.txtDesde.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtDesde.Value = ""
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(11.699999809265137R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.6007002592086792R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.3033421039581299R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Courier New"
        Me.TextBox3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox3.Value = "Hasta:"
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.702484130859375R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.6007002592086792R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.3974164724349976R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Name = "Courier New"
        Me.TextBox2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox2.Value = "Desde:"
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.6000001430511475R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule7.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=anulado", Telerik.Reporting.FilterOperator.NotLike, "0")})
        formattingRule7.Style.BackgroundColor = System.Drawing.Color.Coral
        Me.DetailSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7})
        Me.DetailSection1.Height = New Telerik.Reporting.Drawing.Unit(5.499798774719238R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.DetailSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbComprobantes})
        Me.DetailSection1.KeepTogether = False
        Me.DetailSection1.Name = "DetailSection1"
        Me.ctbComprobantes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(1.1R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbComprobantes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(2.1R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbComprobantes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(1.2R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbComprobantes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(2.5R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbComprobantes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(2.5R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbComprobantes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.09999995678663254R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbComprobantes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.09999995678663254R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbComprobantes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.09999995678663254R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbComprobantes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.39999982714653015R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbComprobantes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.39999982714653015R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbComprobantes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.4999999403953552R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbComprobantes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.4999999403953552R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbComprobantes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.19999998807907104R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbComprobantes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.4999999403953552R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbComprobantes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.19999995827674866R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbComprobantes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.6999996900558472R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbComprobantes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.19999995827674866R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbComprobantes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.699999988079071R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbComprobantes.Body.SetCellContent(0, 0, Me.TextBox39)
        Me.ctbComprobantes.Body.SetCellContent(1, 0, Me.TextBox23)
        Me.ctbComprobantes.Body.SetCellContent(2, 0, Me.TextBox20)
        Me.ctbComprobantes.Body.SetCellContent(3, 0, Me.TextBox31)
        Me.ctbComprobantes.Body.SetCellContent(4, 0, Me.TextBox6)
        Me.ctbComprobantes.Body.SetCellContent(5, 0, Me.TextBox74)
        Me.ctbComprobantes.Body.SetCellContent(6, 0, Me.TextBox83)
        Me.ctbComprobantes.Body.SetCellContent(7, 0, Me.TextBox136)
        Me.ctbComprobantes.Body.SetCellContent(8, 0, Me.TextBox93)
        Me.ctbComprobantes.Body.SetCellContent(9, 0, Me.TextBox103)
        Me.ctbComprobantes.Body.SetCellContent(10, 0, Me.TextBox104)
        Me.ctbComprobantes.Body.SetCellContent(11, 0, Me.TextBox128)
        Me.ctbComprobantes.Body.SetCellContent(12, 0, Me.TextBox116)
        Me.ctbComprobantes.Body.SetCellContent(0, 1, Me.TextBox51)
        Me.ctbComprobantes.Body.SetCellContent(1, 1, Me.TextBox52)
        Me.ctbComprobantes.Body.SetCellContent(2, 1, Me.TextBox53)
        Me.ctbComprobantes.Body.SetCellContent(3, 1, Me.TextBox54)
        Me.ctbComprobantes.Body.SetCellContent(4, 1, Me.TextBox55)
        Me.ctbComprobantes.Body.SetCellContent(5, 1, Me.TextBox75)
        Me.ctbComprobantes.Body.SetCellContent(6, 1, Me.TextBox84)
        Me.ctbComprobantes.Body.SetCellContent(7, 1, Me.TextBox137)
        Me.ctbComprobantes.Body.SetCellContent(8, 1, Me.TextBox94)
        Me.ctbComprobantes.Body.SetCellContent(9, 1, Me.TextBox114)
        Me.ctbComprobantes.Body.SetCellContent(10, 1, Me.TextBox105)
        Me.ctbComprobantes.Body.SetCellContent(11, 1, Me.TextBox129)
        Me.ctbComprobantes.Body.SetCellContent(12, 1, Me.TextBox117)
        Me.ctbComprobantes.Body.SetCellContent(0, 2, Me.TextBox61)
        Me.ctbComprobantes.Body.SetCellContent(1, 2, Me.TextBox62)
        Me.ctbComprobantes.Body.SetCellContent(2, 2, Me.TextBox63)
        Me.ctbComprobantes.Body.SetCellContent(3, 2, Me.TextBox64)
        Me.ctbComprobantes.Body.SetCellContent(4, 2, Me.TextBox65)
        Me.ctbComprobantes.Body.SetCellContent(5, 2, Me.TextBox76)
        Me.ctbComprobantes.Body.SetCellContent(6, 2, Me.TextBox85)
        Me.ctbComprobantes.Body.SetCellContent(7, 2, Me.TextBox138)
        Me.ctbComprobantes.Body.SetCellContent(8, 2, Me.TextBox95)
        Me.ctbComprobantes.Body.SetCellContent(9, 2, Me.TextBox115)
        Me.ctbComprobantes.Body.SetCellContent(10, 2, Me.TextBox106)
        Me.ctbComprobantes.Body.SetCellContent(11, 2, Me.TextBox130)
        Me.ctbComprobantes.Body.SetCellContent(12, 2, Me.TextBox118)
        Me.ctbComprobantes.Body.SetCellContent(0, 3, Me.TextBox201)
        Me.ctbComprobantes.Body.SetCellContent(1, 3, Me.TextBox202)
        Me.ctbComprobantes.Body.SetCellContent(2, 3, Me.TextBox203)
        Me.ctbComprobantes.Body.SetCellContent(3, 3, Me.TextBox204)
        Me.ctbComprobantes.Body.SetCellContent(4, 3, Me.TextBox205)
        Me.ctbComprobantes.Body.SetCellContent(5, 3, Me.TextBox206)
        Me.ctbComprobantes.Body.SetCellContent(6, 3, Me.TextBox207)
        Me.ctbComprobantes.Body.SetCellContent(7, 3, Me.TextBox208)
        Me.ctbComprobantes.Body.SetCellContent(8, 3, Me.TextBox209)
        Me.ctbComprobantes.Body.SetCellContent(9, 3, Me.TextBox210)
        Me.ctbComprobantes.Body.SetCellContent(10, 3, Me.TextBox211)
        Me.ctbComprobantes.Body.SetCellContent(11, 3, Me.TextBox212)
        Me.ctbComprobantes.Body.SetCellContent(12, 3, Me.TextBox213)
        Me.ctbComprobantes.Body.SetCellContent(0, 4, Me.TextBox56)
        Me.ctbComprobantes.Body.SetCellContent(1, 4, Me.TextBox57)
        Me.ctbComprobantes.Body.SetCellContent(2, 4, Me.TextBox58)
        Me.ctbComprobantes.Body.SetCellContent(3, 4, Me.TextBox59)
        Me.ctbComprobantes.Body.SetCellContent(4, 4, Me.TextBox60)
        Me.ctbComprobantes.Body.SetCellContent(5, 4, Me.TextBox77)
        Me.ctbComprobantes.Body.SetCellContent(6, 4, Me.TextBox86)
        Me.ctbComprobantes.Body.SetCellContent(7, 4, Me.TextBox139)
        Me.ctbComprobantes.Body.SetCellContent(8, 4, Me.TextBox96)
        Me.ctbComprobantes.Body.SetCellContent(9, 4, Me.TextBox121)
        Me.ctbComprobantes.Body.SetCellContent(10, 4, Me.TextBox107)
        Me.ctbComprobantes.Body.SetCellContent(11, 4, Me.TextBox131)
        Me.ctbComprobantes.Body.SetCellContent(12, 4, Me.TextBox119)
        tableGroup5.Name = "Group20"
        tableGroup4.ChildGroups.Add(tableGroup5)
        tableGroup4.Name = "Group26"
        tableGroup4.ReportItem = Me.TextBox7
        tableGroup7.Name = "Group21"
        tableGroup6.ChildGroups.Add(tableGroup7)
        tableGroup6.Name = "Group30"
        tableGroup6.ReportItem = Me.TextBox72
        tableGroup9.Name = "Group23"
        tableGroup8.ChildGroups.Add(tableGroup9)
        tableGroup8.Name = "Group35"
        tableGroup8.ReportItem = Me.TextBox81
        tableGroup11.Name = "Group22"
        tableGroup10.ChildGroups.Add(tableGroup11)
        tableGroup10.Name = "Group41"
        tableGroup10.ReportItem = Me.TextBox91
        tableGroup1.ChildGroups.Add(tableGroup4)
        tableGroup1.ChildGroups.Add(tableGroup6)
        tableGroup1.ChildGroups.Add(tableGroup8)
        tableGroup1.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("='ColumnGroup'")})
        tableGroup1.Name = "ColumnGroup"
        tableGroup3.Name = "GroupFormaPagoDetalle"
        tableGroup2.ChildGroups.Add(tableGroup3)
        tableGroup2.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=formaPago")})
        tableGroup2.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=ordenFormaPago", Telerik.Reporting.SortDirection.Asc)})
        tableGroup2.Name = "GroupFormaPago"
        tableGroup2.ReportItem = Me.TextBox200
        tableGroup1.ChildGroups.Add(tableGroup2)
        tableGroup1.ChildGroups.Add(tableGroup10)
        Me.ctbComprobantes.ColumnGroups.Add(tableGroup1)
        Me.ctbComprobantes.ColumnHeadersPrintOnEveryPage = True
        Me.ctbComprobantes.Corner.SetCellContent(0, 0, Me.TextBox5)
        Me.ctbComprobantes.Corner.SetCellContent(0, 1, Me.TextBox14)
        Me.ctbComprobantes.Corner.SetCellContent(0, 2, Me.TextBox16)
        Me.ctbComprobantes.Corner.SetCellContent(0, 3, Me.TextBox18)
        Me.ctbComprobantes.Corner.SetCellContent(0, 4, Me.TextBox29)
        Me.ctbComprobantes.Corner.SetCellContent(0, 7, Me.TextBox50)
        Me.ctbComprobantes.Corner.SetCellContent(0, 5, Me.TextBox145, 1, 2)
        Me.ctbComprobantes.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("= NOT esFactura OR Servicios IN Parameters.tipofc.Value OR Productos IN Parameters.t" &
        "ipofc.Value OR Conceptos IN Parameters.tipofc.Value", Telerik.Reporting.FilterOperator.Equal, "=True"), New Telerik.Reporting.Filter("=v_Comprobante", Telerik.Reporting.FilterOperator.In, "=Parameters.tipoComp.Value")})
        Me.ctbComprobantes.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox200, Me.TextBox201, Me.TextBox202, Me.TextBox203, Me.TextBox204, Me.TextBox205, Me.TextBox206, Me.TextBox207, Me.TextBox208, Me.TextBox209, Me.TextBox210, Me.TextBox211, Me.TextBox212, Me.TextBox213, Me.TextBox6, Me.TextBox20, Me.TextBox23, Me.TextBox31, Me.TextBox39, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox74, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox83, Me.TextBox84, Me.TextBox85, Me.TextBox86, Me.TextBox93, Me.TextBox94, Me.TextBox95, Me.TextBox96, Me.TextBox104, Me.TextBox105, Me.TextBox106, Me.TextBox107, Me.TextBox116, Me.TextBox117, Me.TextBox118, Me.TextBox119, Me.TextBox103, Me.TextBox114, Me.TextBox115, Me.TextBox121, Me.TextBox128, Me.TextBox129, Me.TextBox130, Me.TextBox131, Me.TextBox136, Me.TextBox137, Me.TextBox138, Me.TextBox139, Me.TextBox7, Me.TextBox72, Me.TextBox81, Me.TextBox91, Me.TextBox5, Me.TextBox14, Me.TextBox16, Me.TextBox18, Me.TextBox29, Me.TextBox50, Me.TextBox145, Me.TextBox12, Me.TextBox32, Me.TextBox33, Me.TextBox37, Me.TextBox38, Me.TextBox141, Me.TextBox40, Me.TextBox43, Me.TextBox13, Me.TextBox21, Me.TextBox22, Me.TextBox26, Me.TextBox142, Me.TextBox41, Me.TextBox46, Me.TextBox15, Me.TextBox19, Me.TextBox27, Me.TextBox143, Me.TextBox42, Me.TextBox47, Me.TextBox17, Me.TextBox30, Me.TextBox28, Me.TextBox144, Me.TextBox44, Me.TextBox49, Me.TextBox71, Me.TextBox79, Me.TextBox80, Me.TextBox133, Me.TextBox134, Me.TextBox135, Me.TextBox88, Me.TextBox89, Me.TextBox90, Me.TextBox48, Me.TextBox73, Me.TextBox82, Me.TextBox92, Me.TextBox98, Me.TextBox99, Me.TextBox100, Me.TextBox101, Me.TextBox123, Me.TextBox124, Me.TextBox125, Me.TextBox126, Me.TextBox127, Me.TextBox109, Me.TextBox110, Me.TextBox111, Me.TextBox112, Me.TextBox113})
        Me.ctbComprobantes.KeepTogether = False
        Me.ctbComprobantes.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.19999989867210388R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.ctbComprobantes.Name = "ctbComprobantes"
    End Sub
End Class
