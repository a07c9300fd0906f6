Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Class rptDiferenciasEntreCompraEfectivaYOrdenCompra
        Inherits Telerik.Reporting.Report
        Private Sub InitializeComponent()
            Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup72 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup73 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup74 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup75 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup76 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup80 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup81 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup83 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup84 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup85 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup86 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup87 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup88 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup89 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup90 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup91 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup92 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup93 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup94 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup95 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup96 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup97 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup98 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup99 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup100 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup101 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup102 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup103 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim reportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
            Dim reportParameter2 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
            Dim reportParameter3 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
            Dim reportParameter4 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
            Me.TextBox37 = New Telerik.Reporting.TextBox()
            Me.TextBox31 = New Telerik.Reporting.TextBox()
            Me.TextBox26 = New Telerik.Reporting.TextBox()
            Me.TextBox17 = New Telerik.Reporting.TextBox()
            Me.TextBox11 = New Telerik.Reporting.TextBox()
            Me.TextBox2 = New Telerik.Reporting.TextBox()
            Me.TextBox61 = New Telerik.Reporting.TextBox()
            Me.TextBox1 = New Telerik.Reporting.TextBox()
            Me.TextBox112 = New Telerik.Reporting.TextBox()
            Me.TextBox119 = New Telerik.Reporting.TextBox()
            Me.TextBox47 = New Telerik.Reporting.TextBox()
            Me.TextBox35 = New Telerik.Reporting.TextBox()
            Me.TextBox34 = New Telerik.Reporting.TextBox()
            Me.TextBox13 = New Telerik.Reporting.TextBox()
            Me.TextBox100 = New Telerik.Reporting.TextBox()
            Me.TextBox3 = New Telerik.Reporting.TextBox()
            Me.TextBox8 = New Telerik.Reporting.TextBox()
            Me.TextBox113 = New Telerik.Reporting.TextBox()
            Me.TextBox120 = New Telerik.Reporting.TextBox()
            Me.TextBox48 = New Telerik.Reporting.TextBox()
            Me.TextBox41 = New Telerik.Reporting.TextBox()
            Me.TextBox38 = New Telerik.Reporting.TextBox()
            Me.TextBox28 = New Telerik.Reporting.TextBox()
            Me.TextBox105 = New Telerik.Reporting.TextBox()
            Me.TextBox25 = New Telerik.Reporting.TextBox()
            Me.TextBox20 = New Telerik.Reporting.TextBox()
            Me.TextBox7 = New Telerik.Reporting.TextBox()
            Me.TextBox18 = New Telerik.Reporting.TextBox()
            Me.TextBox23 = New Telerik.Reporting.TextBox()
            Me.TextBox56 = New Telerik.Reporting.TextBox()
            Me.TextBox15 = New Telerik.Reporting.TextBox()
            Me.TextBox57 = New Telerik.Reporting.TextBox()
            Me.TextBox106 = New Telerik.Reporting.TextBox()
            Me.TextBox54 = New Telerik.Reporting.TextBox()
            Me.TextBox45 = New Telerik.Reporting.TextBox()
            Me.TextBox19 = New Telerik.Reporting.TextBox()
            Me.TextBox59 = New Telerik.Reporting.TextBox()
            Me.TextBox109 = New Telerik.Reporting.TextBox()
            Me.TextBox49 = New Telerik.Reporting.TextBox()
            Me.TextBox27 = New Telerik.Reporting.TextBox()
            Me.TextBox42 = New Telerik.Reporting.TextBox()
            Me.TextBox53 = New Telerik.Reporting.TextBox()
            Me.TextBox24 = New Telerik.Reporting.TextBox()
            Me.TextBox66 = New Telerik.Reporting.TextBox()
            Me.TextBox4 = New Telerik.Reporting.TextBox()
            Me.TextBox50 = New Telerik.Reporting.TextBox()
            Me.TextBox43 = New Telerik.Reporting.TextBox()
            Me.TextBox78 = New Telerik.Reporting.TextBox()
            Me.TextBox29 = New Telerik.Reporting.TextBox()
            Me.TextBox67 = New Telerik.Reporting.TextBox()
            Me.TextBox6 = New Telerik.Reporting.TextBox()
            Me.TextBox60 = New Telerik.Reporting.TextBox()
            Me.TextBox110 = New Telerik.Reporting.TextBox()
            Me.TextBox9 = New Telerik.Reporting.TextBox()
            Me.TextBox75 = New Telerik.Reporting.TextBox()
            Me.TextBox118 = New Telerik.Reporting.TextBox()
            Me.TextBox125 = New Telerik.Reporting.TextBox()
            Me.TextBox55 = New Telerik.Reporting.TextBox()
            Me.TextBox70 = New Telerik.Reporting.TextBox()
            Me.TextBox65 = New Telerik.Reporting.TextBox()
            Me.TextBox68 = New Telerik.Reporting.TextBox()
            Me.TextBox62 = New Telerik.Reporting.TextBox()
            Me.TextBox14 = New Telerik.Reporting.TextBox()
            Me.TextBox71 = New Telerik.Reporting.TextBox()
            Me.TextBox69 = New Telerik.Reporting.TextBox()
            Me.TextBox64 = New Telerik.Reporting.TextBox()
            Me.TextBox63 = New Telerik.Reporting.TextBox()
            Me.TextBox58 = New Telerik.Reporting.TextBox()
            Me.TextBox52 = New Telerik.Reporting.TextBox()
            Me.TextBox40 = New Telerik.Reporting.TextBox()
            Me.TextBox32 = New Telerik.Reporting.TextBox()
            Me.TextBox21 = New Telerik.Reporting.TextBox()
            Me.TextBox10 = New Telerik.Reporting.TextBox()
            Me.TextBox83 = New Telerik.Reporting.TextBox()
            Me.TextBox102 = New Telerik.Reporting.TextBox()
            Me.TextBox103 = New Telerik.Reporting.TextBox()
            Me.TextBox104 = New Telerik.Reporting.TextBox()
            Me.TextBox111 = New Telerik.Reporting.TextBox()
            Me.TextBox114 = New Telerik.Reporting.TextBox()
            Me.TextBox77 = New Telerik.Reporting.TextBox()
            Me.TextBox74 = New Telerik.Reporting.TextBox()
            Me.TextBox73 = New Telerik.Reporting.TextBox()
            Me.TextBox92 = New Telerik.Reporting.TextBox()
            Me.TextBox115 = New Telerik.Reporting.TextBox()
            Me.TextBox116 = New Telerik.Reporting.TextBox()
            Me.TextBox117 = New Telerik.Reporting.TextBox()
            Me.TextBox123 = New Telerik.Reporting.TextBox()
            Me.TextBox124 = New Telerik.Reporting.TextBox()
            Me.TextBox89 = New Telerik.Reporting.TextBox()
            Me.TextBox88 = New Telerik.Reporting.TextBox()
            Me.TextBox87 = New Telerik.Reporting.TextBox()
            Me.TextBox99 = New Telerik.Reporting.TextBox()
            Me.TextBox126 = New Telerik.Reporting.TextBox()
            Me.TextBox127 = New Telerik.Reporting.TextBox()
            Me.TextBox128 = New Telerik.Reporting.TextBox()
            Me.TextBox131 = New Telerik.Reporting.TextBox()
            Me.TextBox132 = New Telerik.Reporting.TextBox()
            Me.TextBox96 = New Telerik.Reporting.TextBox()
            Me.TextBox95 = New Telerik.Reporting.TextBox()
            Me.TextBox94 = New Telerik.Reporting.TextBox()
            Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
            Me.txtFechaImpresion = New Telerik.Reporting.TextBox()
            Me.TextBox16 = New Telerik.Reporting.TextBox()
            Me.txtTitulo = New Telerik.Reporting.TextBox()
            Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
            Me.txtFechas = New Telerik.Reporting.TextBox()
            Me.detail = New Telerik.Reporting.DetailSection()
            Me.crossTabConsulta = New Telerik.Reporting.Crosstab()
            Me.TextBox12 = New Telerik.Reporting.TextBox()
            Me.TextBox22 = New Telerik.Reporting.TextBox()
            Me.TextBox36 = New Telerik.Reporting.TextBox()
            Me.TextBox44 = New Telerik.Reporting.TextBox()
            Me.TextBox46 = New Telerik.Reporting.TextBox()
            Me.TextBox76 = New Telerik.Reporting.TextBox()
            Me.TextBox51 = New Telerik.Reporting.TextBox()
            Me.TextBox39 = New Telerik.Reporting.TextBox()
            Me.TextBox72 = New Telerik.Reporting.TextBox()
            Me.TextBox86 = New Telerik.Reporting.TextBox()
            Me.TextBox93 = New Telerik.Reporting.TextBox()
            Me.TextBox101 = New Telerik.Reporting.TextBox()
            Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
            Me.TextBox33 = New Telerik.Reporting.TextBox()
            CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
            '
            'TextBox37
            '
            Me.TextBox37.Name = "TextBox37"
            Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.7883334755897522R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox37.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox37.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox37.Style.Font.Bold = True
            Me.TextBox37.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox37.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox37.StyleName = ""
            '
            'TextBox31
            '
            Me.TextBox31.Name = "TextBox31"
            Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.7883334755897522R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox31.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox31.Style.Font.Bold = True
            Me.TextBox31.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox31.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox31.StyleName = ""
            '
            'TextBox26
            '
            Me.TextBox26.Name = "TextBox26"
            Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.7883334755897522R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox26.Style.Font.Bold = True
            Me.TextBox26.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox26.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox26.StyleName = ""
            '
            'TextBox17
            '
            Me.TextBox17.Name = "TextBox17"
            Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(13.059356689453125R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.7883334755897522R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox17.Style.Font.Bold = True
            Me.TextBox17.Style.Font.Italic = False
            Me.TextBox17.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox17.Style.Font.Underline = False
            Me.TextBox17.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox17.StyleName = ""
            Me.TextBox17.Value = "=sucursal"
            '
            'TextBox11
            '
            Me.TextBox11.Name = "TextBox11"
            Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.099999941885471344R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.78833335638046265R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox11.StyleName = ""
            '
            'TextBox2
            '
            Me.TextBox2.Name = "TextBox2"
            Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49729153513908386R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox2.Style.Font.Bold = True
            Me.TextBox2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox2.Style.Font.Underline = False
            Me.TextBox2.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox2.StyleName = ""
            Me.TextBox2.Value = "Total ($)"
            '
            'TextBox61
            '
            Me.TextBox61.Name = "TextBox61"
            Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49729153513908386R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox61.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox61.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox61.Style.Font.Bold = True
            Me.TextBox61.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox61.Style.Font.Underline = False
            Me.TextBox61.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox61.StyleName = ""
            Me.TextBox61.Value = "Recibe"
            '
            'TextBox1
            '
            Me.TextBox1.Name = "TextBox1"
            Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49729153513908386R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox1.Style.Font.Bold = True
            Me.TextBox1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox1.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox1.StyleName = ""
            Me.TextBox1.Value = "Compra"
            '
            'TextBox112
            '
            Me.TextBox112.Name = "TextBox112"
            Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.369999885559082R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49729153513908386R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox112.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox112.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox112.Style.Font.Bold = True
            Me.TextBox112.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox112.Style.Font.Underline = False
            Me.TextBox112.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox112.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox112.StyleName = ""
            Me.TextBox112.Value = "Autorizada"
            '
            'TextBox119
            '
            Me.TextBox119.Name = "TextBox119"
            Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49729153513908386R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox119.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox119.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox119.Style.Font.Bold = True
            Me.TextBox119.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox119.Style.Font.Underline = False
            Me.TextBox119.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox119.StyleName = ""
            Me.TextBox119.Value = "Solicita"
            '
            'TextBox47
            '
            Me.TextBox47.Name = "TextBox47"
            Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.4393675327301025R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49729153513908386R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox47.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox47.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox47.Style.Font.Bold = True
            Me.TextBox47.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox47.Style.Font.Underline = False
            Me.TextBox47.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox47.StyleName = ""
            Me.TextBox47.Value = "Proveedor"
            '
            'TextBox35
            '
            Me.TextBox35.Name = "TextBox35"
            Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.8999998569488525R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49729153513908386R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox35.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox35.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox35.Style.Font.Bold = True
            Me.TextBox35.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox35.Style.Font.Underline = False
            Me.TextBox35.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox35.StyleName = ""
            Me.TextBox35.Value = "Orden Nro"
            '
            'TextBox34
            '
            Me.TextBox34.Name = "TextBox34"
            Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5499999523162842R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49729153513908386R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox34.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox34.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox34.Style.Font.Bold = True
            Me.TextBox34.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox34.Style.Font.Underline = False
            Me.TextBox34.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox34.StyleName = ""
            Me.TextBox34.Value = "Fecha"
            '
            'TextBox13
            '
            Me.TextBox13.Format = "{0:C2}"
            Me.TextBox13.Name = "TextBox13"
            Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41791677474975586R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox13.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox13.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox13.StyleName = ""
            Me.TextBox13.Value = "=totalOC"
            '
            'TextBox100
            '
            Me.TextBox100.CanGrow = False
            Me.TextBox100.Name = "TextBox100"
            Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41791677474975586R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox100.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox100.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox100.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox100.StyleName = ""
            Me.TextBox100.Value = "=usuarioRecibe"
            '
            'TextBox3
            '
            Me.TextBox3.Name = "TextBox3"
            Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41791677474975586R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox3.StyleName = ""
            Me.TextBox3.Value = "=usuarioCompra"
            '
            'TextBox8
            '
            Me.TextBox8.Name = "TextBox8"
            Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41791677474975586R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox8.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox8.StyleName = ""
            Me.TextBox8.Value = "=usuarioAutorizacion"
            '
            'TextBox113
            '
            Me.TextBox113.CanGrow = False
            Me.TextBox113.Format = "{0:d}"
            Me.TextBox113.Name = "TextBox113"
            Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5699999332427979R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41791677474975586R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox113.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox113.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox113.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox113.StyleName = ""
            Me.TextBox113.Value = "=fechaAutorizacion"
            '
            'TextBox120
            '
            Me.TextBox120.CanGrow = False
            Me.TextBox120.Name = "TextBox120"
            Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41791677474975586R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox120.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox120.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox120.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox120.StyleName = ""
            Me.TextBox120.Value = "=usuarioSolicita"
            '
            'TextBox48
            '
            Me.TextBox48.Format = "{0:d}"
            Me.TextBox48.Name = "TextBox48"
            Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.4393675327301025R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41791677474975586R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox48.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox48.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox48.StyleName = ""
            Me.TextBox48.Value = "=proveedor"
            '
            'TextBox41
            '
            Me.TextBox41.Format = "{0}"
            Me.TextBox41.Name = "TextBox41"
            Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.8999998569488525R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41791677474975586R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox41.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox41.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox41.Style.Font.Bold = True
            Me.TextBox41.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox41.StyleName = ""
            Me.TextBox41.Value = "=nroOrden"
            '
            'TextBox38
            '
            Me.TextBox38.Format = "{0:d}"
            Me.TextBox38.Name = "TextBox38"
            Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5499999523162842R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41791677474975586R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox38.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox38.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox38.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox38.StyleName = ""
            Me.TextBox38.Value = "=fecha"
            '
            'TextBox28
            '
            Me.TextBox28.Name = "TextBox28"
            Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3595837652683258R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox28.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox28.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox28.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox28.StyleName = ""
            '
            'TextBox105
            '
            Me.TextBox105.Format = "{0:C2}"
            Me.TextBox105.Name = "TextBox105"
            Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3595837652683258R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox105.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox105.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox105.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox105.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox105.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox105.StyleName = ""
            Me.TextBox105.Value = "=precioOCL"
            '
            'TextBox25
            '
            Me.TextBox25.Name = "TextBox25"
            Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8000047206878662R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3595837652683258R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox25.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox25.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox25.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox25.StyleName = ""
            Me.TextBox25.Value = "=vSucursalLineaOC"
            '
            'TextBox20
            '
            Me.TextBox20.Format = "{0:d}"
            Me.TextBox20.Name = "TextBox20"
            Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.799994945526123R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3595837652683258R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox20.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox20.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox20.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox20.StyleName = ""
            Me.TextBox20.Value = "=iif(vencimientoLineaOC=""1900-01-01 00:00:00"", """", Format(""{0:d}"", vencimientoL" & _
    "ineaOC))"
            '
            'TextBox7
            '
            Me.TextBox7.Name = "TextBox7"
            Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.369999885559082R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3595837652683258R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox7.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox7.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox7.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox7.StyleName = ""
            Me.TextBox7.Value = "=vCentroCostosLineaOC"
            '
            'TextBox18
            '
            Me.TextBox18.Name = "TextBox18"
            Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.7677013874053955R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3595837652683258R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox18.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox18.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox18.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox18.StyleName = ""
            Me.TextBox18.Value = "=vGastoLineaOC"
            '
            'TextBox23
            '
            Me.TextBox23.Name = "TextBox23"
            Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.571664810180664R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3595837652683258R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox23.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox23.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox23.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox23.StyleName = ""
            Me.TextBox23.Value = "=desLineaOC"
            '
            'TextBox56
            '
            Me.TextBox56.Name = "TextBox56"
            Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.5899999737739563R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3595837652683258R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox56.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox56.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox56.StyleName = ""
            Me.TextBox56.Value = "=cantidadLineaOC"
            '
            'TextBox15
            '
            Me.TextBox15.Name = "TextBox15"
            Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.95999997854232788R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3595837652683258R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox15.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox15.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox15.StyleName = ""
            Me.TextBox15.Value = ""
            '
            'TextBox57
            '
            Me.TextBox57.Format = "{0:C2}"
            Me.TextBox57.Name = "TextBox57"
            Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5502094030380249R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox57.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox57.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox57.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox57.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox57.Style.Font.Bold = False
            Me.TextBox57.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox57.Style.Font.Underline = False
            Me.TextBox57.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox57.StyleName = ""
            Me.TextBox57.Value = "=totalFactura"
            '
            'TextBox106
            '
            Me.TextBox106.Name = "TextBox106"
            Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5502094030380249R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox106.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox106.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox106.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox106.Style.Font.Bold = False
            Me.TextBox106.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox106.Style.Font.Underline = True
            Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox106.StyleName = ""
            '
            'TextBox54
            '
            Me.TextBox54.Format = ""
            Me.TextBox54.Name = "TextBox54"
            Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(10.4093599319458R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5502094030380249R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox54.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox54.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox54.Style.Font.Bold = False
            Me.TextBox54.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox54.Style.Font.Underline = False
            Me.TextBox54.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox54.StyleName = ""
            Me.TextBox54.Value = "=""Usuario: "" + usuarioFactura"
            '
            'TextBox45
            '
            Me.TextBox45.Name = "TextBox45"
            Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.8999998569488525R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5502094030380249R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox45.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox45.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox45.Style.Font.Bold = True
            Me.TextBox45.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox45.Style.Font.Underline = False
            Me.TextBox45.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox45.StyleName = ""
            Me.TextBox45.Value = "=nroFactura"
            '
            'TextBox19
            '
            Me.TextBox19.Action = Nothing
            Me.TextBox19.Format = "{0:d}"
            Me.TextBox19.Name = "TextBox19"
            Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5500000715255737R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5502094030380249R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox19.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox19.StyleName = ""
            Me.TextBox19.Value = "=fechaFactura"
            '
            'TextBox59
            '
            Me.TextBox59.Name = "TextBox59"
            Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.31208348274230957R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox59.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox59.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox59.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox59.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox59.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox59.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox59.StyleName = ""
            '
            'TextBox109
            '
            Me.TextBox109.Format = "{0:C2}"
            Me.TextBox109.Name = "TextBox109"
            Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.31208348274230957R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox109.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox109.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox109.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox109.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox109.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox109.StyleName = ""
            Me.TextBox109.Value = "=precioFL"
            '
            'TextBox49
            '
            Me.TextBox49.Name = "TextBox49"
            Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8000047206878662R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.31208348274230957R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox49.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox49.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox49.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox49.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox49.StyleName = ""
            Me.TextBox49.Value = "=vSucursalLineaF"
            '
            'TextBox27
            '
            Me.TextBox27.Format = "{0:d}"
            Me.TextBox27.Name = "TextBox27"
            Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999917268753052R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.31208348274230957R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox27.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox27.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox27.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox27.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox27.StyleName = ""
            Me.TextBox27.Value = "=iif(vencimientoLineaF=""1900-01-01 00:00:00"", """", Format(""{0:d}"", vencimientoLineaF" & _
    "))"
            '
            'TextBox42
            '
            Me.TextBox42.Name = "TextBox42"
            Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.3700008392333984R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.31208348274230957R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox42.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox42.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox42.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox42.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox42.StyleName = ""
            Me.TextBox42.Value = "=vCentroCostosLineaF"
            '
            'TextBox53
            '
            Me.TextBox53.Name = "TextBox53"
            Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.7677013874053955R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.31208348274230957R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox53.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox53.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox53.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox53.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox53.StyleName = ""
            Me.TextBox53.Value = "=vGastoLineaF"
            '
            'TextBox24
            '
            Me.TextBox24.Name = "TextBox24"
            Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.571664810180664R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.31208348274230957R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox24.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox24.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox24.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox24.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox24.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox24.StyleName = ""
            Me.TextBox24.Value = "=desLineaF"
            '
            'TextBox66
            '
            Me.TextBox66.Name = "TextBox66"
            Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.5899999737739563R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.31208348274230957R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox66.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox66.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox66.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox66.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox66.StyleName = ""
            Me.TextBox66.Value = "=cantidadLineaF"
            '
            'TextBox4
            '
            Me.TextBox4.Name = "TextBox4"
            Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.95999997854232788R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.31208348274230957R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox4.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox4.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox4.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox4.StyleName = ""
            '
            'TextBox50
            '
            Me.TextBox50.Name = "TextBox50"
            Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.999998927116394R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.31000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox50.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox50.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox50.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox50.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox50.StyleName = ""
            '
            'TextBox43
            '
            Me.TextBox43.Format = "{0:C2}"
            Me.TextBox43.Name = "TextBox43"
            Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8000062704086304R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.31000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox43.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox43.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox43.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox43.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox43.StyleName = ""
            Me.TextBox43.Value = "=iif(idFI = 0, """", importeImpuesto)"
            '
            'TextBox78
            '
            Me.TextBox78.Name = "TextBox78"
            Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8000015020370483R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.31000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox78.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox78.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox78.StyleName = ""
            '
            'TextBox29
            '
            Me.TextBox29.Name = "TextBox29"
            Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(11.50936508178711R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.31000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox29.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox29.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox29.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox29.StyleName = ""
            Me.TextBox29.Value = "=iif(idFI = 0, """",nombreImpuesto)"
            '
            'TextBox67
            '
            Me.TextBox67.Name = "TextBox67"
            Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.58999985456466675R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.31000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox67.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox67.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox67.StyleName = ""
            '
            'TextBox6
            '
            Me.TextBox6.Name = "TextBox6"
            Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.96000009775161743R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.31000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox6.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox6.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.009999999776482582R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox6.StyleName = ""
            '
            'TextBox60
            '
            formattingRule1.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=dif", Telerik.Reporting.FilterOperator.LessThan, "0")})
            formattingRule1.Style.BackgroundColor = System.Drawing.Color.Empty
            formattingRule1.Style.BackgroundImage.MimeType = ""
            formattingRule1.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
            formattingRule1.Style.BorderColor.Bottom = System.Drawing.Color.Black
            formattingRule1.Style.BorderColor.[Default] = System.Drawing.Color.Black
            formattingRule1.Style.BorderColor.Left = System.Drawing.Color.Black
            formattingRule1.Style.BorderColor.Right = System.Drawing.Color.Black
            formattingRule1.Style.BorderColor.Top = System.Drawing.Color.Black
            formattingRule1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            formattingRule1.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Dotted
            formattingRule1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            formattingRule1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            formattingRule1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            formattingRule1.Style.BorderWidth.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
            formattingRule1.Style.BorderWidth.[Default] = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
            formattingRule1.Style.BorderWidth.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
            formattingRule1.Style.BorderWidth.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
            formattingRule1.Style.BorderWidth.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
            formattingRule1.Style.Color = System.Drawing.Color.Red
            formattingRule1.Style.Font.Bold = True
            formattingRule1.Style.Font.Italic = False
            formattingRule1.Style.Font.Name = "Arial"
            formattingRule1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
            formattingRule1.Style.Font.Strikeout = False
            formattingRule1.Style.Font.Underline = False
            formattingRule1.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
            formattingRule1.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
            formattingRule1.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            formattingRule1.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            formattingRule1.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            formattingRule1.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            formattingRule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            formattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            formattingRule1.Style.Visible = True
            formattingRule2.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=dif", Telerik.Reporting.FilterOperator.GreaterThan, "0")})
            formattingRule2.Style.BackgroundColor = System.Drawing.Color.Empty
            formattingRule2.Style.BackgroundImage.MimeType = ""
            formattingRule2.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
            formattingRule2.Style.BorderColor.Bottom = System.Drawing.Color.Black
            formattingRule2.Style.BorderColor.[Default] = System.Drawing.Color.Black
            formattingRule2.Style.BorderColor.Left = System.Drawing.Color.Black
            formattingRule2.Style.BorderColor.Right = System.Drawing.Color.Black
            formattingRule2.Style.BorderColor.Top = System.Drawing.Color.Black
            formattingRule2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            formattingRule2.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Dotted
            formattingRule2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            formattingRule2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            formattingRule2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            formattingRule2.Style.BorderWidth.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
            formattingRule2.Style.BorderWidth.[Default] = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
            formattingRule2.Style.BorderWidth.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
            formattingRule2.Style.BorderWidth.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
            formattingRule2.Style.BorderWidth.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
            formattingRule2.Style.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
            formattingRule2.Style.Font.Bold = True
            formattingRule2.Style.Font.Italic = False
            formattingRule2.Style.Font.Name = "Arial"
            formattingRule2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
            formattingRule2.Style.Font.Strikeout = False
            formattingRule2.Style.Font.Underline = False
            formattingRule2.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
            formattingRule2.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
            formattingRule2.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            formattingRule2.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            formattingRule2.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            formattingRule2.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            formattingRule2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            formattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            formattingRule2.Style.Visible = True
            Me.TextBox60.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
            Me.TextBox60.Format = "{0:C2}"
            Me.TextBox60.Name = "TextBox60"
            Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.47083398699760437R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox60.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox60.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox60.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox60.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox60.Style.Font.Bold = True
            Me.TextBox60.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox60.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox60.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox60.StyleName = ""
            Me.TextBox60.Value = "=dif"
            '
            'TextBox110
            '
            Me.TextBox110.Name = "TextBox110"
            Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.47083398699760437R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox110.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox110.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox110.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox110.Style.Font.Bold = True
            Me.TextBox110.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox110.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox110.StyleName = ""
            Me.TextBox110.Value = "Dif:"
            '
            'TextBox9
            '
            Me.TextBox9.Format = "{0:P2}"
            Me.TextBox9.Name = "TextBox9"
            Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.47083401679992676R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox9.Style.Font.Bold = True
            Me.TextBox9.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox9.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox9.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox9.StyleName = ""
            Me.TextBox9.Value = "=difPorcentaje"
            '
            'TextBox75
            '
            Me.TextBox75.Format = "{0:P2}"
            Me.TextBox75.Name = "TextBox75"
            Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.47083398699760437R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox75.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox75.Style.Font.Bold = True
            Me.TextBox75.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox75.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox75.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox75.StyleName = ""
            Me.TextBox75.Value = "Dif:"
            '
            'TextBox118
            '
            Me.TextBox118.Format = "{0}"
            Me.TextBox118.Name = "TextBox118"
            Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5699999332427979R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.47083398699760437R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox118.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox118.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox118.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox118.Style.Font.Bold = False
            Me.TextBox118.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox118.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox118.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox118.StyleName = ""
            Me.TextBox118.Value = ""
            '
            'TextBox125
            '
            Me.TextBox125.Name = "TextBox125"
            Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.47083401679992676R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox125.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox125.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox125.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox125.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox125.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox125.StyleName = ""
            Me.TextBox125.Value = ""
            '
            'TextBox55
            '
            Me.TextBox55.Name = "TextBox55"
            Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.7677013874053955R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.47083398699760437R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox55.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox55.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox55.StyleName = ""
            '
            'TextBox70
            '
            Me.TextBox70.Name = "TextBox70"
            Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.6716665029525757R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.47083401679992676R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox70.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox70.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox70.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox70.StyleName = ""
            Me.TextBox70.Value = ""
            '
            'TextBox65
            '
            Me.TextBox65.Name = "TextBox65"
            Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.8999998569488525R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.47083398699760437R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox65.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox65.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox65.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox65.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox65.StyleName = ""
            Me.TextBox65.Value = ""
            '
            'TextBox68
            '
            Me.TextBox68.Name = "TextBox68"
            Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.5899999737739563R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.47083401679992676R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox68.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox68.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox68.StyleName = ""
            '
            'TextBox62
            '
            Me.TextBox62.Name = "TextBox62"
            Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.95999997854232788R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.47083401679992676R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox62.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox62.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox62.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox62.StyleName = ""
            '
            'TextBox14
            '
            Me.TextBox14.Action = Nothing
            Me.TextBox14.Name = "TextBox14"
            Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.9999934434890747E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.917919158935547R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox14.Value = ""
            '
            'TextBox71
            '
            Me.TextBox71.Name = "TextBox71"
            Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0000021457672119R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox71.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox71.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox71.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox71.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox71.Style.Font.Bold = True
            Me.TextBox71.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox71.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox71.StyleName = ""
            '
            'TextBox69
            '
            Me.TextBox69.Name = "TextBox69"
            Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999981641769409R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox69.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox69.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox69.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox69.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox69.Style.Font.Bold = True
            Me.TextBox69.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox69.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox69.StyleName = ""
            '
            'TextBox64
            '
            Me.TextBox64.Name = "TextBox64"
            Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999891042709351R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox64.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox64.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox64.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox64.Style.Font.Bold = True
            Me.TextBox64.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox64.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox64.StyleName = ""
            '
            'TextBox63
            '
            Me.TextBox63.Name = "TextBox63"
            Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.3699991703033447R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox63.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox63.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox63.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox63.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox63.Style.Font.Bold = True
            Me.TextBox63.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox63.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox63.StyleName = ""
            '
            'TextBox58
            '
            Me.TextBox58.Name = "TextBox58"
            Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8000023365020752R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox58.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox58.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox58.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox58.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox58.Style.Font.Bold = True
            Me.TextBox58.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox58.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox58.StyleName = ""
            '
            'TextBox52
            '
            Me.TextBox52.Name = "TextBox52"
            Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.4393656253814697R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox52.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox52.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox52.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox52.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox52.Style.Font.Bold = True
            Me.TextBox52.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox52.StyleName = ""
            '
            'TextBox40
            '
            Me.TextBox40.Name = "TextBox40"
            Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.8999996185302734R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox40.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox40.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox40.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox40.Style.Font.Bold = True
            Me.TextBox40.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox40.StyleName = ""
            '
            'TextBox32
            '
            Me.TextBox32.Name = "TextBox32"
            Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5500000715255737R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox32.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox32.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox32.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox32.Style.Font.Bold = True
            Me.TextBox32.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox32.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox32.StyleName = ""
            '
            'TextBox21
            '
            Me.TextBox21.Name = "TextBox21"
            Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.9999949336051941E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox21.StyleName = ""
            '
            'TextBox10
            '
            Me.TextBox10.Name = "TextBox10"
            Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.9999994039535522E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.1062531471252441R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox10.StyleName = ""
            Me.TextBox10.Value = ""
            '
            'TextBox83
            '
            Me.TextBox83.Format = "{0:N2}"
            Me.TextBox83.Name = "TextBox83"
            Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0000004768371582R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox83.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox83.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox83.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox83.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox83.Style.Font.Bold = True
            Me.TextBox83.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox83.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox83.StyleName = ""
            Me.TextBox83.Value = "= SumarDistintos(totalOC, idOc)"
            '
            'TextBox102
            '
            Me.TextBox102.Name = "TextBox102"
            Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.3999881744384766R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox102.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox102.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox102.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox102.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox102.Style.Font.Bold = True
            Me.TextBox102.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox102.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox102.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox102.StyleName = ""
            Me.TextBox102.Value = "Total en ordenes de compra:"
            '
            'TextBox103
            '
            Me.TextBox103.Name = "TextBox103"
            Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5700010061264038R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox103.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox103.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox103.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox103.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox103.Style.Font.Bold = True
            Me.TextBox103.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox103.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox103.StyleName = ""
            '
            'TextBox104
            '
            Me.TextBox104.Format = "{0:N0}"
            Me.TextBox104.Name = "TextBox104"
            Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox104.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox104.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox104.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox104.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox104.Style.Font.Bold = True
            Me.TextBox104.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox104.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox104.StyleName = ""
            Me.TextBox104.Value = "= CountDistinct(idOC)"
            '
            'TextBox111
            '
            Me.TextBox111.Name = "TextBox111"
            Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.3393669128417969R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox111.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox111.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox111.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox111.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox111.Style.Font.Bold = True
            Me.TextBox111.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox111.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox111.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox111.StyleName = ""
            Me.TextBox111.Value = "Ordenes de compra (#):"
            '
            'TextBox114
            '
            Me.TextBox114.Name = "TextBox114"
            Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.58999985456466675R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox114.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox114.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox114.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox114.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox114.Style.Font.Bold = True
            Me.TextBox114.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox114.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox114.StyleName = ""
            '
            'TextBox77
            '
            Me.TextBox77.Name = "TextBox77"
            Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.95999979972839355R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox77.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox77.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox77.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox77.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox77.Style.Font.Bold = True
            Me.TextBox77.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox77.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox77.StyleName = ""
            '
            'TextBox74
            '
            Me.TextBox74.Name = "TextBox74"
            Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.9999949336051941E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox74.StyleName = ""
            '
            'TextBox73
            '
            Me.TextBox73.Name = "TextBox73"
            Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.9999994039535522E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox73.StyleName = ""
            '
            'TextBox92
            '
            Me.TextBox92.Format = "{0:N2}"
            Me.TextBox92.Name = "TextBox92"
            Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0000004768371582R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59999996423721313R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox92.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox92.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox92.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox92.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox92.Style.Font.Bold = True
            Me.TextBox92.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox92.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox92.StyleName = ""
            Me.TextBox92.Value = "= SumarDistintos(totalFactura, idF)"
            '
            'TextBox115
            '
            Me.TextBox115.Name = "TextBox115"
            Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.3999876976013184R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox115.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox115.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox115.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox115.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox115.Style.Font.Bold = True
            Me.TextBox115.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox115.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox115.StyleName = ""
            Me.TextBox115.Value = "Total en facturas:"
            '
            'TextBox116
            '
            Me.TextBox116.Name = "TextBox116"
            Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5700001716613770R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox116.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox116.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox116.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox116.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox116.Style.Font.Bold = True
            Me.TextBox116.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox116.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox116.StyleName = ""
            '
            'TextBox117
            '
            Me.TextBox117.Format = "{0:P2}"
            Me.TextBox117.Name = "TextBox117"
            Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox117.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox117.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox117.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox117.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox117.Style.Font.Bold = True
            Me.TextBox117.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox117.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox117.StyleName = ""
            Me.TextBox117.Value = "= SumarDistintos(totalFactura-totalOC, idOC) / SumarDistintos(totalOC, idOC) "
            '
            'TextBox123
            '
            Me.TextBox123.Name = "TextBox123"
            Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.3393673896789551R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox123.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox123.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox123.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox123.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox123.Style.Font.Bold = True
            Me.TextBox123.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox123.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox123.StyleName = ""
            Me.TextBox123.Value = "Dif Total:"
            '
            'TextBox124
            '
            Me.TextBox124.Name = "TextBox124"
            Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.59000009298324585R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox124.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox124.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox124.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox124.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox124.Style.Font.Bold = True
            Me.TextBox124.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox124.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox124.StyleName = ""
            '
            'TextBox89
            '
            Me.TextBox89.Name = "TextBox89"
            Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.96000009775161743R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59999996423721313R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox89.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox89.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox89.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox89.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox89.Style.Font.Bold = True
            Me.TextBox89.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox89.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox89.StyleName = ""
            '
            'TextBox88
            '
            Me.TextBox88.Name = "TextBox88"
            Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.9999949336051941E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59999996423721313R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox88.StyleName = ""
            '
            'TextBox87
            '
            Me.TextBox87.Name = "TextBox87"
            Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.9999994039535522E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59999996423721313R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox87.StyleName = ""
            '
            'TextBox99
            '
            Me.TextBox99.Format = "{0:N2}"
            Me.TextBox99.Name = "TextBox99"
            Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0000004768371582R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59999996423721313R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox99.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox99.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox99.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox99.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox99.Style.Font.Bold = True
            Me.TextBox99.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox99.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox99.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox99.StyleName = ""
            Me.TextBox99.Value = "= SumarDistintos(totalFactura-totalOC, idOC) "
            '
            'TextBox126
            '
            Me.TextBox126.Name = "TextBox126"
            Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.399977684020996R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox126.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox126.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox126.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox126.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox126.Style.Font.Bold = True
            Me.TextBox126.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox126.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox126.StyleName = ""
            Me.TextBox126.Value = "Dif Total:"
            '
            'TextBox127
            '
            Me.TextBox127.Name = "TextBox127"
            Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5700010061264038R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox127.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox127.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox127.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox127.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox127.Style.Font.Bold = True
            Me.TextBox127.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox127.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox127.StyleName = ""
            '
            'TextBox128
            '
            Me.TextBox128.Name = "TextBox128"
            Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox128.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox128.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox128.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox128.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox128.Style.Font.Bold = True
            Me.TextBox128.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox128.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox128.StyleName = ""
            '
            'TextBox131
            '
            Me.TextBox131.Name = "TextBox131"
            Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.3393664360046387R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox131.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox131.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox131.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox131.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox131.Style.Font.Bold = True
            Me.TextBox131.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox131.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox131.StyleName = ""
            '
            'TextBox132
            '
            Me.TextBox132.Name = "TextBox132"
            Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.58999985456466675R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox132.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox132.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox132.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox132.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox132.Style.Font.Bold = True
            Me.TextBox132.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox132.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox132.StyleName = ""
            '
            'TextBox96
            '
            Me.TextBox96.Name = "TextBox96"
            Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.95999985933303833R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59999996423721313R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox96.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox96.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox96.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox96.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox96.Style.Font.Bold = True
            Me.TextBox96.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox96.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox96.StyleName = ""
            '
            'TextBox95
            '
            Me.TextBox95.Name = "TextBox95"
            Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.9999949336051941E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59999996423721313R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox95.StyleName = ""
            '
            'TextBox94
            '
            Me.TextBox94.Name = "TextBox94"
            Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.9999994039535522E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59999996423721313R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox94.StyleName = ""
            '
            'pageHeaderSection1
            '
            Me.pageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(3.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFechaImpresion, Me.TextBox16, Me.txtTitulo, Me.picLogoEmpresa, Me.txtFechas})
            Me.pageHeaderSection1.Name = "pageHeaderSection1"
            '
            'txtFechaImpresion
            '
            Me.txtFechaImpresion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.790207862854004R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.txtFechaImpresion.Name = "txtFechaImpresion"
            Me.txtFechaImpresion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.1038579940795898R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40009993314743042R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.txtFechaImpresion.Style.Font.Bold = True
            Me.txtFechaImpresion.Style.Font.Name = "Courier New"
            Me.txtFechaImpresion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.txtFechaImpresion.Value = "TextBox27"
            '
            'TextBox16
            '
            Me.TextBox16.Format = "{0}"
            Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.0837583541870117R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox16.Name = "TextBox16"
            Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.7062497138977051R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000000596046448R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox16.Style.Font.Bold = True
            Me.TextBox16.Style.Font.Name = "Courier New"
            Me.TextBox16.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox16.Value = "Fecha de Impresión :"
            '
            'txtTitulo
            '
            Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.2000002861022949R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40039989352226257R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.txtTitulo.Name = "txtTitulo"
            Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(10.370025634765625R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0997999906539917R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.txtTitulo.Style.Font.Bold = True
            Me.txtTitulo.Style.Font.Italic = False
            Me.txtTitulo.Style.Font.Name = "Arial"
            Me.txtTitulo.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(16.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtTitulo.Value = "Diferencias Ordenes de Compra"
            '
            'picLogoEmpresa
            '
            Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.picLogoEmpresa.Name = "picLogoEmpresa"
            Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.6000001430511475R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
            Me.picLogoEmpresa.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
            Me.picLogoEmpresa.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.picLogoEmpresa.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.picLogoEmpresa.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.picLogoEmpresa.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
            '
            'txtFechas
            '
            Me.txtFechas.Format = ""
            Me.txtFechas.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.2000002861022949R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.7137588262557983R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.txtFechas.Name = "txtFechas"
            Me.txtFechas.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(10.370025634765625R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.2862412929534912R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.txtFechas.Style.Font.Bold = True
            Me.txtFechas.Style.Font.Italic = True
            Me.txtFechas.Style.Font.Name = "Courier New"
            Me.txtFechas.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.txtFechas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtFechas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtFechas.Value = ""
            '
            'detail
            '
            Me.detail.Height = New Telerik.Reporting.Drawing.Unit(6.4999995231628418R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.crossTabConsulta})
            Me.detail.Name = "detail"
            '
            'crossTabConsulta
            '
            Me.crossTabConsulta.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(9.99995768070221E-02R, Telerik.Reporting.Drawing.UnitType.Cm)))
            Me.crossTabConsulta.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.78833365440368652R, Telerik.Reporting.Drawing.UnitType.Cm)))
            Me.crossTabConsulta.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.49729150533676147R, Telerik.Reporting.Drawing.UnitType.Cm)))
            Me.crossTabConsulta.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.41791680455207825R, Telerik.Reporting.Drawing.UnitType.Cm)))
            Me.crossTabConsulta.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.35958385467529297R, Telerik.Reporting.Drawing.UnitType.Cm)))
            Me.crossTabConsulta.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.55020934343338013R, Telerik.Reporting.Drawing.UnitType.Cm)))
            Me.crossTabConsulta.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.31208357214927673R, Telerik.Reporting.Drawing.UnitType.Cm)))
            Me.crossTabConsulta.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.3100000023841858R, Telerik.Reporting.Drawing.UnitType.Cm)))
            Me.crossTabConsulta.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.47083389759063721R, Telerik.Reporting.Drawing.UnitType.Cm)))
            Me.crossTabConsulta.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm)))
            Me.crossTabConsulta.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm)))
            Me.crossTabConsulta.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm)))
            Me.crossTabConsulta.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm)))
            Me.crossTabConsulta.Body.SetCellContent(3, 0, Me.TextBox12)
            Me.crossTabConsulta.Body.SetCellContent(5, 0, Me.TextBox22)
            Me.crossTabConsulta.Body.SetCellContent(1, 0, Me.TextBox36)
            Me.crossTabConsulta.Body.SetCellContent(2, 0, Me.TextBox44)
            Me.crossTabConsulta.Body.SetCellContent(4, 0, Me.TextBox46)
            Me.crossTabConsulta.Body.SetCellContent(7, 0, Me.TextBox76)
            Me.crossTabConsulta.Body.SetCellContent(6, 0, Me.TextBox51)
            Me.crossTabConsulta.Body.SetCellContent(0, 0, Me.TextBox39)
            Me.crossTabConsulta.Body.SetCellContent(8, 0, Me.TextBox72)
            Me.crossTabConsulta.Body.SetCellContent(9, 0, Me.TextBox86)
            Me.crossTabConsulta.Body.SetCellContent(10, 0, Me.TextBox93)
            Me.crossTabConsulta.Body.SetCellContent(11, 0, Me.TextBox101)
            tableGroup1.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("='ColumnGroup'")})
            tableGroup1.Name = "ColumnGroup"
            Me.crossTabConsulta.ColumnGroups.Add(tableGroup1)
            Me.crossTabConsulta.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=sucursal_id", Telerik.Reporting.FilterOperator.In, "=Parameters.Sucursal.Value"), New Telerik.Reporting.Filter("=ocJoin", Telerik.Reporting.FilterOperator.NotEqual, "=fJoin")})
            Me.crossTabConsulta.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox12, Me.TextBox22, Me.TextBox36, Me.TextBox44, Me.TextBox46, Me.TextBox76, Me.TextBox51, Me.TextBox39, Me.TextBox72, Me.TextBox86, Me.TextBox93, Me.TextBox101, Me.TextBox10, Me.TextBox11, Me.TextBox17, Me.TextBox26, Me.TextBox31, Me.TextBox37, Me.TextBox14, Me.TextBox34, Me.TextBox35, Me.TextBox47, Me.TextBox119, Me.TextBox112, Me.TextBox1, Me.TextBox61, Me.TextBox2, Me.TextBox38, Me.TextBox41, Me.TextBox48, Me.TextBox120, Me.TextBox113, Me.TextBox8, Me.TextBox3, Me.TextBox100, Me.TextBox13, Me.TextBox15, Me.TextBox56, Me.TextBox23, Me.TextBox18, Me.TextBox7, Me.TextBox20, Me.TextBox25, Me.TextBox105, Me.TextBox28, Me.TextBox19, Me.TextBox45, Me.TextBox54, Me.TextBox106, Me.TextBox57, Me.TextBox4, Me.TextBox66, Me.TextBox24, Me.TextBox53, Me.TextBox42, Me.TextBox27, Me.TextBox49, Me.TextBox109, Me.TextBox59, Me.TextBox6, Me.TextBox67, Me.TextBox29, Me.TextBox78, Me.TextBox43, Me.TextBox50, Me.TextBox62, Me.TextBox68, Me.TextBox65, Me.TextBox70, Me.TextBox55, Me.TextBox125, Me.TextBox118, Me.TextBox75, Me.TextBox9, Me.TextBox110, Me.TextBox60, Me.TextBox21, Me.TextBox32, Me.TextBox40, Me.TextBox52, Me.TextBox58, Me.TextBox63, Me.TextBox64, Me.TextBox69, Me.TextBox71, Me.TextBox73, Me.TextBox74, Me.TextBox77, Me.TextBox114, Me.TextBox111, Me.TextBox104, Me.TextBox103, Me.TextBox102, Me.TextBox83, Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox124, Me.TextBox123, Me.TextBox117, Me.TextBox116, Me.TextBox115, Me.TextBox92, Me.TextBox94, Me.TextBox95, Me.TextBox96, Me.TextBox132, Me.TextBox131, Me.TextBox128, Me.TextBox127, Me.TextBox126, Me.TextBox99})
            Me.crossTabConsulta.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.29999986290931702R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.crossTabConsulta.Name = "crossTabConsulta"
            tableGroup2.Name = "Group56"
            tableGroup2.ReportItem = Me.TextBox37
            tableGroup3.ChildGroups.Add(tableGroup2)
            tableGroup3.Name = "Group55"
            tableGroup3.ReportItem = Me.TextBox31
            tableGroup4.ChildGroups.Add(tableGroup3)
            tableGroup4.Name = "Group54"
            tableGroup4.ReportItem = Me.TextBox26
            tableGroup5.ChildGroups.Add(tableGroup4)
            tableGroup5.Name = "Group49"
            tableGroup5.ReportItem = Me.TextBox17
            tableGroup6.ChildGroups.Add(tableGroup5)
            tableGroup6.Name = "Group48"
            tableGroup6.ReportItem = Me.TextBox11
            tableGroup24.Name = "Group12"
            tableGroup24.ReportItem = Me.TextBox2
            tableGroup25.ChildGroups.Add(tableGroup24)
            tableGroup25.Name = "Group25"
            tableGroup25.ReportItem = Me.TextBox61
            tableGroup23.ChildGroups.Add(tableGroup25)
            tableGroup23.Name = "Group17"
            tableGroup23.ReportItem = Me.TextBox1
            tableGroup22.ChildGroups.Add(tableGroup23)
            tableGroup22.Name = "Group32"
            tableGroup22.ReportItem = Me.TextBox112
            tableGroup21.ChildGroups.Add(tableGroup22)
            tableGroup21.Name = "Group39"
            tableGroup21.ReportItem = Me.TextBox119
            tableGroup20.ChildGroups.Add(tableGroup21)
            tableGroup20.Name = "Group7"
            tableGroup20.ReportItem = Me.TextBox47
            tableGroup19.ChildGroups.Add(tableGroup20)
            tableGroup19.Name = "Group42"
            tableGroup19.ReportItem = Me.TextBox35
            tableGroup18.ChildGroups.Add(tableGroup19)
            tableGroup18.Name = "Group2"
            tableGroup18.ReportItem = Me.TextBox34
            tableGroup57.Name = "Group13"
            tableGroup57.ReportItem = Me.TextBox13
            tableGroup56.ChildGroups.Add(tableGroup57)
            tableGroup56.Name = "Group26"
            tableGroup56.ReportItem = Me.TextBox100
            tableGroup55.ChildGroups.Add(tableGroup56)
            tableGroup55.Name = "Group18"
            tableGroup55.ReportItem = Me.TextBox3
            tableGroup54.ChildGroups.Add(tableGroup55)
            tableGroup54.Name = "Group19"
            tableGroup54.ReportItem = Me.TextBox8
            tableGroup53.ChildGroups.Add(tableGroup54)
            tableGroup53.Name = "Group33"
            tableGroup53.ReportItem = Me.TextBox113
            tableGroup52.ChildGroups.Add(tableGroup53)
            tableGroup52.Name = "Group40"
            tableGroup52.ReportItem = Me.TextBox120
            tableGroup51.ChildGroups.Add(tableGroup52)
            tableGroup51.Name = "Group8"
            tableGroup51.ReportItem = Me.TextBox48
            tableGroup50.ChildGroups.Add(tableGroup51)
            tableGroup50.Name = "Group43"
            tableGroup50.ReportItem = Me.TextBox41
            tableGroup49.ChildGroups.Add(tableGroup50)
            tableGroup49.Name = "Group4"
            tableGroup49.ReportItem = Me.TextBox38
            tableGroup89.Name = "Group21"
            tableGroup89.ReportItem = Me.TextBox28
            tableGroup88.ChildGroups.Add(tableGroup89)
            tableGroup88.Name = "Group28"
            tableGroup88.ReportItem = Me.TextBox105
            tableGroup87.ChildGroups.Add(tableGroup88)
            tableGroup87.Name = "Group11"
            tableGroup87.ReportItem = Me.TextBox25
            tableGroup86.ChildGroups.Add(tableGroup87)
            tableGroup86.Name = "Group41"
            tableGroup86.ReportItem = Me.TextBox20
            tableGroup85.ChildGroups.Add(tableGroup86)
            tableGroup85.Name = "Group9"
            tableGroup85.ReportItem = Me.TextBox7
            tableGroup84.ChildGroups.Add(tableGroup85)
            tableGroup84.Name = "Group36"
            tableGroup84.ReportItem = Me.TextBox18
            tableGroup83.ChildGroups.Add(tableGroup84)
            tableGroup83.Name = "Group52"
            tableGroup83.ReportItem = Me.TextBox23
            tableGroup82.ChildGroups.Add(tableGroup83)
            tableGroup82.Name = "Group1"
            tableGroup82.ReportItem = Me.TextBox56
            tableGroup81.ChildGroups.Add(tableGroup82)
            tableGroup81.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=idOCL")})
            tableGroup81.Name = "idOCL"
            tableGroup81.ReportItem = Me.TextBox15
            tableGroup81.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=oclImpuestoId", Telerik.Reporting.SortDirection.Asc), New Telerik.Reporting.Sorting("=desLineaOC", Telerik.Reporting.SortDirection.Asc)})
            tableGroup90.Name = "Group22"
            tableGroup90.ReportItem = Me.TextBox57
            tableGroup78.ChildGroups.Add(tableGroup90)
            tableGroup78.Name = "Group29"
            tableGroup78.ReportItem = Me.TextBox106
            tableGroup77.ChildGroups.Add(tableGroup78)
            tableGroup77.Name = "Group10"
            tableGroup77.ReportItem = Me.TextBox54
            tableGroup76.ChildGroups.Add(tableGroup77)
            tableGroup76.Name = "Group61"
            tableGroup76.ReportItem = Me.TextBox45
            tableGroup75.ChildGroups.Add(tableGroup76)
            tableGroup75.Name = "Group20"
            tableGroup75.ReportItem = Me.TextBox19
            tableGroup80.Name = "Group23"
            tableGroup80.ReportItem = Me.TextBox59
            tableGroup79.ChildGroups.Add(tableGroup80)
            tableGroup79.Name = "Group30"
            tableGroup79.ReportItem = Me.TextBox109
            tableGroup73.ChildGroups.Add(tableGroup79)
            tableGroup73.Name = "Group50"
            tableGroup73.ReportItem = Me.TextBox49
            tableGroup72.ChildGroups.Add(tableGroup73)
            tableGroup72.Name = "Group37"
            tableGroup72.ReportItem = Me.TextBox27
            tableGroup74.ChildGroups.Add(tableGroup72)
            tableGroup74.Name = "Group46"
            tableGroup74.ReportItem = Me.TextBox42
            tableGroup71.ChildGroups.Add(tableGroup74)
            tableGroup71.Name = "Group58"
            tableGroup71.ReportItem = Me.TextBox53
            tableGroup70.ChildGroups.Add(tableGroup71)
            tableGroup70.Name = "Group62"
            tableGroup70.ReportItem = Me.TextBox24
            tableGroup69.ChildGroups.Add(tableGroup70)
            tableGroup69.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=idFL")})
            tableGroup69.Name = "idFL"
            tableGroup69.ReportItem = Me.TextBox66
            tableGroup69.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=desLineaF", Telerik.Reporting.SortDirection.Asc)})
            tableGroup68.ChildGroups.Add(tableGroup69)
            tableGroup68.Name = "Group34"
            tableGroup68.ReportItem = Me.TextBox4
            tableGroup92.Name = "Group79"
            tableGroup92.ReportItem = Me.TextBox50
            tableGroup91.ChildGroups.Add(tableGroup92)
            tableGroup91.Name = "Group75"
            tableGroup91.ReportItem = Me.TextBox43
            tableGroup67.ChildGroups.Add(tableGroup91)
            tableGroup67.Name = "Group70"
            tableGroup67.ReportItem = Me.TextBox78
            tableGroup66.ChildGroups.Add(tableGroup67)
            tableGroup66.Name = "Group63"
            tableGroup66.ReportItem = Me.TextBox29
            tableGroup65.ChildGroups.Add(tableGroup66)
            tableGroup65.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=idFI", Telerik.Reporting.FilterOperator.NotEqual, "0")})
            tableGroup65.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=idFI")})
            tableGroup65.Name = "idFI"
            tableGroup65.ReportItem = Me.TextBox67
            tableGroup65.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=idFI", Telerik.Reporting.SortDirection.Asc)})
            tableGroup64.ChildGroups.Add(tableGroup65)
            tableGroup64.Name = "Group35"
            tableGroup64.ReportItem = Me.TextBox6
            tableGroup59.ChildGroups.Add(tableGroup75)
            tableGroup59.ChildGroups.Add(tableGroup68)
            tableGroup59.ChildGroups.Add(tableGroup64)
            tableGroup59.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=idF")})
            tableGroup59.GroupKeepTogether = True
            tableGroup59.Name = "idF"
            tableGroup59.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=idF", Telerik.Reporting.SortDirection.Asc)})
            tableGroup94.Name = "Group24"
            tableGroup94.ReportItem = Me.TextBox60
            tableGroup93.ChildGroups.Add(tableGroup94)
            tableGroup93.Name = "Group31"
            tableGroup93.ReportItem = Me.TextBox110
            tableGroup62.ChildGroups.Add(tableGroup93)
            tableGroup62.Name = "Group44"
            tableGroup62.ReportItem = Me.TextBox9
            tableGroup60.ChildGroups.Add(tableGroup62)
            tableGroup60.Name = "Group47"
            tableGroup60.ReportItem = Me.TextBox75
            tableGroup61.ChildGroups.Add(tableGroup60)
            tableGroup61.Name = "Group38"
            tableGroup61.ReportItem = Me.TextBox118
            tableGroup58.ChildGroups.Add(tableGroup61)
            tableGroup58.Name = "Group45"
            tableGroup58.ReportItem = Me.TextBox125
            tableGroup48.ChildGroups.Add(tableGroup58)
            tableGroup48.Name = "Group59"
            tableGroup48.ReportItem = Me.TextBox55
            tableGroup47.ChildGroups.Add(tableGroup48)
            tableGroup47.Name = "Group16"
            tableGroup47.ReportItem = Me.TextBox70
            tableGroup46.ChildGroups.Add(tableGroup47)
            tableGroup46.Name = "Group64"
            tableGroup46.ReportItem = Me.TextBox65
            tableGroup45.ChildGroups.Add(tableGroup46)
            tableGroup45.Name = "Group15"
            tableGroup45.ReportItem = Me.TextBox68
            tableGroup44.ChildGroups.Add(tableGroup45)
            tableGroup44.Name = "Group14"
            tableGroup44.ReportItem = Me.TextBox62
            tableGroup7.ChildGroups.Add(tableGroup18)
            tableGroup7.ChildGroups.Add(tableGroup49)
            tableGroup7.ChildGroups.Add(tableGroup81)
            tableGroup7.ChildGroups.Add(tableGroup59)
            tableGroup7.ChildGroups.Add(tableGroup44)
            tableGroup7.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=idOC")})
            tableGroup7.GroupKeepTogether = True
            tableGroup7.Name = "RowGroup"
            tableGroup7.ReportItem = Me.TextBox14
            tableGroup97.Name = "Group66"
            tableGroup97.ReportItem = Me.TextBox71
            tableGroup96.ChildGroups.Add(tableGroup97)
            tableGroup96.Name = "Group65"
            tableGroup96.ReportItem = Me.TextBox69
            tableGroup95.ChildGroups.Add(tableGroup96)
            tableGroup95.Name = "Group60"
            tableGroup95.ReportItem = Me.TextBox64
            tableGroup43.ChildGroups.Add(tableGroup95)
            tableGroup43.Name = "Group57"
            tableGroup43.ReportItem = Me.TextBox63
            tableGroup42.ChildGroups.Add(tableGroup43)
            tableGroup42.Name = "Group53"
            tableGroup42.ReportItem = Me.TextBox58
            tableGroup41.ChildGroups.Add(tableGroup42)
            tableGroup41.Name = "Group51"
            tableGroup41.ReportItem = Me.TextBox52
            tableGroup40.ChildGroups.Add(tableGroup41)
            tableGroup40.Name = "Group6"
            tableGroup40.ReportItem = Me.TextBox40
            tableGroup39.ChildGroups.Add(tableGroup40)
            tableGroup39.Name = "Group5"
            tableGroup39.ReportItem = Me.TextBox32
            tableGroup38.ChildGroups.Add(tableGroup39)
            tableGroup38.Name = "Group3"
            tableGroup38.ReportItem = Me.TextBox21
            tableGroup8.ChildGroups.Add(tableGroup6)
            tableGroup8.ChildGroups.Add(tableGroup7)
            tableGroup8.ChildGroups.Add(tableGroup38)
            tableGroup8.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=sucursal_id")})
            tableGroup8.Name = "sucursal_id"
            tableGroup8.ReportItem = Me.TextBox10
            tableGroup8.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=sucursal", Telerik.Reporting.SortDirection.Asc)})
            tableGroup101.Name = "Group73"
            tableGroup101.ReportItem = Me.TextBox83
            tableGroup100.ChildGroups.Add(tableGroup101)
            tableGroup100.Name = "Group88"
            tableGroup100.ReportItem = Me.TextBox102
            tableGroup99.ChildGroups.Add(tableGroup100)
            tableGroup99.Name = "Group89"
            tableGroup99.ReportItem = Me.TextBox103
            tableGroup98.ChildGroups.Add(tableGroup99)
            tableGroup98.Name = "Group90"
            tableGroup98.ReportItem = Me.TextBox104
            tableGroup37.ChildGroups.Add(tableGroup98)
            tableGroup37.Name = "Group93"
            tableGroup37.ReportItem = Me.TextBox111
            tableGroup36.ChildGroups.Add(tableGroup37)
            tableGroup36.Name = "Group94"
            tableGroup36.ReportItem = Me.TextBox114
            tableGroup35.ChildGroups.Add(tableGroup36)
            tableGroup35.Name = "Group69"
            tableGroup35.ReportItem = Me.TextBox77
            tableGroup34.ChildGroups.Add(tableGroup35)
            tableGroup34.Name = "Group68"
            tableGroup34.ReportItem = Me.TextBox74
            tableGroup33.ChildGroups.Add(tableGroup34)
            tableGroup33.Name = "Group67"
            tableGroup33.ReportItem = Me.TextBox73
            tableGroup30.Name = "Group81"
            tableGroup30.ReportItem = Me.TextBox92
            tableGroup29.ChildGroups.Add(tableGroup30)
            tableGroup29.Name = "Group95"
            tableGroup29.ReportItem = Me.TextBox115
            tableGroup28.ChildGroups.Add(tableGroup29)
            tableGroup28.Name = "Group96"
            tableGroup28.ReportItem = Me.TextBox116
            tableGroup27.ChildGroups.Add(tableGroup28)
            tableGroup27.Name = "Group97"
            tableGroup27.ReportItem = Me.TextBox117
            tableGroup26.ChildGroups.Add(tableGroup27)
            tableGroup26.Name = "Group100"
            tableGroup26.ReportItem = Me.TextBox123
            tableGroup15.ChildGroups.Add(tableGroup26)
            tableGroup15.Name = "Group101"
            tableGroup15.ReportItem = Me.TextBox124
            tableGroup14.ChildGroups.Add(tableGroup15)
            tableGroup14.Name = "Group77"
            tableGroup14.ReportItem = Me.TextBox89
            tableGroup13.ChildGroups.Add(tableGroup14)
            tableGroup13.Name = "Group76"
            tableGroup13.ReportItem = Me.TextBox88
            tableGroup12.ChildGroups.Add(tableGroup13)
            tableGroup12.Name = "Group74"
            tableGroup12.ReportItem = Me.TextBox87
            tableGroup102.Name = "Group87"
            tableGroup102.ReportItem = Me.TextBox99
            tableGroup32.ChildGroups.Add(tableGroup102)
            tableGroup32.Name = "Group102"
            tableGroup32.ReportItem = Me.TextBox126
            tableGroup31.ChildGroups.Add(tableGroup32)
            tableGroup31.Name = "Group103"
            tableGroup31.ReportItem = Me.TextBox127
            tableGroup17.ChildGroups.Add(tableGroup31)
            tableGroup17.Name = "Group104"
            tableGroup17.ReportItem = Me.TextBox128
            tableGroup10.ChildGroups.Add(tableGroup17)
            tableGroup10.Name = "Group107"
            tableGroup10.ReportItem = Me.TextBox131
            tableGroup9.ChildGroups.Add(tableGroup10)
            tableGroup9.Name = "Group108"
            tableGroup9.ReportItem = Me.TextBox132
            tableGroup16.ChildGroups.Add(tableGroup9)
            tableGroup16.Name = "Group84"
            tableGroup16.ReportItem = Me.TextBox96
            tableGroup11.ChildGroups.Add(tableGroup16)
            tableGroup11.Name = "Group83"
            tableGroup11.ReportItem = Me.TextBox95
            tableGroup103.ChildGroups.Add(tableGroup11)
            tableGroup103.Name = "Group82"
            tableGroup103.ReportItem = Me.TextBox94
            Me.crossTabConsulta.RowGroups.Add(tableGroup8)
            Me.crossTabConsulta.RowGroups.Add(tableGroup33)
            Me.crossTabConsulta.RowGroups.Add(tableGroup12)
            Me.crossTabConsulta.RowGroups.Add(tableGroup103)
            Me.crossTabConsulta.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.9593563079834R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.9062528610229492R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.crossTabConsulta.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Point)
            '
            'TextBox12
            '
            Me.TextBox12.Name = "TextBox12"
            Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.9999994039535522E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.35958376526832581R, Telerik.Reporting.Drawing.UnitType.Cm))
            '
            'TextBox22
            '
            Me.TextBox22.Name = "TextBox22"
            Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.9999994039535522E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.31208348274230957R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox22.StyleName = ""
            '
            'TextBox36
            '
            Me.TextBox36.Name = "TextBox36"
            Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.9999994039535522E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49729153513908386R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox36.StyleName = ""
            '
            'TextBox44
            '
            Me.TextBox44.Name = "TextBox44"
            Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.9999994039535522E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41791677474975586R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox44.StyleName = ""
            '
            'TextBox46
            '
            Me.TextBox46.Name = "TextBox46"
            Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.9999994039535522E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5502094030380249R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox46.StyleName = ""
            '
            'TextBox76
            '
            Me.TextBox76.Name = "TextBox76"
            Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.9999994039535522E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.47083398699760437R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox76.StyleName = ""
            '
            'TextBox51
            '
            Me.TextBox51.Name = "TextBox51"
            Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.99995768070221E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.31000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox51.StyleName = ""
            '
            'TextBox39
            '
            Me.TextBox39.Name = "TextBox39"
            Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.9999994039535522E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.7883334755897522R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox39.StyleName = ""
            '
            'TextBox72
            '
            Me.TextBox72.Name = "TextBox72"
            Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.99995768070221E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox72.StyleName = ""
            '
            'TextBox86
            '
            Me.TextBox86.Name = "TextBox86"
            Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.99995768070221E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox86.StyleName = ""
            '
            'TextBox93
            '
            Me.TextBox93.Name = "TextBox93"
            Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.99995768070221E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59999996423721313R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox93.StyleName = ""
            '
            'TextBox101
            '
            Me.TextBox101.Name = "TextBox101"
            Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.99995768070221E-02R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59999996423721313R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox101.StyleName = ""
            '
            'pageFooterSection1
            '
            Me.pageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0.45000037550926208R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox33})
            Me.pageFooterSection1.Name = "pageFooterSection1"
            '
            'TextBox33
            '
            Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.10000035166740417R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox33.Name = "TextBox33"
            Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.915939331054688R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.34999999403953552R, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.TextBox33.Style.Font.Name = "Courier New"
            Me.TextBox33.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
            Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
            Me.TextBox33.Value = "= ""Página : ""  + PageNumber + "" de "" + PageCount"
            '
            'rptDiferenciasEntreCompraEfectivaYOrdenCompra
            '
            Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
            Me.PageSettings.Landscape = False
            Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
            reportParameter1.AllowBlank = False
            reportParameter1.Name = "SortColumn"
            reportParameter1.Text = "Ordenar por"
            reportParameter1.Visible = True
            reportParameter2.Name = "Criterio"
            reportParameter2.Text = "Criterio de ordenamiento"
            reportParameter2.Visible = True
            reportParameter3.AllowBlank = False
            reportParameter3.MultiValue = True
            reportParameter3.Name = "Sucursal"
            reportParameter3.Text = "Sucursal"
            reportParameter3.Type = Telerik.Reporting.ReportParameterType.[Integer]
            reportParameter3.Visible = True
            reportParameter4.MultiValue = True
            reportParameter4.Name = "parFiltros"
            reportParameter4.Text = "Diferencias de"
            reportParameter4.Visible = True
            Me.ReportParameters.Add(reportParameter1)
            Me.ReportParameters.Add(reportParameter2)
            Me.ReportParameters.Add(reportParameter3)
            Me.ReportParameters.Add(reportParameter4)
            Me.Style.BackgroundColor = System.Drawing.Color.White
            Me.Width = New Telerik.Reporting.Drawing.Unit(18.9594669342041R, Telerik.Reporting.Drawing.UnitType.Cm)
            CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

        End Sub
    End Class
