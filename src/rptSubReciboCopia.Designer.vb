Partial Class rptSubReciboCopia
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim ToggleVisibilityAction1 As Telerik.Reporting.ToggleVisibilityAction = New Telerik.Reporting.ToggleVisibilityAction()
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
        Dim TableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.txtVencimiento = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.txtAux = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.pblogo1 = New Telerik.Reporting.PictureBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtNroRecibo = New Telerik.Reporting.TextBox()
        Me.txtFecha = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.txtDatos = New Telerik.Reporting.TextBox()
        Me.txtCUIT = New Telerik.Reporting.TextBox()
        Me.txtCuerpo = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbPagos = New Telerik.Reporting.Crosstab()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.separadorDetail = New Telerik.Reporting.Shape()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.ctbFacturas = New Telerik.Reporting.Crosstab()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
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
        TableGroup2.Name = "Group4"
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("=factura_linea_descripcion"))
        TableGroup1.Name = "grpFacturaLinea"
        TableGroup1.Sortings.Add(New Telerik.Reporting.Sorting("=factura_linea_descripcion", Telerik.Reporting.SortDirection.Asc))
        ToggleVisibilityAction1.Targets.AddRange(New Telerik.Reporting.IActionTarget() {TableGroup1})
        Me.TextBox62.Action = ToggleVisibilityAction1
        Me.TextBox62.Format = "{0:d}"
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.47R))
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox62.Value = ""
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
        Me.txtDatos.Value = "EMPRESA EJEMPLO S.A." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Av. Ejemplo 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tel. (000)0000000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0000 - Ciudad - Provincia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IVA RESPONSABLE INSCRIPTO"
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
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(4.715R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbPagos, Me.separadorDetail, Me.TextBox44, Me.ctbFacturas, Me.ctbLineas, Me.txtDetallePago, Me.ctbContratos})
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
        TableGroup4.Name = "Group1"
        TableGroup5.Name = "Group2"
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.ChildGroups.Add(TableGroup5)
        TableGroup3.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup3.Name = "ColumnGroup"
        TableGroup3.ReportItem = Me.TextBox6
        Me.ctbPagos.ColumnGroups.Add(TableGroup3)
        Me.ctbPagos.Corner.SetCellContent(0, 0, Me.TextBox3)
        Me.ctbPagos.Corner.SetCellContent(0, 1, Me.TextBox9)
        Me.ctbPagos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox9, Me.TextBox12, Me.TextBox13, Me.TextBox5, Me.TextBox10, Me.TextBox6, Me.TextBox7, Me.TextBox11, Me.TextBox8})
        Me.ctbPagos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.ctbPagos.Name = "ctbPagos"
        TableGroup7.Name = "Group3"
        TableGroup7.ReportItem = Me.TextBox11
        TableGroup8.Filters.Add(New Telerik.Reporting.Filter("=v_importe", Telerik.Reporting.FilterOperator.NotEqual, "=0"))
        TableGroup8.Groupings.Add(New Telerik.Reporting.Grouping(""))
        TableGroup8.Name = "RowGroup1"
        TableGroup8.ReportItem = Me.TextBox8
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.ChildGroups.Add(TableGroup8)
        TableGroup6.Groupings.Add(New Telerik.Reporting.Grouping("=forma_pago_id"))
        TableGroup6.Name = "RowGroup"
        TableGroup6.ReportItem = Me.TextBox7
        Me.ctbPagos.RowGroups.Add(TableGroup6)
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
        'separadorDetail
        '
        Me.separadorDetail.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.separadorDetail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.separadorDetail.Name = "separadorDetail"
        Me.separadorDetail.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.separadorDetail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4R), Telerik.Reporting.Drawing.Unit.Cm(4.715R))
        Me.separadorDetail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.separadorDetail.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dashed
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
        TableGroup11.Name = "Group8"
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.Name = "Group7"
        TableGroup10.ReportItem = Me.TextBox42
        TableGroup13.Name = "Group11"
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup12.Name = "Group1"
        TableGroup12.ReportItem = Me.TextBox47
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.ChildGroups.Add(TableGroup12)
        TableGroup9.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup9.Name = "ColumnGroup"
        Me.ctbFacturas.ColumnGroups.Add(TableGroup9)
        Me.ctbFacturas.Corner.SetCellContent(0, 0, Me.TextBox51)
        Me.ctbFacturas.Corner.SetCellContent(0, 1, Me.TextBox76)
        Me.ctbFacturas.Corner.SetCellContent(0, 2, Me.TextBox84)
        Me.ctbFacturas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox51, Me.TextBox76, Me.TextBox84, Me.TextBox46, Me.TextBox48, Me.TextBox63, Me.TextBox68, Me.TextBox42, Me.TextBox47, Me.TextBox62, Me.TextBox74, Me.TextBox82})
        Me.ctbFacturas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.55R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.ctbFacturas.Name = "ctbFacturas"
        TableGroup18.Name = "Group9"
        TableGroup17.ChildGroups.Add(TableGroup18)
        TableGroup17.Name = "Group6"
        TableGroup20.Name = "Group4"
        TableGroup19.ChildGroups.Add(TableGroup20)
        TableGroup19.Groupings.Add(New Telerik.Reporting.Grouping("=factura_linea_descripcion"))
        TableGroup19.Name = "grpFacturaLinea"
        TableGroup19.Sortings.Add(New Telerik.Reporting.Sorting("=factura_linea_descripcion", Telerik.Reporting.SortDirection.Asc))
        TableGroup16.ChildGroups.Add(TableGroup17)
        TableGroup16.ChildGroups.Add(TableGroup19)
        TableGroup16.Name = "Group19"
        TableGroup16.ReportItem = Me.TextBox82
        TableGroup15.ChildGroups.Add(TableGroup16)
        TableGroup15.Name = "Group12"
        TableGroup15.ReportItem = Me.TextBox74
        TableGroup14.ChildGroups.Add(TableGroup15)
        TableGroup14.Groupings.Add(New Telerik.Reporting.Grouping("=factura_id"))
        TableGroup14.Name = "grpFactura"
        TableGroup14.ReportItem = Me.TextBox62
        TableGroup14.Sortings.Add(New Telerik.Reporting.Sorting("=vNroFactura", Telerik.Reporting.SortDirection.Asc))
        Me.ctbFacturas.RowGroups.Add(TableGroup14)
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
        'ctbLineas
        '
        Me.ctbLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.735R)))
        Me.ctbLineas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.45R)))
        Me.ctbLineas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.471R)))
        Me.ctbLineas.Body.SetCellContent(1, 0, Me.TextBox24)
        Me.ctbLineas.Body.SetCellContent(0, 0, Me.TextBox50)
        TableGroup21.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup21.Name = "ColumnGroup"
        TableGroup21.ReportItem = Me.TextBox17
        Me.ctbLineas.ColumnGroups.Add(TableGroup21)
        Me.ctbLineas.Corner.SetCellContent(0, 1, Me.TextBox14)
        Me.ctbLineas.Corner.SetCellContent(0, 0, Me.TextBox21)
        Me.ctbLineas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox21, Me.TextBox14, Me.TextBox50, Me.TextBox24, Me.TextBox17, Me.txtVencimiento, Me.TextBox49, Me.TextBox22, Me.TextBox23})
        Me.ctbLineas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.55R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.ctbLineas.Name = "ctbLineas"
        TableGroup26.Name = "Group9"
        TableGroup25.ChildGroups.Add(TableGroup26)
        TableGroup25.Name = "Group8"
        TableGroup25.ReportItem = Me.TextBox49
        TableGroup24.ChildGroups.Add(TableGroup25)
        TableGroup24.Name = "Group6"
        TableGroup23.ChildGroups.Add(TableGroup24)
        TableGroup23.Name = "Group10"
        TableGroup23.ReportItem = Me.txtVencimiento
        TableGroup22.ChildGroups.Add(TableGroup23)
        TableGroup22.Groupings.Add(New Telerik.Reporting.Grouping("=id"))
        TableGroup22.Name = "grpReciboLinea"
        TableGroup30.Name = "Group5"
        TableGroup29.ChildGroups.Add(TableGroup30)
        TableGroup29.Name = "Group3"
        TableGroup29.ReportItem = Me.TextBox23
        TableGroup28.ChildGroups.Add(TableGroup29)
        TableGroup28.Name = "Group7"
        TableGroup27.ChildGroups.Add(TableGroup28)
        TableGroup27.Name = "Group2"
        TableGroup27.ReportItem = Me.TextBox22
        Me.ctbLineas.RowGroups.Add(TableGroup22)
        Me.ctbLineas.RowGroups.Add(TableGroup27)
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
        TableGroup34.Name = "Group8"
        TableGroup35.Filters.Add(New Telerik.Reporting.Filter("=tieneEntidades", Telerik.Reporting.FilterOperator.Equal, "=True"))
        TableGroup35.Groupings.Add(New Telerik.Reporting.Grouping("=tieneEntidades"))
        TableGroup35.Name = "tieneEntidades"
        TableGroup35.Sortings.Add(New Telerik.Reporting.Sorting("=tieneEntidades", Telerik.Reporting.SortDirection.Asc))
        TableGroup33.ChildGroups.Add(TableGroup34)
        TableGroup33.ChildGroups.Add(TableGroup35)
        TableGroup33.Name = "group1"
        TableGroup32.ChildGroups.Add(TableGroup33)
        TableGroup32.Name = "Group7"
        TableGroup32.ReportItem = Me.txtAux
        TableGroup31.ChildGroups.Add(TableGroup32)
        TableGroup31.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup31.Name = "ColumnGroup"
        Me.ctbContratos.ColumnGroups.Add(TableGroup31)
        Me.ctbContratos.Corner.SetCellContent(0, 0, Me.txtContrTitNumero)
        Me.ctbContratos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtContrTitNumero, Me.txtContrTitServ, Me.txtContrTitAdh, Me.txtContrServ, Me.txtContrAdh, Me.txtAux, Me.TextBox85, Me.TextBox91})
        Me.ctbContratos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.541R), Telerik.Reporting.Drawing.Unit.Cm(3.351R))
        Me.ctbContratos.Name = "ctbContratos"
        TableGroup39.Name = "group4"
        TableGroup38.ChildGroups.Add(TableGroup39)
        TableGroup38.Name = "group3"
        TableGroup37.ChildGroups.Add(TableGroup38)
        TableGroup37.Name = "group5"
        TableGroup37.ReportItem = Me.TextBox85
        TableGroup42.Name = "Group4"
        TableGroup41.ChildGroups.Add(TableGroup42)
        TableGroup41.Name = "grpFacturaLinea2"
        TableGroup40.ChildGroups.Add(TableGroup41)
        TableGroup40.Name = "group6"
        TableGroup40.ReportItem = Me.TextBox91
        TableGroup36.ChildGroups.Add(TableGroup37)
        TableGroup36.ChildGroups.Add(TableGroup40)
        TableGroup36.Groupings.Add(New Telerik.Reporting.Grouping("=id"))
        TableGroup36.Name = "grpContratos"
        TableGroup36.Sortings.Add(New Telerik.Reporting.Sorting("=fecha_inicio", Telerik.Reporting.SortDirection.Asc))
        Me.ctbContratos.RowGroups.Add(TableGroup36)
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
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.852R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlFooter1, Me.Shape3})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'pnlFooter1
        '
        Me.pnlFooter1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.txtUsuario, Me.Shape1, Me.txtTotal, Me.txtConfecciono, Me.txtSello, Me.txtSaldoCtaCte, Me.txtLeyenda})
        Me.pnlFooter1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlFooter1.Name = "pnlFooter1"
        Me.pnlFooter1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.6R), Telerik.Reporting.Drawing.Unit.Cm(3.66R))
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
        Me.txtConfecciono.Value = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Confeccionó"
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
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4R), Telerik.Reporting.Drawing.Unit.Cm(3.852R))
        Me.Shape3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Shape3.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dashed
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.4R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape6, Me.txtDatos, Me.txtCUIT, Me.TextBox18, Me.pblogo1, Me.TextBox39, Me.TextBox16, Me.TextBox1, Me.TextBox2, Me.txtNroRecibo, Me.txtFecha, Me.txtCuerpo})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'Shape6
        '
        Me.Shape6.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.Shape6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Shape6.Name = "Shape6"
        Me.Shape6.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4R), Telerik.Reporting.Drawing.Unit.Cm(5.334R))
        Me.Shape6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Shape6.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dashed
        '
        'rptSubReciboCopia
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "rptReciboDetallado"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.5R), Telerik.Reporting.Drawing.Unit.Mm(210.0R))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(14.3R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pblogo1 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents txtDatos As Telerik.Reporting.TextBox
    Friend WithEvents txtCUIT As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtNroRecibo As Telerik.Reporting.TextBox
    Friend WithEvents txtCuerpo As Telerik.Reporting.TextBox
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents ctbPagos As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents ctbLineas As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents txtVencimiento As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents pnlFooter1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents txtUsuario As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents separadorDetail As Telerik.Reporting.Shape
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    Friend WithEvents txtDetallePago As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents txtConfecciono As Telerik.Reporting.TextBox
    Friend WithEvents txtSello As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents txtSaldoCtaCte As Telerik.Reporting.TextBox
    Friend WithEvents ctbFacturas As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents Shape6 As Telerik.Reporting.Shape
    Friend WithEvents ctbContratos As Telerik.Reporting.Crosstab
    Friend WithEvents txtContrServ As Telerik.Reporting.TextBox
    Friend WithEvents txtAux As Telerik.Reporting.TextBox
    Friend WithEvents txtContrTitNumero As Telerik.Reporting.TextBox
    Friend WithEvents txtContrTitServ As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents txtContrTitAdh As Telerik.Reporting.TextBox
    Friend WithEvents txtContrAdh As Telerik.Reporting.TextBox
    Friend WithEvents txtLeyenda As Telerik.Reporting.TextBox
End Class
