Option Compare Text

Imports modEntities
Imports modFunciones
Imports Telerik.Reporting

''' <summary>
''' Builds a landscape A4 report of supplier payments, laid out as a crosstab with rows grouped by
''' supplier, then process, then payment detail, and columns grouped by currency, reg_real and
''' conciliado. Cell text is blue when reg_real is false, dark green when it is true and conciliado
''' is true, and firebrick when it is true and conciliado is false. InitializeComponent only sets
''' layout and binding expressions. Callers create the report, set or pass the session, and then
''' call CargarDatos. CargarDatos fetches payment process records, fills in voucher, date and
''' supplier from related records, and binds one flat row per record.
''' </summary>
Public Class rptPagosPendientes
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' CargarDatos matches this key against nombre_form to pick this report's configuration, so it
    ''' must equal a stored form name, apart from case.
    ''' </summary>
    Private Const NombreBase As String = "rptPagosPendientes"
    ''' <summary>
    ''' CargarDatos sets it and never leaves it Nothing. Its GetString result supplies each row's
    ''' second value.
    ''' </summary>
    Private fconf As formulario_configuracion

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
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
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtProv = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbPagos = New Telerik.Reporting.Crosstab()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtProvHH = New Telerik.Reporting.TextBox()
        Me.txtProvH = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtFechas = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        formattingRule1.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=reg_real", Telerik.Reporting.FilterOperator.Equal, "false")})
        formattingRule1.Style.BackgroundColor = System.Drawing.Color.DarkGray
        formattingRule1.Style.BackgroundImage.MimeType = ""
        formattingRule1.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule1.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule1.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule1.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule1.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule1.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule1.Style.BorderWidth.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule1.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule1.Style.BorderWidth.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule1.Style.BorderWidth.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule1.Style.BorderWidth.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule1.Style.Color = System.Drawing.Color.Blue
        formattingRule1.Style.Font.Bold = True
        formattingRule1.Style.Font.Italic = False
        formattingRule1.Style.Font.Name = "Arial"
        formattingRule1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule1.Style.Font.Strikeout = False
        formattingRule1.Style.Font.Underline = False
        formattingRule1.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule1.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule1.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule1.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule1.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule1.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule1.Style.Visible = True
        formattingRule2.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=reg_real", Telerik.Reporting.FilterOperator.Equal, "true"), New Telerik.Reporting.Filter("=conciliado", Telerik.Reporting.FilterOperator.Equal, "true")})
        formattingRule2.Style.BackgroundColor = System.Drawing.Color.DarkGray
        formattingRule2.Style.BackgroundImage.MimeType = ""
        formattingRule2.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule2.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule2.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule2.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule2.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule2.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule2.Style.BorderWidth.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule2.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule2.Style.BorderWidth.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule2.Style.BorderWidth.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule2.Style.BorderWidth.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule2.Style.Color = System.Drawing.Color.DarkGreen
        formattingRule2.Style.Font.Bold = True
        formattingRule2.Style.Font.Italic = False
        formattingRule2.Style.Font.Name = "Arial"
        formattingRule2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule2.Style.Font.Strikeout = False
        formattingRule2.Style.Font.Underline = False
        formattingRule2.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule2.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule2.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule2.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule2.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule2.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule2.Style.Visible = True
        formattingRule3.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=reg_real", Telerik.Reporting.FilterOperator.Equal, "true"), New Telerik.Reporting.Filter("=conciliado", Telerik.Reporting.FilterOperator.Equal, "false")})
        formattingRule3.Style.BackgroundColor = System.Drawing.Color.DarkGray
        formattingRule3.Style.BackgroundImage.MimeType = ""
        formattingRule3.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule3.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule3.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule3.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule3.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule3.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule3.Style.BorderWidth.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule3.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule3.Style.BorderWidth.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule3.Style.BorderWidth.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule3.Style.BorderWidth.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule3.Style.Color = System.Drawing.Color.Firebrick
        formattingRule3.Style.Font.Bold = True
        formattingRule3.Style.Font.Italic = False
        formattingRule3.Style.Font.Name = "Arial"
        formattingRule3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule3.Style.Font.Strikeout = False
        formattingRule3.Style.Font.Underline = False
        formattingRule3.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule3.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule3.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule3.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule3.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule3.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule3.Style.Visible = True
        '
        'TextBox31
        '
        Me.TextBox31.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2, formattingRule3})
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.322293281555176R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.65062528848648071R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox31.Style.Color = System.Drawing.Color.White
        Me.TextBox31.Style.Font.Bold = True
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.StyleName = ""
        Me.TextBox31.Value = "=v_ApagarMonedaNombre"
        '
        'TextBox32
        '
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.322293281555176R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.62958341836929321R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox32.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox32.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox32.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Color = System.Drawing.Color.White
        Me.TextBox32.Style.Font.Bold = True
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.StyleName = ""
        Me.TextBox32.Value = "A SALDAR"
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41249975562095642R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox42.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox42.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox42.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox42.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox42.StyleName = ""
        Me.TextBox42.Value = "=v_importe"
        '
        'TextBox1
        '
        Me.TextBox1.Format = "{0:d}"
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.6031253337860107R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41249993443489075R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox1.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox1.StyleName = ""
        Me.TextBox1.Value = "=v_fecha"
        '
        'txtProv
        '
        Me.txtProv.Name = "txtProv"
        Me.txtProv.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.26458331942558289R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.5922913551330566R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtProv.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtProv.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtProv.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtProv.StyleName = ""
        Me.txtProv.Value = ""
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(3.1000001430511475R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion, Me.picLogoEmpresa, Me.TextBox2, Me.txtFechas})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(3.396350622177124R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbPagos})
        Me.detail.Name = "detail"
        '
        'ctbPagos
        '
        Me.ctbPagos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(1.190000057220459R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbPagos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(2.1322932243347168R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbPagos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.57666647434234619R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbPagos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.41249993443489075R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbPagos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.60312503576278687R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbPagos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.52375000715255737R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.ctbPagos.Body.SetCellContent(1, 1, Me.TextBox24)
        Me.ctbPagos.Body.SetCellContent(1, 0, Me.TextBox23)
        Me.ctbPagos.Body.SetCellContent(0, 0, Me.TextBox9)
        Me.ctbPagos.Body.SetCellContent(0, 1, Me.TextBox10)
        Me.ctbPagos.Body.SetCellContent(2, 0, Me.TextBox11, 1, 2)
        Me.ctbPagos.Body.SetCellContent(3, 0, Me.TextBox18, 1, 2)
        tableGroup3.Name = "Group9"
        tableGroup4.Name = "Group4"
        tableGroup2.ChildGroups.Add(tableGroup3)
        tableGroup2.ChildGroups.Add(tableGroup4)
        tableGroup2.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=apagar_moneda_id"), New Telerik.Reporting.Grouping("=reg_real"), New Telerik.Reporting.Grouping("=conciliado")})
        tableGroup2.Name = "apagar_moneda_id"
        tableGroup2.ReportItem = Me.TextBox31
        tableGroup2.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=apagar_moneda_id", Telerik.Reporting.SortDirection.Asc)})
        tableGroup1.ChildGroups.Add(tableGroup2)
        tableGroup1.Name = "Group5"
        tableGroup1.ReportItem = Me.TextBox32
        Me.ctbPagos.ColumnGroups.Add(tableGroup1)
        Me.ctbPagos.Corner.SetCellContent(0, 3, Me.TextBox35)
        Me.ctbPagos.Corner.SetCellContent(0, 5, Me.TextBox36)
        Me.ctbPagos.Corner.SetCellContent(0, 4, Me.TextBox45)
        Me.ctbPagos.Corner.SetCellContent(1, 4, Me.TextBox46, 1, 2)
        Me.ctbPagos.Corner.SetCellContent(0, 2, Me.TextBox3)
        Me.ctbPagos.Corner.SetCellContent(0, 0, Me.txtProvHH)
        Me.ctbPagos.Corner.SetCellContent(0, 1, Me.TextBox15)
        Me.ctbPagos.Corner.SetCellContent(1, 0, Me.txtProvH, 1, 4)
        Me.ctbPagos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox24, Me.TextBox23, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox18, Me.TextBox35, Me.TextBox36, Me.TextBox45, Me.TextBox46, Me.TextBox3, Me.txtProvHH, Me.TextBox32, Me.TextBox31, Me.TextBox15, Me.txtProv, Me.TextBox6, Me.TextBox7, Me.TextBox1, Me.TextBox37, Me.TextBox42, Me.TextBox38, Me.TextBox8, Me.TextBox13, Me.txtProvH})
        Me.ctbPagos.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.992122068069875E-05R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.ctbPagos.Name = "ctbPagos"
        tableGroup6.Name = "Group10"
        tableGroup6.ReportItem = Me.TextBox6
        tableGroup11.Name = "Group6"
        tableGroup11.ReportItem = Me.TextBox38
        tableGroup10.ChildGroups.Add(tableGroup11)
        tableGroup10.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=v_DetallePago")})
        tableGroup10.Name = "grpPagos"
        tableGroup10.ReportItem = Me.TextBox42
        tableGroup9.ChildGroups.Add(tableGroup10)
        tableGroup9.Name = "Group7"
        tableGroup9.ReportItem = Me.TextBox37
        tableGroup8.ChildGroups.Add(tableGroup9)
        tableGroup8.Name = "Group3"
        tableGroup8.ReportItem = Me.TextBox1
        tableGroup7.ChildGroups.Add(tableGroup8)
        tableGroup7.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=proceso_id")})
        tableGroup7.Name = "grpComprobantes"
        tableGroup7.ReportItem = Me.TextBox7
        tableGroup12.Name = "Group1"
        tableGroup12.ReportItem = Me.TextBox8
        tableGroup5.ChildGroups.Add(tableGroup6)
        tableGroup5.ChildGroups.Add(tableGroup7)
        tableGroup5.ChildGroups.Add(tableGroup12)
        tableGroup5.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=proveedor_id")})
        tableGroup5.Name = "proveedor_id"
        tableGroup5.ReportItem = Me.txtProv
        tableGroup5.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=proveedor_id", Telerik.Reporting.SortDirection.Asc)})
        tableGroup13.Name = "Group11"
        tableGroup13.ReportItem = Me.TextBox13
        Me.ctbPagos.RowGroups.Add(tableGroup5)
        Me.ctbPagos.RowGroups.Add(tableGroup13)
        Me.ctbPagos.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(15.920627593994141R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.3962504863739014R, Telerik.Reporting.Drawing.UnitType.Cm))
        formattingRule4.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=reg_real", Telerik.Reporting.FilterOperator.Equal, "false")})
        formattingRule4.Style.BackgroundColor = System.Drawing.Color.White
        formattingRule4.Style.BackgroundImage.MimeType = ""
        formattingRule4.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule4.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule4.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule4.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule4.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule4.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule4.Style.BorderWidth.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule4.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule4.Style.BorderWidth.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule4.Style.BorderWidth.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule4.Style.BorderWidth.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule4.Style.Color = System.Drawing.Color.Blue
        formattingRule4.Style.Font.Bold = False
        formattingRule4.Style.Font.Italic = False
        formattingRule4.Style.Font.Name = "Arial"
        formattingRule4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule4.Style.Font.Strikeout = False
        formattingRule4.Style.Font.Underline = False
        formattingRule4.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule4.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule4.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule4.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule4.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule4.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        formattingRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingRule4.Style.Visible = True
        formattingRule5.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=reg_real", Telerik.Reporting.FilterOperator.Equal, "true"), New Telerik.Reporting.Filter("=conciliado", Telerik.Reporting.FilterOperator.Equal, "true")})
        formattingRule5.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule5.Style.BackgroundImage.MimeType = ""
        formattingRule5.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule5.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule5.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule5.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule5.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule5.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule5.Style.BorderWidth.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule5.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule5.Style.BorderWidth.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule5.Style.BorderWidth.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule5.Style.BorderWidth.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule5.Style.Color = System.Drawing.Color.DarkGreen
        formattingRule5.Style.Font.Bold = False
        formattingRule5.Style.Font.Italic = False
        formattingRule5.Style.Font.Name = "Arial"
        formattingRule5.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule5.Style.Font.Strikeout = False
        formattingRule5.Style.Font.Underline = False
        formattingRule5.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule5.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule5.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule5.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule5.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule5.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        formattingRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingRule5.Style.Visible = True
        formattingRule6.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=reg_real", Telerik.Reporting.FilterOperator.Equal, "true"), New Telerik.Reporting.Filter("=conciliado", Telerik.Reporting.FilterOperator.Equal, "false")})
        formattingRule6.Style.Color = System.Drawing.Color.Firebrick
        formattingRule6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5, formattingRule6})
        Me.TextBox24.Format = "{0:N2}"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.1322922706604004R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41249975562095642R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox24.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.StyleName = ""
        Me.TextBox24.Value = "=sum(apagar)"
        formattingRule7.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=v_cotizacion", Telerik.Reporting.FilterOperator.Equal, """(1)""")})
        formattingRule7.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule7.Style.BackgroundImage.MimeType = ""
        formattingRule7.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule7.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule7.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule7.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule7.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule7.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule7.Style.BorderWidth.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule7.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule7.Style.BorderWidth.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule7.Style.BorderWidth.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule7.Style.BorderWidth.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule7.Style.Color = System.Drawing.Color.White
        formattingRule7.Style.Font.Bold = False
        formattingRule7.Style.Font.Italic = False
        formattingRule7.Style.Font.Name = "Arial"
        formattingRule7.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule7.Style.Font.Strikeout = False
        formattingRule7.Style.Font.Underline = False
        formattingRule7.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule7.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingRule7.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule7.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule7.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule7.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingRule7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingRule7.Style.Visible = True
        Me.TextBox23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7})
        Me.TextBox23.Format = "{0:N2}"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.190000057220459R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41249993443489075R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox23.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox23.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox23.StyleName = ""
        Me.TextBox23.Value = "=v_cotizacion"
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.62958341836929321R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox45.Style.Font.Bold = True
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.StyleName = ""
        '
        'TextBox46
        '
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.1010417938232422R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.65062528848648071R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.Color = System.Drawing.Color.White
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.StyleName = ""
        Me.TextBox46.Value = "PAGOS"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.6031253337860107R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.62958347797393799R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.StyleName = ""
        '
        'txtProvHH
        '
        Me.txtProvHH.Name = "txtProvHH"
        Me.txtProvHH.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.26458331942558289R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.62958347797393799R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtProvHH.Style.Font.Bold = True
        Me.txtProvHH.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtProvHH.StyleName = ""
        '
        'txtProvH
        '
        Me.txtProvH.Name = "txtProvH"
        Me.txtProvH.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.497291088104248R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.65062534809112549R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtProvH.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtProvH.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtProvH.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtProvH.Style.Color = System.Drawing.Color.White
        Me.txtProvH.Style.Font.Bold = True
        Me.txtProvH.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtProvH.StyleName = ""
        Me.txtProvH.Value = ""
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0.70364952087402344R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox16})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.190000057220459R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.57666647434234619R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox9.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox9.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.StyleName = ""
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.1322927474975586R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.57666647434234619R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox10.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.StyleName = ""
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.3649997711181641R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.62958347797393799R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox35.Style.Font.Bold = True
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.StyleName = ""
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.3649997711181641R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41249993443489075R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox37.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox37.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox37.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox37.Value = "=v_DetalleProceso"
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.101041316986084R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.62958341836929321R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox36.Style.Font.Bold = True
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.StyleName = ""
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.101041316986084R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41249975562095642R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox38.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox38.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox38.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox38.StyleName = ""
        Me.TextBox38.Value = "=v_DetallePago"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.322293281555176R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60312503576278687R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox11.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "=sum(apagar)"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(12.598334312438965R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.52375000715255737R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox13.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox13.Style.Color = System.Drawing.Color.White
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = "TOTAL"
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.322293281555176R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.52375000715255737R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox18.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox18.Style.Color = System.Drawing.Color.White
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.StyleName = ""
        Me.TextBox18.Value = "=sum(apagar)"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(12.33375072479248R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.57666641473770142R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox6.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.StyleName = ""
        Me.TextBox6.Value = "=v_ProveedorAyN"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.26458331942558289R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41249993443489075R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox7.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox7.StyleName = ""
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(12.33375072479248R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60312503576278687R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox8.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.StyleName = ""
        Me.TextBox8.Value = "TOTAL"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.26458331942558289R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.62958347797393799R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        '
        'txtImpresion
        '
        Me.txtImpresion.Format = "{0:g}"
        Me.txtImpresion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(21.679811477661133R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(9.992122068069875E-05R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.997471332550049R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpresion.Style.Font.Bold = True
        Me.txtImpresion.Style.Font.Italic = True
        Me.txtImpresion.Style.Font.Name = "Courier New"
        Me.txtImpresion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpresion.Value = ""
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(9.992122068069875E-05R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.6000001430511475R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.0002002716064453R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0001000221527647227R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(15.679410934448242R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.4996999502182007R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Style.Font.Bold = False
        Me.TextBox2.Style.Font.Italic = True
        Me.TextBox2.Style.Font.Name = "Courier New"
        Me.TextBox2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(18.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Pagos Pendientes de Confirmación"
        '
        'txtFechas
        '
        Me.txtFechas.Format = ""
        Me.txtFechas.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.0002002716064453R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.4999998807907104R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFechas.Name = "txtFechas"
        Me.txtFechas.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(15.679410934448242R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.081766963005066R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFechas.Style.Font.Bold = True
        Me.txtFechas.Style.Font.Italic = True
        Me.txtFechas.Style.Font.Name = "Courier New"
        Me.txtFechas.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFechas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFechas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechas.Value = ""
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.20364955067634583R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(27.699800491333008R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox16.Style.Font.Name = "Courier New"
        Me.TextBox16.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Value = "= ""Página : ""  + PageNumber + "" de "" + PageCount"
        '
        'rptPagosPendientes
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(27.699800491333008R, Telerik.Reporting.Drawing.UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Each body cell sums apagar for its supplier/process/detail row and its currency/state
    ''' column. Supplier-level and report-level TOTAL rows repeat the same sum.
    ''' </summary>
    Friend WithEvents ctbPagos As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents txtProvHH As Telerik.Reporting.TextBox
    Friend WithEvents txtProvH As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtProv As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Filled by CargarDatos with the print date and time, formatted as text.
    ''' </summary>
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Filled by CargarDatos with the print date only.
    ''' </summary>
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' This constructor only builds the layout. The crosstab stays unbound until CargarDatos runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ClsVarSes As ClsVariablesSesion)
        InitializeComponent()
        ' CargarDatos reads the connection and the branch logo from this shared instance. Callers
        ' of the parameterless constructor must therefore set it beforehand.
        ClsVariablesSesion.Instancia = ClsVarSes
    End Sub

    ''' <summary>
    ''' Must run after construction and before rendering. Each call reads the clock and the data
    ''' again, so a second call refreshes the whole report.
    ''' </summary>
    Public Sub CargarDatos()
        ' The match on the form name ignores case. A blank configuration stands in when none is
        ' found, so that GetString below always has an object.
        fconf = ClsEnumerados.Instancia.lstFormularioConfiguracion.Find(Function(x) x.nombre_form.ToUpper = NombreBase.ToUpper)
        If fconf Is Nothing Then fconf = New formulario_configuracion
        ' The header logo comes from the session branch's stored picture bytes, converted by
        ' Bytes2Image.
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        ' One timestamp feeds both header texts, so the date shown in the title matches the print
        ' stamp.
        Dim dtImpresion = ClsMain.FechaHora
        Me.txtFechas.Value = "al " & dtImpresion.ToShortDateString
        Me.txtImpresion.Value = "Impresión: " & dtImpresion.ToShortDateString & " " & dtImpresion.ToShortTimeString

        ' The filter gets two minimum dates, a zero and two Nothing arguments. Everything below
        ' works only on the list that comes back.
        Dim lPagos = pago_prov_proceso.FillListByFilter(ClsVariablesSesion.Instancia.getConn, Date.MinValue, Date.MinValue, 0, Nothing, Nothing)
        If lPagos.Count > 0 Then
            Dim lOrdenes As New List(Of orden_pago)
            ' Payment ids are gathered so their records, and through them the orders, can be
            ' fetched in one batch.
            Dim Pagos_prov = lPagos.Select(Function(x) x.pago_prov_id).ToList
            Dim lPagosProv = pago_prov.FillListByIds(Pagos_prov, ClsVariablesSesion.Instancia.getConn)
            ' If no payment records come back, lOrdenes stays empty, and the order-based supplier
            ' fallback below finds nothing.
            If lPagosProv.Count > 0 Then
                ' Union drops order ids that appear both in the payment records and in the process
                ' records.
                Dim Ordenes = lPagosProv.Select(Function(x) x.orden_pago_id).Union(lPagos.Select(Function(x) x.orden_pago_id)).ToList
                lOrdenes = orden_pago.FillListByIds(Ordenes, ClsVariablesSesion.Instancia.getConn)
            End If

            ' Nothing counts as "" here, so a null voucher also triggers the lookup. Once
            ' triggered, the loop rewrites voucher, date and supplier for every payment, not only
            ' the empty ones.
            If lPagos.Exists(Function(x) x.v_Comprobante = "") Then
                ' Invoices and expenses are each fetched in one batch for all process ids.
                Dim lFact = factura.FillListByProcesoIds(lPagos.Select(Function(x) x.proceso_id).ToList, ClsVariablesSesion.Instancia.getConn)
                Dim lGasto = gasto.FillListByProcesoIds(lPagos.Select(Function(x) x.proceso_id).ToList, ClsVariablesSesion.Instancia.getConn)
                ' Suppliers are fetched only for invoice entities, because the invoice branch is
                ' the only one that looks a supplier up in lProv.
                Dim lProv = proveedor.FillListByEntidadIDS(lFact.Select(Function(f) f.entidad_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

                For Each pp In lPagos
                    ' The voucher comes from the invoice first, then the expense, then the process
                    ' itself. Only the invoice and process paths set the supplier.
                    Dim Fact = lFact.Find(Function(x) x.proceso_id = pp.proceso_id)
                    ' An invoice for the process takes priority, and its branch sets voucher,
                    ' supplier and date together.
                    If Fact IsNot Nothing Then
                        pp.v_Comprobante = Fact.tipo & " " & Fact.nro_factura
                        pp.v_Proveedor = lProv.Find(Function(x) x.entidad_id = Fact.entidad_id)
                        pp.v_fecha = Fact.fecha
                    Else
                        Dim oGasto = lGasto.Find(Function(x) x.proceso_id = pp.proceso_id)
                        ' The expense branch sets voucher and date only. v_Proveedor keeps
                        ' whatever the payment already held.
                        If oGasto IsNot Nothing Then
                            pp.v_Comprobante = oGasto.tipo & " " & oGasto.comprobante
                            pp.v_fecha = oGasto.fecha
                        Else
                            ' With neither an invoice nor an expense, voucher and date come from
                            ' the linked process. The supplier is reached in two steps: first the
                            ' payment record by pago_prov_id, then its order by orden_pago_id.
                            pp.v_Comprobante = pp.Proceso.comprobante
                            pp.v_fecha = pp.Proceso.fechahora
                            Dim PP2 = lPagosProv.Find(Function(p) p.id = pp.pago_prov_id)
                            If PP2 IsNot Nothing Then
                                Dim OP As orden_pago = lOrdenes.Find(Function(o) o.id = PP2.orden_pago_id)
                                ' If either lookup fails, v_Proveedor keeps its earlier value.
                                If OP IsNot Nothing Then pp.v_Proveedor = OP.Proveedor
                            End If
                        End If
                    End If
                Next
            End If

            ' The crosstab expressions and formatting rules read fields named proveedor_id,
            ' proceso_id, apagar, reg_real, conciliado, v_cotizacion, v_DetallePago,
            ' apagar_moneda_id and v_ApagarMonedaNombre, so this projection must keep supplying
            ' them. The rate text is importe / apagar rounded to 2 places in brackets, e.g. 1500 /
            ' 1000 gives "(1.5)" and 100 / 100 gives "(1)". A rule on that cell turns "(1)" white,
            ' which hides rates of exactly one. An apagar of zero yields an empty string, because
            ' Decimal division by zero would throw. When a payment has no forma_pago (id 0 or
            ' less), the "$" symbol and moneda 1 are used.
            Me.ctbPagos.DataSource = (From p In lPagos
                                      Select New FilaPagoPendiente(Of Integer, String, Date, Integer, Integer, Integer, Integer, Integer, Object, String, String, Decimal, Decimal, Boolean, Boolean, String, Integer, String, Integer, String)(
                                        p.v_Proveedor.id,
                                        fconf.GetString(p.v_Proveedor, "Ver Proveedor", p.v_Proveedor.v_ProveedorAyN),
                                        p.v_fecha,
                                        p.proceso_id,
                                        p.Pago_prov.forma_pago_id,
                                        p.pago_prov_id,
                                        p.orden_pago_id,
                                        p.retencion_id,
                                        IIf(p.Pago_prov.forma_pago_id > 0, p.Pago_prov.Forma_pago.Moneda.simbolo, "$") & p.importe,
                                        p.v_Comprobante,
                                        p.v_Detalle,
                                        p.importe,
                                        p.apagar,
                                        p.reg_real,
                                        p.conciliado,
                                        If(p.apagar <> 0, "(" & Math.Round(p.importe / p.apagar, 2) & ")", ""),
                                        If(p.Pago_prov.forma_pago_id > 0, p.Pago_prov.Forma_pago.moneda_id, 1),
                                        If(p.Pago_prov.forma_pago_id > 0, p.Pago_prov.Forma_pago.Moneda.v_Base_o_Moneda.nombre, New moneda(1).nombre),
                                        p.apagar_moneda_id,
                                        p.APagarMoneda.v_Base_o_Moneda.nombre
                                      )).ToList
        Else
            ' A null source renders the crosstab with no rows.
            Me.ctbPagos.DataSource = Nothing
        End If
    End Sub
End Class
