Imports Telerik.Reporting.Drawing

Partial Class rptVentasYKmsPorVendedores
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
        Dim ReportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim ReportParameter2 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.tbxFechas = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.tbxImpresion = New Telerik.Reporting.TextBox()
        Me.txtReporte = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Crosstab1 = New Telerik.Reporting.Crosstab()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New SizeU(New Unit(0.09999999403953552, UnitType.Cm), New Unit(0.62416672706604, UnitType.Cm))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = New Unit(9.0, UnitType.Point)
        Me.TextBox3.Style.Font.Underline = True
        Me.TextBox3.Style.Padding.Right = New Unit(0.10000000149011612, UnitType.Cm)
        Me.TextBox3.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox16.Format = "{0:N2}"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New SizeU(New Unit(1.7999999523162842, UnitType.Cm), New Unit(0.6506249308586121, UnitType.Cm))
        Me.TextBox16.Style.Font.Size = New Unit(8.0, UnitType.Point)
        Me.TextBox16.Style.Padding.Right = New Unit(0.20000000298023224, UnitType.Cm)
        Me.TextBox16.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox16.StyleName = ""
        Me.TextBox16.Value = "=indice"
        Me.TextBox9.Format = "{0:N2}"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New SizeU(New Unit(2.799999713897705, UnitType.Cm), New Unit(0.6506249308586121, UnitType.Cm))
        Me.TextBox9.Style.Font.Size = New Unit(8.0, UnitType.Point)
        Me.TextBox9.Style.Padding.Right = New Unit(0.10000000149011612, UnitType.Cm)
        Me.TextBox9.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox9.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        Me.TextBox9.Value = "=kms"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New SizeU(New Unit(4.804586410522461, UnitType.Cm), New Unit(0.6506249308586121, UnitType.Cm))
        Me.TextBox14.Style.Font.Size = New Unit(8.0, UnitType.Point)
        Me.TextBox14.Style.Padding.Left = New Unit(0.20000000298023224, UnitType.Cm)
        Me.TextBox14.Style.Padding.Right = New Unit(0.0, UnitType.Cm)
        Me.TextBox14.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox14.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox14.StyleName = ""
        Me.TextBox14.Value = "=vehiculo"
        Me.TextBox5.Format = "{0:C2}"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(New Unit(2.799999952316284, UnitType.Cm), New Unit(0.6506249308586121, UnitType.Cm))
        Me.TextBox5.Style.Font.Size = New Unit(8.0, UnitType.Point)
        Me.TextBox5.Style.Padding.Right = New Unit(0.20000000298023224, UnitType.Cm)
        Me.TextBox5.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox5.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox5.StyleName = ""
        Me.TextBox5.Value = "=totalRef"
        Me.TextBox7.Format = "{0:C2}"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(New Unit(3.0, UnitType.Cm), New Unit(0.6506249308586121, UnitType.Cm))
        Me.TextBox7.Style.Font.Size = New Unit(8.0, UnitType.Point)
        Me.TextBox7.Style.Padding.Right = New Unit(0.20000000298023224, UnitType.Cm)
        Me.TextBox7.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "=totalSinRef"
        Me.TextBox11.Format = "{0:N0}"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New SizeU(New Unit(1.39145827293396, UnitType.Cm), New Unit(0.6506249308586121, UnitType.Cm))
        Me.TextBox11.Style.Font.Size = New Unit(8.0, UnitType.Point)
        Me.TextBox11.Style.Padding.Right = New Unit(0.20000000298023224, UnitType.Cm)
        Me.TextBox11.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "=ventas"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(New Unit(3.999999761581421, UnitType.Cm), New Unit(0.6506249308586121, UnitType.Cm))
        Me.TextBox4.Style.Font.Size = New Unit(8.0, UnitType.Point)
        Me.TextBox4.Style.Padding.Left = New Unit(0.20000000298023224, UnitType.Cm)
        Me.TextBox4.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox4.Value = "=vendedor"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New SizeU(New Unit(1.7999998331069946, UnitType.Cm), New Unit(0.7883334159851074, UnitType.Cm))
        Me.TextBox24.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Size = New Unit(10.0, UnitType.Point)
        Me.TextBox24.Style.Padding.Right = New Unit(0.20000000298023224, UnitType.Cm)
        Me.TextBox24.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox24.StyleName = ""
        Me.TextBox23.Format = ""
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New SizeU(New Unit(2.8000001907348633, UnitType.Cm), New Unit(0.7883334159851074, UnitType.Cm))
        Me.TextBox23.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Size = New Unit(10.0, UnitType.Point)
        Me.TextBox23.Style.Padding.Right = New Unit(0.10000000149011612, UnitType.Cm)
        Me.TextBox23.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox23.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox23.StyleName = ""
        Me.TextBox23.Value = "= Format(""{0:N2}"",SUM(kms))"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New SizeU(New Unit(4.804586887359619, UnitType.Cm), New Unit(0.7883334159851074, UnitType.Cm))
        Me.TextBox22.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Size = New Unit(10.0, UnitType.Point)
        Me.TextBox22.Style.Padding.Left = New Unit(0.20000000298023224, UnitType.Cm)
        Me.TextBox22.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox22.StyleName = ""
        Me.TextBox21.Format = "{0:C2}"
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New SizeU(New Unit(2.8000001907348633, UnitType.Cm), New Unit(0.7883334159851074, UnitType.Cm))
        Me.TextBox21.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Size = New Unit(10.0, UnitType.Point)
        Me.TextBox21.Style.Padding.Right = New Unit(0.20000000298023224, UnitType.Cm)
        Me.TextBox21.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox21.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox21.StyleName = ""
        Me.TextBox21.Value = "=SUM(totalRef)"
        Me.TextBox20.Format = "{0:C2}"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New SizeU(New Unit(3.0, UnitType.Cm), New Unit(0.7883334159851074, UnitType.Cm))
        Me.TextBox20.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.Font.Size = New Unit(10.0, UnitType.Point)
        Me.TextBox20.Style.Padding.Right = New Unit(0.20000000298023224, UnitType.Cm)
        Me.TextBox20.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = "=SUM(totalSinRef)"
        Me.TextBox19.Format = "{0:N0}"
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New SizeU(New Unit(1.3914580345153809, UnitType.Cm), New Unit(0.7883334159851074, UnitType.Cm))
        Me.TextBox19.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.Font.Size = New Unit(10.0, UnitType.Point)
        Me.TextBox19.Style.Padding.Right = New Unit(0.20000000298023224, UnitType.Cm)
        Me.TextBox19.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox19.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox19.StyleName = ""
        Me.TextBox19.Value = "=SUM(ventas)"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New SizeU(New Unit(3.999999523162842, UnitType.Cm), New Unit(0.7883334159851074, UnitType.Cm))
        Me.TextBox18.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Size = New Unit(10.0, UnitType.Point)
        Me.TextBox18.Style.Padding.Left = New Unit(0.0, UnitType.Cm)
        Me.TextBox18.Style.Padding.Right = New Unit(0.10000000149011612, UnitType.Cm)
        Me.TextBox18.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox18.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox18.StyleName = ""
        Me.TextBox18.Value = "Totales:"
        Me.pageHeaderSection1.Height = New Unit(3.0, UnitType.Cm)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxFechas, Me.picLogoEmpresa, Me.tbxImpresion, Me.txtReporte})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.tbxFechas.Format = ""
        Me.tbxFechas.Location = New PointU(New Unit(6.599999904632568, UnitType.Cm), New Unit(1.4001998901367188, UnitType.Cm))
        Me.tbxFechas.Name = "tbxFechas"
        Me.tbxFechas.Size = New SizeU(New Unit(8.299798965454102, UnitType.Cm), New Unit(1.1998006105422974, UnitType.Cm))
        Me.tbxFechas.Style.Font.Bold = True
        Me.tbxFechas.Style.Font.Italic = True
        Me.tbxFechas.Style.Font.Name = "Courier New"
        Me.tbxFechas.Style.Font.Size = New Unit(8.0, UnitType.Point)
        Me.tbxFechas.Style.TextAlign = HorizontalAlign.Left
        Me.tbxFechas.Value = ""
        Me.picLogoEmpresa.Location = New PointU(New Unit(0.0, UnitType.Cm), New Unit(0.0, UnitType.Cm))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New SizeU(New Unit(6.0, UnitType.Cm), New Unit(2.6000001430511475, UnitType.Cm))
        Me.picLogoEmpresa.Sizing = ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = BorderType.Dashed
        Me.picLogoEmpresa.Style.Padding.Bottom = New Unit(0.20000000298023224, UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Left = New Unit(0.20000000298023224, UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Right = New Unit(0.20000000298023224, UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Top = New Unit(0.20000000298023224, UnitType.Cm)
        Me.tbxImpresion.Format = "{0}"
        Me.tbxImpresion.Location = New PointU(New Unit(15.414566993713379, UnitType.Cm), New Unit(0.0, UnitType.Cm))
        Me.tbxImpresion.Name = "tbxImpresion"
        Me.tbxImpresion.Size = New SizeU(New Unit(5.38543176651001, UnitType.Cm), New Unit(0.4000000059604645, UnitType.Cm))
        Me.tbxImpresion.Style.Font.Bold = True
        Me.tbxImpresion.Style.Font.Size = New Unit(8.0, UnitType.Point)
        Me.tbxImpresion.Value = "Fecha de Impresión :"
        Me.txtReporte.Location = New PointU(New Unit(6.599999904632568, UnitType.Cm), New Unit(0.0001000221527647227, UnitType.Cm))
        Me.txtReporte.Name = "txtReporte"
        Me.txtReporte.Size = New SizeU(New Unit(8.299798011779785, UnitType.Cm), New Unit(1.399899959564209, UnitType.Cm))
        Me.txtReporte.Style.Font.Bold = True
        Me.txtReporte.Style.Font.Italic = True
        Me.txtReporte.Style.Font.Size = New Unit(15.0, UnitType.Point)
        Me.txtReporte.Style.Font.Underline = True
        Me.txtReporte.Style.TextAlign = HorizontalAlign.Center
        Me.txtReporte.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtReporte.Value = "Ventas y Kilometrajes por Vendedores"
        Me.detail.Height = New Unit(3.599900484085083, UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Crosstab1, Me.TextBox13})
        Me.detail.Name = "detail"
        Me.Crosstab1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(0.09999995678663254, UnitType.Cm)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.6506248712539673, UnitType.Cm)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.7883334755897522, UnitType.Cm)))
        Me.Crosstab1.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Crosstab1.Body.SetCellContent(1, 0, Me.TextBox25)
        TableGroup1.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("='ColumnGroup'")})
        TableGroup1.Name = "ColumnGroup"
        TableGroup1.ReportItem = Me.TextBox3
        Me.Crosstab1.ColumnGroups.Add(TableGroup1)
        Me.Crosstab1.ColumnHeadersPrintOnEveryPage = True
        Me.Crosstab1.Corner.SetCellContent(0, 0, Me.TextBox1)
        Me.Crosstab1.Corner.SetCellContent(0, 3, Me.TextBox6)
        Me.Crosstab1.Corner.SetCellContent(0, 2, Me.TextBox8)
        Me.Crosstab1.Corner.SetCellContent(0, 1, Me.TextBox12)
        Me.Crosstab1.Corner.SetCellContent(0, 5, Me.TextBox10)
        Me.Crosstab1.Corner.SetCellContent(0, 4, Me.TextBox15)
        Me.Crosstab1.Corner.SetCellContent(0, 6, Me.TextBox17)
        Me.Crosstab1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox4, Me.TextBox11, Me.TextBox7, Me.TextBox5, Me.TextBox14, Me.TextBox9, Me.TextBox16, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox2, Me.TextBox25, Me.TextBox1, Me.TextBox6, Me.TextBox8, Me.TextBox12, Me.TextBox10, Me.TextBox15, Me.TextBox17})
        Me.Crosstab1.KeepTogether = True
        Me.Crosstab1.Location = New PointU(New Unit(0.10395339876413345, UnitType.Cm), New Unit(0.00010012308484874666, UnitType.Cm))
        Me.Crosstab1.Name = "Crosstab1"
        TableGroup8.Name = "Group6"
        TableGroup8.ReportItem = Me.TextBox16
        TableGroup7.ChildGroups.Add(TableGroup8)
        TableGroup7.Name = "Group5"
        TableGroup7.ReportItem = Me.TextBox9
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Name = "Group3"
        TableGroup6.ReportItem = Me.TextBox14
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.Name = "Group1"
        TableGroup5.ReportItem = Me.TextBox5
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Name = "Group2"
        TableGroup4.ReportItem = Me.TextBox7
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.Name = "Group4"
        TableGroup3.ReportItem = Me.TextBox11
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=usuario_id")})
        TableGroup2.GroupKeepTogether = True
        TableGroup2.Name = "RowGroup"
        TableGroup2.ReportItem = Me.TextBox4
        TableGroup15.Name = "Group13"
        TableGroup15.ReportItem = Me.TextBox24
        TableGroup14.ChildGroups.Add(TableGroup15)
        TableGroup14.Name = "Group12"
        TableGroup14.ReportItem = Me.TextBox23
        TableGroup13.ChildGroups.Add(TableGroup14)
        TableGroup13.Name = "Group11"
        TableGroup13.ReportItem = Me.TextBox22
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup12.Name = "Group10"
        TableGroup12.ReportItem = Me.TextBox21
        TableGroup11.ChildGroups.Add(TableGroup12)
        TableGroup11.Name = "Group9"
        TableGroup11.ReportItem = Me.TextBox20
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.Name = "Group8"
        TableGroup10.ReportItem = Me.TextBox19
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.Name = "Group7"
        TableGroup9.ReportItem = Me.TextBox18
        Me.Crosstab1.RowGroups.Add(TableGroup2)
        Me.Crosstab1.RowGroups.Add(TableGroup9)
        Me.Crosstab1.Size = New SizeU(New Unit(20.696044921875, UnitType.Cm), New Unit(2.0631251335144043, UnitType.Cm))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(New Unit(0.09999999403953552, UnitType.Cm), New Unit(0.6506249308586121, UnitType.Cm))
        Me.TextBox2.Style.Font.Size = New Unit(8.0, UnitType.Point)
        Me.TextBox2.Style.Padding.Right = New Unit(0.20000000298023224, UnitType.Cm)
        Me.TextBox2.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New SizeU(New Unit(0.09999998658895493, UnitType.Cm), New Unit(0.7883334159851074, UnitType.Cm))
        Me.TextBox25.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Padding.Right = New Unit(0.20000000298023224, UnitType.Cm)
        Me.TextBox25.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox25.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(New Unit(3.999999761581421, UnitType.Cm), New Unit(0.62416672706604, UnitType.Cm))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = New Unit(9.0, UnitType.Point)
        Me.TextBox1.Style.Font.Underline = True
        Me.TextBox1.Style.Padding.Left = New Unit(0.10000000149011612, UnitType.Cm)
        Me.TextBox1.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox1.Value = "Vendedor"
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(New Unit(2.799999952316284, UnitType.Cm), New Unit(0.62416672706604, UnitType.Cm))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Size = New Unit(9.0, UnitType.Point)
        Me.TextBox6.Style.Font.Underline = True
        Me.TextBox6.Style.Padding.Right = New Unit(0.10000000149011612, UnitType.Cm)
        Me.TextBox6.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox6.StyleName = ""
        Me.TextBox6.Value = "Refinanciado"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(New Unit(3.0, UnitType.Cm), New Unit(0.62416672706604, UnitType.Cm))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Size = New Unit(9.0, UnitType.Point)
        Me.TextBox8.Style.Font.Underline = True
        Me.TextBox8.Style.Padding.Right = New Unit(0.10000000149011612, UnitType.Cm)
        Me.TextBox8.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox8.StyleName = ""
        Me.TextBox8.Value = "Total"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New SizeU(New Unit(1.39145827293396, UnitType.Cm), New Unit(0.62416672706604, UnitType.Cm))
        Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Size = New Unit(9.0, UnitType.Point)
        Me.TextBox12.Style.Font.Underline = True
        Me.TextBox12.Style.Padding.Right = New Unit(0.10000000149011612, UnitType.Cm)
        Me.TextBox12.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = "#Vtas"
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New SizeU(New Unit(2.799999713897705, UnitType.Cm), New Unit(0.62416672706604, UnitType.Cm))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Size = New Unit(9.0, UnitType.Point)
        Me.TextBox10.Style.Font.Underline = True
        Me.TextBox10.Style.Padding.Right = New Unit(0.30000001192092896, UnitType.Cm)
        Me.TextBox10.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox10.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox10.StyleName = ""
        Me.TextBox10.Value = " Kms"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New SizeU(New Unit(4.804586410522461, UnitType.Cm), New Unit(0.62416672706604, UnitType.Cm))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Size = New Unit(9.0, UnitType.Point)
        Me.TextBox15.Style.Font.Underline = True
        Me.TextBox15.Style.Padding.Left = New Unit(0.10000000149011612, UnitType.Cm)
        Me.TextBox15.Style.Padding.Right = New Unit(0.0, UnitType.Cm)
        Me.TextBox15.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox15.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = "Vehículo"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New SizeU(New Unit(1.7999999523162842, UnitType.Cm), New Unit(0.62416672706604, UnitType.Cm))
        Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.Font.Size = New Unit(9.0, UnitType.Point)
        Me.TextBox17.Style.Font.Underline = True
        Me.TextBox17.Style.Padding.Right = New Unit(0.10000000149011612, UnitType.Cm)
        Me.TextBox17.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox17.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox17.StyleName = ""
        Me.TextBox17.Value = "Indice"
        Me.TextBox13.Location = New PointU(New Unit(1.0000003576278687, UnitType.Cm), New Unit(2.1999998092651367, UnitType.Cm))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New SizeU(New Unit(7.899999618530273, UnitType.Cm), New Unit(0.9999997019767761, UnitType.Cm))
        Me.TextBox13.Style.Font.Bold = False
        Me.TextBox13.Style.Font.Italic = False
        Me.TextBox13.Style.Font.Size = New Unit(6.0, UnitType.Point)
        Me.TextBox13.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox13.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox13.Value = "* El código del vehículo se relaciona con el número de depósito" & vbCrLf & "* #Vtas: Cantidad Ventas" & vbCrLf & "* Total: Total de ventas" & vbCrLf & "* Indice: Utilidad por kilómetro (""Total"" DIVIDIDO ""kms"")"
        Me.pageFooterSection1.Height = New Unit(0.800000011920929, UnitType.Cm)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox31})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.TextBox31.Location = New PointU(New Unit(0.0, UnitType.Cm), New Unit(0.0, UnitType.Cm))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New SizeU(New Unit(20.799898147583008, UnitType.Cm), New Unit(0.5000001788139343, UnitType.Cm))
        Me.TextBox31.Style.Font.Size = New Unit(8.0, UnitType.Point)
        Me.TextBox31.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox31.Value = "= ""Página : ""  + PageNumber + "" de "" + PageCount"
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Unit(0.10000000149011612, UnitType.Cm)
        Me.PageSettings.Margins.Left = New Unit(0.10000000149011612, UnitType.Cm)
        Me.PageSettings.Margins.Right = New Unit(0.10000000149011612, UnitType.Cm)
        Me.PageSettings.Margins.Top = New Unit(0.10000000149011612, UnitType.Cm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        ReportParameter1.AllowBlank = False
        ReportParameter1.Name = "OrdenarPor"
        ReportParameter1.Text = "Ordenar por"
        ReportParameter1.Visible = True
        ReportParameter2.AllowBlank = False
        ReportParameter2.Name = "Criterio"
        ReportParameter2.Text = "Criterio"
        ReportParameter2.Visible = True
        Me.ReportParameters.Add(ReportParameter1)
        Me.ReportParameters.Add(ReportParameter2)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Unit(20.799999237060547, UnitType.Cm)
        Me.Name = "rptVentasYKmsPorVendedores"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents tbxFechas As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents tbxImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtReporte As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
End Class
