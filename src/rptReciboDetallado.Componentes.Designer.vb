Partial Class rptReciboDetallado
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Dim toggleVisibilityAction1 As Telerik.Reporting.ToggleVisibilityAction = New Telerik.Reporting.ToggleVisibilityAction()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim toggleVisibilityAction2 As Telerik.Reporting.ToggleVisibilityAction = New Telerik.Reporting.ToggleVisibilityAction()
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
        Dim tableGroup63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.txtVencimiento = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.txtAux = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.pblogo1 = New Telerik.Reporting.PictureBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtNroRecibo = New Telerik.Reporting.TextBox()
        Me.txtFecha = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.pbLogo2 = New Telerik.Reporting.PictureBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.txtFecha2 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.txtNroRecibo2 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.txtDatos = New Telerik.Reporting.TextBox()
        Me.txtCUIT = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.txtDatos2 = New Telerik.Reporting.TextBox()
        Me.txtCUIT2 = New Telerik.Reporting.TextBox()
        Me.txtCuerpo = New Telerik.Reporting.TextBox()
        Me.txtCuerpo2 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbPagos = New Telerik.Reporting.Crosstab()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.ctbPagos2 = New Telerik.Reporting.Crosstab()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.separadorDetail = New Telerik.Reporting.Shape()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.txtDetallePago2 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.ctbLineas2 = New Telerik.Reporting.Crosstab()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.ctbFacturas = New Telerik.Reporting.Crosstab()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.ctbFacturas2 = New Telerik.Reporting.Crosstab()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.ctbLineas = New Telerik.Reporting.Crosstab()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.txtDetallePago = New Telerik.Reporting.TextBox()
        Me.ctbContratos = New Telerik.Reporting.Crosstab()
        Me.txtContrServ = New Telerik.Reporting.TextBox()
        Me.txtContrTitServ = New Telerik.Reporting.TextBox()
        Me.txtContrTitAdh = New Telerik.Reporting.TextBox()
        Me.txtContrAdh = New Telerik.Reporting.TextBox()
        Me.txtContrTitNumero = New Telerik.Reporting.TextBox()
        Me.ctbContratos2 = New Telerik.Reporting.Crosstab()
        Me.txtContrServ2 = New Telerik.Reporting.TextBox()
        Me.txtContrTitServ2 = New Telerik.Reporting.TextBox()
        Me.txtContrTitAdh2 = New Telerik.Reporting.TextBox()
        Me.txtContrAdh2 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.pnlFooter1 = New Telerik.Reporting.Panel()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txtUsuario = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.txtTotal = New Telerik.Reporting.TextBox()
        Me.txtConfecciono = New Telerik.Reporting.TextBox()
        Me.txtSello = New Telerik.Reporting.TextBox()
        Me.txtSaldoCtaCte = New Telerik.Reporting.TextBox()
        Me.txtLeyenda = New Telerik.Reporting.TextBox()
        Me.pnlFooter2 = New Telerik.Reporting.Panel()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.txtUsuario2 = New Telerik.Reporting.TextBox()
        Me.txtTotal2 = New Telerik.Reporting.TextBox()
        Me.txtSello1 = New Telerik.Reporting.TextBox()
        Me.txtConfecciono1 = New Telerik.Reporting.TextBox()
        Me.txtSaldoCtaCte2 = New Telerik.Reporting.TextBox()
        Me.txtLeyenda2 = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.Shape6 = New Telerik.Reporting.Shape()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.258R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox6.Style.Visible = False
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.524R))
        Me.TextBox11.Style.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.TextBox8.Style.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.924R))
        Me.TextBox7.Style.Visible = False
        '
        'TextBox56
        '
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.258R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox56.Style.Visible = False
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.524R))
        Me.TextBox60.Style.Visible = False
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.TextBox61.Style.Visible = False
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.924R))
        Me.TextBox59.Style.Visible = False
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.735R), Telerik.Reporting.Drawing.Unit.Cm(0.531R))
        Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "Importe"
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox35.StyleName = ""
        Me.TextBox35.Value = "=descripcion"
        '
        'TextBox34
        '
        Me.TextBox34.Format = "{0:d}"
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Value = "=v_FacturaFecha"
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.TextBox45.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox45.Style.Font.Bold = True
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "TOTAL"
        '
        'TextBox43
        '
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.TextBox43.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.46R))
        Me.TextBox42.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox42.Style.Font.Bold = True
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.StyleName = ""
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.279R), Telerik.Reporting.Drawing.Unit.Cm(0.46R))
        Me.TextBox47.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox47.Style.Font.Bold = True
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox82
        '
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.47R))
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox82.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.06R)
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox82.StyleName = ""
        Me.TextBox82.Value = "=strSaldoFactura"
        '
        'TextBox74
        '
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.291R), Telerik.Reporting.Drawing.Unit.Cm(0.47R))
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox74.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.06R)
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox74.StyleName = ""
        Me.TextBox74.Value = "=vNroFactura"
        '
        'TextBox62
        '
        tableGroup2.Name = "Group4"
        tableGroup1.ChildGroups.Add(tableGroup2)
        tableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("=factura_linea_descripcion"))
        tableGroup1.Name = "grpFacturaLinea"
        tableGroup1.Sortings.Add(New Telerik.Reporting.Sorting("=factura_linea_descripcion", Telerik.Reporting.SortDirection.Asc))
        toggleVisibilityAction1.Targets.AddRange(New Telerik.Reporting.IActionTarget() {tableGroup1})
        Me.TextBox62.Action = toggleVisibilityAction1
        Me.TextBox62.Format = "{0:d}"
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.47R))
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox62.Value = ""
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.079R), Telerik.Reporting.Drawing.Unit.Cm(0.46R))
        Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox38.Style.Font.Bold = True
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.StyleName = ""
        '
        'TextBox71
        '
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.47R))
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox71.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.06R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox71.StyleName = ""
        Me.TextBox71.Value = "=strSaldoFactura"
        '
        'TextBox70
        '
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.291R), Telerik.Reporting.Drawing.Unit.Cm(0.47R))
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox70.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.06R)
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox70.StyleName = ""
        Me.TextBox70.Value = "=vNroFactura"
        '
        'TextBox69
        '
        tableGroup4.Name = "Group4"
        tableGroup3.ChildGroups.Add(tableGroup4)
        tableGroup3.Groupings.Add(New Telerik.Reporting.Grouping("=factura_linea_descripcion"))
        tableGroup3.Name = "grpFacturaLinea2"
        tableGroup3.Sortings.Add(New Telerik.Reporting.Sorting("=factura_linea_descripcion", Telerik.Reporting.SortDirection.Asc))
        toggleVisibilityAction2.Targets.AddRange(New Telerik.Reporting.IActionTarget() {tableGroup3})
        Me.TextBox69.Action = toggleVisibilityAction2
        Me.TextBox69.Format = "{0:d}"
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.47R))
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox69.Value = ""
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.735R), Telerik.Reporting.Drawing.Unit.Cm(0.531R))
        Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "Importe"
        '
        'TextBox49
        '
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox49.StyleName = ""
        Me.TextBox49.Value = "=descripcion"
        '
        'txtVencimiento
        '
        Me.txtVencimiento.Format = "{0:d}"
        Me.txtVencimiento.Name = "txtVencimiento"
        Me.txtVencimiento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtVencimiento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtVencimiento.Value = "=v_FacturaFecha"
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.TextBox23.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "TOTAL"
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.TextBox22.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        '
        'txtAux
        '
        Me.txtAux.Name = "txtAux"
        Me.txtAux.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.265R))
        Me.txtAux.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAux.Style.Font.Bold = True
        Me.txtAux.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAux.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAux.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAux.StyleName = ""
        '
        'TextBox85
        '
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.635R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox85.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox85.Style.Font.Bold = True
        Me.TextBox85.Style.Font.Italic = False
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox85.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.06R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.StyleName = ""
        Me.TextBox85.Value = "Contrato"
        '
        'TextBox91
        '
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.635R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox91.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.06R)
        Me.TextBox91.StyleName = ""
        Me.TextBox91.Value = "=numero"
        '
        'TextBox77
        '
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.265R))
        Me.TextBox77.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox77.Style.Font.Bold = True
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.StyleName = ""
        '
        'TextBox80
        '
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.635R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox80.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox80.Style.Font.Bold = True
        Me.TextBox80.Style.Font.Italic = False
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox80.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.06R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.StyleName = ""
        Me.TextBox80.Value = "Contrato"
        '
        'TextBox81
        '
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.635R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox81.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.06R)
        Me.TextBox81.StyleName = ""
        Me.TextBox81.Value = "=numero"
        '
        'pblogo1
        '
        Me.pblogo1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.541R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.pblogo1.Name = "pblogo1"
        Me.pblogo1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.pblogo1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.224R), Telerik.Reporting.Drawing.Unit.Cm(0.609R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox16.Style.Font.Bold = False
        Me.TextBox16.Style.Font.Italic = False
        Me.TextBox16.Style.Font.Name = "Times New Roman"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(50.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "X"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.691R), Telerik.Reporting.Drawing.Unit.Cm(1.109R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.591R))
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Value = "Fecha:"
        '
        'txtNroRecibo
        '
        Me.txtNroRecibo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.145R), Telerik.Reporting.Drawing.Unit.Cm(0.309R))
        Me.txtNroRecibo.Name = "txtNroRecibo"
        Me.txtNroRecibo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.092R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtNroRecibo.Style.Font.Bold = True
        '
        'txtFecha
        '
        Me.txtFecha.Format = "{0:d}"
        Me.txtFecha.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.145R), Telerik.Reporting.Drawing.Unit.Cm(1.109R))
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.591R))
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.691R), Telerik.Reporting.Drawing.Unit.Cm(0.309R))
        Me.TextBox2.Name = "TextBox1"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Value = "Nro:"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.224R), Telerik.Reporting.Drawing.Unit.Cm(0.009R))
        Me.TextBox39.Name = "TextBox1"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox39.Style.Font.Bold = True
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox39.Value = "RECIBO"
        '
        'pbLogo2
        '
        Me.pbLogo2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.491R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.pbLogo2.Name = "pbLogo2"
        Me.pbLogo2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.pbLogo2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.623R), Telerik.Reporting.Drawing.Unit.Cm(1.109R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox32.Value = "Fecha:"
        '
        'txtFecha2
        '
        Me.txtFecha2.Format = "{0:d}"
        Me.txtFecha2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.077R), Telerik.Reporting.Drawing.Unit.Cm(1.109R))
        Me.txtFecha2.Name = "txtFecha2"
        Me.txtFecha2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.162R), Telerik.Reporting.Drawing.Unit.Cm(0.009R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox28.Style.Font.Bold = True
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox28.Value = "RECIBO"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.162R), Telerik.Reporting.Drawing.Unit.Cm(0.609R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox40.Style.Font.Bold = False
        Me.TextBox40.Style.Font.Italic = False
        Me.TextBox40.Style.Font.Name = "Times New Roman"
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(50.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "X"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.623R), Telerik.Reporting.Drawing.Unit.Cm(0.309R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox36.Style.Font.Bold = True
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox36.Value = "Nro:"
        '
        'txtNroRecibo2
        '
        Me.txtNroRecibo2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.078R), Telerik.Reporting.Drawing.Unit.Cm(0.309R))
        Me.txtNroRecibo2.Name = "txtNroRecibo2"
        Me.txtNroRecibo2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.092R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtNroRecibo2.Style.Font.Bold = True
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.224R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.TextBox18.Style.Font.Bold = False
        Me.TextBox18.Style.Font.Italic = False
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Value = "DOCUMENTO NO VALIDO COMO FACTURA"
        '
        'txtDatos
        '
        Me.txtDatos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.571R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txtDatos.Name = "txtDatos"
        Me.txtDatos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(1.9R))
        Me.txtDatos.Style.Font.Bold = False
        Me.txtDatos.Style.Font.Italic = False
        Me.txtDatos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDatos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDatos.Value = "EMPRESA EJEMPLO S.A." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calle Ejemplo 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tel. (000)0000000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "X0000XXX - Ciudad - Provincia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IVA RESPONSABLE INSCRIPTO"
        '
        'txtCUIT
        '
        Me.txtCUIT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.691R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.txtCUIT.Name = "txtCUIT"
        Me.txtCUIT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.txtCUIT.Style.Font.Bold = False
        Me.txtCUIT.Style.Font.Italic = False
        Me.txtCUIT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCUIT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCUIT.Value = "C.U.I.T.:  30-00000000-0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D.G.R.:    30-00000000-0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Inicio Act: Octubre/2003"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.171R), Telerik.Reporting.Drawing.Unit.Cm(2.232R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.TextBox29.Style.Font.Bold = False
        Me.TextBox29.Style.Font.Italic = False
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Value = "DOCUMENTO NO VALIDO COMO FACTURA"
        '
        'txtDatos2
        '
        Me.txtDatos2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txtDatos2.Name = "txtDatos2"
        Me.txtDatos2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(1.9R))
        Me.txtDatos2.Style.Font.Bold = False
        Me.txtDatos2.Style.Font.Italic = False
        Me.txtDatos2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDatos2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDatos2.Value = "EMPRESA EJEMPLO S.A." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calle Ejemplo 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tel. (000)0000000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "X0000XXX - Ciudad - Provincia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IVA RESPONSABLE INSCRIPTO"
        '
        'txtCUIT2
        '
        Me.txtCUIT2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.64R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.txtCUIT2.Name = "txtCUIT2"
        Me.txtCUIT2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.txtCUIT2.Style.Font.Bold = False
        Me.txtCUIT2.Style.Font.Italic = False
        Me.txtCUIT2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCUIT2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCUIT2.Value = "C.U.I.T.:  30-00000000-0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D.G.R.:    30-00000000-0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Inicio Act: Octubre/2003"
        '
        'txtCuerpo
        '
        Me.txtCuerpo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.589R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.txtCuerpo.Name = "txtCuerpo"
        Me.txtCuerpo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.704R), Telerik.Reporting.Drawing.Unit.Cm(1.134R))
        Me.txtCuerpo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtCuerpo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCuerpo.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.txtCuerpo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.txtCuerpo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.txtCuerpo.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.txtCuerpo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCuerpo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCuerpo.Style.Visible = True
        '
        'txtCuerpo2
        '
        Me.txtCuerpo2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.txtCuerpo2.Name = "txtCuerpo2"
        Me.txtCuerpo2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.704R), Telerik.Reporting.Drawing.Unit.Cm(1.134R))
        Me.txtCuerpo2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtCuerpo2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCuerpo2.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.txtCuerpo2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.txtCuerpo2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.txtCuerpo2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.txtCuerpo2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCuerpo2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCuerpo2.Style.Visible = True
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(4.715R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbPagos, Me.ctbPagos2, Me.separadorDetail, Me.TextBox41, Me.txtDetallePago2, Me.TextBox44, Me.ctbLineas2, Me.ctbFacturas, Me.ctbFacturas2, Me.ctbLineas, Me.txtDetallePago, Me.ctbContratos, Me.ctbContratos2})
        Me.detail.Name = "detail"
        '
        'ctbPagos
        '
        Me.ctbPagos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.5R)))
        Me.ctbPagos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.758R)))
        Me.ctbPagos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.524R)))
        Me.ctbPagos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4R)))
        Me.ctbPagos.Body.SetCellContent(1, 0, Me.TextBox5)
        Me.ctbPagos.Body.SetCellContent(1, 1, Me.TextBox10)
        Me.ctbPagos.Body.SetCellContent(0, 0, Me.TextBox12)
        Me.ctbPagos.Body.SetCellContent(0, 1, Me.TextBox13)
        tableGroup6.Name = "Group1"
        tableGroup7.Name = "Group2"
        tableGroup5.ChildGroups.Add(tableGroup6)
        tableGroup5.ChildGroups.Add(tableGroup7)
        tableGroup5.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        tableGroup5.Name = "ColumnGroup"
        tableGroup5.ReportItem = Me.TextBox6
        Me.ctbPagos.ColumnGroups.Add(tableGroup5)
        Me.ctbPagos.Corner.SetCellContent(0, 0, Me.TextBox3)
        Me.ctbPagos.Corner.SetCellContent(0, 1, Me.TextBox9)
        Me.ctbPagos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox9, Me.TextBox12, Me.TextBox13, Me.TextBox5, Me.TextBox10, Me.TextBox6, Me.TextBox7, Me.TextBox11, Me.TextBox8})
        Me.ctbPagos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.ctbPagos.Name = "ctbPagos"
        tableGroup9.Name = "Group3"
        tableGroup9.ReportItem = Me.TextBox11
        tableGroup10.Filters.Add(New Telerik.Reporting.Filter("=v_importe", Telerik.Reporting.FilterOperator.NotEqual, "=0"))
        tableGroup10.Groupings.Add(New Telerik.Reporting.Grouping(""))
        tableGroup10.Name = "RowGroup1"
        tableGroup10.ReportItem = Me.TextBox8
        tableGroup8.ChildGroups.Add(tableGroup9)
        tableGroup8.ChildGroups.Add(tableGroup10)
        tableGroup8.Groupings.Add(New Telerik.Reporting.Grouping("=forma_pago_id"))
        tableGroup8.Name = "RowGroup"
        tableGroup8.ReportItem = Me.TextBox7
        Me.ctbPagos.RowGroups.Add(tableGroup8)
        Me.ctbPagos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.258R), Telerik.Reporting.Drawing.Unit.Cm(0.924R))
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox5.Value = "=v_Detalle"
        '
        'TextBox10
        '
        Me.TextBox10.Format = "{0:N2}"
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.758R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.Value = "=v_importe"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.524R))
        Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "=NombreFormaPago"
        '
        'TextBox13
        '
        Me.TextBox13.Format = "{0:N2}"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.758R), Telerik.Reporting.Drawing.Unit.Cm(0.524R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "=sum(importe)"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox3.Style.Visible = False
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox9.Style.Visible = False
        '
        'ctbPagos2
        '
        Me.ctbPagos2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.5R)))
        Me.ctbPagos2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.758R)))
        Me.ctbPagos2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.524R)))
        Me.ctbPagos2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4R)))
        Me.ctbPagos2.Body.SetCellContent(1, 0, Me.TextBox52)
        Me.ctbPagos2.Body.SetCellContent(1, 1, Me.TextBox53)
        Me.ctbPagos2.Body.SetCellContent(0, 0, Me.TextBox54)
        Me.ctbPagos2.Body.SetCellContent(0, 1, Me.TextBox55)
        tableGroup12.Name = "Group1"
        tableGroup13.Name = "Group2"
        tableGroup11.ChildGroups.Add(tableGroup12)
        tableGroup11.ChildGroups.Add(tableGroup13)
        tableGroup11.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        tableGroup11.Name = "ColumnGroup"
        tableGroup11.ReportItem = Me.TextBox56
        Me.ctbPagos2.ColumnGroups.Add(tableGroup11)
        Me.ctbPagos2.Corner.SetCellContent(0, 0, Me.TextBox57)
        Me.ctbPagos2.Corner.SetCellContent(0, 1, Me.TextBox58)
        Me.ctbPagos2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox57, Me.TextBox58, Me.TextBox54, Me.TextBox55, Me.TextBox52, Me.TextBox53, Me.TextBox56, Me.TextBox59, Me.TextBox60, Me.TextBox61})
        Me.ctbPagos2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.0R), Telerik.Reporting.Drawing.Unit.Cm(0.766R))
        Me.ctbPagos2.Name = "ctbPagos2"
        tableGroup15.Name = "Group3"
        tableGroup15.ReportItem = Me.TextBox60
        tableGroup16.Filters.Add(New Telerik.Reporting.Filter("=v_importe", Telerik.Reporting.FilterOperator.NotEqual, "=0"))
        tableGroup16.Groupings.Add(New Telerik.Reporting.Grouping(""))
        tableGroup16.Name = "RowGroup1"
        tableGroup16.ReportItem = Me.TextBox61
        tableGroup14.ChildGroups.Add(tableGroup15)
        tableGroup14.ChildGroups.Add(tableGroup16)
        tableGroup14.Groupings.Add(New Telerik.Reporting.Grouping("=forma_pago_id"))
        tableGroup14.Name = "RowGroup"
        tableGroup14.ReportItem = Me.TextBox59
        Me.ctbPagos2.RowGroups.Add(tableGroup14)
        Me.ctbPagos2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.258R), Telerik.Reporting.Drawing.Unit.Cm(0.924R))
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox52.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox52.Value = "=v_Detalle"
        '
        'TextBox53
        '
        Me.TextBox53.Format = "{0:N2}"
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.758R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox53.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox53.Value = "=v_importe"
        '
        'TextBox54
        '
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.524R))
        Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "=NombreFormaPago"
        '
        'TextBox55
        '
        Me.TextBox55.Format = "{0:N2}"
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.758R), Telerik.Reporting.Drawing.Unit.Cm(0.524R))
        Me.TextBox55.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox55.Style.Font.Bold = True
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "=sum(importe)"
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox57.Style.Visible = False
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox58.Style.Visible = False
        '
        'separadorDetail
        '
        Me.separadorDetail.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.separadorDetail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.separadorDetail.Name = "separadorDetail"
        Me.separadorDetail.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.separadorDetail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4R), Telerik.Reporting.Drawing.Unit.Cm(4.715R))
        '
        'TextBox41
        '
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.0R), Telerik.Reporting.Drawing.Unit.Cm(0.266R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.258R), Telerik.Reporting.Drawing.Unit.Cm(0.546R))
        Me.TextBox41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox41.Style.Font.Bold = True
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "Valores Recibidos"
        '
        'txtDetallePago2
        '
        Me.txtDetallePago2.Action = Nothing
        Me.txtDetallePago2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(0.266R))
        Me.txtDetallePago2.Name = "txtDetallePago2"
        Me.txtDetallePago2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.335R), Telerik.Reporting.Drawing.Unit.Cm(0.546R))
        Me.txtDetallePago2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtDetallePago2.Style.Font.Bold = True
        Me.txtDetallePago2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtDetallePago2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDetallePago2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDetallePago2.Value = "Detalle de Pago"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.261R), Telerik.Reporting.Drawing.Unit.Cm(0.546R))
        Me.TextBox44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox44.Style.Font.Bold = True
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "Valores Recibidos"
        '
        'ctbLineas2
        '
        Me.ctbLineas2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.735R)))
        Me.ctbLineas2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.45R)))
        Me.ctbLineas2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.471R)))
        Me.ctbLineas2.Body.SetCellContent(1, 0, Me.TextBox26)
        Me.ctbLineas2.Body.SetCellContent(0, 0, Me.TextBox27)
        tableGroup17.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        tableGroup17.Name = "ColumnGroup"
        tableGroup17.ReportItem = Me.TextBox30
        Me.ctbLineas2.ColumnGroups.Add(tableGroup17)
        Me.ctbLineas2.Corner.SetCellContent(0, 1, Me.TextBox31)
        Me.ctbLineas2.Corner.SetCellContent(0, 0, Me.TextBox33)
        Me.ctbLineas2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox33, Me.TextBox31, Me.TextBox27, Me.TextBox26, Me.TextBox30, Me.TextBox34, Me.TextBox35, Me.TextBox43, Me.TextBox45})
        Me.ctbLineas2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(0.766R))
        Me.ctbLineas2.Name = "ctbLineas2"
        tableGroup21.Name = "Group9"
        tableGroup20.ChildGroups.Add(tableGroup21)
        tableGroup20.Name = "Group8"
        tableGroup20.ReportItem = Me.TextBox35
        tableGroup19.ChildGroups.Add(tableGroup20)
        tableGroup19.Name = "Group6"
        tableGroup18.ChildGroups.Add(tableGroup19)
        tableGroup18.Groupings.Add(New Telerik.Reporting.Grouping("=id"))
        tableGroup18.Name = "grpReciboLinea2"
        tableGroup18.ReportItem = Me.TextBox34
        tableGroup25.Name = "Group5"
        tableGroup24.ChildGroups.Add(tableGroup25)
        tableGroup24.Name = "Group3"
        tableGroup24.ReportItem = Me.TextBox45
        tableGroup23.ChildGroups.Add(tableGroup24)
        tableGroup23.Name = "Group7"
        tableGroup22.ChildGroups.Add(tableGroup23)
        tableGroup22.Name = "Group2"
        tableGroup22.ReportItem = Me.TextBox43
        Me.ctbLineas2.RowGroups.Add(tableGroup18)
        Me.ctbLineas2.RowGroups.Add(tableGroup22)
        Me.ctbLineas2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.335R), Telerik.Reporting.Drawing.Unit.Cm(1.452R))
        '
        'TextBox26
        '
        Me.TextBox26.Format = "{0:N2}"
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.735R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "= SumarDistintos(vSubtotal, remito_linea_id)"
        '
        'TextBox27
        '
        Me.TextBox27.Format = "{0:N2}"
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.735R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox27.StyleName = ""
        Me.TextBox27.Value = "= SumarDistintos(vSubtotal, remito_linea_id)"
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.531R))
        Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox31.Style.Font.Bold = True
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "Detalle"
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.531R))
        Me.TextBox33.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox33.Style.Font.Bold = True
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "Fecha"
        '
        'ctbFacturas
        '
        Me.ctbFacturas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.ctbFacturas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(7.279R)))
        Me.ctbFacturas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.1R)))
        Me.ctbFacturas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.37R)))
        Me.ctbFacturas.Body.SetCellContent(1, 1, Me.TextBox68)
        Me.ctbFacturas.Body.SetCellContent(1, 0, Me.TextBox63)
        Me.ctbFacturas.Body.SetCellContent(0, 0, Me.TextBox46)
        Me.ctbFacturas.Body.SetCellContent(0, 1, Me.TextBox48)
        tableGroup28.Name = "Group8"
        tableGroup27.ChildGroups.Add(tableGroup28)
        tableGroup27.Name = "Group7"
        tableGroup27.ReportItem = Me.TextBox42
        tableGroup30.Name = "Group11"
        tableGroup29.ChildGroups.Add(tableGroup30)
        tableGroup29.Name = "Group1"
        tableGroup29.ReportItem = Me.TextBox47
        tableGroup26.ChildGroups.Add(tableGroup27)
        tableGroup26.ChildGroups.Add(tableGroup29)
        tableGroup26.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        tableGroup26.Name = "ColumnGroup"
        Me.ctbFacturas.ColumnGroups.Add(tableGroup26)
        Me.ctbFacturas.Corner.SetCellContent(0, 0, Me.TextBox51)
        Me.ctbFacturas.Corner.SetCellContent(0, 1, Me.TextBox76)
        Me.ctbFacturas.Corner.SetCellContent(0, 2, Me.TextBox84)
        Me.ctbFacturas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox51, Me.TextBox76, Me.TextBox84, Me.TextBox46, Me.TextBox48, Me.TextBox63, Me.TextBox68, Me.TextBox42, Me.TextBox47, Me.TextBox62, Me.TextBox74, Me.TextBox82})
        Me.ctbFacturas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.55R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.ctbFacturas.Name = "ctbFacturas"
        tableGroup35.Name = "Group9"
        tableGroup34.ChildGroups.Add(tableGroup35)
        tableGroup34.Name = "Group6"
        tableGroup37.Name = "Group4"
        tableGroup36.ChildGroups.Add(tableGroup37)
        tableGroup36.Groupings.Add(New Telerik.Reporting.Grouping("=factura_linea_descripcion"))
        tableGroup36.Name = "grpFacturaLinea"
        tableGroup36.Sortings.Add(New Telerik.Reporting.Sorting("=factura_linea_descripcion", Telerik.Reporting.SortDirection.Asc))
        tableGroup33.ChildGroups.Add(tableGroup34)
        tableGroup33.ChildGroups.Add(tableGroup1)
        tableGroup33.Name = "Group19"
        tableGroup33.ReportItem = Me.TextBox82
        tableGroup32.ChildGroups.Add(tableGroup33)
        tableGroup32.Name = "Group12"
        tableGroup32.ReportItem = Me.TextBox74
        tableGroup31.ChildGroups.Add(tableGroup32)
        tableGroup31.Groupings.Add(New Telerik.Reporting.Grouping("=factura_id"))
        tableGroup31.Name = "grpFactura"
        tableGroup31.ReportItem = Me.TextBox62
        tableGroup31.Sortings.Add(New Telerik.Reporting.Sorting("=vNroFactura", Telerik.Reporting.SortDirection.Asc))
        Me.ctbFacturas.RowGroups.Add(tableGroup31)
        Me.ctbFacturas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.67R), Telerik.Reporting.Drawing.Unit.Cm(0.93R))
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.279R), Telerik.Reporting.Drawing.Unit.Cm(0.37R))
        Me.TextBox68.Style.Font.Italic = True
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox68.StyleName = ""
        Me.TextBox68.Value = "=factura_linea_descripcion"
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.37R))
        Me.TextBox63.Style.Font.Italic = True
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox63.StyleName = ""
        Me.TextBox63.Value = "=sum(factura_linea_cant)"
        '
        'TextBox46
        '
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox46.StyleName = ""
        Me.TextBox46.Value = ""
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.279R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox48.StyleName = ""
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.46R))
        Me.TextBox51.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox51.Style.Font.Bold = True
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.Value = ""
        '
        'TextBox76
        '
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.291R), Telerik.Reporting.Drawing.Unit.Cm(0.46R))
        Me.TextBox76.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox76.Style.Font.Bold = True
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox76.StyleName = ""
        Me.TextBox76.Value = "Factura"
        '
        'TextBox84
        '
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.46R))
        Me.TextBox84.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox84.Style.Font.Bold = True
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.StyleName = ""
        Me.TextBox84.Value = "Saldo"
        '
        'ctbFacturas2
        '
        Me.ctbFacturas2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.ctbFacturas2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(7.279R)))
        Me.ctbFacturas2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.1R)))
        Me.ctbFacturas2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.37R)))
        Me.ctbFacturas2.Body.SetCellContent(1, 1, Me.TextBox15)
        Me.ctbFacturas2.Body.SetCellContent(1, 0, Me.TextBox19)
        Me.ctbFacturas2.Body.SetCellContent(0, 0, Me.TextBox20)
        Me.ctbFacturas2.Body.SetCellContent(0, 1, Me.TextBox25)
        tableGroup40.Name = "Group8"
        tableGroup41.Name = "Group11"
        tableGroup39.ChildGroups.Add(tableGroup40)
        tableGroup39.ChildGroups.Add(tableGroup41)
        tableGroup39.Name = "Group7"
        tableGroup39.ReportItem = Me.TextBox38
        tableGroup38.ChildGroups.Add(tableGroup39)
        tableGroup38.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        tableGroup38.Name = "ColumnGroup"
        Me.ctbFacturas2.ColumnGroups.Add(tableGroup38)
        Me.ctbFacturas2.Corner.SetCellContent(0, 0, Me.TextBox65)
        Me.ctbFacturas2.Corner.SetCellContent(0, 1, Me.TextBox66)
        Me.ctbFacturas2.Corner.SetCellContent(0, 2, Me.TextBox67)
        Me.ctbFacturas2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox20, Me.TextBox25, Me.TextBox19, Me.TextBox15, Me.TextBox38, Me.TextBox69, Me.TextBox70, Me.TextBox71})
        Me.ctbFacturas2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(2.366R))
        Me.ctbFacturas2.Name = "ctbFacturas2"
        tableGroup46.Name = "Group9"
        tableGroup45.ChildGroups.Add(tableGroup46)
        tableGroup45.Name = "Group6"
        tableGroup44.ChildGroups.Add(tableGroup45)
        tableGroup44.ChildGroups.Add(tableGroup3)
        tableGroup44.Name = "Group19"
        tableGroup44.ReportItem = Me.TextBox71
        tableGroup43.ChildGroups.Add(tableGroup44)
        tableGroup43.Name = "Group12"
        tableGroup43.ReportItem = Me.TextBox70
        tableGroup42.ChildGroups.Add(tableGroup43)
        tableGroup42.Groupings.Add(New Telerik.Reporting.Grouping("=factura_id"))
        tableGroup42.Name = "grpFactura"
        tableGroup42.ReportItem = Me.TextBox69
        tableGroup42.Sortings.Add(New Telerik.Reporting.Sorting("=vNroFactura", Telerik.Reporting.SortDirection.Asc))
        Me.ctbFacturas2.RowGroups.Add(tableGroup42)
        Me.ctbFacturas2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.67R), Telerik.Reporting.Drawing.Unit.Cm(0.93R))
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.279R), Telerik.Reporting.Drawing.Unit.Cm(0.37R))
        Me.TextBox15.Style.Font.Italic = True
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = "=factura_linea_descripcion"
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.37R))
        Me.TextBox19.Style.Font.Italic = True
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.StyleName = ""
        Me.TextBox19.Value = "=sum(factura_linea_cant)"
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = ""
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.279R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox25.StyleName = ""
        '
        'TextBox65
        '
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.46R))
        Me.TextBox65.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox65.Style.Font.Bold = True
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.Value = ""
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.291R), Telerik.Reporting.Drawing.Unit.Cm(0.46R))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox66.Style.Font.Bold = True
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.StyleName = ""
        Me.TextBox66.Value = "Factura"
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.46R))
        Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox67.Style.Font.Bold = True
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.StyleName = ""
        Me.TextBox67.Value = "Saldo"
        '
        'ctbLineas
        '
        Me.ctbLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.735R)))
        Me.ctbLineas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.45R)))
        Me.ctbLineas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.471R)))
        Me.ctbLineas.Body.SetCellContent(1, 0, Me.TextBox24)
        Me.ctbLineas.Body.SetCellContent(0, 0, Me.TextBox50)
        tableGroup47.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        tableGroup47.Name = "ColumnGroup"
        tableGroup47.ReportItem = Me.TextBox17
        Me.ctbLineas.ColumnGroups.Add(tableGroup47)
        Me.ctbLineas.Corner.SetCellContent(0, 1, Me.TextBox14)
        Me.ctbLineas.Corner.SetCellContent(0, 0, Me.TextBox21)
        Me.ctbLineas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox21, Me.TextBox14, Me.TextBox50, Me.TextBox24, Me.TextBox17, Me.txtVencimiento, Me.TextBox49, Me.TextBox22, Me.TextBox23})
        Me.ctbLineas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.55R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.ctbLineas.Name = "ctbLineas"
        tableGroup52.Name = "Group9"
        tableGroup51.ChildGroups.Add(tableGroup52)
        tableGroup51.Name = "Group8"
        tableGroup51.ReportItem = Me.TextBox49
        tableGroup50.ChildGroups.Add(tableGroup51)
        tableGroup50.Name = "Group6"
        tableGroup49.ChildGroups.Add(tableGroup50)
        tableGroup49.Name = "Group10"
        tableGroup49.ReportItem = Me.txtVencimiento
        tableGroup48.ChildGroups.Add(tableGroup49)
        tableGroup48.Groupings.Add(New Telerik.Reporting.Grouping("=id"))
        tableGroup48.Name = "grpReciboLinea"
        tableGroup56.Name = "Group5"
        tableGroup55.ChildGroups.Add(tableGroup56)
        tableGroup55.Name = "Group3"
        tableGroup55.ReportItem = Me.TextBox23
        tableGroup54.ChildGroups.Add(tableGroup55)
        tableGroup54.Name = "Group7"
        tableGroup53.ChildGroups.Add(tableGroup54)
        tableGroup53.Name = "Group2"
        tableGroup53.ReportItem = Me.TextBox22
        Me.ctbLineas.RowGroups.Add(tableGroup48)
        Me.ctbLineas.RowGroups.Add(tableGroup53)
        Me.ctbLineas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.335R), Telerik.Reporting.Drawing.Unit.Cm(1.452R))
        '
        'TextBox24
        '
        Me.TextBox24.Format = "{0:N2}"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.735R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "= SumarDistintos(vSubtotal, remito_linea_id)"
        '
        'TextBox50
        '
        Me.TextBox50.Format = "{0:N2}"
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.735R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox50.StyleName = ""
        Me.TextBox50.Value = "= SumarDistintos(vSubtotal, remito_linea_id)"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.531R))
        Me.TextBox14.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "Detalle"
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.531R))
        Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "Fecha"
        '
        'txtDetallePago
        '
        Me.txtDetallePago.Action = Nothing
        Me.txtDetallePago.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.55R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtDetallePago.Name = "txtDetallePago"
        Me.txtDetallePago.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.335R), Telerik.Reporting.Drawing.Unit.Cm(0.546R))
        Me.txtDetallePago.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtDetallePago.Style.Font.Bold = True
        Me.txtDetallePago.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtDetallePago.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDetallePago.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDetallePago.Value = "Detalle de Pago"
        '
        'ctbContratos
        '
        Me.ctbContratos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.0R)))
        Me.ctbContratos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.0R)))
        Me.ctbContratos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbContratos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.45R)))
        Me.ctbContratos.Body.SetCellContent(1, 0, Me.txtContrServ)
        Me.ctbContratos.Body.SetCellContent(0, 0, Me.txtContrTitServ)
        Me.ctbContratos.Body.SetCellContent(0, 1, Me.txtContrTitAdh)
        Me.ctbContratos.Body.SetCellContent(1, 1, Me.txtContrAdh)
        tableGroup60.Name = "Group8"
        tableGroup61.Filters.Add(New Telerik.Reporting.Filter("=tieneEntidades", Telerik.Reporting.FilterOperator.Equal, "=True"))
        tableGroup61.Groupings.Add(New Telerik.Reporting.Grouping("=tieneEntidades"))
        tableGroup61.Name = "tieneEntidades"
        tableGroup61.Sortings.Add(New Telerik.Reporting.Sorting("=tieneEntidades", Telerik.Reporting.SortDirection.Asc))
        tableGroup59.ChildGroups.Add(tableGroup60)
        tableGroup59.ChildGroups.Add(tableGroup61)
        tableGroup59.Name = "group1"
        tableGroup58.ChildGroups.Add(tableGroup59)
        tableGroup58.Name = "Group7"
        tableGroup58.ReportItem = Me.txtAux
        tableGroup57.ChildGroups.Add(tableGroup58)
        tableGroup57.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        tableGroup57.Name = "ColumnGroup"
        Me.ctbContratos.ColumnGroups.Add(tableGroup57)
        Me.ctbContratos.Corner.SetCellContent(0, 0, Me.txtContrTitNumero)
        Me.ctbContratos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtContrTitNumero, Me.txtContrTitServ, Me.txtContrTitAdh, Me.txtContrServ, Me.txtContrAdh, Me.txtAux, Me.TextBox85, Me.TextBox91})
        Me.ctbContratos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.541R), Telerik.Reporting.Drawing.Unit.Cm(3.351R))
        Me.ctbContratos.Name = "ctbContratos"
        tableGroup65.Name = "group4"
        tableGroup64.ChildGroups.Add(tableGroup65)
        tableGroup64.Name = "group3"
        tableGroup63.ChildGroups.Add(tableGroup64)
        tableGroup63.Name = "group5"
        tableGroup63.ReportItem = Me.TextBox85
        tableGroup68.Name = "Group4"
        tableGroup67.ChildGroups.Add(tableGroup68)
        tableGroup67.Name = "grpFacturaLinea2"
        tableGroup66.ChildGroups.Add(tableGroup67)
        tableGroup66.Name = "group6"
        tableGroup66.ReportItem = Me.TextBox91
        tableGroup62.ChildGroups.Add(tableGroup63)
        tableGroup62.ChildGroups.Add(tableGroup66)
        tableGroup62.Groupings.Add(New Telerik.Reporting.Grouping("=id"))
        tableGroup62.Name = "grpContratos"
        tableGroup62.Sortings.Add(New Telerik.Reporting.Sorting("=fecha_inicio", Telerik.Reporting.SortDirection.Asc))
        Me.ctbContratos.RowGroups.Add(tableGroup62)
        Me.ctbContratos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.635R), Telerik.Reporting.Drawing.Unit.Cm(1.215R))
        '
        'txtContrServ
        '
        Me.txtContrServ.Name = "txtContrServ"
        Me.txtContrServ.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtContrServ.Style.Font.Italic = True
        Me.txtContrServ.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtContrServ.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtContrServ.StyleName = ""
        Me.txtContrServ.Value = "=vServiciosStr"
        '
        'txtContrTitServ
        '
        Me.txtContrTitServ.Name = "txtContrTitServ"
        Me.txtContrTitServ.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtContrTitServ.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.txtContrTitServ.Style.Font.Bold = True
        Me.txtContrTitServ.Style.Font.Italic = False
        Me.txtContrTitServ.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtContrTitServ.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtContrTitServ.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtContrTitServ.StyleName = ""
        Me.txtContrTitServ.Value = "Servicios"
        '
        'txtContrTitAdh
        '
        Me.txtContrTitAdh.Name = "txtContrTitAdh"
        Me.txtContrTitAdh.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtContrTitAdh.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.txtContrTitAdh.Style.Font.Bold = True
        Me.txtContrTitAdh.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtContrTitAdh.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtContrTitAdh.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtContrTitAdh.StyleName = ""
        Me.txtContrTitAdh.Value = "Adherentes"
        '
        'txtContrAdh
        '
        Me.txtContrAdh.Name = "txtContrAdh"
        Me.txtContrAdh.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtContrAdh.Style.Font.Italic = True
        Me.txtContrAdh.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtContrAdh.StyleName = ""
        Me.txtContrAdh.Value = "=vEntidadesSinTitularStr"
        '
        'txtContrTitNumero
        '
        Me.txtContrTitNumero.Name = "txtContrTitNumero"
        Me.txtContrTitNumero.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.635R), Telerik.Reporting.Drawing.Unit.Cm(0.265R))
        Me.txtContrTitNumero.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtContrTitNumero.Style.Font.Bold = True
        Me.txtContrTitNumero.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtContrTitNumero.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtContrTitNumero.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtContrTitNumero.StyleName = ""
        '
        'ctbContratos2
        '
        Me.ctbContratos2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.0R)))
        Me.ctbContratos2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.0R)))
        Me.ctbContratos2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbContratos2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.45R)))
        Me.ctbContratos2.Body.SetCellContent(1, 0, Me.txtContrServ2)
        Me.ctbContratos2.Body.SetCellContent(0, 0, Me.txtContrTitServ2)
        Me.ctbContratos2.Body.SetCellContent(0, 1, Me.txtContrTitAdh2)
        Me.ctbContratos2.Body.SetCellContent(1, 1, Me.txtContrAdh2)
        tableGroup72.Name = "Group8"
        tableGroup73.Filters.Add(New Telerik.Reporting.Filter("=tieneEntidades", Telerik.Reporting.FilterOperator.Equal, "=True"))
        tableGroup73.Groupings.Add(New Telerik.Reporting.Grouping("=tieneEntidades"))
        tableGroup73.Name = "tieneEntidades"
        tableGroup73.Sortings.Add(New Telerik.Reporting.Sorting("=tieneEntidades", Telerik.Reporting.SortDirection.Asc))
        tableGroup71.ChildGroups.Add(tableGroup72)
        tableGroup71.ChildGroups.Add(tableGroup73)
        tableGroup71.Name = "group1"
        tableGroup70.ChildGroups.Add(tableGroup71)
        tableGroup70.Name = "Group7"
        tableGroup70.ReportItem = Me.TextBox77
        tableGroup69.ChildGroups.Add(tableGroup70)
        tableGroup69.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        tableGroup69.Name = "ColumnGroup"
        Me.ctbContratos2.ColumnGroups.Add(tableGroup69)
        Me.ctbContratos2.Corner.SetCellContent(0, 0, Me.TextBox79)
        Me.ctbContratos2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox79, Me.txtContrTitServ2, Me.txtContrTitAdh2, Me.txtContrServ2, Me.txtContrAdh2, Me.TextBox77, Me.TextBox80, Me.TextBox81})
        Me.ctbContratos2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.491R), Telerik.Reporting.Drawing.Unit.Cm(3.351R))
        Me.ctbContratos2.Name = "ctbContratos2"
        tableGroup77.Name = "group4"
        tableGroup76.ChildGroups.Add(tableGroup77)
        tableGroup76.Name = "group3"
        tableGroup75.ChildGroups.Add(tableGroup76)
        tableGroup75.Name = "group5"
        tableGroup75.ReportItem = Me.TextBox80
        tableGroup80.Name = "Group4"
        tableGroup79.ChildGroups.Add(tableGroup80)
        tableGroup79.Name = "grpFacturaLinea2"
        tableGroup78.ChildGroups.Add(tableGroup79)
        tableGroup78.Name = "group6"
        tableGroup78.ReportItem = Me.TextBox81
        tableGroup74.ChildGroups.Add(tableGroup75)
        tableGroup74.ChildGroups.Add(tableGroup78)
        tableGroup74.Groupings.Add(New Telerik.Reporting.Grouping("=id"))
        tableGroup74.Name = "grpContratos"
        tableGroup74.Sortings.Add(New Telerik.Reporting.Sorting("=fecha_inicio", Telerik.Reporting.SortDirection.Asc))
        Me.ctbContratos2.RowGroups.Add(tableGroup74)
        Me.ctbContratos2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.635R), Telerik.Reporting.Drawing.Unit.Cm(1.215R))
        '
        'txtContrServ2
        '
        Me.txtContrServ2.Name = "txtContrServ2"
        Me.txtContrServ2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtContrServ2.Style.Font.Italic = True
        Me.txtContrServ2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtContrServ2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtContrServ2.StyleName = ""
        Me.txtContrServ2.Value = "=vServiciosStr"
        '
        'txtContrTitServ2
        '
        Me.txtContrTitServ2.Name = "txtContrTitServ2"
        Me.txtContrTitServ2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtContrTitServ2.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.txtContrTitServ2.Style.Font.Bold = True
        Me.txtContrTitServ2.Style.Font.Italic = False
        Me.txtContrTitServ2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtContrTitServ2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtContrTitServ2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtContrTitServ2.StyleName = ""
        Me.txtContrTitServ2.Value = "Servicios"
        '
        'txtContrTitAdh2
        '
        Me.txtContrTitAdh2.Name = "txtContrTitAdh2"
        Me.txtContrTitAdh2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtContrTitAdh2.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.txtContrTitAdh2.Style.Font.Bold = True
        Me.txtContrTitAdh2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtContrTitAdh2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtContrTitAdh2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtContrTitAdh2.StyleName = ""
        Me.txtContrTitAdh2.Value = "Adherentes"
        '
        'txtContrAdh2
        '
        Me.txtContrAdh2.Name = "txtContrAdh2"
        Me.txtContrAdh2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtContrAdh2.Style.Font.Italic = True
        Me.txtContrAdh2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtContrAdh2.StyleName = ""
        Me.txtContrAdh2.Value = "=vEntidadesSinTitularStr"
        '
        'TextBox79
        '
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.635R), Telerik.Reporting.Drawing.Unit.Cm(0.265R))
        Me.TextBox79.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox79.Style.Font.Bold = True
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.StyleName = ""
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.852R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlFooter1, Me.pnlFooter2, Me.Shape3})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'pnlFooter1
        '
        Me.pnlFooter1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.txtUsuario, Me.Shape1, Me.txtTotal, Me.txtConfecciono, Me.txtSello, Me.txtSaldoCtaCte, Me.txtLeyenda})
        Me.pnlFooter1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlFooter1.Name = "pnlFooter1"
        Me.pnlFooter1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(3.66R))
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.688R), Telerik.Reporting.Drawing.Unit.Cm(0.985R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.005R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox4.Value = "Son:"
        '
        'txtUsuario
        '
        Me.txtUsuario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.488R), Telerik.Reporting.Drawing.Unit.Cm(2.247R))
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.303R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtUsuario.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtUsuario.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.3R)
        Me.txtUsuario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtUsuario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtUsuario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.609R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(0.132R))
        '
        'txtTotal
        '
        Me.txtTotal.Format = "{0:C2}"
        Me.txtTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.746R), Telerik.Reporting.Drawing.Unit.Cm(0.967R))
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.206R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTotal.Style.Font.Bold = True
        Me.txtTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        '
        'txtConfecciono
        '
        Me.txtConfecciono.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.9R), Telerik.Reporting.Drawing.Unit.Cm(1.419R))
        Me.txtConfecciono.Name = "txtConfecciono"
        Me.txtConfecciono.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(1.628R))
        Me.txtConfecciono.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtConfecciono.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.6R)
        Me.txtConfecciono.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtConfecciono.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtConfecciono.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtConfecciono.Style.Visible = False
        Me.txtConfecciono.Value = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Confeccionó"
        '
        'txtSello
        '
        Me.txtSello.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(1.419R))
        Me.txtSello.Name = "txtSello"
        Me.txtSello.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.754R), Telerik.Reporting.Drawing.Unit.Cm(1.628R))
        Me.txtSello.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtSello.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.6R)
        Me.txtSello.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtSello.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtSello.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSello.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtSello.Style.Visible = False
        Me.txtSello.Value = "Sello           Firma"
        '
        'txtSaldoCtaCte
        '
        Me.txtSaldoCtaCte.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.688R), Telerik.Reporting.Drawing.Unit.Cm(1.748R))
        Me.txtSaldoCtaCte.Name = "txtSaldoCtaCte"
        Me.txtSaldoCtaCte.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.212R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtSaldoCtaCte.Style.Font.Bold = True
        Me.txtSaldoCtaCte.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSaldoCtaCte.Value = "Saldo CC:"
        '
        'txtLeyenda
        '
        Me.txtLeyenda.Format = "{0}"
        Me.txtLeyenda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.609R), Telerik.Reporting.Drawing.Unit.Cm(0.132R))
        Me.txtLeyenda.Name = "txtLeyenda"
        Me.txtLeyenda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtLeyenda.Style.Font.Bold = True
        Me.txtLeyenda.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtLeyenda.Style.Visible = False
        '
        'pnlFooter2
        '
        Me.pnlFooter2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox37, Me.txtUsuario2, Me.txtTotal2, Me.txtSello1, Me.txtConfecciono1, Me.txtSaldoCtaCte2, Me.txtLeyenda2, Me.Shape2})
        Me.pnlFooter2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlFooter2.Name = "pnlFooter2"
        Me.pnlFooter2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.4R), Telerik.Reporting.Drawing.Unit.Cm(3.047R))
        '
        'TextBox37
        '
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.306R), Telerik.Reporting.Drawing.Unit.Cm(0.985R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.994R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox37.Style.Font.Bold = True
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox37.Value = "Son:"
        '
        'txtUsuario2
        '
        Me.txtUsuario2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.488R), Telerik.Reporting.Drawing.Unit.Cm(2.247R))
        Me.txtUsuario2.Name = "txtUsuario2"
        Me.txtUsuario2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.303R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtUsuario2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtUsuario2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.3R)
        Me.txtUsuario2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtUsuario2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtUsuario2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        '
        'txtTotal2
        '
        Me.txtTotal2.Format = "{0:C2}"
        Me.txtTotal2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.967R))
        Me.txtTotal2.Name = "txtTotal2"
        Me.txtTotal2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.206R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTotal2.Style.Font.Bold = True
        Me.txtTotal2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        '
        'txtSello1
        '
        Me.txtSello1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.118R), Telerik.Reporting.Drawing.Unit.Cm(1.419R))
        Me.txtSello1.Name = "txtSello1"
        Me.txtSello1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.754R), Telerik.Reporting.Drawing.Unit.Cm(1.628R))
        Me.txtSello1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtSello1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.6R)
        Me.txtSello1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtSello1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtSello1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.02R)
        Me.txtSello1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSello1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtSello1.Style.Visible = False
        Me.txtSello1.Value = "Sello           Firma"
        '
        'txtConfecciono1
        '
        Me.txtConfecciono1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.518R), Telerik.Reporting.Drawing.Unit.Cm(1.434R))
        Me.txtConfecciono1.Name = "txtConfecciono1"
        Me.txtConfecciono1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(1.613R))
        Me.txtConfecciono1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtConfecciono1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.6R)
        Me.txtConfecciono1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtConfecciono1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtConfecciono1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtConfecciono1.Style.Visible = False
        Me.txtConfecciono1.Value = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Confeccionó"
        '
        'txtSaldoCtaCte2
        '
        Me.txtSaldoCtaCte2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.306R), Telerik.Reporting.Drawing.Unit.Cm(1.748R))
        Me.txtSaldoCtaCte2.Name = "txtSaldoCtaCte2"
        Me.txtSaldoCtaCte2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.212R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtSaldoCtaCte2.Style.Font.Bold = True
        Me.txtSaldoCtaCte2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSaldoCtaCte2.Value = "Saldo CC:"
        '
        'txtLeyenda2
        '
        Me.txtLeyenda2.Format = "{0}"
        Me.txtLeyenda2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.191R), Telerik.Reporting.Drawing.Unit.Cm(0.132R))
        Me.txtLeyenda2.Name = "txtLeyenda2"
        Me.txtLeyenda2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtLeyenda2.Style.Font.Bold = True
        Me.txtLeyenda2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtLeyenda2.Style.Visible = False
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.191R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(0.132R))
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4R), Telerik.Reporting.Drawing.Unit.Cm(3.852R))
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.4R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCuerpo2, Me.Shape6, Me.txtDatos, Me.txtCUIT, Me.TextBox18, Me.txtDatos2, Me.txtCUIT2, Me.TextBox29, Me.pblogo1, Me.TextBox39, Me.TextBox16, Me.TextBox1, Me.TextBox2, Me.txtNroRecibo, Me.txtFecha, Me.txtNroRecibo2, Me.TextBox28, Me.TextBox40, Me.TextBox36, Me.TextBox32, Me.pbLogo2, Me.txtFecha2, Me.txtCuerpo})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'Shape6
        '
        Me.Shape6.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.Shape6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Shape6.Name = "Shape6"
        Me.Shape6.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4R), Telerik.Reporting.Drawing.Unit.Cm(5.334R))
        '
        'rptReciboDetallado
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "rptReciboDetallado"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(27.773R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
