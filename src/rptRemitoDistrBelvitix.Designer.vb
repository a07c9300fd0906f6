Imports Telerik.Reporting.Drawing

Partial Class rptRemitoDistrBelvitix
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents tbxImpreso As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents txtCantTotal As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents txtTransporte As Telerik.Reporting.TextBox
    Friend WithEvents txtTitTransporte As Telerik.Reporting.TextBox
    Friend WithEvents txtTitCodBar As Telerik.Reporting.TextBox
    Friend WithEvents txtTitID As Telerik.Reporting.TextBox
    Friend WithEvents txtTitDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtSubtitulo As Telerik.Reporting.TextBox
    Friend WithEvents txbTransporte As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents txtPagina As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents ctbLineas As Telerik.Reporting.Crosstab
    Friend WithEvents txtCodBar As Telerik.Reporting.TextBox
    Friend WithEvents txtID As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcionDetalle As Telerik.Reporting.TextBox
    Friend WithEvents txtCantidad As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox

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
        Dim FormattingRule1 As FormattingRule = New FormattingRule()
        Dim FormattingRule2 As FormattingRule = New FormattingRule()
        Dim FormattingRule3 As FormattingRule = New FormattingRule()
        Dim FormattingRule4 As FormattingRule = New FormattingRule()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtTitDescripcion = New Telerik.Reporting.TextBox()
        Me.tbxImpreso = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtTransporte = New Telerik.Reporting.TextBox()
        Me.txtTitTransporte = New Telerik.Reporting.TextBox()
        Me.txtTitCodBar = New Telerik.Reporting.TextBox()
        Me.txtTitID = New Telerik.Reporting.TextBox()
        Me.txtTitulo = New Telerik.Reporting.TextBox()
        Me.txtSubtitulo = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbLineas = New Telerik.Reporting.Crosstab()
        Me.txtCodBar = New Telerik.Reporting.TextBox()
        Me.txtID = New Telerik.Reporting.TextBox()
        Me.txtDescripcionDetalle = New Telerik.Reporting.TextBox()
        Me.txtCantidad = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txtCantTotal = New Telerik.Reporting.TextBox()
        Me.txbTransporte = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtPagina = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New SizeU(Unit.Cm(2.200000047683716R), Unit.Cm(0.09999999403953552R))
        Me.TextBox24.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.TextBox24.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox24.StyleName = ""
        Me.TextBox24.Value = ""
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New SizeU(Unit.Cm(2.200000047683716R), Unit.Cm(0.09999999403953552R))
        Me.TextBox25.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.TextBox25.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox25.Value = ""
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New SizeU(Unit.Cm(13.720000267028809R), Unit.Cm(0.09999999403953552R))
        Me.TextBox26.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.TextBox26.Style.VerticalAlign = VerticalAlign.Middle
        '
        'TextBox28
        '
        Me.TextBox28.CanGrow = False
        Me.TextBox28.Multiline = False
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New SizeU(Unit.Cm(0.2535998225212097R), Unit.Cm(0.44999995827674866R))
        Me.TextBox28.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.TextBox28.Style.Padding.Top = Unit.Cm(0.019999999552965164R)
        Me.TextBox28.Style.VerticalAlign = VerticalAlign.Top
        Me.TextBox28.Value = ""
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Unit.Cm(7.299999237060547R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitDescripcion, Me.tbxImpreso, Me.TextBox6, Me.txtTransporte, Me.txtTitTransporte, Me.txtTitCodBar, Me.txtTitID, Me.txtTitulo, Me.txtSubtitulo})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtTitDescripcion
        '
        Me.txtTitDescripcion.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtTitDescripcion.CanShrink = False
        Me.txtTitDescripcion.Format = "{0:d}"
        Me.txtTitDescripcion.Location = New PointU(Unit.Cm(4.800000190734863R), Unit.Cm(6.799999713897705R))
        Me.txtTitDescripcion.Name = "txtTitDescripcion"
        Me.txtTitDescripcion.Size = New SizeU(Unit.Cm(6.099999904632568R), Unit.Cm(0.4997996985912323R))
        Me.txtTitDescripcion.Style.BorderStyle.Default = BorderType.Solid
        Me.txtTitDescripcion.Style.BorderStyle.Left = BorderType.None
        Me.txtTitDescripcion.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.txtTitDescripcion.Style.Font.Bold = True
        Me.txtTitDescripcion.Style.Font.Size = Unit.Point(8.0R)
        Me.txtTitDescripcion.Style.Padding.Left = Unit.Cm(0.4000000059604645R)
        Me.txtTitDescripcion.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTitDescripcion.Value = "Detalle"
        '
        'tbxImpreso
        '
        Me.tbxImpreso.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.tbxImpreso.Format = "{0:d}"
        Me.tbxImpreso.Location = New PointU(Unit.Cm(12.40000057220459R), Unit.Cm(0.8999999761581421R))
        Me.tbxImpreso.Name = "tbxImpreso"
        Me.tbxImpreso.Size = New SizeU(Unit.Cm(4.398073673248291R), Unit.Cm(0.6999998688697815R))
        Me.tbxImpreso.Style.Font.Bold = False
        Me.tbxImpreso.Style.Font.Size = Unit.Point(11.0R)
        Me.tbxImpreso.Style.VerticalAlign = VerticalAlign.Middle
        Me.tbxImpreso.Value = "=fechahora"
        '
        'TextBox6
        '
        Me.TextBox6.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.TextBox6.CanGrow = False
        Me.TextBox6.CanShrink = False
        Me.TextBox6.Format = "{0:d}"
        Me.TextBox6.Location = New PointU(Unit.Cm(0.28119662404060364R), Unit.Cm(3.9000000953674316R))
        Me.TextBox6.Name = "tbxImpreso"
        Me.TextBox6.Size = New SizeU(Unit.Cm(18.818801879882812R), Unit.Cm(2.1999001502990723R))
        Me.TextBox6.Style.Font.Bold = False
        Me.TextBox6.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox6.Style.VerticalAlign = VerticalAlign.Top
        Me.TextBox6.Value = "=observaciones"
        '
        'txtTransporte
        '
        Me.txtTransporte.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtTransporte.Format = "{0:d}"
        Me.txtTransporte.Location = New PointU(Unit.Cm(16.010000228881836R), Unit.Cm(6.782200336456299R))
        Me.txtTransporte.Name = "txtTransporte"
        Me.txtTransporte.Size = New SizeU(Unit.Cm(2.5000030994415283R), Unit.Cm(0.5R))
        Me.txtTransporte.Style.Font.Bold = True
        Me.txtTransporte.Style.Font.Size = Unit.Point(10.0R)
        Me.txtTransporte.Style.Padding.Right = Unit.Cm(0.20000000298023224R)
        Me.txtTransporte.Style.TextAlign = HorizontalAlign.Right
        Me.txtTransporte.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTransporte.Value = "=iif(PageNumber=1, """", getCantTotal(PageNumber-1))"
        '
        'txtTitTransporte
        '
        Me.txtTitTransporte.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtTitTransporte.Format = "{0:d}"
        Me.txtTitTransporte.Location = New PointU(Unit.Cm(10.899999618530273R), Unit.Cm(6.782200336456299R))
        Me.txtTitTransporte.Name = "txtTitTransporte"
        Me.txtTitTransporte.Size = New SizeU(Unit.Cm(5.110000133514404R), Unit.Cm(0.5R))
        Me.txtTitTransporte.Style.Font.Bold = False
        Me.txtTitTransporte.Style.Font.Size = Unit.Point(10.0R)
        Me.txtTitTransporte.Style.Padding.Right = Unit.Cm(0.10000000149011612R)
        Me.txtTitTransporte.Style.TextAlign = HorizontalAlign.Right
        Me.txtTitTransporte.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTitTransporte.Value = "=iif(PageNumber=1, """", ""Transporte:"")"
        '
        'txtTitCodBar
        '
        Me.txtTitCodBar.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtTitCodBar.CanGrow = False
        Me.txtTitCodBar.CanShrink = False
        Me.txtTitCodBar.Format = "{0:d}"
        Me.txtTitCodBar.Location = New PointU(Unit.Cm(0.4000000059604645R), Unit.Cm(6.799999713897705R))
        Me.txtTitCodBar.Name = "txtTitCodBar"
        Me.txtTitCodBar.Size = New SizeU(Unit.Cm(2.200000047683716R), Unit.Cm(0.4997996985912323R))
        Me.txtTitCodBar.Style.BorderStyle.Default = BorderType.Solid
        Me.txtTitCodBar.Style.BorderStyle.Right = BorderType.None
        Me.txtTitCodBar.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.txtTitCodBar.Style.Font.Bold = True
        Me.txtTitCodBar.Style.Font.Size = Unit.Point(8.0R)
        Me.txtTitCodBar.Style.TextAlign = HorizontalAlign.Center
        Me.txtTitCodBar.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTitCodBar.Value = "Código"
        '
        'txtTitID
        '
        Me.txtTitID.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtTitID.CanGrow = False
        Me.txtTitID.CanShrink = False
        Me.txtTitID.Format = "{0:d}"
        Me.txtTitID.Location = New PointU(Unit.Cm(2.6000001430511475R), Unit.Cm(6.799999713897705R))
        Me.txtTitID.Name = "txtTitID"
        Me.txtTitID.Size = New SizeU(Unit.Cm(2.200000047683716R), Unit.Cm(0.4997996985912323R))
        Me.txtTitID.Style.BorderStyle.Default = BorderType.Solid
        Me.txtTitID.Style.BorderStyle.Left = BorderType.None
        Me.txtTitID.Style.BorderStyle.Right = BorderType.None
        Me.txtTitID.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.txtTitID.Style.Font.Bold = True
        Me.txtTitID.Style.Font.Size = Unit.Point(8.0R)
        Me.txtTitID.Style.TextAlign = HorizontalAlign.Center
        Me.txtTitID.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTitID.Value = "ID"
        '
        'txtTitulo
        '
        Me.txtTitulo.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtTitulo.Format = "{0:d}"
        Me.txtTitulo.Location = New PointU(Unit.Cm(7.356197357177734R), Unit.Cm(0.4000000059604645R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New SizeU(Unit.Cm(4.4329962730407715R), Unit.Cm(1.0999999046325684R))
        Me.txtTitulo.Style.Font.Bold = True
        Me.txtTitulo.Style.Font.Size = Unit.Point(20.0R)
        Me.txtTitulo.Style.TextAlign = HorizontalAlign.Center
        Me.txtTitulo.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTitulo.Value = "REMITO"
        '
        'txtSubtitulo
        '
        Me.txtSubtitulo.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtSubtitulo.Format = "{0:d}"
        Me.txtSubtitulo.Location = New PointU(Unit.Cm(0.8260132074356079R), Unit.Cm(2.200000047683716R))
        Me.txtSubtitulo.Name = "txtSubtitulo"
        Me.txtSubtitulo.Size = New SizeU(Unit.Cm(17.68434715270996R), Unit.Cm(1.399800181388855R))
        Me.txtSubtitulo.Style.Font.Bold = False
        Me.txtSubtitulo.Style.Font.Size = Unit.Point(12.0R)
        Me.txtSubtitulo.Style.Padding.Top = Unit.Cm(0.10000000149011612R)
        Me.txtSubtitulo.Style.TextAlign = HorizontalAlign.Center
        Me.txtSubtitulo.Style.VerticalAlign = VerticalAlign.Top
        Me.txtSubtitulo.Value = ""
        '
        'detail
        '
        Me.detail.Height = Unit.Cm(0.6000005006790161R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbLineas})
        Me.detail.Name = "detail"
        '
        'ctbLineas
        '
        Me.ctbLineas.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.ctbLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(2.200000286102295R)))
        Me.ctbLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(2.200000286102295R)))
        Me.ctbLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(11.220000267028809R)))
        Me.ctbLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(2.499999761581421R)))
        Me.ctbLineas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Unit.Cm(0.44999995827674866R)))
        Me.ctbLineas.Body.SetCellContent(0, 0, Me.txtCodBar)
        Me.ctbLineas.Body.SetCellContent(0, 1, Me.txtID)
        Me.ctbLineas.Body.SetCellContent(0, 2, Me.txtDescripcionDetalle)
        Me.ctbLineas.Body.SetCellContent(0, 3, Me.txtCantidad)
        TableGroup2.Name = "Group3"
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=mostrar_codigo", Telerik.Reporting.FilterOperator.Equal, "=True")})
        TableGroup1.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=mostrar_codigo")})
        TableGroup1.Name = "mostrar_codigo"
        TableGroup1.ReportItem = Me.TextBox24
        TableGroup1.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=mostrar_codigo", Telerik.Reporting.SortDirection.Asc)})
        TableGroup4.Name = "Group4"
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=mostrar_id", Telerik.Reporting.FilterOperator.Equal, "=True")})
        TableGroup3.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=mostrar_id")})
        TableGroup3.Name = "mostrar_id"
        TableGroup3.ReportItem = Me.TextBox25
        TableGroup3.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=mostrar_id", Telerik.Reporting.SortDirection.Asc)})
        TableGroup6.Name = "Group2"
        TableGroup7.Name = "Group1"
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.ChildGroups.Add(TableGroup7)
        TableGroup5.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("='ColumnGroup'")})
        TableGroup5.Name = "ColumnGroup"
        TableGroup5.ReportItem = Me.TextBox26
        Me.ctbLineas.ColumnGroups.Add(TableGroup1)
        Me.ctbLineas.ColumnGroups.Add(TableGroup3)
        Me.ctbLineas.ColumnGroups.Add(TableGroup5)
        Me.ctbLineas.Corner.SetCellContent(0, 0, Me.TextBox27)
        Me.ctbLineas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCodBar, Me.txtID, Me.txtDescripcionDetalle, Me.txtCantidad, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28})
        Me.ctbLineas.Location = New PointU(Unit.Cm(0.14000000059604645R), Unit.Cm(8.074442234828894E-07R))
        Me.ctbLineas.Name = "ctbLineas"
        TableGroup10.Name = "Group5"
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.Name = "Group6"
        TableGroup9.ReportItem = Me.TextBox28
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=grupo_id"), New Telerik.Reporting.Grouping("=detalle_id")})
        TableGroup8.Name = "grpLinea"
        Me.ctbLineas.RowGroups.Add(TableGroup8)
        Me.ctbLineas.Size = New SizeU(Unit.Cm(18.373600006103516R), Unit.Cm(0.5499999523162842R))
        '
        'txtCodBar
        '
        Me.txtCodBar.CanGrow = False
        FormattingRule1.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=detalle_id", Telerik.Reporting.FilterOperator.GreaterThan, "=0")})
        FormattingRule1.Style.BackgroundColor = System.Drawing.Color.FromArgb(240, 240, 240)
        FormattingRule1.Style.BackgroundImage.MimeType = ""
        FormattingRule1.Style.BackgroundImage.Repeat = BackgroundRepeat.Repeat
        FormattingRule1.Style.BorderColor.Bottom = System.Drawing.Color.Empty
        FormattingRule1.Style.BorderColor.Default = System.Drawing.Color.Empty
        FormattingRule1.Style.BorderColor.Left = System.Drawing.Color.Empty
        FormattingRule1.Style.BorderColor.Right = System.Drawing.Color.Empty
        FormattingRule1.Style.BorderColor.Top = System.Drawing.Color.Empty
        FormattingRule1.Style.BorderStyle.Bottom = BorderType.None
        FormattingRule1.Style.BorderStyle.Default = BorderType.None
        FormattingRule1.Style.BorderStyle.Left = BorderType.None
        FormattingRule1.Style.BorderStyle.Right = BorderType.None
        FormattingRule1.Style.BorderStyle.Top = BorderType.None
        FormattingRule1.Style.BorderWidth.Bottom = Unit.Point(1.0R)
        FormattingRule1.Style.BorderWidth.Default = Unit.Point(1.0R)
        FormattingRule1.Style.BorderWidth.Left = Unit.Point(1.0R)
        FormattingRule1.Style.BorderWidth.Right = Unit.Point(1.0R)
        FormattingRule1.Style.BorderWidth.Top = Unit.Point(1.0R)
        FormattingRule1.Style.Color = System.Drawing.Color.Black
        FormattingRule1.Style.Font.Bold = False
        FormattingRule1.Style.Font.Italic = False
        FormattingRule1.Style.Font.Name = "Arial"
        FormattingRule1.Style.Font.Size = Unit.Point(8.0R)
        FormattingRule1.Style.Font.Strikeout = False
        FormattingRule1.Style.Font.Underline = False
        FormattingRule1.Style.LineStyle = LineStyle.Solid
        FormattingRule1.Style.LineWidth = Unit.Point(1.0R)
        FormattingRule1.Style.Padding.Bottom = Unit.Cm(0.0R)
        FormattingRule1.Style.Padding.Left = Unit.Cm(0.0R)
        FormattingRule1.Style.Padding.Right = Unit.Cm(0.20000000298023224R)
        FormattingRule1.Style.Padding.Top = Unit.Cm(0.019999999552965164R)
        FormattingRule1.Style.TextAlign = HorizontalAlign.Right
        FormattingRule1.Style.VerticalAlign = VerticalAlign.Top
        FormattingRule1.Style.Visible = True
        Me.txtCodBar.ConditionalFormatting.AddRange(New FormattingRule() {FormattingRule1})
        Me.txtCodBar.Name = "txtCodBar"
        Me.txtCodBar.Size = New SizeU(Unit.Cm(2.200000286102295R), Unit.Cm(0.44999995827674866R))
        Me.txtCodBar.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtCodBar.Style.BorderStyle.Default = BorderType.None
        Me.txtCodBar.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.txtCodBar.Style.Color = System.Drawing.Color.Black
        Me.txtCodBar.Style.Padding.Right = Unit.Cm(0.20000000298023224R)
        Me.txtCodBar.Style.Padding.Top = Unit.Cm(0.019999999552965164R)
        Me.txtCodBar.Style.TextAlign = HorizontalAlign.Right
        Me.txtCodBar.StyleName = ""
        Me.txtCodBar.Value = "=cod_bar"
        '
        'txtID
        '
        Me.txtID.CanGrow = False
        FormattingRule2.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=detalle_id", Telerik.Reporting.FilterOperator.GreaterThan, "=0")})
        FormattingRule2.Style.BackgroundColor = System.Drawing.Color.FromArgb(240, 240, 240)
        FormattingRule2.Style.BackgroundImage.MimeType = ""
        FormattingRule2.Style.BackgroundImage.Repeat = BackgroundRepeat.Repeat
        FormattingRule2.Style.BorderColor.Bottom = System.Drawing.Color.Empty
        FormattingRule2.Style.BorderColor.Default = System.Drawing.Color.Empty
        FormattingRule2.Style.BorderColor.Left = System.Drawing.Color.Empty
        FormattingRule2.Style.BorderColor.Right = System.Drawing.Color.Empty
        FormattingRule2.Style.BorderColor.Top = System.Drawing.Color.Empty
        FormattingRule2.Style.BorderStyle.Bottom = BorderType.None
        FormattingRule2.Style.BorderStyle.Default = BorderType.None
        FormattingRule2.Style.BorderStyle.Left = BorderType.None
        FormattingRule2.Style.BorderStyle.Right = BorderType.None
        FormattingRule2.Style.BorderStyle.Top = BorderType.None
        FormattingRule2.Style.BorderWidth.Bottom = Unit.Point(1.0R)
        FormattingRule2.Style.BorderWidth.Default = Unit.Point(1.0R)
        FormattingRule2.Style.BorderWidth.Left = Unit.Point(1.0R)
        FormattingRule2.Style.BorderWidth.Right = Unit.Point(1.0R)
        FormattingRule2.Style.BorderWidth.Top = Unit.Point(1.0R)
        FormattingRule2.Style.Color = System.Drawing.Color.Black
        FormattingRule2.Style.Font.Bold = False
        FormattingRule2.Style.Font.Italic = False
        FormattingRule2.Style.Font.Name = "Arial"
        FormattingRule2.Style.Font.Size = Unit.Point(8.0R)
        FormattingRule2.Style.Font.Strikeout = False
        FormattingRule2.Style.Font.Underline = False
        FormattingRule2.Style.LineStyle = LineStyle.Solid
        FormattingRule2.Style.LineWidth = Unit.Point(1.0R)
        FormattingRule2.Style.Padding.Bottom = Unit.Cm(0.0R)
        FormattingRule2.Style.Padding.Left = Unit.Cm(0.0R)
        FormattingRule2.Style.Padding.Right = Unit.Cm(0.20000000298023224R)
        FormattingRule2.Style.Padding.Top = Unit.Cm(0.019999999552965164R)
        FormattingRule2.Style.TextAlign = HorizontalAlign.Right
        FormattingRule2.Style.VerticalAlign = VerticalAlign.Top
        FormattingRule2.Style.Visible = True
        Me.txtID.ConditionalFormatting.AddRange(New FormattingRule() {FormattingRule2})
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New SizeU(Unit.Cm(2.200000286102295R), Unit.Cm(0.44999995827674866R))
        Me.txtID.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtID.Style.BorderStyle.Default = BorderType.None
        Me.txtID.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.txtID.Style.Color = System.Drawing.Color.Black
        Me.txtID.Style.Padding.Right = Unit.Cm(0.20000000298023224R)
        Me.txtID.Style.Padding.Top = Unit.Cm(0.019999999552965164R)
        Me.txtID.Style.TextAlign = HorizontalAlign.Right
        Me.txtID.StyleName = ""
        Me.txtID.Value = "=producto_stk_id"
        '
        'txtDescripcionDetalle
        '
        Me.txtDescripcionDetalle.CanGrow = False
        FormattingRule3.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=detalle_id", Telerik.Reporting.FilterOperator.GreaterThan, "=0")})
        FormattingRule3.Style.BackgroundColor = System.Drawing.Color.FromArgb(240, 240, 240)
        FormattingRule3.Style.BackgroundImage.MimeType = ""
        FormattingRule3.Style.BackgroundImage.Repeat = BackgroundRepeat.Repeat
        FormattingRule3.Style.BorderColor.Bottom = System.Drawing.Color.Empty
        FormattingRule3.Style.BorderColor.Default = System.Drawing.Color.Empty
        FormattingRule3.Style.BorderColor.Left = System.Drawing.Color.Empty
        FormattingRule3.Style.BorderColor.Right = System.Drawing.Color.Empty
        FormattingRule3.Style.BorderColor.Top = System.Drawing.Color.Empty
        FormattingRule3.Style.BorderStyle.Bottom = BorderType.None
        FormattingRule3.Style.BorderStyle.Default = BorderType.None
        FormattingRule3.Style.BorderStyle.Left = BorderType.None
        FormattingRule3.Style.BorderStyle.Right = BorderType.None
        FormattingRule3.Style.BorderStyle.Top = BorderType.None
        FormattingRule3.Style.BorderWidth.Bottom = Unit.Point(1.0R)
        FormattingRule3.Style.BorderWidth.Default = Unit.Point(1.0R)
        FormattingRule3.Style.BorderWidth.Left = Unit.Point(1.0R)
        FormattingRule3.Style.BorderWidth.Right = Unit.Point(1.0R)
        FormattingRule3.Style.BorderWidth.Top = Unit.Point(1.0R)
        FormattingRule3.Style.Color = System.Drawing.Color.Black
        FormattingRule3.Style.Font.Bold = False
        FormattingRule3.Style.Font.Italic = False
        FormattingRule3.Style.Font.Name = "Arial"
        FormattingRule3.Style.Font.Size = Unit.Point(8.0R)
        FormattingRule3.Style.Font.Strikeout = False
        FormattingRule3.Style.Font.Underline = False
        FormattingRule3.Style.LineStyle = LineStyle.Solid
        FormattingRule3.Style.LineWidth = Unit.Point(1.0R)
        FormattingRule3.Style.Padding.Bottom = Unit.Cm(0.0R)
        FormattingRule3.Style.Padding.Left = Unit.Point(4.0R)
        FormattingRule3.Style.Padding.Right = Unit.Cm(0.20000000298023224R)
        FormattingRule3.Style.Padding.Top = Unit.Cm(0.019999999552965164R)
        FormattingRule3.Style.TextAlign = HorizontalAlign.Left
        FormattingRule3.Style.VerticalAlign = VerticalAlign.Top
        FormattingRule3.Style.Visible = True
        Me.txtDescripcionDetalle.ConditionalFormatting.AddRange(New FormattingRule() {FormattingRule3})
        Me.txtDescripcionDetalle.Multiline = False
        Me.txtDescripcionDetalle.Name = "txtDescripcionDetalle"
        Me.txtDescripcionDetalle.Size = New SizeU(Unit.Cm(11.220000267028809R), Unit.Cm(0.44999995827674866R))
        Me.txtDescripcionDetalle.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtDescripcionDetalle.Style.BorderStyle.Default = BorderType.None
        Me.txtDescripcionDetalle.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.txtDescripcionDetalle.Style.Color = System.Drawing.Color.Black
        Me.txtDescripcionDetalle.Style.Padding.Left = Unit.Cm(0.20000000298023224R)
        Me.txtDescripcionDetalle.Style.Padding.Top = Unit.Cm(0.019999999552965164R)
        Me.txtDescripcionDetalle.StyleName = ""
        Me.txtDescripcionDetalle.TextWrap = False
        Me.txtDescripcionDetalle.Value = "=descripcion"
        '
        'txtCantidad
        '
        Me.txtCantidad.CanGrow = False
        FormattingRule4.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=detalle_id", Telerik.Reporting.FilterOperator.GreaterThan, "=0")})
        FormattingRule4.Style.BackgroundColor = System.Drawing.Color.FromArgb(240, 240, 240)
        FormattingRule4.Style.BackgroundImage.MimeType = ""
        FormattingRule4.Style.BackgroundImage.Repeat = BackgroundRepeat.Repeat
        FormattingRule4.Style.BorderColor.Bottom = System.Drawing.Color.Empty
        FormattingRule4.Style.BorderColor.Default = System.Drawing.Color.Empty
        FormattingRule4.Style.BorderColor.Left = System.Drawing.Color.Empty
        FormattingRule4.Style.BorderColor.Right = System.Drawing.Color.Empty
        FormattingRule4.Style.BorderColor.Top = System.Drawing.Color.Empty
        FormattingRule4.Style.BorderStyle.Bottom = BorderType.None
        FormattingRule4.Style.BorderStyle.Default = BorderType.None
        FormattingRule4.Style.BorderStyle.Left = BorderType.None
        FormattingRule4.Style.BorderStyle.Right = BorderType.None
        FormattingRule4.Style.BorderStyle.Top = BorderType.None
        FormattingRule4.Style.BorderWidth.Bottom = Unit.Point(1.0R)
        FormattingRule4.Style.BorderWidth.Default = Unit.Point(1.0R)
        FormattingRule4.Style.BorderWidth.Left = Unit.Point(1.0R)
        FormattingRule4.Style.BorderWidth.Right = Unit.Point(1.0R)
        FormattingRule4.Style.BorderWidth.Top = Unit.Point(1.0R)
        FormattingRule4.Style.Color = System.Drawing.Color.Black
        FormattingRule4.Style.Font.Bold = False
        FormattingRule4.Style.Font.Italic = False
        FormattingRule4.Style.Font.Name = "Arial"
        FormattingRule4.Style.Font.Size = Unit.Point(8.0R)
        FormattingRule4.Style.Font.Strikeout = False
        FormattingRule4.Style.Font.Underline = False
        FormattingRule4.Style.LineStyle = LineStyle.Solid
        FormattingRule4.Style.LineWidth = Unit.Point(1.0R)
        FormattingRule4.Style.Padding.Bottom = Unit.Cm(0.0R)
        FormattingRule4.Style.Padding.Left = Unit.Cm(0.0R)
        FormattingRule4.Style.Padding.Right = Unit.Cm(0.20000000298023224R)
        FormattingRule4.Style.Padding.Top = Unit.Cm(0.019999999552965164R)
        FormattingRule4.Style.TextAlign = HorizontalAlign.Right
        FormattingRule4.Style.VerticalAlign = VerticalAlign.Top
        FormattingRule4.Style.Visible = True
        Me.txtCantidad.ConditionalFormatting.AddRange(New FormattingRule() {FormattingRule4})
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New SizeU(Unit.Cm(2.499999761581421R), Unit.Cm(0.44999995827674866R))
        Me.txtCantidad.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtCantidad.Style.BorderStyle.Default = BorderType.None
        Me.txtCantidad.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.txtCantidad.Style.Color = System.Drawing.Color.Black
        Me.txtCantidad.Style.Padding.Right = Unit.Cm(0.20000000298023224R)
        Me.txtCantidad.Style.Padding.Top = Unit.Cm(0.019999999552965164R)
        Me.txtCantidad.Style.TextAlign = HorizontalAlign.Right
        Me.txtCantidad.StyleName = ""
        Me.txtCantidad.Value = "=iif(detalle_id>0, """", cantidad)"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New SizeU(Unit.Cm(0.25359979271888733R), Unit.Cm(0.09999999403953552R))
        Me.TextBox27.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.TextBox27.Style.VerticalAlign = VerticalAlign.Middle
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Unit.Cm(3.6000008583068848R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.txtCantTotal, Me.txbTransporte, Me.TextBox7, Me.TextBox2, Me.txtPagina, Me.TextBox8})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox4
        '
        Me.TextBox4.Format = "{0:d}"
        Me.TextBox4.Location = New PointU(Unit.Cm(11.258808135986328R), Unit.Cm(0.2039513736963272R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(Unit.Cm(4.610168933868408R), Unit.Cm(0.6999998688697815R))
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Size = Unit.Point(11.0R)
        Me.TextBox4.Style.Padding.Right = Unit.Cm(0.10000000149011612R)
        Me.TextBox4.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox4.Value = "=iif(PageNumber=PageCount, ""Total:"", ""Subtotal:"")"
        '
        'txtCantTotal
        '
        Me.txtCantTotal.Format = "{0:d}"
        Me.txtCantTotal.Location = New PointU(Unit.Cm(15.86917781829834R), Unit.Cm(0.2039513736963272R))
        Me.txtCantTotal.Name = "txtCantTotal"
        Me.txtCantTotal.Size = New SizeU(Unit.Cm(2.504422426223755R), Unit.Cm(0.6999998688697815R))
        Me.txtCantTotal.Style.Font.Bold = True
        Me.txtCantTotal.Style.Font.Size = Unit.Point(11.0R)
        Me.txtCantTotal.Style.Padding.Right = Unit.Cm(0.20000000298023224R)
        Me.txtCantTotal.Style.TextAlign = HorizontalAlign.Right
        Me.txtCantTotal.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtCantTotal.Value = "=getCantTotal(PageNumber)"
        '
        'txbTransporte
        '
        Me.txbTransporte.Format = "{0:d}"
        Me.txbTransporte.Location = New PointU(Unit.Cm(0.40312492847442627R), Unit.Cm(0.00020024616969749331R))
        Me.txbTransporte.Name = "txbTransporte"
        Me.txbTransporte.Size = New SizeU(Unit.Cm(9.296875R), Unit.Cm(0.9037513136863708R))
        Me.txbTransporte.Style.Font.Bold = False
        Me.txbTransporte.Style.Font.Size = Unit.Point(11.0R)
        Me.txbTransporte.Style.Padding.Right = Unit.Cm(0.10000000149011612R)
        Me.txbTransporte.Style.TextAlign = HorizontalAlign.Left
        Me.txbTransporte.Style.VerticalAlign = VerticalAlign.Top
        Me.txbTransporte.Value = "=vTransporteAdic"
        '
        'TextBox7
        '
        Me.TextBox7.Format = "{0:C2}"
        Me.TextBox7.Location = New PointU(Unit.Cm(15.879640579223633R), Unit.Cm(1.0863522291183472R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(Unit.Cm(2.499999761581421R), Unit.Cm(0.6999998688697815R))
        Me.TextBox7.Style.Font.Bold = False
        Me.TextBox7.Style.Font.Size = Unit.Point(11.0R)
        Me.TextBox7.Style.Padding.Right = Unit.Cm(0.10000000149011612R)
        Me.TextBox7.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox7.Value = "=IIF(vValorDeclaradoAdic>0,vValorDeclaradoAdic,"""")"
        '
        'TextBox2
        '
        Me.TextBox2.Format = "{0:d}"
        Me.TextBox2.Location = New PointU(Unit.Cm(11.254378318786621R), Unit.Cm(1.0863529443740845R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(Unit.Cm(4.610168933868408R), Unit.Cm(0.6999998688697815R))
        Me.TextBox2.Style.Font.Bold = False
        Me.TextBox2.Style.Font.Size = Unit.Point(11.0R)
        Me.TextBox2.Style.Padding.Right = Unit.Cm(0.10000000149011612R)
        Me.TextBox2.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox2.Value = "=iif(vValorDeclaradoAdic>0, ""Total Declarado:"", """")"
        '
        'txtPagina
        '
        Me.txtPagina.Location = New PointU(Unit.Cm(7.900000095367432R), Unit.Cm(2.0999999046325684R))
        Me.txtPagina.Name = "txtPagina"
        Me.txtPagina.Size = New SizeU(Unit.Cm(3.6000003814697266R), Unit.Cm(0.5000001788139343R))
        Me.txtPagina.Style.Font.Name = "Courier New"
        Me.txtPagina.Style.Font.Size = Unit.Point(8.0R)
        Me.txtPagina.Style.TextAlign = HorizontalAlign.Center
        Me.txtPagina.Value = "=IIF(vValorDeclaradoAdic>0,"""",PageNumber+""/""+PageCount)"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New PointU(Unit.Cm(0.40312501788139343R), Unit.Cm(1.0863531827926636R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(Unit.Cm(3.6000003814697266R), Unit.Cm(0.5000001788139343R))
        Me.TextBox8.Style.Font.Name = "Courier New"
        Me.TextBox8.Style.Font.Size = Unit.Point(11.0R)
        Me.TextBox8.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox8.Value = "BULTO:"
        '
        'rptRemitoDistrBelvitix
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptGenerico"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = Unit.Cm(0.800000011920929R)
        Me.PageSettings.Margins.Left = Unit.Cm(0.800000011920929R)
        Me.PageSettings.Margins.Right = Unit.Cm(0.800000011920929R)
        Me.PageSettings.Margins.Top = Unit.Cm(0.800000011920929R)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Unit.Cm(19.400001525878906R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
