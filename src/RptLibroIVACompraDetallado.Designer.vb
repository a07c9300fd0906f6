Imports Telerik.Reporting.Drawing

Partial Class RptLibroIVACompraDetallado
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents ctbLibroIva As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox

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
        Dim ReportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbLibroIva = New Telerik.Reporting.Crosstab()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtFechas = New Telerik.Reporting.TextBox()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New SizeU(New Unit(1.7999998331069946R, UnitType.Cm), New Unit(1.0R, UnitType.Cm))
        Me.TextBox21.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox21.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox21.StyleName = ""
        Me.TextBox21.Value = "Exento"
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New SizeU(New Unit(1.7999999523162842R, UnitType.Cm), New Unit(1.0R, UnitType.Cm))
        Me.TextBox35.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox35.Style.Font.Bold = True
        Me.TextBox35.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox35.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox35.StyleName = ""
        Me.TextBox35.Value = "Impuestos"
        '
        'TextBox12
        '
        Me.TextBox12.Format = "{0:N2}"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New SizeU(New Unit(1.7999988794326782R, UnitType.Cm), New Unit(0.3499999940395355R, UnitType.Cm))
        Me.TextBox12.Style.BorderStyle.Bottom = BorderType.None
        Me.TextBox12.Style.BorderStyle.Default = BorderType.None
        Me.TextBox12.Style.BorderStyle.Left = BorderType.None
        Me.TextBox12.Style.BorderStyle.Right = BorderType.None
        Me.TextBox12.Style.BorderStyle.Top = BorderType.None
        Me.TextBox12.Style.BorderWidth.Bottom = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox12.Style.BorderWidth.Default = New Unit(1.0R, UnitType.Point)
        Me.TextBox12.Style.Font.Bold = False
        Me.TextBox12.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox12.Style.Padding.Top = New Unit(0.05000000074505806R, UnitType.Cm)
        Me.TextBox12.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = VerticalAlign.Top
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = "=sum(neto)"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(New Unit(2.211660146713257R, UnitType.Cm), New Unit(0.3499999940395355R, UnitType.Cm))
        Me.TextBox6.Style.BorderStyle.Bottom = BorderType.None
        Me.TextBox6.Style.BorderStyle.Left = BorderType.None
        Me.TextBox6.Style.BorderStyle.Right = BorderType.None
        Me.TextBox6.Style.BorderStyle.Top = BorderType.None
        Me.TextBox6.Style.BorderWidth.Bottom = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox6.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox6.Style.Padding.Top = New Unit(0.05000000074505806R, UnitType.Cm)
        Me.TextBox6.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = VerticalAlign.Top
        Me.TextBox6.StyleName = ""
        Me.TextBox6.Value = "=vCentroCostos"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Format = "{0:d}"
        Me.TextBox4.KeepTogether = True
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(New Unit(3.319999933242798R, UnitType.Cm), New Unit(0.3499999940395355R, UnitType.Cm))
        Me.TextBox4.Style.BorderStyle.Bottom = BorderType.None
        Me.TextBox4.Style.BorderStyle.Default = BorderType.None
        Me.TextBox4.Style.BorderStyle.Left = BorderType.None
        Me.TextBox4.Style.BorderStyle.Right = BorderType.None
        Me.TextBox4.Style.BorderStyle.Top = BorderType.None
        Me.TextBox4.Style.BorderWidth.Bottom = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox4.Style.BorderWidth.Default = New Unit(1.0R, UnitType.Point)
        Me.TextBox4.Style.Font.Size = New Unit(6.0R, UnitType.Point)
        Me.TextBox4.Style.Padding.Top = New Unit(0.050999999046325684R, UnitType.Cm)
        Me.TextBox4.Style.VerticalAlign = VerticalAlign.Top
        Me.TextBox4.Value = "=Cuenta_Descripcion"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(New Unit(1.800002932548523R, UnitType.Cm), New Unit(0.3499999940395355R, UnitType.Cm))
        Me.TextBox7.Style.BorderStyle.Bottom = BorderType.None
        Me.TextBox7.Style.BorderStyle.Left = BorderType.None
        Me.TextBox7.Style.BorderStyle.Right = BorderType.None
        Me.TextBox7.Style.BorderStyle.Top = BorderType.None
        Me.TextBox7.Style.BorderWidth.Bottom = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox7.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox7.Style.Padding.Top = New Unit(0.05000000074505806R, UnitType.Cm)
        Me.TextBox7.Style.VerticalAlign = VerticalAlign.Top
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "=cuil"
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = True
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New SizeU(New Unit(2.7883293628692627R, UnitType.Cm), New Unit(0.3499999940395355R, UnitType.Cm))
        Me.TextBox17.Style.BorderStyle.Bottom = BorderType.None
        Me.TextBox17.Style.BorderStyle.Left = BorderType.None
        Me.TextBox17.Style.BorderStyle.Right = BorderType.None
        Me.TextBox17.Style.BorderStyle.Top = BorderType.None
        Me.TextBox17.Style.BorderWidth.Bottom = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox17.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox17.Style.Padding.Top = New Unit(0.05000000074505806R, UnitType.Cm)
        Me.TextBox17.Style.VerticalAlign = VerticalAlign.Top
        Me.TextBox17.StyleName = ""
        Me.TextBox17.Value = "=vEntidad"
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New SizeU(New Unit(2.499999761581421R, UnitType.Cm), New Unit(0.3499999940395355R, UnitType.Cm))
        Me.TextBox10.Style.BorderStyle.Bottom = BorderType.None
        Me.TextBox10.Style.BorderStyle.Left = BorderType.None
        Me.TextBox10.Style.BorderStyle.Right = BorderType.None
        Me.TextBox10.Style.BorderStyle.Top = BorderType.None
        Me.TextBox10.Style.BorderWidth.Bottom = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox10.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox10.Style.Padding.Top = New Unit(0.05000000074505806R, UnitType.Cm)
        Me.TextBox10.Style.VerticalAlign = VerticalAlign.Top
        Me.TextBox10.StyleName = ""
        Me.TextBox10.Value = "=comprobante"
        '
        'TextBox2
        '
        Me.TextBox2.Format = "{0:d}"
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(New Unit(1.4499999284744263R, UnitType.Cm), New Unit(0.3499999940395355R, UnitType.Cm))
        Me.TextBox2.Style.BorderStyle.Bottom = BorderType.None
        Me.TextBox2.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Right = BorderType.None
        Me.TextBox2.Style.BorderStyle.Top = BorderType.None
        Me.TextBox2.Style.BorderWidth.Bottom = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox2.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox2.Style.Padding.Top = New Unit(0.05000000074505806R, UnitType.Cm)
        Me.TextBox2.Style.VerticalAlign = VerticalAlign.Top
        Me.TextBox2.StyleName = ""
        Me.TextBox2.Value = "=vencimiento"
        '
        'TextBox31
        '
        Me.TextBox31.Format = "{0:N2}"
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New SizeU(New Unit(1.799999475479126R, UnitType.Cm), New Unit(0.3499999940395355R, UnitType.Cm))
        Me.TextBox31.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Left = BorderType.None
        Me.TextBox31.Style.BorderStyle.Right = BorderType.None
        Me.TextBox31.Style.BorderWidth.Bottom = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox31.Style.Font.Bold = True
        Me.TextBox31.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox31.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox31.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox31.StyleName = ""
        Me.TextBox31.Value = "=sum(neto)"
        '
        'TextBox26
        '
        Me.TextBox26.Format = "{0:N2}"
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New SizeU(New Unit(2.211660146713257R, UnitType.Cm), New Unit(0.3499999940395355R, UnitType.Cm))
        Me.TextBox26.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Left = BorderType.None
        Me.TextBox26.Style.BorderStyle.Right = BorderType.None
        Me.TextBox26.Style.BorderWidth.Bottom = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox26.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox26.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox26.StyleName = ""
        Me.TextBox26.Value = "=sum(neto+exento+impuesto)"
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New SizeU(New Unit(3.319999933242798R, UnitType.Cm), New Unit(0.3499999940395355R, UnitType.Cm))
        Me.TextBox30.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Left = BorderType.None
        Me.TextBox30.Style.BorderStyle.Right = BorderType.None
        Me.TextBox30.Style.BorderWidth.Bottom = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox30.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox30.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox30.StyleName = ""
        Me.TextBox30.Value = "Total"
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New SizeU(New Unit(1.799999475479126R, UnitType.Cm), New Unit(0.3499999940395355R, UnitType.Cm))
        Me.TextBox29.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Left = BorderType.None
        Me.TextBox29.Style.BorderStyle.Right = BorderType.None
        Me.TextBox29.Style.BorderWidth.Bottom = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox29.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox29.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox29.StyleName = ""
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New SizeU(New Unit(2.7883293628692627R, UnitType.Cm), New Unit(0.3499999940395355R, UnitType.Cm))
        Me.TextBox28.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Left = BorderType.None
        Me.TextBox28.Style.BorderStyle.Right = BorderType.None
        Me.TextBox28.Style.BorderWidth.Bottom = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox28.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox28.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox28.StyleName = ""
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New SizeU(New Unit(2.4999992847442627R, UnitType.Cm), New Unit(0.3499999940395355R, UnitType.Cm))
        Me.TextBox27.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Left = BorderType.None
        Me.TextBox27.Style.BorderStyle.Right = BorderType.None
        Me.TextBox27.Style.BorderWidth.Bottom = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox27.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox27.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox27.StyleName = ""
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(New Unit(1.4499999284744263R, UnitType.Cm), New Unit(0.3499999940395355R, UnitType.Cm))
        Me.TextBox5.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Right = BorderType.None
        Me.TextBox5.Style.BorderWidth.Bottom = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox5.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox5.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox5.StyleName = ""
        '
        'TextBox19
        '
        Me.TextBox19.Format = "{0:N2}"
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New SizeU(New Unit(1.7999998331069946R, UnitType.Cm), New Unit(0.5999999642372131R, UnitType.Cm))
        Me.TextBox19.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox19.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox19.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox19.StyleName = ""
        Me.TextBox19.Value = "=sum(neto)"
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New SizeU(New Unit(2.211660146713257R, UnitType.Cm), New Unit(0.600000262260437R, UnitType.Cm))
        Me.TextBox33.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Left = BorderType.None
        Me.TextBox33.Style.Font.Bold = True
        Me.TextBox33.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox33.Style.Padding.Right = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.TextBox33.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox33.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox33.StyleName = ""
        Me.TextBox33.Value = ""
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New SizeU(New Unit(3.319999933242798R, UnitType.Cm), New Unit(0.600000262260437R, UnitType.Cm))
        Me.TextBox14.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Left = BorderType.None
        Me.TextBox14.Style.BorderStyle.Right = BorderType.None
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox14.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox14.StyleName = ""
        Me.TextBox14.Value = ""
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New SizeU(New Unit(1.7999999523162842R, UnitType.Cm), New Unit(0.6000001430511475R, UnitType.Cm))
        Me.TextBox9.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Left = BorderType.None
        Me.TextBox9.Style.BorderStyle.Right = BorderType.None
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox9.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New SizeU(New Unit(2.7883293628692627R, UnitType.Cm), New Unit(0.600000262260437R, UnitType.Cm))
        Me.TextBox18.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Left = BorderType.None
        Me.TextBox18.Style.BorderStyle.Right = BorderType.None
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox18.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox18.StyleName = ""
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New SizeU(New Unit(2.5R, UnitType.Cm), New Unit(0.6000001430511475R, UnitType.Cm))
        Me.TextBox11.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Left = BorderType.None
        Me.TextBox11.Style.BorderStyle.Right = BorderType.None
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox11.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New SizeU(New Unit(1.4499999284744263R, UnitType.Cm), New Unit(0.600000262260437R, UnitType.Cm))
        Me.TextBox3.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Right = BorderType.None
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox3.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox3.StyleName = ""
        '
        'detail
        '
        Me.detail.Height = New Unit(2.6999993324279785R, UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbLibroIva})
        Me.detail.Name = "detail"
        '
        'ctbLibroIva
        '
        Me.ctbLibroIva.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(1.7999989986419678R, UnitType.Cm)))
        Me.ctbLibroIva.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(1.7999989986419678R, UnitType.Cm)))
        Me.ctbLibroIva.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.3499999940395355R, UnitType.Cm)))
        Me.ctbLibroIva.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.3499999940395355R, UnitType.Cm)))
        Me.ctbLibroIva.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.600000262260437R, UnitType.Cm)))
        Me.ctbLibroIva.Body.SetCellContent(0, 0, Me.TextBox22)
        Me.ctbLibroIva.Body.SetCellContent(2, 0, Me.TextBox23)
        Me.ctbLibroIva.Body.SetCellContent(1, 0, Me.TextBox32)
        Me.ctbLibroIva.Body.SetCellContent(0, 1, Me.TextBox36)
        Me.ctbLibroIva.Body.SetCellContent(1, 1, Me.TextBox37)
        Me.ctbLibroIva.Body.SetCellContent(2, 1, Me.TextBox38)
        TableGroup1.Name = "Group12"
        TableGroup1.ReportItem = Me.TextBox21
        TableGroup2.Name = "Group25"
        TableGroup2.ReportItem = Me.TextBox35
        Me.ctbLibroIva.ColumnGroups.Add(TableGroup1)
        Me.ctbLibroIva.ColumnGroups.Add(TableGroup2)
        Me.ctbLibroIva.ColumnHeadersPrintOnEveryPage = True
        Me.ctbLibroIva.Corner.SetCellContent(0, 4, Me.TextBox1)
        Me.ctbLibroIva.Corner.SetCellContent(0, 6, Me.TextBox13)
        Me.ctbLibroIva.Corner.SetCellContent(0, 0, Me.TextBox15)
        Me.ctbLibroIva.Corner.SetCellContent(0, 2, Me.TextBox20)
        Me.ctbLibroIva.Corner.SetCellContent(0, 3, Me.TextBox24)
        Me.ctbLibroIva.Corner.SetCellContent(0, 1, Me.TextBox25)
        Me.ctbLibroIva.Corner.SetCellContent(0, 5, Me.TextBox34)
        Me.ctbLibroIva.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox22, Me.TextBox23, Me.TextBox32, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox21, Me.TextBox35, Me.TextBox1, Me.TextBox13, Me.TextBox15, Me.TextBox20, Me.TextBox24, Me.TextBox25, Me.TextBox34, Me.TextBox2, Me.TextBox10, Me.TextBox17, Me.TextBox7, Me.TextBox4, Me.TextBox6, Me.TextBox12, Me.TextBox5, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox26, Me.TextBox31, Me.TextBox3, Me.TextBox11, Me.TextBox18, Me.TextBox9, Me.TextBox14, Me.TextBox33, Me.TextBox19})
        Me.ctbLibroIva.Location = New PointU(New Unit(0.024594752117991447R, UnitType.Cm), New Unit(0.19999989867210388R, UnitType.Cm))
        Me.ctbLibroIva.Name = "ctbLibroIva"
        TableGroup11.Name = "Group4"
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.Name = "Group5"
        TableGroup10.ReportItem = Me.TextBox12
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.Name = "Group22"
        TableGroup9.ReportItem = Me.TextBox6
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=sum(neto+exento+impuesto)", Telerik.Reporting.FilterOperator.NotEqual, "=0")})
        TableGroup8.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=cuenta_id")})
        TableGroup8.Name = "RowGroup"
        TableGroup8.ReportItem = Me.TextBox4
        TableGroup8.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=cuenta_id", Telerik.Reporting.SortDirection.Asc)})
        TableGroup7.ChildGroups.Add(TableGroup8)
        TableGroup7.Name = "Group2"
        TableGroup7.ReportItem = Me.TextBox7
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Name = "Group7"
        TableGroup6.ReportItem = Me.TextBox17
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.Name = "Group3"
        TableGroup5.ReportItem = Me.TextBox10
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Name = "Group1"
        TableGroup4.ReportItem = Me.TextBox2
        TableGroup19.Name = "Group20"
        TableGroup18.ChildGroups.Add(TableGroup19)
        TableGroup18.Name = "Group19"
        TableGroup18.ReportItem = Me.TextBox31
        TableGroup17.ChildGroups.Add(TableGroup18)
        TableGroup17.Name = "Group23"
        TableGroup17.ReportItem = Me.TextBox26
        TableGroup16.ChildGroups.Add(TableGroup17)
        TableGroup16.Name = "Group18"
        TableGroup16.ReportItem = Me.TextBox30
        TableGroup15.ChildGroups.Add(TableGroup16)
        TableGroup15.Name = "Group17"
        TableGroup15.ReportItem = Me.TextBox29
        TableGroup14.ChildGroups.Add(TableGroup15)
        TableGroup14.Name = "Group16"
        TableGroup14.ReportItem = Me.TextBox28
        TableGroup13.ChildGroups.Add(TableGroup14)
        TableGroup13.Name = "Group15"
        TableGroup13.ReportItem = Me.TextBox27
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup12.Name = "Group21"
        TableGroup12.ReportItem = Me.TextBox5
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.ChildGroups.Add(TableGroup12)
        TableGroup3.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=proceso_id")})
        TableGroup3.Name = "proceso_id"
        TableGroup3.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=vencimiento", Telerik.Reporting.SortDirection.Asc)})
        TableGroup27.Name = "Group11"
        TableGroup26.ChildGroups.Add(TableGroup27)
        TableGroup26.Name = "Group10"
        TableGroup26.ReportItem = Me.TextBox19
        TableGroup25.ChildGroups.Add(TableGroup26)
        TableGroup25.Name = "Group24"
        TableGroup25.ReportItem = Me.TextBox33
        TableGroup24.ChildGroups.Add(TableGroup25)
        TableGroup24.Name = "Group6"
        TableGroup24.ReportItem = Me.TextBox14
        TableGroup23.ChildGroups.Add(TableGroup24)
        TableGroup23.Name = "Group13"
        TableGroup23.ReportItem = Me.TextBox9
        TableGroup22.ChildGroups.Add(TableGroup23)
        TableGroup22.Name = "Group9"
        TableGroup22.ReportItem = Me.TextBox18
        TableGroup21.ChildGroups.Add(TableGroup22)
        TableGroup21.Name = "Group14"
        TableGroup21.ReportItem = Me.TextBox11
        TableGroup20.ChildGroups.Add(TableGroup21)
        TableGroup20.Name = "Group8"
        TableGroup20.ReportItem = Me.TextBox3
        Me.ctbLibroIva.RowGroups.Add(TableGroup3)
        Me.ctbLibroIva.RowGroups.Add(TableGroup20)
        Me.ctbLibroIva.Size = New SizeU(New Unit(19.469982147216797R, UnitType.Cm), New Unit(2.3000001907348633R, UnitType.Cm))
        '
        'TextBox22
        '
        Me.TextBox22.Format = "{0:N2}"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New SizeU(New Unit(1.7999988794326782R, UnitType.Cm), New Unit(0.3499999940395355R, UnitType.Cm))
        Me.TextBox22.Style.BorderStyle.Bottom = BorderType.None
        Me.TextBox22.Style.BorderStyle.Default = BorderType.None
        Me.TextBox22.Style.BorderStyle.Left = BorderType.None
        Me.TextBox22.Style.BorderStyle.Right = BorderType.None
        Me.TextBox22.Style.BorderStyle.Top = BorderType.None
        Me.TextBox22.Style.BorderWidth.Bottom = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox22.Style.BorderWidth.Default = New Unit(1.0R, UnitType.Point)
        Me.TextBox22.Style.Font.Bold = False
        Me.TextBox22.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox22.Style.Padding.Top = New Unit(0.05000000074505806R, UnitType.Cm)
        Me.TextBox22.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox22.Style.VerticalAlign = VerticalAlign.Top
        Me.TextBox22.StyleName = ""
        Me.TextBox22.Value = "=sum(exento)"
        '
        'TextBox23
        '
        Me.TextBox23.Format = "{0:N2}"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New SizeU(New Unit(1.7999998331069946R, UnitType.Cm), New Unit(0.6000000238418579R, UnitType.Cm))
        Me.TextBox23.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox23.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox23.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox23.StyleName = ""
        Me.TextBox23.Value = "=sum(exento)"
        '
        'TextBox32
        '
        Me.TextBox32.Format = "{0:N2}"
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New SizeU(New Unit(1.7999991178512573R, UnitType.Cm), New Unit(0.3499999940395355R, UnitType.Cm))
        Me.TextBox32.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Left = BorderType.None
        Me.TextBox32.Style.BorderStyle.Right = BorderType.None
        Me.TextBox32.Style.BorderWidth.Bottom = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox32.Style.Font.Bold = True
        Me.TextBox32.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox32.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox32.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox32.StyleName = ""
        Me.TextBox32.Value = "=sum(exento)"
        '
        'TextBox36
        '
        Me.TextBox36.Format = "{0:N2}"
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New SizeU(New Unit(1.7999988794326782R, UnitType.Cm), New Unit(0.3499999940395355R, UnitType.Cm))
        Me.TextBox36.Style.BorderStyle.Bottom = BorderType.None
        Me.TextBox36.Style.BorderStyle.Left = BorderType.None
        Me.TextBox36.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Top = BorderType.None
        Me.TextBox36.Style.BorderWidth.Bottom = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox36.Style.Font.Bold = False
        Me.TextBox36.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox36.Style.Padding.Top = New Unit(0.05000000074505806R, UnitType.Cm)
        Me.TextBox36.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox36.Style.VerticalAlign = VerticalAlign.Top
        Me.TextBox36.StyleName = ""
        Me.TextBox36.Value = "=sum(impuesto)"
        '
        'TextBox37
        '
        Me.TextBox37.Format = "{0:N2}"
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New SizeU(New Unit(1.7999991178512573R, UnitType.Cm), New Unit(0.3499999940395355R, UnitType.Cm))
        Me.TextBox37.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox37.Style.BorderStyle.Left = BorderType.None
        Me.TextBox37.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox37.Style.BorderWidth.Bottom = New Unit(0.30000001192092896R, UnitType.Point)
        Me.TextBox37.Style.Font.Bold = True
        Me.TextBox37.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox37.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox37.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox37.StyleName = ""
        Me.TextBox37.Value = "=sum(impuesto)"
        '
        'TextBox38
        '
        Me.TextBox38.Format = "{0:N2}"
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New SizeU(New Unit(1.7999999523162842R, UnitType.Cm), New Unit(0.600000262260437R, UnitType.Cm))
        Me.TextBox38.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox38.Style.Font.Bold = True
        Me.TextBox38.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox38.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox38.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox38.StyleName = ""
        Me.TextBox38.Value = "=sum(impuesto)"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(New Unit(3.319999933242798R, UnitType.Cm), New Unit(1.0R, UnitType.Cm))
        Me.TextBox1.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox1.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox1.Value = "Concepto"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New SizeU(New Unit(1.7999998331069946R, UnitType.Cm), New Unit(1.0000001192092896R, UnitType.Cm))
        Me.TextBox13.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox13.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = "Neto"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New SizeU(New Unit(1.4499999284744263R, UnitType.Cm), New Unit(1.0R, UnitType.Cm))
        Me.TextBox15.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox15.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = "Fecha"
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New SizeU(New Unit(2.7883293628692627R, UnitType.Cm), New Unit(1.0R, UnitType.Cm))
        Me.TextBox20.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox20.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = "Proveedor"
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New SizeU(New Unit(1.7999999523162842R, UnitType.Cm), New Unit(1.0R, UnitType.Cm))
        Me.TextBox24.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox24.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox24.StyleName = ""
        Me.TextBox24.Value = "Cuit"
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New SizeU(New Unit(2.5R, UnitType.Cm), New Unit(1.0R, UnitType.Cm))
        Me.TextBox25.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox25.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox25.Value = "Nro Factura"
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New SizeU(New Unit(2.211660146713257R, UnitType.Cm), New Unit(1.0R, UnitType.Cm))
        Me.TextBox34.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox34.Style.Font.Bold = True
        Me.TextBox34.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox34.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox34.StyleName = ""
        Me.TextBox34.Value = "Centro de Costos"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = New Unit(0.7998001575469971R, UnitType.Cm)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New PointU(New Unit(0.00010012308484874666R, UnitType.Cm), New Unit(0.20000030100345612R, UnitType.Cm))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(New Unit(19.497190475463867R, UnitType.Cm), New Unit(0.5000001788139343R, UnitType.Cm))
        Me.TextBox8.Style.Font.Name = "Courier New"
        Me.TextBox8.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.TextBox8.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox8.Value = "= ""Página : ""  + PageNumber + "" de "" + PageCount"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New PointU(New Unit(0.00010012308484874666R, UnitType.Cm), New Unit(0.0R, UnitType.Cm))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New SizeU(New Unit(6.0R, UnitType.Cm), New Unit(2.6000001430511475R, UnitType.Cm))
        Me.picLogoEmpresa.Sizing = ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Left = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Right = New Unit(0.20000000298023224R, UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Top = New Unit(0.20000000298023224R, UnitType.Cm)
        '
        'TextBox16
        '
        Me.TextBox16.Location = New PointU(New Unit(6.000300407409668R, UnitType.Cm), New Unit(0.6000000834465027R, UnitType.Cm))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New SizeU(New Unit(9.099699020385742R, UnitType.Cm), New Unit(0.5999999046325684R, UnitType.Cm))
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Italic = True
        Me.TextBox16.Style.Font.Name = "Courier New"
        Me.TextBox16.Style.Font.Size = New Unit(15.0R, UnitType.Point)
        Me.TextBox16.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox16.Value = "Libro IVA Compra Detallado"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = New Unit(2.6999998092651367R, UnitType.Cm)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox16, Me.txtFechas, Me.txtImpresion})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'txtFechas
        '
        Me.txtFechas.Format = ""
        Me.txtFechas.Location = New PointU(New Unit(6.000300407409668R, UnitType.Cm), New Unit(1.5000001192092896R, UnitType.Cm))
        Me.txtFechas.Name = "txtFechas"
        Me.txtFechas.Size = New SizeU(New Unit(9.099699020385742R, UnitType.Cm), New Unit(1.100000262260437R, UnitType.Cm))
        Me.txtFechas.Style.Font.Bold = True
        Me.txtFechas.Style.Font.Italic = True
        Me.txtFechas.Style.Font.Name = "Courier New"
        Me.txtFechas.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.txtFechas.Style.TextAlign = HorizontalAlign.Center
        Me.txtFechas.Value = ""
        '
        'txtImpresion
        '
        Me.txtImpresion.Format = "{0:g}"
        Me.txtImpresion.Location = New PointU(New Unit(13.099899291992188R, UnitType.Cm), New Unit(0.0001000221527647227R, UnitType.Cm))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New SizeU(New Unit(6.400000095367432R, UnitType.Cm), New Unit(0.4000000059604645R, UnitType.Cm))
        Me.txtImpresion.Style.Font.Bold = True
        Me.txtImpresion.Style.Font.Italic = True
        Me.txtImpresion.Style.Font.Name = "Courier New"
        Me.txtImpresion.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        Me.txtImpresion.Style.TextAlign = HorizontalAlign.Right
        Me.txtImpresion.Value = ""
        '
        'RptLibroIVACompraDetallado
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.pageFooterSection1, Me.PageHeaderSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Unit(5.0R, UnitType.Mm)
        Me.PageSettings.Margins.Left = New Unit(10.0R, UnitType.Mm)
        Me.PageSettings.Margins.Right = New Unit(5.0R, UnitType.Mm)
        Me.PageSettings.Margins.Top = New Unit(5.0R, UnitType.Mm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        ReportParameter1.AutoRefresh = True
        ReportParameter1.Name = "parAgrupar"
        ReportParameter1.Text = "Agrupar"
        ReportParameter1.Type = Telerik.Reporting.ReportParameterType.Boolean
        ReportParameter1.Visible = True
        Me.ReportParameters.Add(ReportParameter1)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Unit(19.5R, UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
