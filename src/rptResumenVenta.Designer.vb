Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Class rptResumenVenta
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
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.txtFechas = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.Crosstab1 = New Telerik.Reporting.Crosstab()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.Crosstab3 = New Telerik.Reporting.Crosstab()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.Crosstab2 = New Telerik.Reporting.Crosstab()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New SizeU(New Unit(2.880580186843872R, UnitType.Cm), New Unit(0.5712500810623169R, UnitType.Cm))
        Me.TextBox25.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox25.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox25.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox25.Value = "SUCURSAL"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(New Unit(2.9491055011749268R, UnitType.Cm), New Unit(0.5712500810623169R, UnitType.Cm))
        Me.TextBox8.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox8.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox8.Value = "=pago_nombre"
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New SizeU(New Unit(2.498622417449951R, UnitType.Cm), New Unit(0.5712500810623169R, UnitType.Cm))
        Me.TextBox28.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox28.Style.Font.Bold = True
        Me.TextBox28.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox28.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox28.StyleName = ""
        Me.TextBox28.Value = "TOTAL"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New SizeU(New Unit(2.9334969520568848R, UnitType.Cm), New Unit(0.5712500810623169R, UnitType.Cm))
        Me.TextBox13.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox13.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox13.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = "SUCURSAL"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New SizeU(New Unit(2.869729518890381R, UnitType.Cm), New Unit(0.5712500810623169R, UnitType.Cm))
        Me.TextBox14.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox14.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox14.Value = "=pago_nombre"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New SizeU(New Unit(2.498622417449951R, UnitType.Cm), New Unit(0.5712500810623169R, UnitType.Cm))
        Me.TextBox15.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox15.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = "TOTAL"
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New SizeU(New Unit(3.0R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox38.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox38.Style.Font.Bold = True
        Me.TextBox38.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox38.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox38.Value = "=sucursal"
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New SizeU(New Unit(3.000000238418579R, UnitType.Cm), New Unit(1.0R, UnitType.Cm))
        Me.TextBox18.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox18.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox18.StyleName = ""
        '
        'TextBox23
        '
        Me.TextBox23.Format = ""
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New SizeU(New Unit(2.0R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox23.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox23.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox23.StyleName = ""
        Me.TextBox23.Value = "TOTAL"
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New SizeU(New Unit(2.0R, UnitType.Cm), New Unit(1.0R, UnitType.Cm))
        Me.TextBox22.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox22.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox22.StyleName = ""
        Me.TextBox22.Value = ""
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New SizeU(New Unit(1.1999999284744263R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox40.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox40.Style.Font.Bold = True
        Me.TextBox40.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox40.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox40.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox40.StyleName = ""
        Me.TextBox40.Value = "=cuota"
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New SizeU(New Unit(1.2000000476837158R, UnitType.Cm), New Unit(0.6000000238418579R, UnitType.Cm))
        Me.TextBox20.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox20.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = "TOTAL"
        '
        'TextBox39
        '
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New SizeU(New Unit(3.000000238418579R, UnitType.Cm), New Unit(1.100000023841858R, UnitType.Cm))
        Me.TextBox39.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox39.Style.Font.Bold = True
        Me.TextBox39.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox39.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox39.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox39.Value = "=nombre_tarjeta"
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New SizeU(New Unit(1.2000000476837158R, UnitType.Cm), New Unit(0.6000000238418579R, UnitType.Cm))
        Me.TextBox31.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox31.Style.Font.Bold = True
        Me.TextBox31.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox31.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox31.StyleName = ""
        Me.TextBox31.Value = ""
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New SizeU(New Unit(3.000000238418579R, UnitType.Cm), New Unit(0.6000000238418579R, UnitType.Cm))
        Me.TextBox30.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox30.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox30.StyleName = ""
        Me.TextBox30.Value = "TOTAL"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = New Unit(2.9000000953674316R, UnitType.Cm)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10, Me.txtImpresion, Me.txtFechas, Me.picLogoEmpresa})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New PointU(New Unit(6.000301361083984R, UnitType.Cm), New Unit(0.4082256257534027R, UnitType.Cm))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New SizeU(New Unit(12.99959659576416R, UnitType.Cm), New Unit(1.0997997522354126R, UnitType.Cm))
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.Font.Italic = True
        Me.TextBox10.Style.Font.Name = "Courier New"
        Me.TextBox10.Style.Font.Size = New Unit(18.0R, UnitType.Point)
        Me.TextBox10.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox10.Value = "Resumen de Ventas y Cobranzas"
        '
        'txtImpresion
        '
        Me.txtImpresion.Format = "{0:g}"
        Me.txtImpresion.Location = New PointU(New Unit(11.500102043151855R, UnitType.Cm), New Unit(0.0R, UnitType.Cm))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New SizeU(New Unit(7.499797344207764R, UnitType.Cm), New Unit(0.4000000059604645R, UnitType.Cm))
        Me.txtImpresion.Style.Font.Bold = True
        Me.txtImpresion.Style.Font.Italic = True
        Me.txtImpresion.Style.Font.Name = "Courier New"
        Me.txtImpresion.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.txtImpresion.Style.TextAlign = HorizontalAlign.Right
        Me.txtImpresion.Value = ""
        '
        'txtFechas
        '
        Me.txtFechas.Format = ""
        Me.txtFechas.Location = New PointU(New Unit(6.000300407409668R, UnitType.Cm), New Unit(1.5082250833511353R, UnitType.Cm))
        Me.txtFechas.Name = "txtFechas"
        Me.txtFechas.Size = New SizeU(New Unit(12.999598503112793R, UnitType.Cm), New Unit(1.100000262260437R, UnitType.Cm))
        Me.txtFechas.Style.Font.Bold = True
        Me.txtFechas.Style.Font.Italic = True
        Me.txtFechas.Style.Font.Name = "Courier New"
        Me.txtFechas.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.txtFechas.Style.TextAlign = HorizontalAlign.Center
        Me.txtFechas.Value = ""
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New PointU(New Unit(0.00010012308484874666R, UnitType.Cm), New Unit(0.0082250302657485R, UnitType.Cm))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New SizeU(New Unit(6.0R, UnitType.Cm), New Unit(2.6000001430511475R, UnitType.Cm))
        Me.picLogoEmpresa.Sizing = ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = BorderType.Dashed
        Me.picLogoEmpresa.Style.Padding.Bottom = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Left = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Right = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Top = New Unit(0.20000000298023224R, UnitType.Cm)
        '
        'detail
        '
        Me.detail.Height = New Unit(9.0R, UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox32, Me.Crosstab1, Me.Crosstab3, Me.TextBox16, Me.Crosstab2})
        Me.detail.Name = "detail"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New PointU(New Unit(0.00020024616969749331R, UnitType.Cm), New Unit(0.00010012308484874666R, UnitType.Cm))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New SizeU(New Unit(18.999698638916016R, UnitType.Cm), New Unit(0.499799907207489R, UnitType.Cm))
        Me.TextBox32.Style.Font.Bold = True
        Me.TextBox32.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox32.Value = "RESUMEN DE VENTA POR SUCURSAL Y FORMA DE PAGO"
        '
        'Crosstab1
        '
        Me.Crosstab1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(2.880580425262451R, UnitType.Cm)))
        Me.Crosstab1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(2.9491055011749268R, UnitType.Cm)))
        Me.Crosstab1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(2.4986231327056885R, UnitType.Cm)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.5712501406669617R, UnitType.Cm)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.7089583277702332R, UnitType.Cm)))
        Me.Crosstab1.Body.SetCellContent(0, 1, Me.TextBox6)
        Me.Crosstab1.Body.SetCellContent(0, 0, Me.TextBox27)
        Me.Crosstab1.Body.SetCellContent(0, 2, Me.TextBox29)
        Me.Crosstab1.Body.SetCellContent(1, 0, Me.TextBox5)
        Me.Crosstab1.Body.SetCellContent(1, 1, Me.TextBox1)
        Me.Crosstab1.Body.SetCellContent(1, 2, Me.TextBox11)
        TableGroup1.Name = "Group4"
        TableGroup1.ReportItem = Me.TextBox25
        TableGroup2.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=forma_pago_id")})
        TableGroup2.Name = "ColumnGroup"
        TableGroup2.ReportItem = Me.TextBox8
        TableGroup3.Name = "Group5"
        TableGroup3.ReportItem = Me.TextBox28
        Me.Crosstab1.ColumnGroups.Add(TableGroup1)
        Me.Crosstab1.ColumnGroups.Add(TableGroup2)
        Me.Crosstab1.ColumnGroups.Add(TableGroup3)
        Me.Crosstab1.ColumnHeadersPrintOnEveryPage = True
        Me.Crosstab1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox6, Me.TextBox27, Me.TextBox29, Me.TextBox5, Me.TextBox1, Me.TextBox11, Me.TextBox25, Me.TextBox8, Me.TextBox28})
        Me.Crosstab1.Location = New PointU(New Unit(0.00010012308484874666R, UnitType.Cm), New Unit(0.5001002550125122R, UnitType.Cm))
        Me.Crosstab1.Name = "Crosstab1"
        TableGroup4.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=sucursal_id")})
        TableGroup4.Name = "RowGroup"
        TableGroup5.Name = "Group1"
        Me.Crosstab1.RowGroups.Add(TableGroup4)
        Me.Crosstab1.RowGroups.Add(TableGroup5)
        Me.Crosstab1.RowHeadersPrintOnEveryPage = True
        Me.Crosstab1.Size = New SizeU(New Unit(8.32830810546875R, UnitType.Cm), New Unit(1.8514586687088013R, UnitType.Cm))
        '
        'TextBox6
        '
        Me.TextBox6.Format = "{0:C2}"
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(New Unit(2.9491055011749268R, UnitType.Cm), New Unit(0.5712501406669617R, UnitType.Cm))
        Me.TextBox6.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox6.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox6.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox6.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox6.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox6.Value = "=sum(importe)"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New SizeU(New Unit(2.880580186843872R, UnitType.Cm), New Unit(0.5712501406669617R, UnitType.Cm))
        Me.TextBox27.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox27.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox27.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox27.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox27.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox27.StyleName = ""
        Me.TextBox27.Value = "=sucursal"
        '
        'TextBox29
        '
        Me.TextBox29.Format = "{0:C2}"
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New SizeU(New Unit(2.498622417449951R, UnitType.Cm), New Unit(0.5712501406669617R, UnitType.Cm))
        Me.TextBox29.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox29.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox29.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox29.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox29.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox29.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox29.StyleName = ""
        Me.TextBox29.Value = "=SUM(importe)"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(New Unit(2.880580186843872R, UnitType.Cm), New Unit(0.7089583277702332R, UnitType.Cm))
        Me.TextBox5.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox5.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox5.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox5.StyleName = ""
        Me.TextBox5.Value = "TOTAL"
        '
        'TextBox1
        '
        Me.TextBox1.Format = "{0:C2}"
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(New Unit(2.9491055011749268R, UnitType.Cm), New Unit(0.7089583277702332R, UnitType.Cm))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox1.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox1.StyleName = ""
        Me.TextBox1.Value = "=sum(importe)"
        '
        'TextBox11
        '
        Me.TextBox11.Format = "{0:C2}"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New SizeU(New Unit(2.498622417449951R, UnitType.Cm), New Unit(0.7089583277702332R, UnitType.Cm))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox11.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "=SUM(importe)"
        '
        'Crosstab3
        '
        Me.Crosstab3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(3.000000238418579R, UnitType.Cm)))
        Me.Crosstab3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(2.0R, UnitType.Cm)))
        Me.Crosstab3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.4999999701976776R, UnitType.Cm)))
        Me.Crosstab3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.6000001430511475R, UnitType.Cm)))
        Me.Crosstab3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.6000000238418579R, UnitType.Cm)))
        Me.Crosstab3.Body.SetCellContent(0, 0, Me.TextBox37)
        Me.Crosstab3.Body.SetCellContent(1, 0, Me.TextBox21)
        Me.Crosstab3.Body.SetCellContent(0, 1, Me.TextBox24)
        Me.Crosstab3.Body.SetCellContent(1, 1, Me.TextBox26)
        Me.Crosstab3.Body.SetCellContent(2, 0, Me.TextBox33)
        Me.Crosstab3.Body.SetCellContent(2, 1, Me.TextBox34)
        TableGroup7.Name = "Group1"
        TableGroup7.ReportItem = Me.TextBox38
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=sucursal_id")})
        TableGroup6.Name = "ColumnGroup"
        TableGroup6.ReportItem = Me.TextBox18
        TableGroup9.Name = "Group4"
        TableGroup9.ReportItem = Me.TextBox23
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Name = "Group3"
        TableGroup8.ReportItem = Me.TextBox22
        Me.Crosstab3.ColumnGroups.Add(TableGroup6)
        Me.Crosstab3.ColumnGroups.Add(TableGroup8)
        Me.Crosstab3.Corner.SetCellContent(1, 0, Me.TextBox36)
        Me.Crosstab3.Corner.SetCellContent(1, 1, Me.TextBox41)
        Me.Crosstab3.Corner.SetCellContent(0, 0, Me.TextBox19, 1, 2)
        Me.Crosstab3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox37, Me.TextBox21, Me.TextBox24, Me.TextBox26, Me.TextBox33, Me.TextBox34, Me.TextBox18, Me.TextBox38, Me.TextBox22, Me.TextBox23, Me.TextBox36, Me.TextBox41, Me.TextBox19, Me.TextBox39, Me.TextBox40, Me.TextBox20, Me.TextBox30, Me.TextBox31})
        Me.Crosstab3.Location = New PointU(New Unit(0.0R, UnitType.Cm), New Unit(5.799999713897705R, UnitType.Cm))
        Me.Crosstab3.Name = "Crosstab3"
        TableGroup11.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=tarjeta_cobro_id")})
        TableGroup11.Name = "pago_tarjeta_id"
        TableGroup11.ReportItem = Me.TextBox40
        TableGroup11.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=tarjeta_cobro_id", Telerik.Reporting.SortDirection.Asc)})
        TableGroup12.Name = "Group2"
        TableGroup12.ReportItem = Me.TextBox20
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.ChildGroups.Add(TableGroup12)
        TableGroup10.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=tarjeta_id")})
        TableGroup10.Name = "RowGroup"
        TableGroup10.ReportItem = Me.TextBox39
        TableGroup14.Name = "Group6"
        TableGroup14.ReportItem = Me.TextBox31
        TableGroup13.ChildGroups.Add(TableGroup14)
        TableGroup13.Name = "Group5"
        TableGroup13.ReportItem = Me.TextBox30
        Me.Crosstab3.RowGroups.Add(TableGroup10)
        Me.Crosstab3.RowGroups.Add(TableGroup13)
        Me.Crosstab3.Size = New SizeU(New Unit(9.200000762939453R, UnitType.Cm), New Unit(3.200000047683716R, UnitType.Cm))
        '
        'TextBox37
        '
        Me.TextBox37.Format = "{0:C2}"
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New SizeU(New Unit(3.0R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox37.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox37.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox37.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox37.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox37.Value = "=sum(importe)"
        '
        'TextBox21
        '
        Me.TextBox21.Format = "{0:C2}"
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New SizeU(New Unit(3.000000476837158R, UnitType.Cm), New Unit(0.6000000238418579R, UnitType.Cm))
        Me.TextBox21.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox21.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox21.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox21.StyleName = ""
        Me.TextBox21.Value = "=sum(importe)"
        '
        'TextBox24
        '
        Me.TextBox24.Format = "{0:C2}"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New SizeU(New Unit(2.0R, UnitType.Cm), New Unit(0.4999999403953552R, UnitType.Cm))
        Me.TextBox24.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox24.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox24.StyleName = ""
        Me.TextBox24.Value = "=sum(importe)"
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New SizeU(New Unit(2.0R, UnitType.Cm), New Unit(0.6000000238418579R, UnitType.Cm))
        Me.TextBox26.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox26.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox26.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox26.StyleName = ""
        Me.TextBox26.Value = "=sum(importe)"
        '
        'TextBox33
        '
        Me.TextBox33.Format = "{0:C2}"
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New SizeU(New Unit(3.000000476837158R, UnitType.Cm), New Unit(0.6000000238418579R, UnitType.Cm))
        Me.TextBox33.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox33.Style.Font.Bold = True
        Me.TextBox33.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox33.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox33.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox33.StyleName = ""
        Me.TextBox33.Value = "=sum(importe)"
        '
        'TextBox34
        '
        Me.TextBox34.Format = "{0:C2}"
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New SizeU(New Unit(2.0R, UnitType.Cm), New Unit(0.6000000238418579R, UnitType.Cm))
        Me.TextBox34.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox34.Style.Font.Bold = True
        Me.TextBox34.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox34.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox34.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox34.StyleName = ""
        Me.TextBox34.Value = "=sum(importe)"
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New SizeU(New Unit(3.000000238418579R, UnitType.Cm), New Unit(0.5000000596046448R, UnitType.Cm))
        Me.TextBox36.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox36.Style.Font.Bold = True
        Me.TextBox36.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox36.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox36.Value = "TARJETA"
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New SizeU(New Unit(1.1999999284744263R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox41.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox41.Style.Font.Bold = True
        Me.TextBox41.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox41.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox41.StyleName = ""
        Me.TextBox41.Value = "PLAN"
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New SizeU(New Unit(4.200000286102295R, UnitType.Cm), New Unit(1.0R, UnitType.Cm))
        Me.TextBox19.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox19.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox19.StyleName = ""
        Me.TextBox19.Value = "DETALLE DE VENTA POR TARJETA"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New PointU(New Unit(0.0R, UnitType.Cm), New Unit(2.700000286102295R, UnitType.Cm))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New SizeU(New Unit(13.499999046325684R, UnitType.Cm), New Unit(0.499799907207489R, UnitType.Cm))
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox16.Value = "RESUMEN DE COBRANZA POR SUCURSAL Y FORMA DE PAGO"
        '
        'Crosstab2
        '
        Me.Crosstab2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(2.933497428894043R, UnitType.Cm)))
        Me.Crosstab2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(2.869729518890381R, UnitType.Cm)))
        Me.Crosstab2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(2.498621940612793R, UnitType.Cm)))
        Me.Crosstab2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.5712501406669617R, UnitType.Cm)))
        Me.Crosstab2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.7089583277702332R, UnitType.Cm)))
        Me.Crosstab2.Body.SetCellContent(0, 1, Me.TextBox2)
        Me.Crosstab2.Body.SetCellContent(0, 0, Me.TextBox3)
        Me.Crosstab2.Body.SetCellContent(0, 2, Me.TextBox4)
        Me.Crosstab2.Body.SetCellContent(1, 0, Me.TextBox7)
        Me.Crosstab2.Body.SetCellContent(1, 1, Me.TextBox9)
        Me.Crosstab2.Body.SetCellContent(1, 2, Me.TextBox12)
        TableGroup15.Name = "Group4"
        TableGroup15.ReportItem = Me.TextBox13
        TableGroup16.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=forma_pago_id")})
        TableGroup16.Name = "ColumnGroup"
        TableGroup16.ReportItem = Me.TextBox14
        TableGroup17.Name = "Group5"
        TableGroup17.ReportItem = Me.TextBox15
        Me.Crosstab2.ColumnGroups.Add(TableGroup15)
        Me.Crosstab2.ColumnGroups.Add(TableGroup16)
        Me.Crosstab2.ColumnGroups.Add(TableGroup17)
        Me.Crosstab2.ColumnHeadersPrintOnEveryPage = True
        Me.Crosstab2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox7, Me.TextBox9, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15})
        Me.Crosstab2.Location = New PointU(New Unit(0.0R, UnitType.Cm), New Unit(3.200000286102295R, UnitType.Cm))
        Me.Crosstab2.Name = "Crosstab2"
        TableGroup18.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=sucursal_id")})
        TableGroup18.Name = "RowGroup"
        TableGroup19.Name = "Group1"
        Me.Crosstab2.RowGroups.Add(TableGroup18)
        Me.Crosstab2.RowGroups.Add(TableGroup19)
        Me.Crosstab2.RowHeadersPrintOnEveryPage = True
        Me.Crosstab2.Size = New SizeU(New Unit(8.301849365234375R, UnitType.Cm), New Unit(1.8514586687088013R, UnitType.Cm))
        '
        'TextBox2
        '
        Me.TextBox2.Format = "{0:C2}"
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(New Unit(2.869729518890381R, UnitType.Cm), New Unit(0.5712501406669617R, UnitType.Cm))
        Me.TextBox2.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox2.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox2.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox2.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox2.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox2.Value = "=sum(importe)"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New SizeU(New Unit(2.9334969520568848R, UnitType.Cm), New Unit(0.5712501406669617R, UnitType.Cm))
        Me.TextBox3.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox3.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox3.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox3.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox3.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox3.StyleName = ""
        Me.TextBox3.Value = "=sucursal"
        '
        'TextBox4
        '
        Me.TextBox4.Format = "{0:C2}"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(New Unit(2.498622417449951R, UnitType.Cm), New Unit(0.5712501406669617R, UnitType.Cm))
        Me.TextBox4.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox4.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox4.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox4.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox4.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox4.StyleName = ""
        Me.TextBox4.Value = "=SUM(importe)"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(New Unit(2.9334969520568848R, UnitType.Cm), New Unit(0.7089583277702332R, UnitType.Cm))
        Me.TextBox7.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox7.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox7.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "TOTAL"
        '
        'TextBox9
        '
        Me.TextBox9.Format = "{0:C2}"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New SizeU(New Unit(2.869729518890381R, UnitType.Cm), New Unit(0.7089583277702332R, UnitType.Cm))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox9.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox9.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        Me.TextBox9.Value = "=sum(importe)"
        '
        'TextBox12
        '
        Me.TextBox12.Format = "{0:C2}"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New SizeU(New Unit(2.498622417449951R, UnitType.Cm), New Unit(0.7089583277702332R, UnitType.Cm))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox12.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = "=SUM(importe)"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = New Unit(0.6000005006790161R, UnitType.Cm)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox17})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New PointU(New Unit(0.0002010536118177697R, UnitType.Cm), New Unit(0.00010012308484874666R, UnitType.Cm))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New SizeU(New Unit(18.999698638916016R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox17.Style.Font.Name = "Courier New"
        Me.TextBox17.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox17.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox17.Value = "= ""Página : ""  + PageNumber + "" de "" + PageCount"
        '
        'rptResumenVenta
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Unit(25.399999618530273R, UnitType.Mm)
        Me.PageSettings.Margins.Left = New Unit(10.0R, UnitType.Mm)
        Me.PageSettings.Margins.Right = New Unit(10.0R, UnitType.Mm)
        Me.PageSettings.Margins.Top = New Unit(25.399999618530273R, UnitType.Mm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Unit(18.99989891052246R, UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents Crosstab2 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents Crosstab3 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
End Class
