Partial Class rptResumenLiquidaciones
    Inherits Telerik.Reporting.Report

    'NOTA: El Diseñador de informes requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de informes.  
    'No lo modifique con el editor de código.
    Private Sub InitializeComponent()
        Dim OpCon As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim OpMadrix2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim OpReglon As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim OPTConMadrix As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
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
        Dim OpMadrix3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.AJUSTE = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.txtFechas = New Telerik.Reporting.TextBox()
        Me.txtTitulo = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbLiquidaciones = New Telerik.Reporting.Crosstab()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox4
        '
        OpCon.Filters.Add(New Telerik.Reporting.Filter("=Cuenta_Descripcion.Length", Telerik.Reporting.FilterOperator.GreaterThan, "=26"))
        OpCon.Style.BackgroundColor = System.Drawing.Color.Gray
        OpCon.Style.BackgroundImage.MimeType = ""
        OpCon.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.NoRepeat
        OpCon.Style.BorderColor.Bottom = System.Drawing.Color.Black
        OpCon.Style.BorderColor.[Default] = System.Drawing.Color.Black
        OpCon.Style.BorderColor.Left = System.Drawing.Color.Black
        OpCon.Style.BorderColor.Right = System.Drawing.Color.Black
        OpCon.Style.BorderColor.Top = System.Drawing.Color.Black
        OpCon.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        OpCon.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        OpCon.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        OpCon.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        OpCon.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        OpCon.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpCon.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpCon.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpCon.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpCon.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpCon.Style.Color = System.Drawing.Color.White
        OpCon.Style.Font.Bold = False
        OpCon.Style.Font.Italic = False
        OpCon.Style.Font.Name = "Arial"
        OpCon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        OpCon.Style.Font.Strikeout = False
        OpCon.Style.Font.Underline = False
        OpCon.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        OpCon.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpCon.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OpCon.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OpCon.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OpCon.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OpCon.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        OpCon.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        OpCon.Style.Visible = True
        Me.TextBox4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {OpCon})
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.931R), Telerik.Reporting.Drawing.Unit.Cm(0.913R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Gray
        Me.TextBox4.Style.Color = System.Drawing.Color.White
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "=Cuenta_Descripcion"
        '
        'AJUSTE
        '
        Me.AJUSTE.Name = "AJUSTE"
        Me.AJUSTE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.913R))
        Me.AJUSTE.Style.BackgroundColor = System.Drawing.Color.Gray
        Me.AJUSTE.Style.Color = System.Drawing.Color.White
        Me.AJUSTE.Style.Font.Bold = True
        Me.AJUSTE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.AJUSTE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.AJUSTE.StyleName = ""
        Me.AJUSTE.Value = "AJUSTE"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.913R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Gray
        Me.TextBox8.Style.Color = System.Drawing.Color.White
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.StyleName = ""
        Me.TextBox8.Value = "NETO"
        '
        'TextBox10
        '
        OpMadrix2.Filters.Add(New Telerik.Reporting.Filter("=nro_liquidacion", Telerik.Reporting.FilterOperator.Equal, "AJUSTE"))
        OpMadrix2.Style.BackgroundColor = System.Drawing.Color.LightSalmon
        OpMadrix2.Style.BackgroundImage.MimeType = ""
        OpMadrix2.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.NoRepeat
        OpMadrix2.Style.BorderColor.Bottom = System.Drawing.Color.Black
        OpMadrix2.Style.BorderColor.[Default] = System.Drawing.Color.Black
        OpMadrix2.Style.BorderColor.Left = System.Drawing.Color.Black
        OpMadrix2.Style.BorderColor.Right = System.Drawing.Color.Black
        OpMadrix2.Style.BorderColor.Top = System.Drawing.Color.Black
        OpMadrix2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        OpMadrix2.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        OpMadrix2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        OpMadrix2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        OpMadrix2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        OpMadrix2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpMadrix2.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpMadrix2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpMadrix2.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpMadrix2.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpMadrix2.Style.Color = System.Drawing.Color.Black
        OpMadrix2.Style.Font.Bold = True
        OpMadrix2.Style.Font.Italic = False
        OpMadrix2.Style.Font.Name = "Arial"
        OpMadrix2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        OpMadrix2.Style.Font.Strikeout = False
        OpMadrix2.Style.Font.Underline = False
        OpMadrix2.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        OpMadrix2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpMadrix2.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OpMadrix2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OpMadrix2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OpMadrix2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OpMadrix2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        OpMadrix2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        OpMadrix2.Style.Visible = True
        Me.TextBox10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {OpMadrix2})
        Me.TextBox10.Format = "{0:N2}"
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.788R), Telerik.Reporting.Drawing.Unit.Cm(0.489R))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.StyleName = ""
        Me.TextBox10.Value = "=sum(brutoLiquidacion)"
        '
        'TextBox1
        '
        Me.TextBox1.Format = "{0}"
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.489R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.StyleName = ""
        Me.TextBox1.Value = "=nro_liquidacion"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        OpReglon.Filters.Add(New Telerik.Reporting.Filter("=nro_liquidacion", Telerik.Reporting.FilterOperator.Equal, "AJUSTE"))
        OpReglon.Style.BackgroundColor = System.Drawing.Color.LightSalmon
        OpReglon.Style.BackgroundImage.MimeType = ""
        OpReglon.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.NoRepeat
        OpReglon.Style.BorderColor.Bottom = System.Drawing.Color.Black
        OpReglon.Style.BorderColor.[Default] = System.Drawing.Color.Black
        OpReglon.Style.BorderColor.Left = System.Drawing.Color.Black
        OpReglon.Style.BorderColor.Right = System.Drawing.Color.Black
        OpReglon.Style.BorderColor.Top = System.Drawing.Color.Black
        OpReglon.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        OpReglon.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        OpReglon.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        OpReglon.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        OpReglon.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        OpReglon.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpReglon.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpReglon.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpReglon.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpReglon.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpReglon.Style.Color = System.Drawing.Color.Black
        OpReglon.Style.Font.Bold = True
        OpReglon.Style.Font.Italic = False
        OpReglon.Style.Font.Name = "Arial"
        OpReglon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        OpReglon.Style.Font.Strikeout = False
        OpReglon.Style.Font.Underline = False
        OpReglon.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        OpReglon.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpReglon.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OpReglon.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OpReglon.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OpReglon.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OpReglon.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        OpReglon.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        OpReglon.Style.Visible = True
        Me.TextBox6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {OpReglon})
        Me.TextBox6.Multiline = False
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.799R), Telerik.Reporting.Drawing.Unit.Cm(0.489R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.StyleName = ""
        Me.TextBox6.Value = "=tarjetaNombre"
        '
        'TextBox5
        '
        OPTConMadrix.Filters.Add(New Telerik.Reporting.Filter("=nro_liquidacion", Telerik.Reporting.FilterOperator.Equal, "AJUSTE"))
        OPTConMadrix.Style.BackgroundColor = System.Drawing.Color.LightSalmon
        OPTConMadrix.Style.BackgroundImage.MimeType = ""
        OPTConMadrix.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.NoRepeat
        OPTConMadrix.Style.BorderColor.Bottom = System.Drawing.Color.Black
        OPTConMadrix.Style.BorderColor.[Default] = System.Drawing.Color.Black
        OPTConMadrix.Style.BorderColor.Left = System.Drawing.Color.Black
        OPTConMadrix.Style.BorderColor.Right = System.Drawing.Color.Black
        OPTConMadrix.Style.BorderColor.Top = System.Drawing.Color.Black
        OPTConMadrix.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        OPTConMadrix.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        OPTConMadrix.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        OPTConMadrix.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        OPTConMadrix.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        OPTConMadrix.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OPTConMadrix.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OPTConMadrix.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OPTConMadrix.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OPTConMadrix.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OPTConMadrix.Style.Color = System.Drawing.Color.Black
        OPTConMadrix.Style.Font.Bold = True
        OPTConMadrix.Style.Font.Italic = False
        OPTConMadrix.Style.Font.Name = "Arial"
        OPTConMadrix.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        OPTConMadrix.Style.Font.Strikeout = False
        OPTConMadrix.Style.Font.Underline = False
        OPTConMadrix.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        OPTConMadrix.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OPTConMadrix.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OPTConMadrix.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OPTConMadrix.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OPTConMadrix.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OPTConMadrix.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        OPTConMadrix.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        OPTConMadrix.Style.Visible = True
        Me.TextBox5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {OPTConMadrix})
        Me.TextBox5.Format = "{0:d}"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.037R), Telerik.Reporting.Drawing.Unit.Cm(0.489R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "=fechapago"
        '
        'TextBox22
        '
        Me.TextBox22.Format = "{0:N2}"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.788R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
        Me.TextBox22.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox22.Style.BorderColor.[Default] = System.Drawing.Color.Gray
        Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.StyleName = ""
        Me.TextBox22.Value = "=sum(brutoLiquidacion)"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
        Me.TextBox14.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox14.Style.BorderColor.[Default] = System.Drawing.Color.Gray
        Me.TextBox14.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.StyleName = ""
        '
        'TextBox21
        '
        Me.TextBox21.Format = ""
        Me.TextBox21.Multiline = False
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.799R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
        Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox21.Style.BorderColor.[Default] = System.Drawing.Color.Gray
        Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = ""
        Me.TextBox21.Value = "=tarjetaNombre"
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.037R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
        Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox20.Style.BorderColor.[Default] = System.Drawing.Color.Gray
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = "TOTAL"
        '
        'TextBox17
        '
        Me.TextBox17.Format = "{0:N2}"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.788R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox17.Style.BorderColor.[Default] = System.Drawing.Color.Gray
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.StyleName = ""
        Me.TextBox17.Value = "=sum(brutoLiquidacion)"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.TextBox27.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox27.Style.BorderColor.[Default] = System.Drawing.Color.Gray
        Me.TextBox27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox27.Style.Font.Bold = True
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.StyleName = ""
        '
        'TextBox16
        '
        Me.TextBox16.Format = ""
        Me.TextBox16.Multiline = False
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.799R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox16.Style.BorderColor.[Default] = System.Drawing.Color.Gray
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.StyleName = ""
        Me.TextBox16.Value = "TOTAL"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.037R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox15.Style.BorderColor.[Default] = System.Drawing.Color.Gray
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.8R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion, Me.txtFechas, Me.txtTitulo, Me.picLogoEmpresa})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtImpresion
        '
        Me.txtImpresion.Format = "{0:g}"
        Me.txtImpresion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtImpresion.Style.Font.Bold = True
        Me.txtImpresion.Style.Font.Italic = True
        Me.txtImpresion.Style.Font.Name = "Courier New"
        Me.txtImpresion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpresion.Value = ""
        '
        'txtFechas
        '
        Me.txtFechas.Format = ""
        Me.txtFechas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.021R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txtFechas.Name = "txtFechas"
        Me.txtFechas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.679R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.txtFechas.Style.Font.Bold = True
        Me.txtFechas.Style.Font.Italic = True
        Me.txtFechas.Style.Font.Name = "Courier New"
        Me.txtFechas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFechas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFechas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechas.Value = ""
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.021R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.679R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txtTitulo.Style.Font.Bold = False
        Me.txtTitulo.Style.Font.Italic = True
        Me.txtTitulo.Style.Font.Name = "Courier New"
        Me.txtTitulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo.Value = "Resumen de Liquidaciones"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbLiquidaciones})
        Me.detail.Name = "detail"
        '
        'ctbLiquidaciones
        '
        Me.ctbLiquidaciones.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.931R)))
        Me.ctbLiquidaciones.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0R)))
        Me.ctbLiquidaciones.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0R)))
        Me.ctbLiquidaciones.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.489R)))
        Me.ctbLiquidaciones.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.497R)))
        Me.ctbLiquidaciones.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.55R)))
        Me.ctbLiquidaciones.Body.SetCellContent(0, 0, Me.TextBox3)
        Me.ctbLiquidaciones.Body.SetCellContent(2, 0, Me.TextBox18)
        Me.ctbLiquidaciones.Body.SetCellContent(1, 0, Me.TextBox23)
        Me.ctbLiquidaciones.Body.SetCellContent(0, 2, Me.TextBox9)
        Me.ctbLiquidaciones.Body.SetCellContent(1, 2, Me.TextBox12)
        Me.ctbLiquidaciones.Body.SetCellContent(2, 2, Me.TextBox13)
        Me.ctbLiquidaciones.Body.SetCellContent(0, 1, Me.TextBox19)
        Me.ctbLiquidaciones.Body.SetCellContent(1, 1, Me.TextBox24)
        Me.ctbLiquidaciones.Body.SetCellContent(2, 1, Me.TextBox26)
        TableGroup14.Name = "Group15"
        TableGroup13.ChildGroups.Add(TableGroup14)
        TableGroup13.Filters.Add(New Telerik.Reporting.Filter("=cuenta_id", Telerik.Reporting.FilterOperator.In, "=lstcuenta"))
        TableGroup13.Groupings.Add(New Telerik.Reporting.Grouping("=cuenta_id"))
        TableGroup13.Name = "grpCuenta"
        TableGroup13.ReportItem = Me.TextBox4
        TableGroup15.Name = "Group11"
        TableGroup15.ReportItem = Me.AJUSTE
        TableGroup16.Name = "Group4"
        TableGroup16.ReportItem = Me.TextBox8
        Me.ctbLiquidaciones.ColumnGroups.Add(TableGroup13)
        Me.ctbLiquidaciones.ColumnGroups.Add(TableGroup15)
        Me.ctbLiquidaciones.ColumnGroups.Add(TableGroup16)
        Me.ctbLiquidaciones.ColumnHeadersPrintOnEveryPage = True
        Me.ctbLiquidaciones.Corner.SetCellContent(0, 0, Me.TextBox2)
        Me.ctbLiquidaciones.Corner.SetCellContent(0, 1, Me.TextBox7)
        Me.ctbLiquidaciones.Corner.SetCellContent(0, 3, Me.TextBox11)
        Me.ctbLiquidaciones.Corner.SetCellContent(0, 2, Me.TextBox28)
        Me.ctbLiquidaciones.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox7, Me.TextBox28, Me.TextBox11, Me.TextBox3, Me.TextBox19, Me.TextBox9, Me.TextBox23, Me.TextBox24, Me.TextBox12, Me.TextBox18, Me.TextBox26, Me.TextBox13, Me.TextBox5, Me.TextBox6, Me.TextBox1, Me.TextBox10, Me.TextBox20, Me.TextBox21, Me.TextBox14, Me.TextBox22, Me.TextBox15, Me.TextBox16, Me.TextBox27, Me.TextBox17, Me.TextBox4, Me.AJUSTE, Me.TextBox8})
        Me.ctbLiquidaciones.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.ctbLiquidaciones.Name = "ctbLiquidaciones"
        TableGroup10.Name = "Group3"
        TableGroup10.ReportItem = Me.TextBox10
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.Name = "Group1"
        TableGroup9.ReportItem = Me.TextBox1
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Name = "Group12"
        TableGroup8.ReportItem = Me.TextBox6
        TableGroup7.ChildGroups.Add(TableGroup8)
        TableGroup7.Groupings.Add(New Telerik.Reporting.Grouping("=tarjeta_liquidacion_id"))
        TableGroup7.Name = "grpLiquidaciones"
        TableGroup7.ReportItem = Me.TextBox5
        TableGroup7.Sortings.Add(New Telerik.Reporting.Sorting("=fechapago", Telerik.Reporting.SortDirection.Asc))
        TableGroup12.Name = "Group10"
        TableGroup12.ReportItem = Me.TextBox22
        TableGroup11.ChildGroups.Add(TableGroup12)
        TableGroup11.Name = "Group6"
        TableGroup11.ReportItem = Me.TextBox14
        TableGroup6.ChildGroups.Add(TableGroup11)
        TableGroup6.Name = "Group13"
        TableGroup6.ReportItem = Me.TextBox21
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.Name = "Group8"
        TableGroup5.ReportItem = Me.TextBox20
        TableGroup4.ChildGroups.Add(TableGroup7)
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Groupings.Add(New Telerik.Reporting.Grouping("=tarjeta_id"))
        TableGroup4.Name = "grpTarjeta"
        TableGroup4.Sortings.Add(New Telerik.Reporting.Sorting("=tarjetaNombre", Telerik.Reporting.SortDirection.Asc))
        TableGroup17.Name = "Group7"
        TableGroup17.ReportItem = Me.TextBox17
        TableGroup3.ChildGroups.Add(TableGroup17)
        TableGroup3.Name = "Group9"
        TableGroup3.ReportItem = Me.TextBox27
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.Name = "Group14"
        TableGroup2.ReportItem = Me.TextBox16
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.Name = "Group5"
        TableGroup1.ReportItem = Me.TextBox15
        TableGroup18.ChildGroups.Add(TableGroup1)
        TableGroup18.Name = "Group2"
        Me.ctbLiquidaciones.RowGroups.Add(TableGroup4)
        Me.ctbLiquidaciones.RowGroups.Add(TableGroup18)
        Me.ctbLiquidaciones.RowHeadersPrintOnEveryPage = True
        Me.ctbLiquidaciones.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.255R), Telerik.Reporting.Drawing.Unit.Cm(2.449R))
        '
        'TextBox3
        '
        OpMadrix3.Filters.Add(New Telerik.Reporting.Filter("=nro_liquidacion", Telerik.Reporting.FilterOperator.Equal, "AJUSTE"))
        OpMadrix3.Style.BackgroundColor = System.Drawing.Color.LightSalmon
        OpMadrix3.Style.BackgroundImage.MimeType = ""
        OpMadrix3.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.NoRepeat
        OpMadrix3.Style.BorderColor.Bottom = System.Drawing.Color.Black
        OpMadrix3.Style.BorderColor.[Default] = System.Drawing.Color.Black
        OpMadrix3.Style.BorderColor.Left = System.Drawing.Color.Black
        OpMadrix3.Style.BorderColor.Right = System.Drawing.Color.Black
        OpMadrix3.Style.BorderColor.Top = System.Drawing.Color.Black
        OpMadrix3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        OpMadrix3.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        OpMadrix3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        OpMadrix3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        OpMadrix3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        OpMadrix3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpMadrix3.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpMadrix3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpMadrix3.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpMadrix3.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpMadrix3.Style.Color = System.Drawing.Color.Black
        OpMadrix3.Style.Font.Bold = False
        OpMadrix3.Style.Font.Italic = False
        OpMadrix3.Style.Font.Name = "Arial"
        OpMadrix3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        OpMadrix3.Style.Font.Strikeout = False
        OpMadrix3.Style.Font.Underline = False
        OpMadrix3.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        OpMadrix3.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        OpMadrix3.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OpMadrix3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OpMadrix3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OpMadrix3.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        OpMadrix3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        OpMadrix3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        OpMadrix3.Style.Visible = True
        Me.TextBox3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {OpMadrix3})
        Me.TextBox3.Format = "{0:N2}"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.931R), Telerik.Reporting.Drawing.Unit.Cm(0.489R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "=SUM(debe-haber)"
        '
        'TextBox18
        '
        Me.TextBox18.Format = "{0:N2}"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.931R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox18.Style.BorderColor.[Default] = System.Drawing.Color.Gray
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.StyleName = ""
        Me.TextBox18.Value = "=sum(debe-haber)"
        '
        'TextBox23
        '
        Me.TextBox23.Format = "{0:N2}"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.931R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
        Me.TextBox23.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox23.Style.BorderColor.[Default] = System.Drawing.Color.Gray
        Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.StyleName = ""
        Me.TextBox23.Value = "=sum(debe-haber)"
        '
        'TextBox9
        '
        Me.TextBox9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {OpMadrix2})
        Me.TextBox9.Format = "{0:N2}"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.489R))
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        Me.TextBox9.Value = "=sum(brutoLiquidacion)-SUM(iif(sumaAlNeto,debe-haber, CDbl(0))+ajusteLiquidacion)"
        '
        'TextBox12
        '
        Me.TextBox12.Format = "{0:N2}"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
        Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox12.Style.BorderColor.[Default] = System.Drawing.Color.Gray
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = "=sum(brutoLiquidacion)-SUM(iif(sumaAlNeto,debe-haber, CDbl(0))+ajusteLiquidacion)"
        '
        'TextBox13
        '
        Me.TextBox13.Format = "{0:N2}"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox13.Style.BorderColor.[Default] = System.Drawing.Color.Gray
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = "=sum(brutoLiquidacion)-SUM(iif(sumaAlNeto,debe-haber, CDbl(0))+ajusteLiquidacion)"
        '
        'TextBox19
        '
        Me.TextBox19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {OpMadrix2})
        Me.TextBox19.Format = "{0:N2}"
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.489R))
        Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.StyleName = ""
        Me.TextBox19.Value = "=sum(ajusteLiquidacion)"
        '
        'TextBox24
        '
        Me.TextBox24.Format = "{0:N2}"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox24.Style.BorderColor.[Default] = System.Drawing.Color.Gray
        Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.StyleName = ""
        Me.TextBox24.Value = "=sum(ajusteLiquidacion)"
        '
        'TextBox26
        '
        Me.TextBox26.Format = "{0:N2}"
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox26.Style.BorderColor.[Default] = System.Drawing.Color.Gray
        Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.StyleName = ""
        Me.TextBox26.Value = "=sum(ajusteLiquidacion)"
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.037R), Telerik.Reporting.Drawing.Unit.Cm(0.913R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Gray
        Me.TextBox2.Style.Color = System.Drawing.Color.White
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "PAGO"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.799R), Telerik.Reporting.Drawing.Unit.Cm(0.913R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Gray
        Me.TextBox7.Style.Color = System.Drawing.Color.White
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "TARJETA"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.788R), Telerik.Reporting.Drawing.Unit.Cm(0.913R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Gray
        Me.TextBox11.Style.Color = System.Drawing.Color.White
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "BRUTO"
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.913R))
        Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.Gray
        Me.TextBox28.Style.Color = System.Drawing.Color.White
        Me.TextBox28.Style.Font.Bold = True
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.StyleName = ""
        Me.TextBox28.Value = "NRO LIQ"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.55R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox25})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.05R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox25.Style.Font.Name = "Courier New"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Value = "= ""Página : ""  + PageNumber + "" de "" + PageCount"
        '
        'rptResumenLiquidaciones
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptResumenLiquidaciones"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(27.7R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents ctbLiquidaciones As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents AJUSTE As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
End Class
