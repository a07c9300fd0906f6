Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Class rptResumenReposiciones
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
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim ReportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim ReportParameter2 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.txtEntidad = New Telerik.Reporting.TextBox()
        Me.txtFechas = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbReposicion = New Telerik.Reporting.Crosstab()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox54
        '
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New SizeU(New Unit(0.21166665852069855R, UnitType.Cm), New Unit(0.6000000834465027R, UnitType.Cm))
        Me.TextBox54.Value = ""
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New SizeU(New Unit(18.404199600219727R, UnitType.Cm), New Unit(0.5555002093315125R, UnitType.Cm))
        Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox20.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox20.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox20.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = "=vDepositoRef"
        '
        'TextBox64
        '
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New SizeU(New Unit(0.22949184477329254R, UnitType.Cm), New Unit(0.5555002093315125R, UnitType.Cm))
        Me.TextBox64.StyleName = ""
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New SizeU(New Unit(18.404199600219727R, UnitType.Cm), New Unit(0.5343326330184937R, UnitType.Cm))
        Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox26.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox26.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox26.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox26.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox26.StyleName = ""
        Me.TextBox26.Value = "=TipoMovimiento"
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New SizeU(New Unit(2.389530897140503R, UnitType.Cm), New Unit(0.2116667628288269R, UnitType.Cm))
        Me.TextBox10.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox10.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox10.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox10.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox10.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox10.StyleName = ""
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New SizeU(New Unit(6.083563804626465R, UnitType.Cm), New Unit(0.2116667628288269R, UnitType.Cm))
        Me.TextBox9.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox9.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox9.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox9.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(New Unit(1.778288722038269R, UnitType.Cm), New Unit(0.2116667628288269R, UnitType.Cm))
        Me.TextBox8.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox8.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox8.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox8.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox8.StyleName = ""
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(New Unit(0.9750677347183228R, UnitType.Cm), New Unit(0.2116667628288269R, UnitType.Cm))
        Me.TextBox7.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox7.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox7.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox7.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox7.StyleName = ""
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(New Unit(2.659824848175049R, UnitType.Cm), New Unit(0.2116667628288269R, UnitType.Cm))
        Me.TextBox6.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox6.StyleName = ""
        '
        'TextBox79
        '
        Me.TextBox79.Format = "{0:C2}"
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New SizeU(New Unit(2.3895316123962402R, UnitType.Cm), New Unit(0.44999969005584717R, UnitType.Cm))
        Me.TextBox79.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox79.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox79.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox79.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox79.Style.LineStyle = LineStyle.Solid
        Me.TextBox79.Style.LineWidth = New Unit(1.0R, UnitType.Point)
        Me.TextBox79.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox79.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox79.StyleName = ""
        Me.TextBox79.Value = "=Precio * Sum(cantidad)"
        '
        'TextBox78
        '
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New SizeU(New Unit(6.083563804626465R, UnitType.Cm), New Unit(0.44999969005584717R, UnitType.Cm))
        Me.TextBox78.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox78.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox78.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox78.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox78.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox78.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox78.Style.LineStyle = LineStyle.Solid
        Me.TextBox78.Style.LineWidth = New Unit(1.0R, UnitType.Point)
        Me.TextBox78.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox78.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox78.StyleName = ""
        Me.TextBox78.Value = "=vProducto"
        '
        'TextBox77
        '
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New SizeU(New Unit(1.7782883644104004R, UnitType.Cm), New Unit(0.44999969005584717R, UnitType.Cm))
        Me.TextBox77.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox77.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox77.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox77.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox77.Style.LineStyle = LineStyle.Solid
        Me.TextBox77.Style.LineWidth = New Unit(1.0R, UnitType.Point)
        Me.TextBox77.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox77.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox77.StyleName = ""
        Me.TextBox77.Value = "=cod_bar"
        '
        'TextBox76
        '
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New SizeU(New Unit(0.9750679731369019R, UnitType.Cm), New Unit(0.44999969005584717R, UnitType.Cm))
        Me.TextBox76.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox76.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox76.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox76.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox76.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox76.Style.LineStyle = LineStyle.Solid
        Me.TextBox76.Style.LineWidth = New Unit(1.0R, UnitType.Point)
        Me.TextBox76.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox76.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox76.StyleName = ""
        Me.TextBox76.Value = "= Sum(cantidad)"
        '
        'TextBox83
        '
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New SizeU(New Unit(2.3895316123962402R, UnitType.Cm), New Unit(0.21166670322418213R, UnitType.Cm))
        Me.TextBox83.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox83.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox83.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox83.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox83.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox83.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox83.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox83.StyleName = ""
        '
        'TextBox82
        '
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New SizeU(New Unit(6.083563804626465R, UnitType.Cm), New Unit(0.2116667628288269R, UnitType.Cm))
        Me.TextBox82.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox82.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox82.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox82.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox82.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox82.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox82.StyleName = ""
        '
        'TextBox81
        '
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New SizeU(New Unit(1.7782883644104004R, UnitType.Cm), New Unit(0.21166670322418213R, UnitType.Cm))
        Me.TextBox81.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox81.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox81.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox81.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox81.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox81.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox81.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox81.StyleName = ""
        '
        'TextBox80
        '
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New SizeU(New Unit(0.9750679731369019R, UnitType.Cm), New Unit(0.21166670322418213R, UnitType.Cm))
        Me.TextBox80.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox80.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox80.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox80.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox80.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox80.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox80.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox80.StyleName = ""
        '
        'TextBox75
        '
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New SizeU(New Unit(2.659824848175049R, UnitType.Cm), New Unit(0.6616664528846741R, UnitType.Cm))
        Me.TextBox75.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox75.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox75.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox75.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox75.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox75.Style.VerticalAlign = VerticalAlign.Top
        Me.TextBox75.StyleName = ""
        Me.TextBox75.Value = "=num_remito"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(New Unit(4.517923831939697R, UnitType.Cm), New Unit(0.873333215713501R, UnitType.Cm))
        Me.TextBox1.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox1.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox1.StyleName = ""
        Me.TextBox1.Value = "=vOtroDeposito"
        '
        'TextBox89
        '
        Me.TextBox89.Format = "{0:C2}"
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New SizeU(New Unit(2.3895316123962402R, UnitType.Cm), New Unit(0.7036664485931396R, UnitType.Cm))
        Me.TextBox89.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox89.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox89.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox89.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox89.StyleName = ""
        Me.TextBox89.Value = "=sum(cantidad*Precio)"
        '
        'TextBox88
        '
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New SizeU(New Unit(6.083563804626465R, UnitType.Cm), New Unit(0.7036663889884949R, UnitType.Cm))
        Me.TextBox88.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox88.Style.Font.Bold = True
        Me.TextBox88.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox88.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox88.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox88.StyleName = ""
        Me.TextBox88.Value = "Total: "
        '
        'TextBox87
        '
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New SizeU(New Unit(1.7782883644104004R, UnitType.Cm), New Unit(0.7036664485931396R, UnitType.Cm))
        Me.TextBox87.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox87.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox87.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox87.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox87.StyleName = ""
        '
        'TextBox86
        '
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New SizeU(New Unit(0.9750679731369019R, UnitType.Cm), New Unit(0.7036664485931396R, UnitType.Cm))
        Me.TextBox86.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox86.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox86.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox86.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox86.StyleName = ""
        Me.TextBox86.Value = "= Sum(cantidad)"
        '
        'TextBox85
        '
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New SizeU(New Unit(2.659824848175049R, UnitType.Cm), New Unit(0.7036664485931396R, UnitType.Cm))
        Me.TextBox85.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox85.Style.Font.Bold = True
        Me.TextBox85.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox85.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox85.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox85.StyleName = ""
        Me.TextBox85.Value = "Total Productos:"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(New Unit(4.517923831939697R, UnitType.Cm), New Unit(0.7036664485931396R, UnitType.Cm))
        Me.TextBox4.Style.BorderStyle.Default = BorderType.Dashed
        Me.TextBox4.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.TextBox4.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox4.StyleName = ""
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New SizeU(New Unit(0.22949182987213135R, UnitType.Cm), New Unit(2.111332416534424R, UnitType.Cm))
        Me.TextBox66.StyleName = ""
        Me.TextBox66.Value = ""
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New SizeU(New Unit(0.22949151694774628R, UnitType.Cm), New Unit(2.666832447052002R, UnitType.Cm))
        Me.TextBox63.StyleName = ""
        Me.TextBox63.Value = ""
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = New Unit(3.0999999046325684R, UnitType.Cm)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion, Me.txtEntidad, Me.txtFechas, Me.picLogoEmpresa, Me.TextBox3})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtImpresion
        '
        Me.txtImpresion.Format = "{0:d}"
        Me.txtImpresion.Location = New PointU(New Unit(12.5R, UnitType.Cm), New Unit(9.996159496949986E-05R, UnitType.Cm))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New SizeU(New Unit(6.392877578735352R, UnitType.Cm), New Unit(0.40000003576278687R, UnitType.Cm))
        Me.txtImpresion.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.txtImpresion.Style.Padding.Left = New Unit(0.0R, UnitType.Cm)
        Me.txtImpresion.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.txtImpresion.Style.TextAlign = HorizontalAlign.Left
        Me.txtImpresion.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtImpresion.Value = ""
        '
        'txtEntidad
        '
        Me.txtEntidad.Location = New PointU(New Unit(12.5R, UnitType.Cm), New Unit(0.5998001098632812R, UnitType.Cm))
        Me.txtEntidad.Name = "txtEntidad"
        Me.txtEntidad.Size = New SizeU(New Unit(6.370605945587158R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.txtEntidad.Style.Font.Bold = False
        Me.txtEntidad.Style.Font.Size = New Unit(9.0R, UnitType.Point)
        Me.txtEntidad.Style.Padding.Left = New Unit(0.0R, UnitType.Cm)
        Me.txtEntidad.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.txtEntidad.Style.TextAlign = HorizontalAlign.Left
        Me.txtEntidad.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtEntidad.Style.Visible = True
        Me.txtEntidad.Value = ""
        '
        'txtFechas
        '
        Me.txtFechas.Format = "{0:d}"
        Me.txtFechas.Location = New PointU(New Unit(6.629395961761475R, UnitType.Cm), New Unit(2.4000000953674316R, UnitType.Cm))
        Me.txtFechas.Name = "txtFechas"
        Me.txtFechas.Size = New SizeU(New Unit(10.694646835327148R, UnitType.Cm), New Unit(0.40000003576278687R, UnitType.Cm))
        Me.txtFechas.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.txtFechas.Style.Padding.Left = New Unit(0.0R, UnitType.Cm)
        Me.txtFechas.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.txtFechas.Style.TextAlign = HorizontalAlign.Left
        Me.txtFechas.Value = ""
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New PointU(New Unit(0.239210844039917R, UnitType.Cm), New Unit(0.20000006258487701R, UnitType.Cm))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New SizeU(New Unit(6.0R, UnitType.Cm), New Unit(2.6000001430511475R, UnitType.Cm))
        Me.picLogoEmpresa.Sizing = ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = BorderType.Dashed
        Me.picLogoEmpresa.Style.Padding.Bottom = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Left = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Right = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Top = New Unit(0.20000000298023224R, UnitType.Cm)
        '
        'TextBox3
        '
        Me.TextBox3.Location = New PointU(New Unit(6.629395961761475R, UnitType.Cm), New Unit(1.3000000715255737R, UnitType.Cm))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New SizeU(New Unit(10.694649696350098R, UnitType.Cm), New Unit(0.5999999046325684R, UnitType.Cm))
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Italic = True
        Me.TextBox3.Style.Font.Name = "Courier New"
        Me.TextBox3.Style.Font.Size = New Unit(15.0R, UnitType.Point)
        Me.TextBox3.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox3.Value = "Resumen de Remitos"
        '
        'detail
        '
        Me.detail.Height = New Unit(3.5573322772979736R, UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbReposicion})
        Me.detail.Name = "detail"
        '
        'ctbReposicion
        '
        Me.ctbReposicion.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(0.21166665852069855R, UnitType.Cm)))
        Me.ctbReposicion.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.5555002093315125R, UnitType.Cm)))
        Me.ctbReposicion.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.5343326330184937R, UnitType.Cm)))
        Me.ctbReposicion.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.2116667628288269R, UnitType.Cm)))
        Me.ctbReposicion.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.44999974966049194R, UnitType.Cm)))
        Me.ctbReposicion.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.2116667628288269R, UnitType.Cm)))
        Me.ctbReposicion.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.7036664485931396R, UnitType.Cm)))
        Me.ctbReposicion.Body.SetCellContent(3, 0, Me.TextBox48)
        Me.ctbReposicion.Body.SetCellContent(1, 0, Me.TextBox49)
        Me.ctbReposicion.Body.SetCellContent(0, 0, Me.TextBox50)
        Me.ctbReposicion.Body.SetCellContent(5, 0, Me.TextBox52)
        Me.ctbReposicion.Body.SetCellContent(4, 0, Me.TextBox53)
        Me.ctbReposicion.Body.SetCellContent(2, 0, Me.TextBox14)
        TableGroup1.Name = "ColumnGroup"
        TableGroup1.ReportItem = Me.TextBox54
        Me.ctbReposicion.ColumnGroups.Add(TableGroup1)
        Me.ctbReposicion.ColumnHeadersPrintOnEveryPage = True
        Me.ctbReposicion.Corner.SetCellContent(0, 1, Me.TextBox55)
        Me.ctbReposicion.Corner.SetCellContent(0, 3, Me.TextBox57)
        Me.ctbReposicion.Corner.SetCellContent(0, 6, Me.TextBox58)
        Me.ctbReposicion.Corner.SetCellContent(0, 7, Me.TextBox59)
        Me.ctbReposicion.Corner.SetCellContent(0, 0, Me.TextBox60)
        Me.ctbReposicion.Corner.SetCellContent(0, 4, Me.TextBox61)
        Me.ctbReposicion.Corner.SetCellContent(0, 5, Me.TextBox62)
        Me.ctbReposicion.Corner.SetCellContent(0, 2, Me.TextBox5)
        Me.ctbReposicion.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=TipoMovimiento", Telerik.Reporting.FilterOperator.In, "=Parameters.parTipoMovimiento.Value"), New Telerik.Reporting.Filter("=otro_sector_id", Telerik.Reporting.FilterOperator.In, "=Parameters.parSector.Value")})
        Me.ctbReposicion.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox52, Me.TextBox53, Me.TextBox14, Me.TextBox54, Me.TextBox55, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox5, Me.TextBox63, Me.TextBox64, Me.TextBox20, Me.TextBox66, Me.TextBox26, Me.TextBox1, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.TextBox83, Me.TextBox4, Me.TextBox85, Me.TextBox86, Me.TextBox87, Me.TextBox88, Me.TextBox89})
        Me.ctbReposicion.KeepTogether = False
        Me.ctbReposicion.Location = New PointU(New Unit(0.0R, UnitType.Cm), New Unit(0.10000003129243851R, UnitType.Cm))
        Me.ctbReposicion.Name = "ctbReposicion"
        TableGroup6.Name = "Group9"
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.Name = "Group6"
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Name = "Group39"
        TableGroup4.ReportItem = Me.TextBox20
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.Name = "Group4"
        TableGroup3.ReportItem = Me.TextBox64
        TableGroup10.Name = "Group8"
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.Name = "Group7"
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Name = "Group45"
        TableGroup8.ReportItem = Me.TextBox26
        TableGroup18.Name = "Group19"
        TableGroup17.ChildGroups.Add(TableGroup18)
        TableGroup17.Name = "Group18"
        TableGroup16.ChildGroups.Add(TableGroup17)
        TableGroup16.Name = "Group17"
        TableGroup16.ReportItem = Me.TextBox10
        TableGroup15.ChildGroups.Add(TableGroup16)
        TableGroup15.Name = "Group16"
        TableGroup15.ReportItem = Me.TextBox9
        TableGroup14.ChildGroups.Add(TableGroup15)
        TableGroup14.Name = "Group15"
        TableGroup14.ReportItem = Me.TextBox8
        TableGroup13.ChildGroups.Add(TableGroup14)
        TableGroup13.Name = "Group14"
        TableGroup13.ReportItem = Me.TextBox7
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup12.Name = "Group12"
        TableGroup12.ReportItem = Me.TextBox6
        TableGroup25.Name = "Group1"
        TableGroup24.ChildGroups.Add(TableGroup25)
        TableGroup24.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=TipoMovimiento")})
        TableGroup24.Name = "RowGroup"
        TableGroup23.ChildGroups.Add(TableGroup24)
        TableGroup23.Name = "Group2"
        TableGroup23.ReportItem = Me.TextBox79
        TableGroup22.ChildGroups.Add(TableGroup23)
        TableGroup22.Name = "Group10"
        TableGroup22.ReportItem = Me.TextBox78
        TableGroup21.ChildGroups.Add(TableGroup22)
        TableGroup21.Name = "Group11"
        TableGroup21.ReportItem = Me.TextBox77
        TableGroup20.ChildGroups.Add(TableGroup21)
        TableGroup20.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=producto_id")})
        TableGroup20.Name = "RowGroup4"
        TableGroup20.ReportItem = Me.TextBox76
        TableGroup20.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=vProducto", Telerik.Reporting.SortDirection.Asc)})
        TableGroup31.Name = "Group33"
        TableGroup30.ChildGroups.Add(TableGroup31)
        TableGroup30.Name = "Group32"
        TableGroup29.ChildGroups.Add(TableGroup30)
        TableGroup29.Name = "Group31"
        TableGroup29.ReportItem = Me.TextBox83
        TableGroup28.ChildGroups.Add(TableGroup29)
        TableGroup28.Name = "Group30"
        TableGroup28.ReportItem = Me.TextBox82
        TableGroup27.ChildGroups.Add(TableGroup28)
        TableGroup27.Name = "Group29"
        TableGroup27.ReportItem = Me.TextBox81
        TableGroup26.ChildGroups.Add(TableGroup27)
        TableGroup26.Name = "Group28"
        TableGroup26.ReportItem = Me.TextBox80
        TableGroup19.ChildGroups.Add(TableGroup20)
        TableGroup19.ChildGroups.Add(TableGroup26)
        TableGroup19.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=remito_id")})
        TableGroup19.Name = "grpRemito"
        TableGroup19.ReportItem = Me.TextBox75
        TableGroup19.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=num_remito", Telerik.Reporting.SortDirection.Asc)})
        TableGroup11.ChildGroups.Add(TableGroup12)
        TableGroup11.ChildGroups.Add(TableGroup19)
        TableGroup11.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=vOtroDeposito")})
        TableGroup11.Name = "vOtroDeposito"
        TableGroup11.ReportItem = Me.TextBox1
        TableGroup11.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=vOtroDeposito", Telerik.Reporting.SortDirection.Asc)})
        TableGroup39.Name = "Group27"
        TableGroup38.ChildGroups.Add(TableGroup39)
        TableGroup38.Name = "Group26"
        TableGroup37.ChildGroups.Add(TableGroup38)
        TableGroup37.Name = "Group25"
        TableGroup37.ReportItem = Me.TextBox89
        TableGroup36.ChildGroups.Add(TableGroup37)
        TableGroup36.Name = "Group24"
        TableGroup36.ReportItem = Me.TextBox88
        TableGroup35.ChildGroups.Add(TableGroup36)
        TableGroup35.Name = "Group23"
        TableGroup35.ReportItem = Me.TextBox87
        TableGroup34.ChildGroups.Add(TableGroup35)
        TableGroup34.Name = "Group22"
        TableGroup34.ReportItem = Me.TextBox86
        TableGroup33.ChildGroups.Add(TableGroup34)
        TableGroup33.Name = "Group21"
        TableGroup33.ReportItem = Me.TextBox85
        TableGroup32.ChildGroups.Add(TableGroup33)
        TableGroup32.Name = "Group13"
        TableGroup32.ReportItem = Me.TextBox4
        TableGroup7.ChildGroups.Add(TableGroup8)
        TableGroup7.ChildGroups.Add(TableGroup11)
        TableGroup7.ChildGroups.Add(TableGroup32)
        TableGroup7.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=TipoMovimiento")})
        TableGroup7.GroupKeepTogether = True
        TableGroup7.Name = "grpMovimiento"
        TableGroup7.ReportItem = Me.TextBox66
        TableGroup7.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=TipoMovimiento", Telerik.Reporting.SortDirection.Asc)})
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.ChildGroups.Add(TableGroup7)
        TableGroup2.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=depositoRef_id")})
        TableGroup2.GroupKeepTogether = True
        TableGroup2.Name = "depositoRef_id"
        TableGroup2.ReportItem = Me.TextBox63
        TableGroup2.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=depositoRef_id", Telerik.Reporting.SortDirection.Asc)})
        Me.ctbReposicion.RowGroups.Add(TableGroup2)
        Me.ctbReposicion.RowHeadersPrintOnEveryPage = False
        Me.ctbReposicion.Size = New SizeU(New Unit(19.07485008239746R, UnitType.Cm), New Unit(3.2668325901031494R, UnitType.Cm))
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New SizeU(New Unit(0.21166665852069855R, UnitType.Cm), New Unit(0.44999969005584717R, UnitType.Cm))
        Me.TextBox48.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox48.Value = ""
        '
        'TextBox49
        '
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New SizeU(New Unit(0.21166665852069855R, UnitType.Cm), New Unit(0.5343326330184937R, UnitType.Cm))
        Me.TextBox49.Style.Font.Bold = True
        Me.TextBox49.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox49.StyleName = ""
        '
        'TextBox50
        '
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New SizeU(New Unit(0.21166665852069855R, UnitType.Cm), New Unit(0.5555002093315125R, UnitType.Cm))
        Me.TextBox50.Style.Font.Bold = True
        Me.TextBox50.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox50.StyleName = ""
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New SizeU(New Unit(0.21166665852069855R, UnitType.Cm), New Unit(0.7036664485931396R, UnitType.Cm))
        Me.TextBox52.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox52.StyleName = ""
        '
        'TextBox53
        '
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New SizeU(New Unit(0.21166665852069855R, UnitType.Cm), New Unit(0.21166670322418213R, UnitType.Cm))
        Me.TextBox53.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox53.StyleName = ""
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New SizeU(New Unit(0.21166665852069855R, UnitType.Cm), New Unit(0.2116667628288269R, UnitType.Cm))
        Me.TextBox14.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox14.StyleName = ""
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New SizeU(New Unit(0.22949184477329254R, UnitType.Cm), New Unit(0.6000000834465027R, UnitType.Cm))
        Me.TextBox55.StyleName = ""
        Me.TextBox55.Value = ""
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New SizeU(New Unit(2.659824848175049R, UnitType.Cm), New Unit(0.6000000834465027R, UnitType.Cm))
        Me.TextBox57.Style.BorderStyle.Default = BorderType.Groove
        Me.TextBox57.Style.Font.Bold = True
        Me.TextBox57.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox57.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox57.StyleName = ""
        Me.TextBox57.Value = "Remito"
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New SizeU(New Unit(6.083563804626465R, UnitType.Cm), New Unit(0.6000000834465027R, UnitType.Cm))
        Me.TextBox58.Style.BorderStyle.Default = BorderType.Groove
        Me.TextBox58.Style.Font.Bold = True
        Me.TextBox58.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox58.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox58.StyleName = ""
        Me.TextBox58.Value = "Producto"
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New SizeU(New Unit(2.3895316123962402R, UnitType.Cm), New Unit(0.6000000834465027R, UnitType.Cm))
        Me.TextBox59.Style.BorderStyle.Default = BorderType.Groove
        Me.TextBox59.Style.Font.Bold = True
        Me.TextBox59.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox59.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox59.StyleName = ""
        Me.TextBox59.Value = "Precio"
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New SizeU(New Unit(0.22949151694774628R, UnitType.Cm), New Unit(0.6000000834465027R, UnitType.Cm))
        Me.TextBox60.StyleName = ""
        Me.TextBox60.Value = ""
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New SizeU(New Unit(0.9750679731369019R, UnitType.Cm), New Unit(0.6000000834465027R, UnitType.Cm))
        Me.TextBox61.Style.BorderStyle.Default = BorderType.Groove
        Me.TextBox61.Style.Font.Bold = True
        Me.TextBox61.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox61.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox61.StyleName = ""
        Me.TextBox61.Value = "Cant."
        '
        'TextBox62
        '
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New SizeU(New Unit(1.7782883644104004R, UnitType.Cm), New Unit(0.6000000834465027R, UnitType.Cm))
        Me.TextBox62.Style.BorderStyle.Default = BorderType.Groove
        Me.TextBox62.Style.Font.Bold = True
        Me.TextBox62.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox62.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox62.StyleName = ""
        Me.TextBox62.Value = "Cod.Barras"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(New Unit(4.517923831939697R, UnitType.Cm), New Unit(0.6000000834465027R, UnitType.Cm))
        Me.TextBox5.Style.BorderStyle.Default = BorderType.Groove
        Me.TextBox5.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox5.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox5.StyleName = ""
        Me.TextBox5.Value = "Deposito"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = New Unit(3.0998995304107666R, UnitType.Cm)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox2})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New PointU(New Unit(8.800000190734863R, UnitType.Cm), New Unit(0.5027083158493042R, UnitType.Cm))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New SizeU(New Unit(3.2999980449676514R, UnitType.Cm), New Unit(0.3999989926815033R, UnitType.Cm))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox11.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox11.Value = "Apellido y Nombre: "
        '
        'TextBox12
        '
        Me.TextBox12.Location = New PointU(New Unit(11.207708358764648R, UnitType.Cm), New Unit(1.0054166316986084R, UnitType.Cm))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New SizeU(New Unit(0.8994954824447632R, UnitType.Cm), New Unit(0.3999989926815033R, UnitType.Cm))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox12.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox12.Value = "DNI: "
        '
        'TextBox13
        '
        Me.TextBox13.Location = New PointU(New Unit(12.300000190734863R, UnitType.Cm), New Unit(1.7999999523162842R, UnitType.Cm))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New SizeU(New Unit(6.389174461364746R, UnitType.Cm), New Unit(0.39999979734420776R, UnitType.Cm))
        Me.TextBox13.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox13.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox13.Value = "Firma - Recibi Conforme "
        '
        'TextBox2
        '
        Me.TextBox2.Location = New PointU(New Unit(0.239210844039917R, UnitType.Cm), New Unit(1.7999999523162842R, UnitType.Cm))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(New Unit(6.976589679718018R, UnitType.Cm), New Unit(0.39999979734420776R, UnitType.Cm))
        Me.TextBox2.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox2.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox2.Value = "Verificado por"
        '
        'rptResumenReposiciones
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.ReportFooterSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Unit(1.0R, UnitType.Cm)
        Me.PageSettings.Margins.Left = New Unit(1.0R, UnitType.Cm)
        Me.PageSettings.Margins.Right = New Unit(1.0R, UnitType.Cm)
        Me.PageSettings.Margins.Top = New Unit(1.0R, UnitType.Cm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        ReportParameter1.AutoRefresh = True
        ReportParameter1.MultiValue = True
        ReportParameter1.Name = "parTipoMovimiento"
        ReportParameter1.Text = "Tipo de Movimientos"
        ReportParameter1.Visible = True
        ReportParameter2.AutoRefresh = True
        ReportParameter2.MultiValue = True
        ReportParameter2.Name = "parSector"
        ReportParameter2.Text = "Sector"
        ReportParameter2.Visible = True
        Me.ReportParameters.Add(ReportParameter1)
        Me.ReportParameters.Add(ReportParameter2)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Unit(18.99881362915039R, UnitType.Cm)
        Me.Name = "rptResumenReposiciones"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents txtEntidad As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents ctbReposicion As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
End Class
