Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Class rptReciboBilletes
    Inherits Telerik.Reporting.Report

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtFecha = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtCUIT = New Telerik.Reporting.TextBox()
        Me.txtDatos = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.pblogo1 = New Telerik.Reporting.PictureBox()
        Me.txtDetalle = New Telerik.Reporting.TextBox()
        Me.ctbBilletes = New Telerik.Reporting.Crosstab()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtFirmaVend = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = New Unit(5.199999809265137R, UnitType.Cm)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFecha, Me.TextBox1, Me.txtCUIT, Me.txtDatos, Me.TextBox18, Me.TextBox16, Me.pblogo1, Me.txtDetalle})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = New Unit(2.1000001430511475R, UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbBilletes})
        Me.detail.Name = "detail"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = New Unit(0.599999725818634R, UnitType.Cm)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'txtFecha
        '
        Me.txtFecha.Format = "{0:d}"
        Me.txtFecha.Location = New PointU(New Unit(14.60676097869873R, UnitType.Cm), New Unit(0.18877986073493958R, UnitType.Cm))
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New SizeU(New Unit(3.3966805934906006R, UnitType.Cm), New Unit(0.6000000834465027R, UnitType.Cm))
        Me.txtFecha.Value = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New PointU(New Unit(13.306561470031738R, UnitType.Cm), New Unit(0.18877986073493958R, UnitType.Cm))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(New Unit(1.299999713897705R, UnitType.Cm), New Unit(0.6000000834465027R, UnitType.Cm))
        Me.TextBox1.Value = "Fecha:"
        '
        'txtCUIT
        '
        Me.txtCUIT.Location = New PointU(New Unit(13.306561470031738R, UnitType.Cm), New Unit(1.9000000953674316R, UnitType.Cm))
        Me.txtCUIT.Name = "txtCUIT"
        Me.txtCUIT.Size = New SizeU(New Unit(4.693338871002197R, UnitType.Cm), New Unit(0.983363926410675R, UnitType.Cm))
        Me.txtCUIT.Style.Font.Bold = False
        Me.txtCUIT.Style.Font.Italic = False
        Me.txtCUIT.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.txtCUIT.Style.TextAlign = HorizontalAlign.Left
        Me.txtCUIT.Value = "C.U.I.T.:  30-00000000-0" & vbCrLf & "D.G.R.:    30-00000000-0" & vbCrLf & "Inicio Act: Octubre/2003"
        '
        'txtDatos
        '
        Me.txtDatos.Location = New PointU(New Unit(0.00010012308484874666R, UnitType.Cm), New Unit(1.8786417245864868R, UnitType.Cm))
        Me.txtDatos.Name = "txtDatos"
        Me.txtDatos.Size = New SizeU(New Unit(3.7999000549316406R, UnitType.Cm), New Unit(0.983363926410675R, UnitType.Cm))
        Me.txtDatos.Style.Font.Bold = False
        Me.txtDatos.Style.Font.Italic = False
        Me.txtDatos.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.txtDatos.Style.TextAlign = HorizontalAlign.Left
        Me.txtDatos.Value = "EMPRESA EJEMPLO S.A." & vbCrLf & "Calle Ejemplo 100" & vbCrLf & "Tel. (000)0000000" & vbCrLf & "X0000XXX - Ciudad Ejemplo - Provincia" & vbCrLf & "IVA RESPONSABLE INSCRIPTO"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New PointU(New Unit(7.40625R, UnitType.Cm), New Unit(2.067321538925171R, UnitType.Cm))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New SizeU(New Unit(3.2997992038726807R, UnitType.Cm), New Unit(0.7996994256973267R, UnitType.Cm))
        Me.TextBox18.Style.Font.Bold = False
        Me.TextBox18.Style.Font.Italic = False
        Me.TextBox18.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox18.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox18.Value = "DOCUMENTO NO VALIDO COMO FACTURA"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New PointU(New Unit(8.199999809265137R, UnitType.Cm), New Unit(0.18877986073493958R, UnitType.Cm))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New SizeU(New Unit(1.6999995708465576R, UnitType.Cm), New Unit(1.8001010417938232R, UnitType.Cm))
        Me.TextBox16.Style.Font.Bold = False
        Me.TextBox16.Style.Font.Italic = False
        Me.TextBox16.Style.Font.Name = "Times New Roman"
        Me.TextBox16.Style.Font.Size = New Unit(50.0R, UnitType.Point)
        Me.TextBox16.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox16.Value = "X"
        '
        'pblogo1
        '
        Me.pblogo1.Location = New PointU(New Unit(0.00010012308484874666R, UnitType.Cm), New Unit(0.00010012308484874666R, UnitType.Cm))
        Me.pblogo1.Name = "pblogo1"
        Me.pblogo1.Size = New SizeU(New Unit(4.599899768829346R, UnitType.Cm), New Unit(1.8001006841659546R, UnitType.Cm))
        Me.pblogo1.Sizing = ImageSizeMode.ScaleProportional
        '
        'txtDetalle
        '
        Me.txtDetalle.CanGrow = True
        Me.txtDetalle.CanShrink = False
        Me.txtDetalle.Location = New PointU(New Unit(0.00010012308484874666R, UnitType.Cm), New Unit(3.299999952316284R, UnitType.Cm))
        Me.txtDetalle.Name = "txtDetalle"
        Me.txtDetalle.Size = New SizeU(New Unit(17.899999618530273R, UnitType.Cm), New Unit(1.600000023841858R, UnitType.Cm))
        Me.txtDetalle.Style.BorderStyle.Default = BorderType.Dashed
        Me.txtDetalle.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.txtDetalle.Style.Padding.Left = New Unit(0.30000001192092896R, UnitType.Cm)
        Me.txtDetalle.Style.Padding.Right = New Unit(0.30000001192092896R, UnitType.Cm)
        Me.txtDetalle.Style.TextAlign = HorizontalAlign.Left
        Me.txtDetalle.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtDetalle.TextWrap = True
        Me.txtDetalle.Value = ""
        '
        'ctbBilletes
        '
        Me.ctbBilletes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(2.3999998569488525R, UnitType.Cm)))
        Me.ctbBilletes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(1.6031239032745361R, UnitType.Cm)))
        Me.ctbBilletes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(2.3999998569488525R, UnitType.Cm)))
        Me.ctbBilletes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(1.5999985933303833R, UnitType.Cm)))
        Me.ctbBilletes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(2.3999996185302734R, UnitType.Cm)))
        Me.ctbBilletes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(1.5999985933303833R, UnitType.Cm)))
        Me.ctbBilletes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(2.3999996185302734R, UnitType.Cm)))
        Me.ctbBilletes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(1.5999993085861206R, UnitType.Cm)))
        Me.ctbBilletes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(1.7999999523162842R, UnitType.Cm)))
        Me.ctbBilletes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.5R, UnitType.Cm)))
        Me.ctbBilletes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.4999999403953552R, UnitType.Cm)))
        Me.ctbBilletes.Body.SetCellContent(1, 0, Me.TextBox47)
        Me.ctbBilletes.Body.SetCellContent(1, 1, Me.TextBox55)
        Me.ctbBilletes.Body.SetCellContent(0, 2, Me.TextBox57)
        Me.ctbBilletes.Body.SetCellContent(1, 2, Me.TextBox58)
        Me.ctbBilletes.Body.SetCellContent(0, 3, Me.TextBox59)
        Me.ctbBilletes.Body.SetCellContent(1, 3, Me.TextBox60)
        Me.ctbBilletes.Body.SetCellContent(0, 4, Me.TextBox62)
        Me.ctbBilletes.Body.SetCellContent(1, 4, Me.TextBox63)
        Me.ctbBilletes.Body.SetCellContent(0, 5, Me.TextBox64)
        Me.ctbBilletes.Body.SetCellContent(1, 5, Me.TextBox65)
        Me.ctbBilletes.Body.SetCellContent(0, 6, Me.TextBox67)
        Me.ctbBilletes.Body.SetCellContent(1, 6, Me.TextBox68)
        Me.ctbBilletes.Body.SetCellContent(0, 7, Me.TextBox69)
        Me.ctbBilletes.Body.SetCellContent(1, 7, Me.TextBox70)
        Me.ctbBilletes.Body.SetCellContent(0, 0, Me.TextBox53, 1, 2)
        Me.ctbBilletes.Body.SetCellContent(0, 8, Me.TextBox84)
        Me.ctbBilletes.Body.SetCellContent(1, 8, Me.TextBox85)
        TableGroup2.Name = "Group2"
        TableGroup3.Name = "Group3"
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup3)
        TableGroup1.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=columna", Telerik.Reporting.FilterOperator.Equal, "=0")})
        TableGroup1.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=columna")})
        TableGroup1.Name = "ColumnGroup"
        TableGroup1.ReportItem = Me.TextBox48
        TableGroup5.Name = "Group4"
        TableGroup6.Name = "Group5"
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.ChildGroups.Add(TableGroup6)
        TableGroup4.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=columna", Telerik.Reporting.FilterOperator.Equal, "=1")})
        TableGroup4.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=columna")})
        TableGroup4.Name = "columna"
        TableGroup4.ReportItem = Me.TextBox56
        TableGroup4.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=columna", Telerik.Reporting.SortDirection.Asc)})
        TableGroup8.Name = "Group6"
        TableGroup9.Name = "Group7"
        TableGroup7.ChildGroups.Add(TableGroup8)
        TableGroup7.ChildGroups.Add(TableGroup9)
        TableGroup7.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=columna", Telerik.Reporting.FilterOperator.Equal, "=2")})
        TableGroup7.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=columna")})
        TableGroup7.Name = "columna1"
        TableGroup7.ReportItem = Me.TextBox61
        TableGroup7.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=columna", Telerik.Reporting.SortDirection.Asc)})
        TableGroup11.Name = "Group8"
        TableGroup12.Name = "Group9"
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.ChildGroups.Add(TableGroup12)
        TableGroup10.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=columna", Telerik.Reporting.FilterOperator.Equal, "=3")})
        TableGroup10.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=columna")})
        TableGroup10.Name = "columna2"
        TableGroup10.ReportItem = Me.TextBox66
        TableGroup10.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=columna", Telerik.Reporting.SortDirection.Asc)})
        TableGroup14.Name = "Group11"
        TableGroup13.ChildGroups.Add(TableGroup14)
        TableGroup13.Name = "Group10"
        TableGroup13.ReportItem = Me.TextBox83
        Me.ctbBilletes.ColumnGroups.Add(TableGroup1)
        Me.ctbBilletes.ColumnGroups.Add(TableGroup4)
        Me.ctbBilletes.ColumnGroups.Add(TableGroup7)
        Me.ctbBilletes.ColumnGroups.Add(TableGroup10)
        Me.ctbBilletes.ColumnGroups.Add(TableGroup13)
        Me.ctbBilletes.Corner.SetCellContent(0, 0, Me.TextBox46)
        Me.ctbBilletes.Corner.SetCellContent(0, 1, Me.TextBox51)
        Me.ctbBilletes.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox47, Me.TextBox55, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox53, Me.TextBox84, Me.TextBox85, Me.TextBox48, Me.TextBox56, Me.TextBox61, Me.TextBox66, Me.TextBox83, Me.TextBox46, Me.TextBox51, Me.TextBox49, Me.TextBox52, Me.TextBox50})
        Me.ctbBilletes.Location = New PointU(New Unit(0.0R, UnitType.Cm), New Unit(0.10009966790676117R, UnitType.Cm))
        Me.ctbBilletes.Name = "ctbBilletes"
        TableGroup16.Name = "Group1"
        TableGroup16.ReportItem = Me.TextBox52
        TableGroup17.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=fila")})
        TableGroup17.Name = "id"
        TableGroup17.ReportItem = Me.TextBox50
        TableGroup17.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=fila", Telerik.Reporting.SortDirection.Asc)})
        TableGroup15.ChildGroups.Add(TableGroup16)
        TableGroup15.ChildGroups.Add(TableGroup17)
        TableGroup15.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=v_BaseOmonedaId")})
        TableGroup15.Name = "RowGroup"
        TableGroup15.ReportItem = Me.TextBox49
        Me.ctbBilletes.RowGroups.Add(TableGroup15)
        Me.ctbBilletes.Size = New SizeU(New Unit(18.00311851501465R, UnitType.Cm), New Unit(1.5R, UnitType.Cm))
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New SizeU(New Unit(2.3999998569488525R, UnitType.Cm), New Unit(0.4999999403953552R, UnitType.Cm))
        Me.TextBox47.Style.BorderColor.Bottom = System.Drawing.Color.WhiteSmoke
        Me.TextBox47.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox47.Style.BorderWidth.Default = New Unit(0.699999988079071R, UnitType.Point)
        Me.TextBox47.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox47.Style.Padding.Left = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.TextBox47.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox47.Value = "=nro_serie"
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New SizeU(New Unit(1.6031252145767212R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox55.Style.BorderColor.Bottom = System.Drawing.Color.WhiteSmoke
        Me.TextBox55.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox55.Style.BorderWidth.Default = New Unit(0.699999988079071R, UnitType.Point)
        Me.TextBox55.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox55.Style.Padding.Right = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.TextBox55.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox55.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox55.StyleName = ""
        Me.TextBox55.Value = "=denominacion"
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New SizeU(New Unit(2.3999998569488525R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox57.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox57.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox57.StyleName = ""
        Me.TextBox57.Value = ""
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New SizeU(New Unit(2.3999998569488525R, UnitType.Cm), New Unit(0.4999999403953552R, UnitType.Cm))
        Me.TextBox58.Style.BorderColor.Bottom = System.Drawing.Color.WhiteSmoke
        Me.TextBox58.Style.BorderColor.Left = System.Drawing.Color.Gainsboro
        Me.TextBox58.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox58.Style.BorderStyle.Left = BorderType.Double
        Me.TextBox58.Style.BorderWidth.Default = New Unit(0.699999988079071R, UnitType.Point)
        Me.TextBox58.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox58.Style.Padding.Left = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.TextBox58.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox58.StyleName = ""
        Me.TextBox58.Value = "=nro_serie"
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New SizeU(New Unit(1.5999997854232788R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox59.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox59.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox59.StyleName = ""
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New SizeU(New Unit(1.5999999046325684R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox60.Style.BorderColor.Bottom = System.Drawing.Color.WhiteSmoke
        Me.TextBox60.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox60.Style.BorderWidth.Default = New Unit(0.699999988079071R, UnitType.Point)
        Me.TextBox60.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox60.Style.Padding.Right = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.TextBox60.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox60.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox60.StyleName = ""
        Me.TextBox60.Value = "=denominacion"
        '
        'TextBox62
        '
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New SizeU(New Unit(2.3999998569488525R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox62.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox62.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox62.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox62.StyleName = ""
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New SizeU(New Unit(2.3999998569488525R, UnitType.Cm), New Unit(0.4999999403953552R, UnitType.Cm))
        Me.TextBox63.Style.BorderColor.Bottom = System.Drawing.Color.WhiteSmoke
        Me.TextBox63.Style.BorderColor.Left = System.Drawing.Color.Gainsboro
        Me.TextBox63.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox63.Style.BorderStyle.Left = BorderType.Double
        Me.TextBox63.Style.BorderWidth.Default = New Unit(0.699999988079071R, UnitType.Point)
        Me.TextBox63.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox63.Style.Padding.Left = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.TextBox63.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox63.StyleName = ""
        Me.TextBox63.Value = "=nro_serie"
        '
        'TextBox64
        '
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New SizeU(New Unit(1.5999997854232788R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox64.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox64.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox64.StyleName = ""
        '
        'TextBox65
        '
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New SizeU(New Unit(1.5999999046325684R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox65.Style.BorderColor.Bottom = System.Drawing.Color.WhiteSmoke
        Me.TextBox65.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox65.Style.BorderWidth.Default = New Unit(0.699999988079071R, UnitType.Point)
        Me.TextBox65.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox65.Style.Padding.Right = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.TextBox65.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox65.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox65.StyleName = ""
        Me.TextBox65.Value = "=denominacion"
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New SizeU(New Unit(2.3999998569488525R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox67.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox67.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox67.StyleName = ""
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New SizeU(New Unit(2.3999998569488525R, UnitType.Cm), New Unit(0.4999999403953552R, UnitType.Cm))
        Me.TextBox68.Style.BorderColor.Bottom = System.Drawing.Color.WhiteSmoke
        Me.TextBox68.Style.BorderColor.Left = System.Drawing.Color.Gainsboro
        Me.TextBox68.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox68.Style.BorderStyle.Left = BorderType.Double
        Me.TextBox68.Style.BorderWidth.Default = New Unit(0.699999988079071R, UnitType.Point)
        Me.TextBox68.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox68.Style.Padding.Left = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.TextBox68.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox68.StyleName = ""
        Me.TextBox68.Value = "=nro_serie"
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New SizeU(New Unit(1.600000023841858R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox69.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox69.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox69.StyleName = ""
        '
        'TextBox70
        '
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New SizeU(New Unit(1.6000001430511475R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox70.Style.BorderColor.Bottom = System.Drawing.Color.WhiteSmoke
        Me.TextBox70.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox70.Style.BorderWidth.Default = New Unit(0.699999988079071R, UnitType.Point)
        Me.TextBox70.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox70.Style.Padding.Right = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.TextBox70.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox70.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox70.StyleName = ""
        Me.TextBox70.Value = "=denominacion"
        '
        'TextBox53
        '
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New SizeU(New Unit(4.003123760223389R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox53.Style.Font.Bold = True
        Me.TextBox53.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox53.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox53.StyleName = ""
        Me.TextBox53.Value = "=v_monedaBaseNombre + "" "" + v_monedaBaseSimbolo"
        '
        'TextBox84
        '
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New SizeU(New Unit(1.7999999523162842R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox84.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox84.Style.Font.Bold = True
        Me.TextBox84.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox84.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox84.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox84.StyleName = ""
        Me.TextBox84.Value = "=v_monedaBaseSimbolo + Format(""{0:N2}"", sum(denominacion))"
        '
        'TextBox85
        '
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New SizeU(New Unit(1.7999999523162842R, UnitType.Cm), New Unit(0.4999999403953552R, UnitType.Cm))
        Me.TextBox85.Style.BorderColor.Bottom = System.Drawing.Color.WhiteSmoke
        Me.TextBox85.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox85.Style.BorderWidth.Default = New Unit(0.699999988079071R, UnitType.Point)
        Me.TextBox85.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox85.Style.Padding.Right = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.TextBox85.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox85.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox85.StyleName = ""
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New SizeU(New Unit(4.003123760223389R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox48.Style.Font.Bold = True
        Me.TextBox48.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox48.Value = "BILLETES"
        '
        'TextBox56
        '
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New SizeU(New Unit(3.9999983310699463R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox56.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox56.Style.Font.Bold = True
        Me.TextBox56.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox56.StyleName = ""
        Me.TextBox56.Value = ""
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New SizeU(New Unit(3.9999983310699463R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox61.Style.Font.Bold = True
        Me.TextBox61.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox61.StyleName = ""
        Me.TextBox61.Value = ""
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New SizeU(New Unit(3.9999992847442627R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox66.Style.Font.Bold = True
        Me.TextBox66.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox66.StyleName = ""
        Me.TextBox66.Value = ""
        '
        'TextBox83
        '
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New SizeU(New Unit(1.7999999523162842R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox83.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox83.Style.Font.Bold = True
        Me.TextBox83.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox83.StyleName = ""
        '
        'TextBox46
        '
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New SizeU(New Unit(0.09999999403953552R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox46.Style.VerticalAlign = VerticalAlign.Middle
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New SizeU(New Unit(0.10000000894069672R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox51.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox51.StyleName = ""
        Me.TextBox51.Value = ""
        '
        'TextBox49
        '
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New SizeU(New Unit(0.09999999403953552R, UnitType.Cm), New Unit(0.9999999403953552R, UnitType.Cm))
        Me.TextBox49.Style.VerticalAlign = VerticalAlign.Middle
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New SizeU(New Unit(0.10000000894069672R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox52.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox52.StyleName = ""
        '
        'TextBox50
        '
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New SizeU(New Unit(0.10000000894069672R, UnitType.Cm), New Unit(0.4999999403953552R, UnitType.Cm))
        Me.TextBox50.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox50.StyleName = ""
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = New Unit(2.8499996662139893R, UnitType.Cm)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFirmaVend, Me.TextBox2, Me.TextBox3})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtFirmaVend
        '
        Me.txtFirmaVend.Location = New PointU(New Unit(11.5664644241333R, UnitType.Cm), New Unit(1.600000023841858R, UnitType.Cm))
        Me.txtFirmaVend.Name = "txtFirmaVend"
        Me.txtFirmaVend.Size = New SizeU(New Unit(6.433436393737793R, UnitType.Cm), New Unit(0.9500001072883606R, UnitType.Cm))
        Me.txtFirmaVend.Style.BorderStyle.Top = BorderType.Double
        Me.txtFirmaVend.Style.BorderWidth.Default = New Unit(0.699999988079071R, UnitType.Point)
        Me.txtFirmaVend.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.txtFirmaVend.Style.TextAlign = HorizontalAlign.Center
        Me.txtFirmaVend.Style.VerticalAlign = VerticalAlign.Bottom
        Me.txtFirmaVend.Value = "=""Vendedor: "" "
        '
        'TextBox2
        '
        Me.TextBox2.Location = New PointU(New Unit(0.00010012308484874666R, UnitType.Cm), New Unit(1.600000023841858R, UnitType.Cm))
        Me.TextBox2.Name = "txtFirmaVend"
        Me.TextBox2.Size = New SizeU(New Unit(6.433436393737793R, UnitType.Cm), New Unit(0.6000005006790161R, UnitType.Cm))
        Me.TextBox2.Style.BorderStyle.Top = BorderType.Double
        Me.TextBox2.Style.BorderWidth.Default = New Unit(0.699999988079071R, UnitType.Point)
        Me.TextBox2.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox2.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = VerticalAlign.Top
        Me.TextBox2.Value = "Firma"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New PointU(New Unit(0.00010012308484874666R, UnitType.Cm), New Unit(2.4499998092651367R, UnitType.Cm))
        Me.TextBox3.Name = "txtFirmaVend"
        Me.TextBox3.Size = New SizeU(New Unit(6.433436393737793R, UnitType.Cm), New Unit(0.39999979734420776R, UnitType.Cm))
        Me.TextBox3.Style.BorderStyle.Top = BorderType.Double
        Me.TextBox3.Style.BorderWidth.Default = New Unit(0.699999988079071R, UnitType.Point)
        Me.TextBox3.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox3.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox3.Value = "Aclaración"
        '
        'rptReciboBilletes
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Unit(10.0R, UnitType.Mm)
        Me.PageSettings.Margins.Left = New Unit(19.9R, UnitType.Mm)
        Me.PageSettings.Margins.Right = New Unit(10.0R, UnitType.Mm)
        Me.PageSettings.Margins.Top = New Unit(10.0R, UnitType.Mm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Unit(18.003442764282227R, UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtCUIT As Telerik.Reporting.TextBox
    Friend WithEvents txtDatos As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents pblogo1 As Telerik.Reporting.PictureBox
    Friend WithEvents txtDetalle As Telerik.Reporting.TextBox
    Friend WithEvents ctbBilletes As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtFirmaVend As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
End Class
