Imports Telerik.Reporting.Drawing

Partial Class rptClientesQueNoCompran
    Inherits Telerik.Reporting.Report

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
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim ReportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim ReportParameter2 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim ReportParameter3 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim ReportParameter4 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.txtFechas = New Telerik.Reporting.TextBox()
        Me.txtTitulo = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Crosstab1 = New Telerik.Reporting.Crosstab()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.lblAclaracion = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(New Unit(3.1112523078918457, UnitType.Cm), New Unit(0.6825000047683716, UnitType.Cm))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Padding.Left = New Unit(0.10000000149011612, UnitType.Cm)
        Me.TextBox5.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox5.StyleName = ""
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(New Unit(15.56230354309082, UnitType.Cm), New Unit(0.6825000047683716, UnitType.Cm))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Padding.Left = New Unit(0.10000000149011612, UnitType.Cm)
        Me.TextBox1.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox1.StyleName = ""
        Me.TextBox1.Value = "=vendedorAyN"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(New Unit(3.1112523078918457, UnitType.Cm), New Unit(0.576666533946991, UnitType.Cm))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox7.StyleName = ""
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(New Unit(15.56230354309082, UnitType.Cm), New Unit(0.576666533946991, UnitType.Cm))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Padding.Left = New Unit(0.30000001192092896, UnitType.Cm)
        Me.TextBox2.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox2.StyleName = ""
        Me.TextBox2.Value = "=zona"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New SizeU(New Unit(3.111250638961792, UnitType.Cm), New Unit(0.44437503814697266, UnitType.Cm))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox12.Style.Font.Underline = True
        Me.TextBox12.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox12.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = "Ultima compra"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(New Unit(8.402923583984375, UnitType.Cm), New Unit(0.44437503814697266, UnitType.Cm))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox6.Style.Font.Underline = True
        Me.TextBox6.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox6.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox6.StyleName = ""
        Me.TextBox6.Value = "Destino"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(New Unit(7.159381866455078, UnitType.Cm), New Unit(0.44437503814697266, UnitType.Cm))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox4.Style.Font.Underline = True
        Me.TextBox4.Style.Padding.Left = New Unit(0.4000000059604645, UnitType.Cm)
        Me.TextBox4.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox4.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox4.StyleName = ""
        Me.TextBox4.Value = "Cliente"
        '
        'TextBox10
        '
        Me.TextBox10.Format = "{0:d}"
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New SizeU(New Unit(3.1112523078918457, UnitType.Cm), New Unit(0.4972916543483734, UnitType.Cm))
        Me.TextBox10.Style.Padding.Left = New Unit(0.20000000298023224, UnitType.Cm)
        Me.TextBox10.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox10.StyleName = ""
        Me.TextBox10.Value = "=ultimaCompra"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(New Unit(8.402922630310059, UnitType.Cm), New Unit(0.4972916543483734, UnitType.Cm))
        Me.TextBox8.Style.Padding.Left = New Unit(0.20000000298023224, UnitType.Cm)
        Me.TextBox8.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox8.StyleName = ""
        Me.TextBox8.Value = "=direccion"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New SizeU(New Unit(7.159381866455078, UnitType.Cm), New Unit(0.4972916543483734, UnitType.Cm))
        Me.TextBox3.Style.Padding.Left = New Unit(0.5R, UnitType.Cm)
        Me.TextBox3.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox3.StyleName = ""
        Me.TextBox3.Value = "=clte"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = New Unit(2.8000001907348633, UnitType.Cm)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion, Me.txtFechas, Me.txtTitulo, Me.picLogoEmpresa})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtImpresion
        '
        Me.txtImpresion.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtImpresion.Format = "{0:g}"
        Me.txtImpresion.Location = New PointU(New Unit(12.800300598144531, UnitType.Cm), New Unit(0.00010012308484874666, UnitType.Cm))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New SizeU(New Unit(5.5262579917907715, UnitType.Cm), New Unit(0.4000000059604645, UnitType.Cm))
        Me.txtImpresion.Style.Font.Bold = True
        Me.txtImpresion.Style.Font.Italic = True
        Me.txtImpresion.Style.Font.Name = "Courier New"
        Me.txtImpresion.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.txtImpresion.Style.TextAlign = HorizontalAlign.Right
        Me.txtImpresion.Value = ""
        '
        'txtFechas
        '
        Me.txtFechas.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtFechas.Format = ""
        Me.txtFechas.Location = New PointU(New Unit(6.02665901184082, UnitType.Cm), New Unit(1.402391791343689, UnitType.Cm))
        Me.txtFechas.Name = "txtFechas"
        Me.txtFechas.Size = New SizeU(New Unit(6.767723083496094, UnitType.Cm), New Unit(1.100000262260437, UnitType.Cm))
        Me.txtFechas.Style.Font.Bold = True
        Me.txtFechas.Style.Font.Italic = True
        Me.txtFechas.Style.Font.Name = "Courier New"
        Me.txtFechas.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.txtFechas.Style.Padding.Left = New Unit(0.5R, UnitType.Cm)
        Me.txtFechas.Style.TextAlign = HorizontalAlign.Center
        Me.txtFechas.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFechas.Value = ""
        '
        'txtTitulo
        '
        Me.txtTitulo.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtTitulo.Location = New PointU(New Unit(6.032377243041992, UnitType.Cm), New Unit(0.00010012308484874666, UnitType.Cm))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New SizeU(New Unit(6.767723083496094, UnitType.Cm), New Unit(1.4020917415618896, UnitType.Cm))
        Me.txtTitulo.Style.Font.Bold = True
        Me.txtTitulo.Style.Font.Italic = True
        Me.txtTitulo.Style.Font.Name = "Courier New"
        Me.txtTitulo.Style.Font.Size = New Unit(15.0R, UnitType.Point)
        Me.txtTitulo.Style.Padding.Left = New Unit(0.5R, UnitType.Cm)
        Me.txtTitulo.Style.TextAlign = HorizontalAlign.Center
        Me.txtTitulo.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTitulo.Value = "Clientes que no Compraron"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New PointU(New Unit(0.02645833231508732, UnitType.Cm), New Unit(0.0R, UnitType.Cm))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New SizeU(New Unit(6.0R, UnitType.Cm), New Unit(2.6000001430511475, UnitType.Cm))
        Me.picLogoEmpresa.Sizing = ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = BorderType.Dashed
        Me.picLogoEmpresa.Style.Padding.Bottom = New Unit(0.20000000298023224, UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Left = New Unit(0.20000000298023224, UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Right = New Unit(0.20000000298023224, UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Top = New Unit(0.20000000298023224, UnitType.Cm)
        '
        'detail
        '
        Me.detail.Height = New Unit(3.200000286102295, UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Crosstab1, Me.lblAclaracion})
        Me.detail.Name = "detail"
        '
        'Crosstab1
        '
        Me.Crosstab1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(0.2645834982395172, UnitType.Cm)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.6824994683265686, UnitType.Cm)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.5766664743423462, UnitType.Cm)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.44437503814697266, UnitType.Cm)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.49729135632514954, UnitType.Cm)))
        Me.Crosstab1.Body.SetCellContent(3, 0, Me.TextBox9)
        Me.Crosstab1.Body.SetCellContent(1, 0, Me.TextBox11)
        Me.Crosstab1.Body.SetCellContent(0, 0, Me.TextBox14)
        Me.Crosstab1.Body.SetCellContent(2, 0, Me.TextBox13)
        TableGroup1.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("='ColumnGroup'")})
        TableGroup1.Name = "ColumnGroup"
        Me.Crosstab1.ColumnGroups.Add(TableGroup1)
        Me.Crosstab1.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=vendedor_id", Telerik.Reporting.FilterOperator.In, "=Parameters.Vendedor.Value"), New Telerik.Reporting.Filter("=zona_id", Telerik.Reporting.FilterOperator.In, "=Parameters.Zona.Value")})
        Me.Crosstab1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox9, Me.TextBox11, Me.TextBox14, Me.TextBox13, Me.TextBox1, Me.TextBox5, Me.TextBox2, Me.TextBox7, Me.TextBox4, Me.TextBox6, Me.TextBox12, Me.TextBox3, Me.TextBox8, Me.TextBox10})
        Me.Crosstab1.Location = New PointU(New Unit(0.03237811103463173, UnitType.Cm), New Unit(0.800000011920929, UnitType.Cm))
        Me.Crosstab1.Name = "Crosstab1"
        TableGroup6.Name = "Group7"
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.Name = "Group6"
        TableGroup5.ReportItem = Me.TextBox5
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Name = "Group1"
        TableGroup4.ReportItem = Me.TextBox1
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.Name = "Group5"
        TableGroup11.Name = "Group4"
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.Name = "Group13"
        TableGroup10.ReportItem = Me.TextBox7
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.Name = "Group8"
        TableGroup9.ReportItem = Me.TextBox2
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Name = "Group3"
        TableGroup16.Name = "Group17"
        TableGroup15.ChildGroups.Add(TableGroup16)
        TableGroup15.Name = "Group16"
        TableGroup15.ReportItem = Me.TextBox12
        TableGroup14.ChildGroups.Add(TableGroup15)
        TableGroup14.Name = "Group15"
        TableGroup14.ReportItem = Me.TextBox6
        TableGroup13.ChildGroups.Add(TableGroup14)
        TableGroup13.Name = "Group11"
        TableGroup13.ReportItem = Me.TextBox4
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup12.Name = "Group10"
        TableGroup21.Name = "Group2"
        TableGroup20.ChildGroups.Add(TableGroup21)
        TableGroup20.Name = "Group14"
        TableGroup20.ReportItem = Me.TextBox10
        TableGroup19.ChildGroups.Add(TableGroup20)
        TableGroup19.Name = "Group12"
        TableGroup19.ReportItem = Me.TextBox8
        TableGroup18.ChildGroups.Add(TableGroup19)
        TableGroup18.Name = "Group9"
        TableGroup18.ReportItem = Me.TextBox3
        TableGroup17.ChildGroups.Add(TableGroup18)
        TableGroup17.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=cliente_sucursal_id")})
        TableGroup17.Name = "cliente_sucursal_id"
        TableGroup7.ChildGroups.Add(TableGroup8)
        TableGroup7.ChildGroups.Add(TableGroup12)
        TableGroup7.ChildGroups.Add(TableGroup17)
        TableGroup7.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=zona_id")})
        TableGroup7.Name = "zona_id"
        TableGroup7.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=zona", Telerik.Reporting.SortDirection.Asc)})
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.ChildGroups.Add(TableGroup7)
        TableGroup2.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=vendedor_id")})
        TableGroup2.Name = "RowGroup"
        TableGroup2.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=vendedorAyN", Telerik.Reporting.SortDirection.Asc)})
        Me.Crosstab1.RowGroups.Add(TableGroup2)
        Me.Crosstab1.Size = New SizeU(New Unit(18.938138961791992, UnitType.Cm), New Unit(2.2008323669433594, UnitType.Cm))
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New SizeU(New Unit(0.2645834982395172, UnitType.Cm), New Unit(0.4972916543483734, UnitType.Cm))
        Me.TextBox9.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New SizeU(New Unit(0.2645834982395172, UnitType.Cm), New Unit(0.576666533946991, UnitType.Cm))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox11.StyleName = ""
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New SizeU(New Unit(0.2645834982395172, UnitType.Cm), New Unit(0.6825000047683716, UnitType.Cm))
        Me.TextBox14.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Padding.Left = New Unit(0.10000000149011612, UnitType.Cm)
        Me.TextBox14.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox14.StyleName = ""
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New SizeU(New Unit(0.2645834982395172, UnitType.Cm), New Unit(0.44437503814697266, UnitType.Cm))
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox13.Style.Font.Underline = True
        Me.TextBox13.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = New Unit(0.7999995946884155, UnitType.Cm)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox31})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New PointU(New Unit(0.026458382606506348, UnitType.Cm), New Unit(0.00010052680590888485, UnitType.Cm))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New SizeU(New Unit(18.973440170288086, UnitType.Cm), New Unit(0.5000001788139343, UnitType.Cm))
        Me.TextBox31.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox31.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox31.Value = "= ""Página : ""  + PageNumber + "" de "" + PageCount"
        '
        'lblAclaracion
        '
        Me.lblAclaracion.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.lblAclaracion.Format = ""
        Me.lblAclaracion.Location = New PointU(New Unit(12.23227596282959, UnitType.Cm), New Unit(0.00010012308484874666, UnitType.Cm))
        Me.lblAclaracion.Name = "lblAclaracion"
        Me.lblAclaracion.Size = New SizeU(New Unit(6.767723083496094, UnitType.Cm), New Unit(0.4505244195461273, UnitType.Cm))
        Me.lblAclaracion.Style.Font.Bold = False
        Me.lblAclaracion.Style.Font.Italic = False
        Me.lblAclaracion.Style.Font.Name = "Courier New"
        Me.lblAclaracion.Style.Font.Size = New Unit(6.0R, UnitType.Point)
        Me.lblAclaracion.Style.Padding.Left = New Unit(0.5R, UnitType.Cm)
        Me.lblAclaracion.Style.TextAlign = HorizontalAlign.Center
        Me.lblAclaracion.Style.VerticalAlign = VerticalAlign.Middle
        Me.lblAclaracion.Value = "* Destino: sucursal del cliente"
        '
        'rptClientesQueNoCompran
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Unit(1.0R, UnitType.Cm)
        Me.PageSettings.Margins.Left = New Unit(1.0R, UnitType.Cm)
        Me.PageSettings.Margins.Right = New Unit(1.0R, UnitType.Cm)
        Me.PageSettings.Margins.Top = New Unit(1.0R, UnitType.Cm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        ReportParameter1.AutoRefresh = True
        ReportParameter1.MultiValue = True
        ReportParameter1.Name = "Vendedor"
        ReportParameter1.Text = "Vendedores"
        ReportParameter1.Visible = True
        ReportParameter2.AutoRefresh = True
        ReportParameter2.MultiValue = True
        ReportParameter2.Name = "Zona"
        ReportParameter2.Text = "Zonas"
        ReportParameter2.Visible = True
        ReportParameter3.AutoRefresh = True
        ReportParameter3.Name = "SortColumn"
        ReportParameter3.Text = "Ordenar por"
        ReportParameter3.Visible = True
        ReportParameter4.AutoRefresh = True
        ReportParameter4.Name = "Criterio"
        ReportParameter4.Text = "Criterio de ordenamiento"
        ReportParameter4.Visible = True
        Me.ReportParameters.Add(ReportParameter1)
        Me.ReportParameters.Add(ReportParameter2)
        Me.ReportParameters.Add(ReportParameter3)
        Me.ReportParameters.Add(ReportParameter4)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Unit(19.0R, UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents lblAclaracion As Telerik.Reporting.TextBox
End Class
