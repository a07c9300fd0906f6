Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Class rptProveedores
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim TableGroup1 As TableGroup = New TableGroup()
        Dim TableGroup2 As TableGroup = New TableGroup()
        Dim TableGroup3 As TableGroup = New TableGroup()
        Dim TableGroup4 As TableGroup = New TableGroup()
        Dim TableGroup5 As TableGroup = New TableGroup()
        Dim TableGroup6 As TableGroup = New TableGroup()
        Dim TableGroup7 As TableGroup = New TableGroup()
        Dim TableGroup8 As TableGroup = New TableGroup()
        Dim TableGroup9 As TableGroup = New TableGroup()
        Dim TableGroup10 As TableGroup = New TableGroup()
        Dim TableGroup11 As TableGroup = New TableGroup()
        Dim TableGroup12 As TableGroup = New TableGroup()
        Dim TableGroup13 As TableGroup = New TableGroup()
        Dim TableGroup14 As TableGroup = New TableGroup()
        Dim TableGroup15 As TableGroup = New TableGroup()
        Dim TableGroup16 As TableGroup = New TableGroup()
        Dim TableGroup17 As TableGroup = New TableGroup()
        Dim TableGroup18 As TableGroup = New TableGroup()
        Dim TableGroup19 As TableGroup = New TableGroup()
        Dim TableGroup20 As TableGroup = New TableGroup()
        Dim ReportParameter1 As ReportParameter = New ReportParameter()
        Dim ReportParameter2 As ReportParameter = New ReportParameter()
        Dim ReportParameter3 As ReportParameter = New ReportParameter()
        Me.TextBox27 = New TextBox()
        Me.TextBox25 = New TextBox()
        Me.TextBox28 = New TextBox()
        Me.TextBox35 = New TextBox()
        Me.TextBox41 = New TextBox()
        Me.TextBox45 = New TextBox()
        Me.TextBox49 = New TextBox()
        Me.TextBox5 = New TextBox()
        Me.picLogoEmpresa = New PictureBox()
        Me.txtImpresion = New TextBox()
        Me.detail = New DetailSection()
        Me.ctbListado = New Crosstab()
        Me.TextBox26 = New TextBox()
        Me.TextBox32 = New TextBox()
        Me.TextBox33 = New TextBox()
        Me.TextBox34 = New TextBox()
        Me.TextBox36 = New TextBox()
        Me.TextBox37 = New TextBox()
        Me.TextBox29 = New TextBox()
        Me.TextBox30 = New TextBox()
        Me.TextBox31 = New TextBox()
        Me.TextBox38 = New TextBox()
        Me.TextBox39 = New TextBox()
        Me.TextBox40 = New TextBox()
        Me.TextBox42 = New TextBox()
        Me.TextBox43 = New TextBox()
        Me.TextBox44 = New TextBox()
        Me.TextBox46 = New TextBox()
        Me.TextBox47 = New TextBox()
        Me.TextBox48 = New TextBox()
        Me.TextBox50 = New TextBox()
        Me.TextBox51 = New TextBox()
        Me.TextBox52 = New TextBox()
        Me.TextBox1 = New TextBox()
        Me.TextBox2 = New TextBox()
        Me.TextBox3 = New TextBox()
        Me.TextBox4 = New TextBox()
        Me.TextBox6 = New TextBox()
        Me.TextBox7 = New TextBox()
        Me.TextBox8 = New TextBox()
        Me.pageFooterSection1 = New PageFooterSection()
        Me.TextBox9 = New TextBox()
        Me.ReportHeaderSection1 = New ReportHeaderSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5R))
        Me.TextBox27.Style.BorderStyle.[Default] = BorderType.Dashed
        Me.TextBox27.Style.BorderWidth.[Default] = Unit.Point(1.0R)
        Me.TextBox27.Style.Font.Bold = True
        Me.TextBox27.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox27.Value = "Legajo"
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New SizeU(Unit.Cm(3.5R), Unit.Cm(0.5R))
        Me.TextBox25.Style.BorderStyle.[Default] = BorderType.Dashed
        Me.TextBox25.Style.BorderWidth.[Default] = Unit.Point(1.0R)
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox25.Value = "Razon Social"
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New SizeU(Unit.Cm(2.5R), Unit.Cm(0.5R))
        Me.TextBox28.Style.BorderStyle.[Default] = BorderType.Dashed
        Me.TextBox28.Style.BorderWidth.[Default] = Unit.Point(1.0R)
        Me.TextBox28.Style.Font.Bold = True
        Me.TextBox28.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox28.Value = "Fantasia"
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5R))
        Me.TextBox35.Style.BorderStyle.[Default] = BorderType.Dashed
        Me.TextBox35.Style.BorderWidth.[Default] = Unit.Point(1.0R)
        Me.TextBox35.Style.Font.Bold = True
        Me.TextBox35.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox35.Value = "Cuit"
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New SizeU(Unit.Cm(4.0R), Unit.Cm(0.5R))
        Me.TextBox41.Style.BorderStyle.[Default] = BorderType.Dashed
        Me.TextBox41.Style.BorderWidth.[Default] = Unit.Point(1.0R)
        Me.TextBox41.Style.Font.Bold = True
        Me.TextBox41.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox41.Value = "Domicilio"
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5R))
        Me.TextBox45.Style.BorderStyle.[Default] = BorderType.Dashed
        Me.TextBox45.Style.BorderWidth.[Default] = Unit.Point(1.0R)
        Me.TextBox45.Style.Font.Bold = True
        Me.TextBox45.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox45.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox45.Value = "Provincia"
        '
        'TextBox49
        '
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5R))
        Me.TextBox49.Style.BorderStyle.[Default] = BorderType.Dashed
        Me.TextBox49.Style.BorderWidth.[Default] = Unit.Point(1.0R)
        Me.TextBox49.Style.Font.Bold = True
        Me.TextBox49.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox49.Value = "Localidad"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New PointU(Unit.Cm(6.0R), Unit.Cm(0.4R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(Unit.Cm(8.4R), Unit.Cm(1.5R))
        Me.TextBox5.Style.Font.Bold = False
        Me.TextBox5.Style.Font.Italic = True
        Me.TextBox5.Style.Font.Name = "Courier New"
        Me.TextBox5.Style.Font.Size = Unit.Point(18.0R)
        Me.TextBox5.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox5.Value = "Listado de Proveedores"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.0R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New SizeU(Unit.Cm(6.0R), Unit.Cm(2.6R))
        Me.picLogoEmpresa.Sizing = ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.[Default] = BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Left = Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Right = Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Top = Unit.Cm(0.2R)
        '
        'txtImpresion
        '
        Me.txtImpresion.Format = "{0:g}"
        Me.txtImpresion.Location = New PointU(Unit.Cm(12.0R), Unit.Cm(0.0R))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New SizeU(Unit.Cm(5.987R), Unit.Cm(0.4R))
        Me.txtImpresion.Style.Font.Bold = True
        Me.txtImpresion.Style.Font.Italic = True
        Me.txtImpresion.Style.Font.Name = "Courier New"
        Me.txtImpresion.Style.Font.Size = Unit.Point(8.0R)
        Me.txtImpresion.Style.TextAlign = HorizontalAlign.Right
        '
        'detail
        '
        Me.detail.Height = Unit.Cm(2.2R)
        Me.detail.Items.AddRange(New ReportItemBase() {Me.ctbListado})
        Me.detail.Name = "detail"
        '
        'ctbListado
        '
        Me.ctbListado.Body.Columns.Add(New TableBodyColumn(Unit.Cm(2.0R)))
        Me.ctbListado.Body.Columns.Add(New TableBodyColumn(Unit.Cm(3.5R)))
        Me.ctbListado.Body.Columns.Add(New TableBodyColumn(Unit.Cm(2.5R)))
        Me.ctbListado.Body.Columns.Add(New TableBodyColumn(Unit.Cm(2.0R)))
        Me.ctbListado.Body.Columns.Add(New TableBodyColumn(Unit.Cm(4.0R)))
        Me.ctbListado.Body.Columns.Add(New TableBodyColumn(Unit.Cm(2.0R)))
        Me.ctbListado.Body.Columns.Add(New TableBodyColumn(Unit.Cm(2.0R)))
        Me.ctbListado.Body.Rows.Add(New TableBodyRow(Unit.Cm(0.5R)))
        Me.ctbListado.Body.Rows.Add(New TableBodyRow(Unit.Cm(0.5R)))
        Me.ctbListado.Body.Rows.Add(New TableBodyRow(Unit.Cm(0.5R)))
        Me.ctbListado.Body.Rows.Add(New TableBodyRow(Unit.Cm(0.2R)))
        Me.ctbListado.Body.SetCellContent(1, 0, Me.TextBox26)
        Me.ctbListado.Body.SetCellContent(0, 0, Me.TextBox32)
        Me.ctbListado.Body.SetCellContent(0, 1, Me.TextBox33)
        Me.ctbListado.Body.SetCellContent(1, 1, Me.TextBox34)
        Me.ctbListado.Body.SetCellContent(2, 0, Me.TextBox36)
        Me.ctbListado.Body.SetCellContent(2, 1, Me.TextBox37)
        Me.ctbListado.Body.SetCellContent(0, 2, Me.TextBox29)
        Me.ctbListado.Body.SetCellContent(1, 2, Me.TextBox30)
        Me.ctbListado.Body.SetCellContent(2, 2, Me.TextBox31)
        Me.ctbListado.Body.SetCellContent(0, 3, Me.TextBox38)
        Me.ctbListado.Body.SetCellContent(1, 3, Me.TextBox39)
        Me.ctbListado.Body.SetCellContent(2, 3, Me.TextBox40)
        Me.ctbListado.Body.SetCellContent(0, 4, Me.TextBox42)
        Me.ctbListado.Body.SetCellContent(1, 4, Me.TextBox43)
        Me.ctbListado.Body.SetCellContent(2, 4, Me.TextBox44)
        Me.ctbListado.Body.SetCellContent(0, 5, Me.TextBox46)
        Me.ctbListado.Body.SetCellContent(1, 5, Me.TextBox47)
        Me.ctbListado.Body.SetCellContent(2, 5, Me.TextBox48)
        Me.ctbListado.Body.SetCellContent(0, 6, Me.TextBox50)
        Me.ctbListado.Body.SetCellContent(1, 6, Me.TextBox51)
        Me.ctbListado.Body.SetCellContent(2, 6, Me.TextBox52)
        Me.ctbListado.Body.SetCellContent(3, 0, Me.TextBox1)
        Me.ctbListado.Body.SetCellContent(3, 1, Me.TextBox2)
        Me.ctbListado.Body.SetCellContent(3, 2, Me.TextBox3)
        Me.ctbListado.Body.SetCellContent(3, 3, Me.TextBox4)
        Me.ctbListado.Body.SetCellContent(3, 4, Me.TextBox6)
        Me.ctbListado.Body.SetCellContent(3, 5, Me.TextBox7)
        Me.ctbListado.Body.SetCellContent(3, 6, Me.TextBox8)
        TableGroup3.Name = "Group2"
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.Name = "Group4"
        TableGroup2.ReportItem = Me.TextBox27
        TableGroup5.Name = "Group3"
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Name = "Group5"
        TableGroup4.ReportItem = Me.TextBox25
        TableGroup7.Name = "Group7"
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Name = "Group6"
        TableGroup6.ReportItem = Me.TextBox28
        TableGroup9.Name = "Group9"
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Name = "Group8"
        TableGroup8.ReportItem = Me.TextBox35
        TableGroup11.Name = "Group11"
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.Name = "Group10"
        TableGroup10.ReportItem = Me.TextBox41
        TableGroup13.Name = "Group13"
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup12.Name = "Group12"
        TableGroup12.ReportItem = Me.TextBox45
        TableGroup15.Name = "Group15"
        TableGroup14.ChildGroups.Add(TableGroup15)
        TableGroup14.Name = "Group14"
        TableGroup14.ReportItem = Me.TextBox49
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup4)
        TableGroup1.ChildGroups.Add(TableGroup6)
        TableGroup1.ChildGroups.Add(TableGroup8)
        TableGroup1.ChildGroups.Add(TableGroup10)
        TableGroup1.ChildGroups.Add(TableGroup12)
        TableGroup1.ChildGroups.Add(TableGroup14)
        TableGroup1.Groupings.Add(New Grouping("='ColumnGroup'"))
        TableGroup1.Name = "ColumnGroup"
        Me.ctbListado.ColumnGroups.Add(TableGroup1)
        Me.ctbListado.ColumnHeadersPrintOnEveryPage = True
        Me.ctbListado.Filters.Add(New Filter("=localidad_id", FilterOperator.[In], "=Parameters.localidad.Value"))
        Me.ctbListado.Filters.Add(New Filter("=provincia_id", FilterOperator.[In], "=Parameters.provincia.Value"))
        Me.ctbListado.Items.AddRange(New ReportItemBase() {Me.TextBox32, Me.TextBox33, Me.TextBox29, Me.TextBox38, Me.TextBox42, Me.TextBox46, Me.TextBox50, Me.TextBox26, Me.TextBox34, Me.TextBox30, Me.TextBox39, Me.TextBox43, Me.TextBox47, Me.TextBox51, Me.TextBox36, Me.TextBox37, Me.TextBox31, Me.TextBox40, Me.TextBox44, Me.TextBox48, Me.TextBox52, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox27, Me.TextBox25, Me.TextBox28, Me.TextBox35, Me.TextBox41, Me.TextBox45, Me.TextBox49})
        Me.ctbListado.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.0R))
        Me.ctbListado.Name = "ctbListado"
        TableGroup17.Name = "Group1"
        TableGroup18.Filters.Add(New Filter("=telefono_id", FilterOperator.GreaterThan, "0"))
        TableGroup18.Groupings.Add(New Grouping("=telefono_id"))
        TableGroup18.Name = "telefono_id"
        TableGroup18.Sortings.Add(New Sorting("=telefono_id", SortDirection.Asc))
        TableGroup19.Filters.Add(New Filter("=mail_id", FilterOperator.GreaterThan, "0"))
        TableGroup19.Groupings.Add(New Grouping("=mail_id"))
        TableGroup19.Name = "mail_id"
        TableGroup19.Sortings.Add(New Sorting("=mail_id", SortDirection.Asc))
        TableGroup20.Name = "Group16"
        TableGroup16.ChildGroups.Add(TableGroup17)
        TableGroup16.ChildGroups.Add(TableGroup18)
        TableGroup16.ChildGroups.Add(TableGroup19)
        TableGroup16.ChildGroups.Add(TableGroup20)
        TableGroup16.Groupings.Add(New Grouping("=proveedor_id"))
        TableGroup16.Name = "RowGroup"
        Me.ctbListado.RowGroups.Add(TableGroup16)
        Me.ctbListado.Size = New SizeU(Unit.Cm(18.0R), Unit.Cm(2.2R))
        Me.ctbListado.Sortings.Add(New Sorting("=razon_social", SortDirection.Asc))
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5R))
        Me.TextBox26.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox26.Style.BorderWidth.Left = Unit.Point(0.5R)
        Me.TextBox26.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox26.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox26.Value = "=tipo"
        '
        'TextBox32
        '
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5R))
        Me.TextBox32.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox32.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox32.Style.BorderWidth.[Default] = Unit.Point(0.5R)
        Me.TextBox32.Style.BorderWidth.Left = Unit.Point(0.5R)
        Me.TextBox32.Style.Font.Bold = True
        Me.TextBox32.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox32.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox32.Value = "=legajo"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = False
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New SizeU(Unit.Cm(3.5R), Unit.Cm(0.5R))
        Me.TextBox33.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox33.Style.BorderWidth.[Default] = Unit.Point(0.5R)
        Me.TextBox33.Style.Font.Bold = True
        Me.TextBox33.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox33.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox33.Value = "=razon_social"
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New SizeU(Unit.Cm(3.5R), Unit.Cm(0.5R))
        Me.TextBox34.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox34.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox34.Value = "=num_tel"
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5R))
        Me.TextBox36.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox36.Style.BorderWidth.Left = Unit.Point(0.5R)
        Me.TextBox36.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox36.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox36.Value = "=contacto"
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New SizeU(Unit.Cm(3.5R), Unit.Cm(0.5R))
        Me.TextBox37.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox37.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox37.Value = "=v_email"
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New SizeU(Unit.Cm(2.5R), Unit.Cm(0.5R))
        Me.TextBox29.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox29.Style.BorderWidth.[Default] = Unit.Point(0.5R)
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox29.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox29.Value = "=fnombre"
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New SizeU(Unit.Cm(2.5R), Unit.Cm(0.5R))
        Me.TextBox30.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox30.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox30.Value = "=observaciones"
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New SizeU(Unit.Cm(2.5R), Unit.Cm(0.5R))
        Me.TextBox31.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox31.Style.VerticalAlign = VerticalAlign.Middle
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5R))
        Me.TextBox38.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox38.Style.BorderWidth.[Default] = Unit.Point(0.5R)
        Me.TextBox38.Style.Font.Bold = True
        Me.TextBox38.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox38.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox38.Value = "=cuitOdni"
        '
        'TextBox39
        '
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5R))
        Me.TextBox39.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox39.Style.VerticalAlign = VerticalAlign.Middle
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5R))
        Me.TextBox40.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox40.Style.VerticalAlign = VerticalAlign.Middle
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New SizeU(Unit.Cm(4.0R), Unit.Cm(0.5R))
        Me.TextBox42.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox42.Style.BorderWidth.[Default] = Unit.Point(0.5R)
        Me.TextBox42.Style.Font.Bold = True
        Me.TextBox42.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox42.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox42.Value = "=domicilio"
        '
        'TextBox43
        '
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New SizeU(Unit.Cm(4.0R), Unit.Cm(0.5R))
        Me.TextBox43.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox43.Style.VerticalAlign = VerticalAlign.Middle
        '
        'TextBox44
        '
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New SizeU(Unit.Cm(4.0R), Unit.Cm(0.5R))
        Me.TextBox44.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox44.Style.VerticalAlign = VerticalAlign.Middle
        '
        'TextBox46
        '
        Me.TextBox46.CanGrow = False
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5R))
        Me.TextBox46.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox46.Style.BorderWidth.[Default] = Unit.Point(0.5R)
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox46.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox46.Value = "=vProvincia"
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5R))
        Me.TextBox47.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox47.Style.VerticalAlign = VerticalAlign.Middle
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5R))
        Me.TextBox48.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox48.Style.VerticalAlign = VerticalAlign.Middle
        '
        'TextBox50
        '
        Me.TextBox50.CanGrow = False
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5R))
        Me.TextBox50.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox50.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox50.Style.BorderWidth.[Default] = Unit.Point(0.5R)
        Me.TextBox50.Style.Font.Bold = True
        Me.TextBox50.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox50.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox50.Value = "=vLocalidad"
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5R))
        Me.TextBox51.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox51.Style.BorderWidth.[Default] = Unit.Point(0.5R)
        Me.TextBox51.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox51.Style.VerticalAlign = VerticalAlign.Middle
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5R))
        Me.TextBox52.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox52.Style.BorderWidth.[Default] = Unit.Point(0.5R)
        Me.TextBox52.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox52.Style.VerticalAlign = VerticalAlign.Middle
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.2R))
        Me.TextBox1.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox1.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox1.Style.BorderWidth.[Default] = Unit.Point(0.5R)
        Me.TextBox1.Style.BorderWidth.Top = Unit.Point(0.5R)
        Me.TextBox1.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = VerticalAlign.Middle
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(Unit.Cm(3.5R), Unit.Cm(0.2R))
        Me.TextBox2.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox2.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox2.Style.BorderWidth.[Default] = Unit.Point(0.5R)
        Me.TextBox2.Style.BorderWidth.Top = Unit.Point(0.5R)
        Me.TextBox2.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox2.Style.VerticalAlign = VerticalAlign.Middle
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New SizeU(Unit.Cm(2.5R), Unit.Cm(0.2R))
        Me.TextBox3.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox3.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox3.Style.BorderWidth.[Default] = Unit.Point(0.5R)
        Me.TextBox3.Style.BorderWidth.Top = Unit.Point(0.5R)
        Me.TextBox3.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox3.Style.VerticalAlign = VerticalAlign.Middle
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.2R))
        Me.TextBox4.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox4.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox4.Style.BorderWidth.[Default] = Unit.Point(0.5R)
        Me.TextBox4.Style.BorderWidth.Top = Unit.Point(0.5R)
        Me.TextBox4.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox4.Style.VerticalAlign = VerticalAlign.Middle
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(Unit.Cm(4.0R), Unit.Cm(0.2R))
        Me.TextBox6.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox6.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox6.Style.BorderWidth.[Default] = Unit.Point(0.5R)
        Me.TextBox6.Style.BorderWidth.Top = Unit.Point(0.5R)
        Me.TextBox6.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox6.Style.VerticalAlign = VerticalAlign.Middle
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.2R))
        Me.TextBox7.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox7.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox7.Style.BorderWidth.[Default] = Unit.Point(0.5R)
        Me.TextBox7.Style.BorderWidth.Top = Unit.Point(0.5R)
        Me.TextBox7.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox7.Style.VerticalAlign = VerticalAlign.Middle
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.2R))
        Me.TextBox8.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox8.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox8.Style.BorderWidth.[Default] = Unit.Point(0.5R)
        Me.TextBox8.Style.BorderWidth.Top = Unit.Point(0.5R)
        Me.TextBox8.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox8.Style.VerticalAlign = VerticalAlign.Middle
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Unit.Cm(0.9R)
        Me.pageFooterSection1.Items.AddRange(New ReportItemBase() {Me.TextBox9})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.212R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New SizeU(Unit.Cm(17.987R), Unit.Cm(0.5R))
        Me.TextBox9.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox9.Value = "= ""Página : ""  + PageNumber + "" de "" + PageCount"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Unit.Cm(3.0R)
        Me.ReportHeaderSection1.Items.AddRange(New ReportItemBase() {Me.picLogoEmpresa, Me.TextBox5, Me.txtImpresion})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'rptProveedores
        '
        Me.Items.AddRange(New ReportItemBase() {Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "rptProveedores"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New MarginsU(Unit.Mm(20.0R), Unit.Mm(10.0R), Unit.Mm(10.0R), Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        ReportParameter1.MultiValue = True
        ReportParameter1.Name = "categoria"
        ReportParameter1.Text = "Categoria"
        ReportParameter1.Type = ReportParameterType.[Integer]
        ReportParameter1.Visible = True
        ReportParameter2.MultiValue = True
        ReportParameter2.Name = "provincia"
        ReportParameter2.Text = "Provincia"
        ReportParameter2.Type = ReportParameterType.[Integer]
        ReportParameter2.Visible = True
        ReportParameter3.MultiValue = True
        ReportParameter3.Name = "localidad"
        ReportParameter3.Text = "Localidad"
        ReportParameter3.Type = ReportParameterType.[Integer]
        ReportParameter3.Visible = True
        Me.ReportParameters.Add(ReportParameter1)
        Me.ReportParameters.Add(ReportParameter2)
        Me.ReportParameters.Add(ReportParameter3)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Unit.Cm(18.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents detail As DetailSection
    Friend WithEvents pageFooterSection1 As PageFooterSection
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents picLogoEmpresa As PictureBox
    Friend WithEvents txtImpresion As TextBox
    Friend WithEvents ctbListado As Crosstab
    Friend WithEvents TextBox32 As TextBox
    Friend WithEvents TextBox33 As TextBox
    Friend WithEvents TextBox27 As TextBox
    Friend WithEvents TextBox26 As TextBox
    Friend WithEvents TextBox34 As TextBox
    Friend WithEvents TextBox36 As TextBox
    Friend WithEvents TextBox37 As TextBox
    Friend WithEvents TextBox25 As TextBox
    Friend WithEvents TextBox29 As TextBox
    Friend WithEvents TextBox30 As TextBox
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents TextBox39 As TextBox
    Friend WithEvents TextBox40 As TextBox
    Friend WithEvents TextBox42 As TextBox
    Friend WithEvents TextBox43 As TextBox
    Friend WithEvents TextBox44 As TextBox
    Friend WithEvents TextBox46 As TextBox
    Friend WithEvents TextBox47 As TextBox
    Friend WithEvents TextBox48 As TextBox
    Friend WithEvents TextBox50 As TextBox
    Friend WithEvents TextBox51 As TextBox
    Friend WithEvents TextBox52 As TextBox
    Friend WithEvents TextBox35 As TextBox
    Friend WithEvents TextBox41 As TextBox
    Friend WithEvents TextBox45 As TextBox
    Friend WithEvents TextBox49 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents ReportHeaderSection1 As ReportHeaderSection
End Class
