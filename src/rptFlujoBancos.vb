Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones


''' <summary>
''' Telerik report of bank movements in a crosstab. CargarDatos must run before rendering: it fills
''' the shared lists, then binds the query result to ctbBancos. The crosstab's expressions call the
''' shared getSaldoInicial and getSaldoInicialTotal.
''' </summary>
Public Class rptFlujoBancos
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Print timestamp, filled by CargarDatos; it is empty until then.
    ''' </summary>
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Takes its image from the session branch's header bytes in CargarDatos.
    ''' </summary>
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Date range plus a second line naming the reconciliation filter, both set in CargarDatos.
    ''' </summary>
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Rows group by year and month of fechahora, then by banco_cuenta_id, with a Total row per
    ''' month. Columns group by gasto_cuenta_id, proceso_cat_id and proveedor_cat_id, sorted by
    ''' vGrupo. The last column adds Acumular(debe-haber) to the opening balance from
    ''' getSaldoInicial or getSaldoInicialTotal.
    ''' </summary>
    Friend WithEvents ctbBancos As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Suppliers for the entities in the bank rows, each carrying its category list attached in
    ''' CargarDatos; getProveedorCat searches it.
    ''' </summary>
    Dim lstProv As List(Of proveedor) = New List(Of proveedor)
    Dim lstProcPPIds As List(Of Integer) = New List(Of Integer)
    ''' <summary>
    ''' Set in CargarDatos before the query runs. The query uses it to tell expense rows apart, and
    ''' getBancoSucCuenta uses it to decide whether to search sibling lines.
    ''' </summary>
    Dim lstProcGBIds As List(Of Integer) = New List(Of Integer)

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Shared so the report expressions can reach these lists through the shared getSaldoInicial.
    ''' CargarDatos must fill them before rendering, and the last call to CargarDatos wins for every
    ''' instance.
    ''' </summary>
    Private Shared lstLD As List(Of libro_diario) = New List(Of libro_diario)
    Private Shared lstSalIni As List(Of libro_diario) = New List(Of libro_diario)
    ''' <summary>
    ''' One pair of bank account id and row date per query row, duplicates kept;
    ''' getSaldoInicialTotal finds a month's accounts from it.
    ''' </summary>
    Private Shared lstCuentasFecha As List(Of KeyValuePair(Of Integer, Date)) = New List(Of KeyValuePair(Of Integer, Date))

    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtFechas = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbBancos = New Telerik.Reporting.Crosstab()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(New Unit(2.6879165172576904R, UnitType.Cm), New Unit(1.0R, UnitType.Cm))
        Me.TextBox4.Style.BorderColor.Default = Color.Gray
        Me.TextBox4.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox4.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox4.Style.BorderWidth.Default = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox4.Style.Padding.Bottom = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.TextBox4.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox4.Value = "=vGrupo"
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New SizeU(New Unit(1.7999998331069946R, UnitType.Cm), New Unit(0.9999998211860657R, UnitType.Cm))
        Me.TextBox10.Style.BorderColor.Default = Color.Gray
        Me.TextBox10.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox10.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox10.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox10.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox10.Style.BorderWidth.Default = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox10.Style.Padding.Bottom = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.TextBox10.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox10.StyleName = ""
        Me.TextBox10.Value = "Saldo" & vbCrLf & "Final"
        '
        'TextBox8
        '
        Me.TextBox8.Format = "{0:N2}"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(New Unit(1.7999999523162842R, UnitType.Cm), New Unit(0.40000003576278687R, UnitType.Cm))
        Me.TextBox8.Style.BorderColor.Default = Color.Gray
        Me.TextBox8.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox8.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox8.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox8.Style.BorderWidth.Default = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox8.Style.BorderWidth.Right = New Unit(0.5R, UnitType.Point)
        Me.TextBox8.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox8.Style.Padding.Top = New Unit(0.05000000074505806R, UnitType.Cm)
        Me.TextBox8.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox8.StyleName = ""
        Me.TextBox8.Value = "= getSaldoInicial(banco_cuenta_id, Min(fechahora))"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(New Unit(3.8520829677581787R, UnitType.Cm), New Unit(0.40000003576278687R, UnitType.Cm))
        Me.TextBox6.Style.BorderColor.Default = Color.Gray
        Me.TextBox6.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox6.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox6.Style.BorderWidth.Default = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox6.Style.BorderWidth.Right = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox6.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox6.StyleName = ""
        Me.TextBox6.Value = "=vBancoSucCuenta + "" "" + cuenta_id"
        '
        'TextBox5
        '
        Me.TextBox5.Angle = -90.0R
        Me.TextBox5.Format = "{0:MMM.yy}"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(New Unit(1.2008345127105713R, UnitType.Cm), New Unit(0.40000003576278687R, UnitType.Cm))
        Me.TextBox5.Style.BorderColor.Default = Color.Gray
        Me.TextBox5.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox5.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox5.Style.BorderWidth.Default = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox5.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox5.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox5.Value = "=fechahora"
        '
        'TextBox13
        '
        Me.TextBox13.Format = "{0:N2}"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New SizeU(New Unit(1.7999999523162842R, UnitType.Cm), New Unit(0.4999999701976776R, UnitType.Cm))
        Me.TextBox13.Style.BorderColor.Default = Color.Gray
        Me.TextBox13.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox13.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox13.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox13.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox13.Style.BorderWidth.Bottom = New Unit(0.5R, UnitType.Point)
        Me.TextBox13.Style.BorderWidth.Default = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox13.Style.BorderWidth.Right = New Unit(0.5R, UnitType.Point)
        Me.TextBox13.Style.BorderWidth.Top = New Unit(0.5R, UnitType.Point)
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox13.Style.Padding.Top = New Unit(0.05000000074505806R, UnitType.Cm)
        Me.TextBox13.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = "= getSaldoInicialTotal(Min(fechahora))"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New SizeU(New Unit(5.05291748046875R, UnitType.Cm), New Unit(0.49999991059303284R, UnitType.Cm))
        Me.TextBox17.Style.BorderColor.Default = Color.Gray
        Me.TextBox17.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox17.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox17.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox17.Style.BorderWidth.Bottom = New Unit(0.5R, UnitType.Point)
        Me.TextBox17.Style.BorderWidth.Default = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox17.Style.BorderWidth.Top = New Unit(0.5R, UnitType.Point)
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox17.Style.Padding.Top = New Unit(0.05000000074505806R, UnitType.Cm)
        Me.TextBox17.StyleName = ""
        Me.TextBox17.Value = "Total"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = New Unit(2.9000000953674316R, UnitType.Cm)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion, Me.picLogoEmpresa, Me.TextBox1, Me.txtFechas})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtImpresion
        '
        Me.txtImpresion.Format = "{0:g}"
        Me.txtImpresion.Location = New PointU(New Unit(21.706270217895508R, UnitType.Cm), New Unit(0.0R, UnitType.Cm))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New SizeU(New Unit(5.687687397003174R, UnitType.Cm), New Unit(0.4000000059604645R, UnitType.Cm))
        Me.txtImpresion.Style.Font.Bold = True
        Me.txtImpresion.Style.Font.Italic = True
        Me.txtImpresion.Style.Font.Name = "Courier New"
        Me.txtImpresion.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.txtImpresion.Style.TextAlign = HorizontalAlign.Right
        Me.txtImpresion.Value = ""
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New PointU(New Unit(0.0R, UnitType.Cm), New Unit(0.0R, UnitType.Cm))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New SizeU(New Unit(6.0R, UnitType.Cm), New Unit(2.6000001430511475R, UnitType.Cm))
        Me.picLogoEmpresa.Sizing = ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Left = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Right = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Top = New Unit(0.20000000298023224R, UnitType.Cm)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New PointU(New Unit(6.0R, UnitType.Cm), New Unit(0.0R, UnitType.Cm))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(New Unit(15.706069946289062R, UnitType.Cm), New Unit(1.4997999668121338R, UnitType.Cm))
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Italic = True
        Me.TextBox1.Style.Font.Name = "Courier New"
        Me.TextBox1.Style.Font.Size = New Unit(18.0R, UnitType.Point)
        Me.TextBox1.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox1.Value = "Bancos"
        '
        'txtFechas
        '
        Me.txtFechas.Format = ""
        Me.txtFechas.Location = New PointU(New Unit(6.0R, UnitType.Cm), New Unit(1.500000238418579R, UnitType.Cm))
        Me.txtFechas.Name = "txtFechas"
        Me.txtFechas.Size = New SizeU(New Unit(15.706069946289062R, UnitType.Cm), New Unit(1.100000262260437R, UnitType.Cm))
        Me.txtFechas.Style.Font.Bold = True
        Me.txtFechas.Style.Font.Italic = True
        Me.txtFechas.Style.Font.Name = "Courier New"
        Me.txtFechas.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.txtFechas.Style.TextAlign = HorizontalAlign.Center
        Me.txtFechas.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFechas.Value = ""
        '
        'detail
        '
        Me.detail.Height = New Unit(2.4000000953674316R, UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbBancos})
        Me.detail.Name = "detail"
        '
        'ctbBancos
        '
        Me.ctbBancos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(2.687915802001953R, UnitType.Cm)))
        Me.ctbBancos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(1.7999998331069946R, UnitType.Cm)))
        Me.ctbBancos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.40000006556510925R, UnitType.Cm)))
        Me.ctbBancos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.49999991059303284R, UnitType.Cm)))
        Me.ctbBancos.Body.SetCellContent(0, 0, Me.TextBox3)
        Me.ctbBancos.Body.SetCellContent(0, 1, Me.TextBox11)
        Me.ctbBancos.Body.SetCellContent(1, 0, Me.TextBox14)
        Me.ctbBancos.Body.SetCellContent(1, 1, Me.TextBox15)
        TableGroup1.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=gasto_cuenta_id"), New Telerik.Reporting.Grouping("=proceso_cat_id"), New Telerik.Reporting.Grouping("=proveedor_cat_id")})
        TableGroup1.Name = "ColumnGroup"
        TableGroup1.ReportItem = Me.TextBox4
        TableGroup1.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=vGrupo", Telerik.Reporting.SortDirection.Asc)})
        TableGroup2.Name = "Group2"
        TableGroup2.ReportItem = Me.TextBox10
        Me.ctbBancos.ColumnGroups.Add(TableGroup1)
        Me.ctbBancos.ColumnGroups.Add(TableGroup2)
        Me.ctbBancos.ColumnHeadersPrintOnEveryPage = True
        Me.ctbBancos.Corner.SetCellContent(0, 0, Me.TextBox2)
        Me.ctbBancos.Corner.SetCellContent(0, 1, Me.TextBox7)
        Me.ctbBancos.Corner.SetCellContent(0, 2, Me.TextBox9)
        Me.ctbBancos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox11, Me.TextBox14, Me.TextBox15, Me.TextBox4, Me.TextBox10, Me.TextBox2, Me.TextBox7, Me.TextBox9, Me.TextBox5, Me.TextBox6, Me.TextBox8, Me.TextBox17, Me.TextBox13})
        Me.ctbBancos.Location = New PointU(New Unit(0.0R, UnitType.Cm), New Unit(0.299999862909317R, UnitType.Cm))
        Me.ctbBancos.Name = "ctbBancos"
        TableGroup6.Name = "Group1"
        TableGroup6.ReportItem = Me.TextBox8
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=banco_cuenta_id")})
        TableGroup5.Name = "banco_sucursal_cuenta_id"
        TableGroup5.ReportItem = Me.TextBox6
        TableGroup5.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=banco_sucursal_cuenta_id", Telerik.Reporting.SortDirection.Asc)})
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Name = "Group5"
        TableGroup4.ReportItem = Me.TextBox5
        TableGroup8.Name = "Group4"
        TableGroup8.ReportItem = Me.TextBox13
        TableGroup7.ChildGroups.Add(TableGroup8)
        TableGroup7.Name = "Group6"
        TableGroup7.ReportItem = Me.TextBox17
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.ChildGroups.Add(TableGroup7)
        TableGroup3.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=fechahora.date.year"), New Telerik.Reporting.Grouping("=fechahora.date.month")})
        TableGroup3.Name = "RowGroup"
        TableGroup3.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=fechahora", Telerik.Reporting.SortDirection.Asc)})
        Me.ctbBancos.RowGroups.Add(TableGroup3)
        Me.ctbBancos.RowHeadersPrintOnEveryPage = True
        Me.ctbBancos.Size = New SizeU(New Unit(11.34083366394043R, UnitType.Cm), New Unit(1.8999998569488525R, UnitType.Cm))
        '
        'TextBox3
        '
        Me.TextBox3.Format = "{0:N2}"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New SizeU(New Unit(2.6879165172576904R, UnitType.Cm), New Unit(0.40000003576278687R, UnitType.Cm))
        Me.TextBox3.Style.BorderColor.Default = Color.Gray
        Me.TextBox3.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox3.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox3.Style.BorderWidth.Default = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox3.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox3.Style.Padding.Top = New Unit(0.05000000074505806R, UnitType.Cm)
        Me.TextBox3.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox3.Value = "=sum(debe-haber)"
        '
        'TextBox11
        '
        Me.TextBox11.Format = "{0:N2}"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New SizeU(New Unit(1.7999998331069946R, UnitType.Cm), New Unit(0.40000006556510925R, UnitType.Cm))
        Me.TextBox11.Style.BorderColor.Default = Color.Gray
        Me.TextBox11.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox11.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox11.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox11.Style.BorderWidth.Default = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox11.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox11.Style.Padding.Top = New Unit(0.05000000074505806R, UnitType.Cm)
        Me.TextBox11.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "= Acumular(debe-haber) + getSaldoInicial(banco_cuenta_id, Min(fechahora))"
        '
        'TextBox14
        '
        Me.TextBox14.Format = "{0:N2}"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New SizeU(New Unit(2.6879165172576904R, UnitType.Cm), New Unit(0.4999999701976776R, UnitType.Cm))
        Me.TextBox14.Style.BorderColor.Default = Color.Gray
        Me.TextBox14.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox14.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox14.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox14.Style.BorderWidth.Bottom = New Unit(0.5R, UnitType.Point)
        Me.TextBox14.Style.BorderWidth.Default = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox14.Style.BorderWidth.Top = New Unit(0.5R, UnitType.Point)
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox14.Style.Padding.Top = New Unit(0.05000000074505806R, UnitType.Cm)
        Me.TextBox14.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox14.StyleName = ""
        Me.TextBox14.Value = "=sum(debe-haber)"
        '
        'TextBox15
        '
        Me.TextBox15.Format = "{0:N2}"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New SizeU(New Unit(1.7999998331069946R, UnitType.Cm), New Unit(0.49999991059303284R, UnitType.Cm))
        Me.TextBox15.Style.BorderColor.Default = Color.Gray
        Me.TextBox15.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox15.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox15.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox15.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox15.Style.BorderWidth.Bottom = New Unit(0.5R, UnitType.Point)
        Me.TextBox15.Style.BorderWidth.Default = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox15.Style.BorderWidth.Top = New Unit(0.5R, UnitType.Point)
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox15.Style.Padding.Top = New Unit(0.05000000074505806R, UnitType.Cm)
        Me.TextBox15.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = "= Acumular(debe-haber) + getSaldoInicialTotal(Min(fechahora))"
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(New Unit(1.2008345127105713R, UnitType.Cm), New Unit(0.9999998211860657R, UnitType.Cm))
        Me.TextBox2.Style.BorderColor.Default = Color.Gray
        Me.TextBox2.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox2.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox2.Style.BorderWidth.Default = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox2.Style.Padding.Bottom = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.TextBox2.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox2.Value = "Fecha Pago"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(New Unit(3.8520829677581787R, UnitType.Cm), New Unit(0.9999998807907104R, UnitType.Cm))
        Me.TextBox7.Style.BorderColor.Default = Color.Gray
        Me.TextBox7.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox7.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox7.Style.BorderWidth.Default = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox7.Style.BorderWidth.Right = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox7.Style.Padding.Bottom = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.TextBox7.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "Banco"
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New SizeU(New Unit(1.7999999523162842R, UnitType.Cm), New Unit(0.9999999403953552R, UnitType.Cm))
        Me.TextBox9.Style.BorderColor.Default = Color.Gray
        Me.TextBox9.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox9.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox9.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox9.Style.BorderWidth.Default = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox9.Style.BorderWidth.Right = New Unit(0.5R, UnitType.Point)
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox9.Style.Padding.Bottom = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.TextBox9.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox9.StyleName = ""
        Me.TextBox9.Value = "Saldo Anterior"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = New Unit(0.6000003218650818R, UnitType.Cm)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox16})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New PointU(New Unit(0.0R, UnitType.Cm), New Unit(0.19999989867210388R, UnitType.Cm))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New SizeU(New Unit(27.699800491333008R, UnitType.Cm), New Unit(0.4000000059604645R, UnitType.Cm))
        Me.TextBox16.Style.Font.Name = "Courier New"
        Me.TextBox16.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox16.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox16.Value = "= ""Página : ""  + PageNumber + "" de "" + PageCount"
        '
        'rptFlujoBancos
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins.Bottom = New Unit(10.0R, UnitType.Mm)
        Me.PageSettings.Margins.Left = New Unit(10.0R, UnitType.Mm)
        Me.PageSettings.Margins.Right = New Unit(10.0R, UnitType.Mm)
        Me.PageSettings.Margins.Top = New Unit(10.0R, UnitType.Mm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = Color.White
        Me.Width = New Unit(27.700000762939453R, UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub


    ''' <summary>
    ''' conciliadosBanco Nothing means all operations; False or True limits the rows to unreconciled
    ''' or reconciled ones.
    ''' </summary>
    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, Optional ByVal conciliadosBanco? As Boolean = Nothing)

        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        ' A line break separates the range from the filter text appended below.
        Me.txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbNewLine

        If (conciliadosBanco Is Nothing) Then
            Me.txtFechas.Value &= "Todas las operaciones"
        Else
            ' Reached only when the filter has a value, so Not reads a real False or True.
            If (Not conciliadosBanco) Then
                Me.txtFechas.Value &= "Operaciones no conciliadas con el Banco"
            Else
                Me.txtFechas.Value &= "Operaciones conciliadas con el Banco"
            End If
        End If

        Dim oFecha As Date = ClsMain.FechaHora
        Me.txtImpresion.Value = "Impresión: " & oFecha.ToShortDateString & " " & oFecha.ToShortTimeString

        With ClsVariablesSesion.Instancia
            ' Replaces the shared list that getSaldoInicial also reads for in-range rows.
            lstLD = libro_diario.FillListBancos(.getConn, desde, hasta, conciliadosBanco, False)
        End With
        ' Every later lookup (processes, payment orders, supplier payments, expenses) is keyed on
        ' these process ids.
        Dim procIds = lstLD.Select(Function(x) x.proceso_id).Distinct.ToList 'procIds contiene todos los proceso (OP VP PC DEV)
        ' The query joins on this list, so a journal row whose process is not returned here drops
        ' out of the report.
        Dim lstProc As List(Of proceso) = proceso.FillListByProcesoIds(procIds, ClsVariablesSesion.Instancia.getConn)

        lstProv = proveedor.FillListByEntidadIDS(lstLD.Select(Function(x) x.entidad_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

        Dim lstOP = orden_pago.FillListByProcesoIds(procIds, ClsVariablesSesion.Instancia.getConn)
        Dim lstPP As List(Of pago_prov) = pago_prov.FillListByProcesoIds(procIds, ClsVariablesSesion.Instancia.getConn)
        ' Processes from payment orders or supplier payments; only these get a supplier category
        ' in getProveedorCat.
        lstProcPPIds = lstOP.Select(Function(x) x.proceso_id).Union(lstPP.Select(Function(x) x.proceso_id)).Distinct.ToList

        ' Categories for all suppliers come from one call and are split per supplier in the loop
        ' below.
        Dim lstProvCat As List(Of proveedor_proveedor_categoria) = proveedor_proveedor_categoria.FillListByProveedorIds(lstProv.Select(Function(p) p.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

        For Each p In lstProv
            ' Attaches the categories up front, so getProveedorCat can run inside the query
            ' without going back to the database.
            p.lst_ProveedorProveedorCategoria = lstProvCat.FindAll(Function(x) x.proveedor_id = p.id)
        Next

        'Buscar Saldo Inicial
        Dim lstCuentasIds = lstLD.Select(Function(x) x.cuenta_id).Distinct.ToList


        ' Rows before desde with the same reconciliation filter; they become the opening balance
        ' in getSaldoInicial.
        lstSalIni = libro_diario.FillListBancos(ClsVariablesSesion.Instancia.getConn, Nothing, desde, conciliadosBanco, True)



        'GASTOS
        Dim lstBG As List(Of banco_gasto) = banco_gasto.FillListByProcesoIds(procIds, ClsVariablesSesion.Instancia.getConn)
        ' Expense lines are fetched alongside expense headers, so a process with only lines still
        ' counts as an expense.
        Dim lstGBL As List(Of banco_gasto_linea) = banco_gasto_linea.FillListByProcesoIds(procIds, ClsVariablesSesion.Instancia.getConn)
        ' Processes holding bank expenses, either by header or by line.
        lstProcGBIds = lstBG.Select(Function(x) x.proceso_id).Union(lstGBL.Select(Function(y) y.proceso_id)).Distinct.ToList
        ' Every journal line of the expense processes, not only bank lines. getBancoSucCuenta
        ' later relies on finding their bank lines in lstLD.
        Dim lstLD_Gastos = libro_diario.FillListByProcesoIds(lstProcGBIds, ClsVariablesSesion.Instancia.getConn)

        'BORRAR LOS LIBRO DIARIO DEL GASTO Y AGREGARLOS EN CUENTA PUENTE
        lstLD.RemoveAll(Function(x) lstProcGBIds.Contains(x.proceso_id))

        ' Expense processes now contribute their full set of journal lines. lstCuentasIds was
        ' built before this, so it lists only accounts from the bank query. The query below keeps
        ' non-bank lines of expense processes and bank lines of all other processes. Expense
        ' amounts are negated so they sum as the bank-side movement they offset.
        lstLD.AddRange(lstLD_Gastos)

        'Son procesos que por alguna razon tiene asentados dinero directamente en la cuenta Puente en lugar de asentarlo en el Gasto
        ' lo que se hace es que los muestra como un gasto

        Dim datos = (From ld In lstLD
                                   Join p In lstProc On ld.proceso_id Equals p.id
                                   Let esGasto = lstProcGBIds.Contains(ld.proceso_id),
                                       esLineaBanco = lstCuentasIds.Contains(ld.cuenta_id)
                                   Where (esGasto And Not esLineaBanco Or Not esGasto And esLineaBanco) And ld.Moneda.TienenMismaBase(ld.Cuenta.Moneda)
                                   Let bsc = getBancoSucCuenta(ld), provCat = getProveedorCat(ld)
                                   Select New With {.ldid = ld.id, .pId = ld.proceso_id, .cuenta_id = ld.cuenta_id, .banco_cuenta_id = bsc.cuenta_id,
                                    .proceso_cat_id = p.proceso_cat_id, .proveedor_cat_id = provCat.id,
                                    .fechahora = ld.vencimiento, .gasto_cuenta_id = If(esGasto, ld.cuenta_id, 0), .banco_sucursal_cuenta_id = bsc.id,
                                    .vBancoSucCuenta = bsc.v_Descripcion,
                                    .proveedor_pago = If(esGasto, ld.Cuenta_Descripcion, p.Proceso_cat.descripcion & If(provCat.id = 0, "", " " & provCat.categoria)),
                                    .debe = If(esGasto, ld.debe * -1, ld.debe), .haber = If(esGasto, ld.haber * -1, ld.haber),
                                    .debeFC = 0, .haberFC = 0, .detalle = ld.Cuenta_Descripcion, .vGrupo = p.Proceso_cat.descripcion
                                   }).ToList()
        ' Must follow the query, since getSaldoInicialTotal reads these pairs while the report
        ' renders.
        lstCuentasFecha = datos.Select(Function(d) New KeyValuePair(Of Integer, Date)(d.banco_cuenta_id, CDate(d.fechahora))).ToList()
        ' Binding comes last, after all shared and instance lists are ready for the expressions.
        Me.ctbBancos.DataSource = datos
    End Sub

    ''' <summary>
    ''' Never returns Nothing, because the query reads bsc members directly.
    ''' </summary>
    Private Function getBancoSucCuenta(ByVal ld As libro_diario) As banco_sucursal_cuenta

        ' Direct case: the row itself sits on an account that has a bank branch account.
        Dim bsc As banco_sucursal_cuenta = ClsEnumerados.Instancia.lst_banco_sucursal_cuenta.Find(Function(x) x.cuenta_id = ld.cuenta_id)

        'Para los Gastos Contra el Puente toma el Banco del Banco_gasto_linea
        If (bsc IsNot Nothing) Then
            Return bsc
        ElseIf (lstProcGBIds.Contains(ld.proceso_id)) Then
            ' For an expense line on a non-bank account, the process's other lines are searched
            ' instead. Example: a process with a line on expense account X and a line on bank
            ' account B returns B's record, so the expense appears under bank B.
            For Each l In lstLD.FindAll(Function(x) x.proceso_id = ld.proceso_id)
                bsc = ClsEnumerados.Instancia.lst_banco_sucursal_cuenta.Find(Function(x) x.cuenta_id = l.cuenta_id)
                If (bsc IsNot Nothing) Then Return bsc
            Next
        End If

        ' Empty instance with default fields; the row then groups under whatever defaults it
        ' holds.
        Return New banco_sucursal_cuenta
    End Function

    ''' <summary>
    ''' Supplier category used as a crosstab column grouping and in the proveedor_pago text.
    ''' </summary>
    Private Function getProveedorCat(ldp As libro_diario) As proveedor_categoria

        ' The query treats a category with id 0 as no category. It prefers the one flagged
        ' principal, then the first one.
        If (lstProcPPIds.Contains(ldp.proceso_id)) Then

            ' The first supplier with the row's entity id is used.
            Dim prov As proveedor = lstProv.Find(Function(x) x.entidad_id = ldp.entidad_id)

            ' Guards First below, which would throw on an empty list.
            If (prov IsNot Nothing AndAlso prov.lst_ProveedorProveedorCategoria.Count > 0) Then
                Dim ppc = prov.lst_ProveedorProveedorCategoria.Find(Function(ldx) ldx.hasAdicional("principal", "1"))
                If (ppc IsNot Nothing) Then Return ppc.Proveedor_categoria

                Return prov.lst_ProveedorProveedorCategoria.First.Proveedor_categoria
            End If
        End If

        ' Returned for processes outside lstProcPPIds, for entities with no supplier, and for
        ' suppliers with no categories.
        Return New proveedor_categoria
    End Function

    ''' <summary>
    ''' Balance before the month of aFecha. Rows before desde come first, then in-range rows dated
    ''' before the 1st of that month. For aFecha on the 17th, that is everything before the 1st of
    ''' the same month.
    ''' </summary>
    Public Shared Function getSaldoInicial(ByVal cuenta_id As Integer, ByVal aFecha As Date) As Decimal

        ' Example: aFecha on 17 March gives 1 March as the cutoff.
        Dim desdeFec As Date = DateSerial(aFecha.Year, aFecha.Month, 1)

        ' Every row in lstSalIni already predates desde, so no date test is needed. Rows whose
        ' currency differs in base from the account's are skipped, as in the report query.
        Dim SaldoIni As Decimal = lstSalIni.FindAll(Function(x) x.cuenta_id = cuenta_id _
                                                          And x.Moneda.TienenMismaBase(x.Cuenta.Moneda)).Sum(Function(y) (y.debe - y.haber))

        ' In-range rows from desde up to the cutoff are added. Example: with desde on 10 January
        ' and aFecha in March, this adds rows from 10 January through the end of February.
        SaldoIni += lstLD.FindAll(Function(x) x.cuenta_id = cuenta_id _
                                                          And x.Moneda.TienenMismaBase(x.Cuenta.Moneda) _
                                                          And x.vencimiento < desdeFec).Sum(Function(y) (y.debe - y.haber))

        Return SaldoIni
    End Function

    ''' <summary>
    ''' Opening balance for the Total row: the sum of getSaldoInicial over the accounts that have
    ''' rows in aFecha's month.
    ''' </summary>
    Public Shared Function getSaldoInicialTotal(ByVal aFecha As Date) As Decimal
        ' Distinct keeps an account with several rows in the month from counting more than once.
        ' Example: pairs for accounts 5, 5 and 8 in March give getSaldoInicial(5) +
        ' getSaldoInicial(8). With no rows that month, the sum is 0.
        Return lstCuentasFecha.Where(Function(x) x.Value.Year = aFecha.Year And x.Value.Month = aFecha.Month) _
                              .Select(Function(x) x.Key).Distinct.Sum(Function(id) getSaldoInicial(id, aFecha))
    End Function

End Class
