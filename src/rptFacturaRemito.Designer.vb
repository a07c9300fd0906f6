Partial Class rptFacturaRemito
    Inherits Telerik.Reporting.Report

    '''<summary>
    ''' Required method for Telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptFacturaRemito))
        Dim toggleVisibilityAction1 As Telerik.Reporting.ToggleVisibilityAction = New Telerik.Reporting.ToggleVisibilityAction()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim code128Encoder1 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim code128Encoder2 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.txtTotalctb = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.txtCodBarOP = New Telerik.Reporting.Barcode()
        Me.txtNroOP = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.Shape5 = New Telerik.Reporting.Shape()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.txtFechaCompra = New Telerik.Reporting.TextBox()
        Me.txtFechaReparto = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.txtCantItems = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.txtImpTotal = New Telerik.Reporting.TextBox()
        Me.pnlCliente = New Telerik.Reporting.Panel()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.txtApeyNomCliente = New Telerik.Reporting.TextBox()
        Me.txtCuitCliente = New Telerik.Reporting.TextBox()
        Me.txtTitDni = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.txtDomCliente = New Telerik.Reporting.TextBox()
        Me.txtTelCliente = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtCondCliente = New Telerik.Reporting.TextBox()
        Me.txtCodCliente = New Telerik.Reporting.TextBox()
        Me.txtFechaImpresion = New Telerik.Reporting.TextBox()
        Me.txtNroFactura = New Telerik.Reporting.TextBox()
        Me.txtFechaCreacion = New Telerik.Reporting.TextBox()
        Me.txtNombComprobante = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtCodBarFact = New Telerik.Reporting.Barcode()
        Me.txtFacTipo = New Telerik.Reporting.TextBox()
        Me.txtFacTipoCod = New Telerik.Reporting.TextBox()
        Me.txtFacNombreFantasia = New Telerik.Reporting.TextBox()
        Me.txtInfCompRemito = New Telerik.Reporting.TextBox()
        Me.pnlDatosEmpresa = New Telerik.Reporting.Panel()
        Me.txtDomFact = New Telerik.Reporting.TextBox()
        Me.txtDomicilio = New Telerik.Reporting.TextBox()
        Me.txtFacRazonSocial = New Telerik.Reporting.TextBox()
        Me.txtRazonSocial = New Telerik.Reporting.TextBox()
        Me.txtCUIT = New Telerik.Reporting.TextBox()
        Me.txtFacCuit = New Telerik.Reporting.TextBox()
        Me.txtCondFrenteIVA = New Telerik.Reporting.TextBox()
        Me.txtFacCondicionIva = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.txtFormaPago = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbDetalleFactura = New Telerik.Reporting.Crosstab()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.txtImpTotalctb = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.ctbDetalleRemito = New Telerik.Reporting.Crosstab()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.PiePagina = New Telerik.Reporting.TextBox()
        Me.txtNovedades = New Telerik.Reporting.TextBox()
        Me.ctbVentasVendedorRubro = New Telerik.Reporting.Crosstab()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox35.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox35.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(1.0R)
        Me.TextBox35.Value = "=nombre_rubro"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.635R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.StyleName = ""
        Me.TextBox1.Value = "EMPAQUE"
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.Font.Bold = True
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.StyleName = ""
        Me.TextBox57.Value = "IMPORTE"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.715R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.StyleName = ""
        '
        'TextBox62
        '
        Me.TextBox62.Action = Nothing
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.485R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox62.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox62.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.Font.Bold = True
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox62.Style.Font.Underline = True
        Me.TextBox62.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.StyleName = ""
        Me.TextBox62.Value = "=vRubroRaiz"
        '
        'TextBox6
        '
        Me.TextBox6.Format = "{0:N2}"
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.715R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.StyleName = ""
        Me.TextBox6.Value = "=sum(cantidad)"
        '
        'TextBox63
        '
        Me.TextBox63.Action = Nothing
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.485R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox63.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox63.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox63.Style.Font.Bold = False
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox63.Style.Font.Underline = False
        Me.TextBox63.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.StyleName = ""
        Me.TextBox63.Value = "=descripcion"
        '
        'TextBox60
        '
        Me.TextBox60.Action = Nothing
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.143R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox60.StyleName = ""
        '
        'txtTotalctb
        '
        Me.txtTotalctb.Name = "txtTotalctb"
        Me.txtTotalctb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTotalctb.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalctb.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalctb.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalctb.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTotalctb.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalctb.Style.Font.Bold = True
        Me.txtTotalctb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtTotalctb.Style.Font.Underline = False
        Me.txtTotalctb.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtTotalctb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalctb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalctb.StyleName = ""
        Me.txtTotalctb.Value = "TOTAL"
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.143R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox10.StyleName = ""
        '
        'TextBox53
        '
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox53.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.Font.Bold = True
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.StyleName = ""
        Me.TextBox53.Value = "IMPORTE"
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox66.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.StyleName = ""
        '
        'TextBox65
        '
        Me.TextBox65.Action = Nothing
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.649R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox65.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox65.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox65.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.Font.Bold = True
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox65.Style.Font.Underline = True
        Me.TextBox65.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.StyleName = ""
        Me.TextBox65.Value = "=vTipoNroCodBulto"
        '
        'TextBox68
        '
        Me.TextBox68.Format = "{0:N2}"
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox68.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox68.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox68.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.StyleName = ""
        Me.TextBox68.Value = "=sum(cantidad)"
        '
        'TextBox67
        '
        Me.TextBox67.Action = Nothing
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.649R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox67.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox67.Style.Font.Bold = False
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox67.Style.Font.Underline = False
        Me.TextBox67.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.StyleName = ""
        Me.TextBox67.Value = "=descripcion"
        '
        'TextBox64
        '
        Me.TextBox64.Action = Nothing
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.143R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox64.StyleName = ""
        '
        'TextBox70
        '
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.149R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox70.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox70.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.Font.Bold = True
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox70.Style.Font.Underline = False
        Me.TextBox70.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.StyleName = ""
        Me.TextBox70.Value = "TOTAL"
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.143R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox69.StyleName = ""
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.85R))
        Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = ""
        Me.TextBox21.Value = "Bruto"
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.85R))
        Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.StyleName = ""
        Me.TextBox22.Value = "Promoción"
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.85R))
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.StyleName = ""
        Me.TextBox26.Value = "NC Devol."
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.85R))
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.StyleName = ""
        Me.TextBox30.Value = "Neto"
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.85R))
        Me.TextBox31.Style.Font.Bold = True
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.StyleName = ""
        Me.TextBox31.Value = "Cambio"
        '
        'TextBox36
        '
        Me.TextBox36.Action = Nothing
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.306R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.Font.Bold = True
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox36.Style.Font.Underline = True
        Me.TextBox36.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.StyleName = ""
        Me.TextBox36.Value = "=nombre_zona  +  ""-"" + vendedor_zona"
        '
        'TextBox37
        '
        Me.TextBox37.Action = Nothing
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox37.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox37.Style.Font.Bold = True
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox37.Style.Font.Underline = True
        Me.TextBox37.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.TextBox37.StyleName = ""
        Me.TextBox37.Value = "=Cliente"
        '
        'TextBox34
        '
        toggleVisibilityAction1.DisplayExpandedMark = False
        tableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("=rubro_id"))
        tableGroup1.Name = "grpRubro"
        tableGroup1.ReportItem = Me.TextBox35
        tableGroup1.Visible = False
        toggleVisibilityAction1.Targets.AddRange(New Telerik.Reporting.IActionTarget() {tableGroup1})
        Me.TextBox34.Action = toggleVisibilityAction1
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.476R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.TextBox34.StyleName = ""
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.GroupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNovedades})
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        Me.GroupFooterSection1.PageBreak = Telerik.Reporting.PageBreak.None
        Me.GroupFooterSection1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.GroupFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.GroupFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(9.8R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCodBarOP, Me.txtNroOP, Me.TextBox38, Me.Shape5, Me.TextBox39, Me.TextBox40, Me.txtFechaCompra, Me.txtFechaReparto, Me.TextBox41, Me.txtCantItems, Me.TextBox42, Me.txtImpTotal, Me.pnlCliente, Me.txtFechaImpresion, Me.txtNroFactura, Me.txtFechaCreacion, Me.txtNombComprobante, Me.TextBox2, Me.TextBox4, Me.picLogoEmpresa, Me.txtCodBarFact, Me.txtFacTipo, Me.txtFacTipoCod, Me.txtFacNombreFantasia, Me.txtInfCompRemito, Me.pnlDatosEmpresa, Me.TextBox46, Me.txtFormaPago})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.GroupHeaderSection1.PageBreak = Telerik.Reporting.PageBreak.None
        Me.GroupHeaderSection1.PrintOnEveryPage = True
        Me.GroupHeaderSection1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.GroupHeaderSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.GroupHeaderSection1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.GroupHeaderSection1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtCodBarOP
        '
        Me.txtCodBarOP.Encoder = code128Encoder1
        Me.txtCodBarOP.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.567R), Telerik.Reporting.Drawing.Unit.Cm(6.9R))
        Me.txtCodBarOP.Name = "txtCodBarOP"
        Me.txtCodBarOP.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.txtCodBarOP.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCodBarOP.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        '
        'txtNroOP
        '
        formattingRule1.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule1.Style.BackgroundImage.MimeType = ""
        formattingRule1.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule1.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule1.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule1.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule1.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule1.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        formattingRule1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        formattingRule1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        formattingRule1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        formattingRule1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule1.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule1.Style.Color = System.Drawing.Color.Black
        formattingRule1.Style.Font.Bold = True
        formattingRule1.Style.Font.Italic = False
        formattingRule1.Style.Font.Name = "Arial"
        formattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        formattingRule1.Style.Font.Strikeout = False
        formattingRule1.Style.Font.Underline = False
        formattingRule1.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingRule1.Style.Visible = True
        Me.txtNroOP.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.txtNroOP.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(6.9R))
        Me.txtNroOP.Name = "txtNroOP"
        Me.txtNroOP.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtNroOP.Style.Font.Bold = False
        Me.txtNroOP.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNroOP.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtNroOP.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroOP.Value = "999-99999999"
        '
        'TextBox38
        '
        formattingRule2.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule2.Style.BackgroundImage.MimeType = ""
        formattingRule2.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule2.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule2.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule2.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule2.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule2.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        formattingRule2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        formattingRule2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        formattingRule2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        formattingRule2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule2.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule2.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule2.Style.Color = System.Drawing.Color.Black
        formattingRule2.Style.Font.Bold = True
        formattingRule2.Style.Font.Italic = False
        formattingRule2.Style.Font.Name = "Arial"
        formattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        formattingRule2.Style.Font.Strikeout = False
        formattingRule2.Style.Font.Underline = False
        formattingRule2.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule2.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingRule2.Style.Visible = True
        Me.TextBox38.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(6.9R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox38.Style.Font.Bold = True
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox38.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "Orden de Pickeo Nro.:"
        '
        'Shape5
        '
        Me.Shape5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(8.2R))
        Me.Shape5.Name = "Shape5"
        Me.Shape5.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.9R), Telerik.Reporting.Drawing.Unit.Cm(0.165R))
        Me.Shape5.Stretch = True
        '
        'TextBox39
        '
        formattingRule3.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule3.Style.BackgroundImage.MimeType = ""
        formattingRule3.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule3.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule3.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule3.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule3.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule3.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        formattingRule3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        formattingRule3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        formattingRule3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        formattingRule3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule3.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule3.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule3.Style.Color = System.Drawing.Color.Black
        formattingRule3.Style.Font.Bold = True
        formattingRule3.Style.Font.Italic = False
        formattingRule3.Style.Font.Name = "Arial"
        formattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        formattingRule3.Style.Font.Strikeout = False
        formattingRule3.Style.Font.Underline = False
        formattingRule3.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule3.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule3.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule3.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingRule3.Style.Visible = True
        Me.TextBox39.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(8.4R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox39.Style.Font.Bold = True
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox39.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "Fecha y hora de compra:"
        '
        'TextBox40
        '
        formattingRule4.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule4.Style.BackgroundImage.MimeType = ""
        formattingRule4.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule4.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule4.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule4.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule4.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule4.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        formattingRule4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        formattingRule4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        formattingRule4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        formattingRule4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule4.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule4.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule4.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule4.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule4.Style.Color = System.Drawing.Color.Black
        formattingRule4.Style.Font.Bold = True
        formattingRule4.Style.Font.Italic = False
        formattingRule4.Style.Font.Name = "Arial"
        formattingRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        formattingRule4.Style.Font.Strikeout = False
        formattingRule4.Style.Font.Underline = False
        formattingRule4.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule4.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule4.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule4.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingRule4.Style.Visible = True
        Me.TextBox40.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(9.0R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox40.Style.Font.Bold = True
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox40.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "Fecha y turno de reparto:"
        '
        'txtFechaCompra
        '
        formattingRule5.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule5.Style.BackgroundImage.MimeType = ""
        formattingRule5.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule5.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule5.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule5.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule5.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule5.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        formattingRule5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        formattingRule5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        formattingRule5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        formattingRule5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule5.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule5.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule5.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule5.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule5.Style.Color = System.Drawing.Color.Black
        formattingRule5.Style.Font.Bold = True
        formattingRule5.Style.Font.Italic = False
        formattingRule5.Style.Font.Name = "Arial"
        formattingRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        formattingRule5.Style.Font.Strikeout = False
        formattingRule5.Style.Font.Underline = False
        formattingRule5.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule5.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule5.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule5.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingRule5.Style.Visible = True
        Me.txtFechaCompra.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.txtFechaCompra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.8R), Telerik.Reporting.Drawing.Unit.Cm(8.4R))
        Me.txtFechaCompra.Name = "txtFechaCompra"
        Me.txtFechaCompra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtFechaCompra.Style.Font.Bold = False
        Me.txtFechaCompra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFechaCompra.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFechaCompra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaCompra.Value = "17/11/2020"
        '
        'txtFechaReparto
        '
        formattingRule6.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule6.Style.BackgroundImage.MimeType = ""
        formattingRule6.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule6.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule6.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule6.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule6.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule6.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        formattingRule6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        formattingRule6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        formattingRule6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        formattingRule6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule6.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule6.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule6.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule6.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule6.Style.Color = System.Drawing.Color.Black
        formattingRule6.Style.Font.Bold = True
        formattingRule6.Style.Font.Italic = False
        formattingRule6.Style.Font.Name = "Arial"
        formattingRule6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        formattingRule6.Style.Font.Strikeout = False
        formattingRule6.Style.Font.Underline = False
        formattingRule6.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule6.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule6.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule6.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingRule6.Style.Visible = True
        Me.txtFechaReparto.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
        Me.txtFechaReparto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.8R), Telerik.Reporting.Drawing.Unit.Cm(9.0R))
        Me.txtFechaReparto.Name = "txtFechaReparto"
        Me.txtFechaReparto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtFechaReparto.Style.Font.Bold = False
        Me.txtFechaReparto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFechaReparto.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFechaReparto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaReparto.Value = "17/11/2020"
        '
        'TextBox41
        '
        formattingRule7.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule7.Style.BackgroundImage.MimeType = ""
        formattingRule7.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule7.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule7.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule7.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule7.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule7.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        formattingRule7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        formattingRule7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        formattingRule7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        formattingRule7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule7.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule7.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule7.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule7.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule7.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule7.Style.Color = System.Drawing.Color.Black
        formattingRule7.Style.Font.Bold = True
        formattingRule7.Style.Font.Italic = False
        formattingRule7.Style.Font.Name = "Arial"
        formattingRule7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        formattingRule7.Style.Font.Strikeout = False
        formattingRule7.Style.Font.Underline = False
        formattingRule7.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule7.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule7.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule7.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingRule7.Style.Visible = True
        Me.TextBox41.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7})
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.7R), Telerik.Reporting.Drawing.Unit.Cm(8.4R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox41.Style.Font.Bold = True
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox41.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "Items:"
        '
        'txtCantItems
        '
        formattingRule8.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule8.Style.BackgroundImage.MimeType = ""
        formattingRule8.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule8.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule8.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule8.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule8.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule8.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        formattingRule8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        formattingRule8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        formattingRule8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        formattingRule8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule8.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule8.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule8.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule8.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule8.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule8.Style.Color = System.Drawing.Color.Black
        formattingRule8.Style.Font.Bold = True
        formattingRule8.Style.Font.Italic = False
        formattingRule8.Style.Font.Name = "Arial"
        formattingRule8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        formattingRule8.Style.Font.Strikeout = False
        formattingRule8.Style.Font.Underline = False
        formattingRule8.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule8.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule8.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule8.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingRule8.Style.Visible = True
        Me.txtCantItems.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8})
        Me.txtCantItems.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.1R), Telerik.Reporting.Drawing.Unit.Cm(8.4R))
        Me.txtCantItems.Name = "txtCantItems"
        Me.txtCantItems.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCantItems.Style.Font.Bold = True
        Me.txtCantItems.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCantItems.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCantItems.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCantItems.Value = "999"
        '
        'TextBox42
        '
        formattingRule9.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule9.Style.BackgroundImage.MimeType = ""
        formattingRule9.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule9.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule9.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule9.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule9.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule9.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        formattingRule9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        formattingRule9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        formattingRule9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        formattingRule9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule9.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule9.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule9.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule9.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule9.Style.Color = System.Drawing.Color.Black
        formattingRule9.Style.Font.Bold = True
        formattingRule9.Style.Font.Italic = False
        formattingRule9.Style.Font.Name = "Arial"
        formattingRule9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        formattingRule9.Style.Font.Strikeout = False
        formattingRule9.Style.Font.Underline = False
        formattingRule9.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule9.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule9.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule9.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule9.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingRule9.Style.Visible = True
        Me.TextBox42.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule9})
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.7R), Telerik.Reporting.Drawing.Unit.Cm(9.0R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox42.Style.Font.Bold = True
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox42.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "Imp. Total:"
        '
        'txtImpTotal
        '
        formattingRule10.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule10.Style.BackgroundImage.MimeType = ""
        formattingRule10.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule10.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule10.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule10.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule10.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule10.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        formattingRule10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        formattingRule10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        formattingRule10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        formattingRule10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule10.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule10.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule10.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule10.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule10.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule10.Style.Color = System.Drawing.Color.Black
        formattingRule10.Style.Font.Bold = True
        formattingRule10.Style.Font.Italic = False
        formattingRule10.Style.Font.Name = "Arial"
        formattingRule10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        formattingRule10.Style.Font.Strikeout = False
        formattingRule10.Style.Font.Underline = False
        formattingRule10.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule10.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule10.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule10.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingRule10.Style.Visible = True
        Me.txtImpTotal.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule10})
        Me.txtImpTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.7R), Telerik.Reporting.Drawing.Unit.Cm(9.0R))
        Me.txtImpTotal.Name = "txtImpTotal"
        Me.txtImpTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtImpTotal.Style.Font.Bold = True
        Me.txtImpTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImpTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImpTotal.Value = "$9999,99"
        '
        'pnlCliente
        '
        Me.pnlCliente.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox52, Me.txtApeyNomCliente, Me.txtCuitCliente, Me.txtTitDni, Me.TextBox54, Me.txtDomCliente, Me.txtTelCliente, Me.TextBox3, Me.txtCondCliente, Me.txtCodCliente})
        Me.pnlCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(4.4R))
        Me.pnlCliente.Name = "pnlCliente"
        Me.pnlCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.8R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.pnlCliente.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlCliente.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlCliente.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.pnlCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.pnlCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox52
        '
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.126R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox52.Style.Font.Bold = True
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox52.Style.Font.Underline = False
        Me.TextBox52.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "Cliente:"
        '
        'txtApeyNomCliente
        '
        Me.txtApeyNomCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.126R))
        Me.txtApeyNomCliente.Name = "txtApeyNomCliente"
        Me.txtApeyNomCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtApeyNomCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtApeyNomCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtApeyNomCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtApeyNomCliente.Value = "cliente"
        '
        'txtCuitCliente
        '
        Me.txtCuitCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.8R), Telerik.Reporting.Drawing.Unit.Cm(0.126R))
        Me.txtCuitCliente.Name = "txtCuitCliente"
        Me.txtCuitCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCuitCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCuitCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCuitCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCuitCliente.Value = "dni"
        '
        'txtTitDni
        '
        Me.txtTitDni.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.9R), Telerik.Reporting.Drawing.Unit.Cm(0.126R))
        Me.txtTitDni.Name = "txtTitDni"
        Me.txtTitDni.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTitDni.Style.Font.Bold = True
        Me.txtTitDni.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitDni.Style.Font.Underline = False
        Me.txtTitDni.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtTitDni.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDni.Value = "CUIT/CUIL:"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.659R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox54.Style.Font.Underline = False
        Me.TextBox54.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "Domicilio:"
        '
        'txtDomCliente
        '
        Me.txtDomCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.659R))
        Me.txtDomCliente.Name = "txtDomCliente"
        Me.txtDomCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDomCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDomCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDomCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDomCliente.Value = "domicilio"
        '
        'txtTelCliente
        '
        formattingRule11.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule11.Style.BackgroundImage.MimeType = ""
        formattingRule11.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule11.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule11.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule11.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule11.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule11.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        formattingRule11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        formattingRule11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        formattingRule11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        formattingRule11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule11.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule11.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule11.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule11.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule11.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule11.Style.Color = System.Drawing.Color.Black
        formattingRule11.Style.Font.Bold = True
        formattingRule11.Style.Font.Italic = False
        formattingRule11.Style.Font.Name = "Arial"
        formattingRule11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        formattingRule11.Style.Font.Strikeout = False
        formattingRule11.Style.Font.Underline = False
        formattingRule11.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule11.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule11.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule11.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule11.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingRule11.Style.Visible = True
        Me.txtTelCliente.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule11})
        Me.txtTelCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.txtTelCliente.Name = "txtTelCliente"
        Me.txtTelCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.txtTelCliente.Style.Font.Bold = False
        Me.txtTelCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtTelCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtTelCliente.Value = "9999999999"
        '
        'TextBox3
        '
        formattingRule12.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule12.Style.BackgroundImage.MimeType = ""
        formattingRule12.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule12.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule12.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule12.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule12.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule12.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        formattingRule12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        formattingRule12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        formattingRule12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        formattingRule12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule12.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule12.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule12.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule12.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule12.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule12.Style.Color = System.Drawing.Color.Black
        formattingRule12.Style.Font.Bold = True
        formattingRule12.Style.Font.Italic = False
        formattingRule12.Style.Font.Name = "Arial"
        formattingRule12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        formattingRule12.Style.Font.Strikeout = False
        formattingRule12.Style.Font.Underline = False
        formattingRule12.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule12.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule12.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule12.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule12.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule12.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingRule12.Style.Visible = True
        Me.TextBox3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule12})
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.192R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Telèfono:"
        '
        'txtCondCliente
        '
        Me.txtCondCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.8R), Telerik.Reporting.Drawing.Unit.Cm(1.192R))
        Me.txtCondCliente.Name = "txtCondCliente"
        Me.txtCondCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCondCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCondCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCondCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCondCliente.Value = "Consumidor Final"
        '
        'txtCodCliente
        '
        Me.txtCodCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.8R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.txtCodCliente.Name = "txtCodCliente"
        Me.txtCodCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCodCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtCodCliente.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCodCliente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCodCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodCliente.Value = "Cod Cliente"
        '
        'txtFechaImpresion
        '
        Me.txtFechaImpresion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.4R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtFechaImpresion.Name = "txtFechaImpresion"
        Me.txtFechaImpresion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.4R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFechaImpresion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFechaImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFechaImpresion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaImpresion.Value = "10/10/2015 20:30:50"
        '
        'txtNroFactura
        '
        Me.txtNroFactura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.674R), Telerik.Reporting.Drawing.Unit.Cm(1.55R))
        Me.txtNroFactura.Name = "txtNroFactura"
        Me.txtNroFactura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.093R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtNroFactura.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNroFactura.Style.Font.Bold = True
        Me.txtNroFactura.Style.Font.Name = "Arial"
        Me.txtNroFactura.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.txtNroFactura.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtNroFactura.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtNroFactura.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroFactura.Value = "9999-99999999"
        '
        'txtFechaCreacion
        '
        Me.txtFechaCreacion.Format = "{0:d}"
        Me.txtFechaCreacion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.674R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.txtFechaCreacion.Name = "txtFechaCreacion"
        Me.txtFechaCreacion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.093R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtFechaCreacion.Style.Font.Name = "Arial"
        Me.txtFechaCreacion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFechaCreacion.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtFechaCreacion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFechaCreacion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaCreacion.Value = "99/99/9999 99:99"
        '
        'txtNombComprobante
        '
        Me.txtNombComprobante.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.329R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtNombComprobante.Name = "txtNombComprobante"
        Me.txtNombComprobante.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.297R), Telerik.Reporting.Drawing.Unit.Cm(1.15R))
        Me.txtNombComprobante.Style.Font.Bold = True
        Me.txtNombComprobante.Style.Font.Italic = False
        Me.txtNombComprobante.Style.Font.Name = "Calibri"
        Me.txtNombComprobante.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(26.0R)
        Me.txtNombComprobante.Style.Font.Strikeout = False
        Me.txtNombComprobante.Style.Font.Underline = False
        Me.txtNombComprobante.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNombComprobante.Value = "Factura"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.4R), Telerik.Reporting.Drawing.Unit.Cm(1.55R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.266R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Name = "Arial"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Nro:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.3R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.366R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Name = "Arial"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Fecha:"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.159R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.1R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        '
        'txtCodBarFact
        '
        Me.txtCodBarFact.Encoder = code128Encoder2
        Me.txtCodBarFact.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.567R), Telerik.Reporting.Drawing.Unit.Cm(2.9R))
        Me.txtCodBarFact.Name = "txtCodBarFact"
        Me.txtCodBarFact.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.txtCodBarFact.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCodBarFact.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        '
        'txtFacTipo
        '
        Me.txtFacTipo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.228R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.txtFacTipo.Name = "txtFacTipo"
        Me.txtFacTipo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.674R))
        Me.txtFacTipo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFacTipo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFacTipo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFacTipo.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFacTipo.Style.Font.Bold = False
        Me.txtFacTipo.Style.Font.Italic = False
        Me.txtFacTipo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.txtFacTipo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFacTipo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFacTipo.Value = "Tipo"
        '
        'txtFacTipoCod
        '
        Me.txtFacTipoCod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.078R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.txtFacTipoCod.Name = "txtFacTipoCod"
        Me.txtFacTipoCod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.txtFacTipoCod.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFacTipoCod.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFacTipoCod.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFacTipoCod.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFacTipoCod.Style.Font.Bold = True
        Me.txtFacTipoCod.Style.Font.Italic = False
        Me.txtFacTipoCod.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFacTipoCod.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFacTipoCod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFacTipoCod.Value = "COD. 00"
        '
        'txtFacNombreFantasia
        '
        Me.txtFacNombreFantasia.CanGrow = False
        Me.txtFacNombreFantasia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.txtFacNombreFantasia.Name = "txtFacNombreFantasia"
        Me.txtFacNombreFantasia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.1R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.txtFacNombreFantasia.Style.Font.Bold = False
        Me.txtFacNombreFantasia.Style.Font.Italic = False
        Me.txtFacNombreFantasia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.txtFacNombreFantasia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFacNombreFantasia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFacNombreFantasia.Value = "Nombre Fantasia"
        '
        'txtInfCompRemito
        '
        Me.txtInfCompRemito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.478R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.txtInfCompRemito.Name = "txtInfCompRemito"
        Me.txtInfCompRemito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(1.008R))
        Me.txtInfCompRemito.Style.Font.Bold = False
        Me.txtInfCompRemito.Style.Font.Italic = False
        Me.txtInfCompRemito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtInfCompRemito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtInfCompRemito.Value = "DOCUMENTO NO VALIDO COMO FACTURA"
        '
        'pnlDatosEmpresa
        '
        Me.pnlDatosEmpresa.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDomFact, Me.txtDomicilio, Me.txtFacRazonSocial, Me.txtRazonSocial, Me.txtCUIT, Me.txtFacCuit, Me.txtCondFrenteIVA, Me.txtFacCondicionIva})
        Me.pnlDatosEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.pnlDatosEmpresa.Name = "pnlDatosEmpresa"
        Me.pnlDatosEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.pnlDatosEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.pnlDatosEmpresa.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.pnlDatosEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.pnlDatosEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtDomFact
        '
        Me.txtDomFact.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.txtDomFact.Name = "txtDomFact"
        Me.txtDomFact.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtDomFact.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDomFact.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDomFact.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDomFact.Value = "domicilio"
        '
        'txtDomicilio
        '
        Me.txtDomicilio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.107R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.txtDomicilio.Name = "txtDomicilio"
        Me.txtDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.693R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtDomicilio.Style.Font.Bold = True
        Me.txtDomicilio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDomicilio.Style.Font.Underline = False
        Me.txtDomicilio.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDomicilio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDomicilio.Value = "Domicilio:"
        '
        'txtFacRazonSocial
        '
        Me.txtFacRazonSocial.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.117R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtFacRazonSocial.Name = "txtFacRazonSocial"
        Me.txtFacRazonSocial.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtFacRazonSocial.Style.Font.Bold = False
        Me.txtFacRazonSocial.Style.Font.Italic = False
        Me.txtFacRazonSocial.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFacRazonSocial.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFacRazonSocial.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacRazonSocial.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFacRazonSocial.Value = "Razon Social:"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.107R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtRazonSocial.Style.Font.Bold = True
        Me.txtRazonSocial.Style.Font.Italic = False
        Me.txtRazonSocial.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRazonSocial.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtRazonSocial.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtRazonSocial.Value = "Razon Social:"
        '
        'txtCUIT
        '
        Me.txtCUIT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.107R), Telerik.Reporting.Drawing.Unit.Cm(0.741R))
        Me.txtCUIT.Name = "txtCUIT"
        Me.txtCUIT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.026R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtCUIT.Style.Font.Bold = True
        Me.txtCUIT.Style.Font.Italic = False
        Me.txtCUIT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCUIT.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCUIT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCUIT.Value = "CUIT:"
        '
        'txtFacCuit
        '
        Me.txtFacCuit.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.191R), Telerik.Reporting.Drawing.Unit.Cm(0.741R))
        Me.txtFacCuit.Name = "txtFacCuit"
        Me.txtFacCuit.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.9R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtFacCuit.Style.Font.Bold = False
        Me.txtFacCuit.Style.Font.Italic = False
        Me.txtFacCuit.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFacCuit.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFacCuit.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacCuit.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFacCuit.Value = "00000000000"
        '
        'txtCondFrenteIVA
        '
        Me.txtCondFrenteIVA.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.107R), Telerik.Reporting.Drawing.Unit.Cm(0.423R))
        Me.txtCondFrenteIVA.Name = "txtCondFrenteIVA"
        Me.txtCondFrenteIVA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.274R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtCondFrenteIVA.Style.Font.Bold = True
        Me.txtCondFrenteIVA.Style.Font.Italic = False
        Me.txtCondFrenteIVA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCondFrenteIVA.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCondFrenteIVA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCondFrenteIVA.Value = "Condición frente al IVA:"
        '
        'txtFacCondicionIva
        '
        Me.txtFacCondicionIva.CanGrow = False
        Me.txtFacCondicionIva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.387R), Telerik.Reporting.Drawing.Unit.Cm(0.423R))
        Me.txtFacCondicionIva.Name = "txtFacCondicionIva"
        Me.txtFacCondicionIva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.737R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtFacCondicionIva.Style.Font.Bold = True
        Me.txtFacCondicionIva.Style.Font.Italic = False
        Me.txtFacCondicionIva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFacCondicionIva.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFacCondicionIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacCondicionIva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFacCondicionIva.Value = "IVA Responsable Inscripto"
        '
        'TextBox46
        '
        formattingRule13.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule13.Style.BackgroundImage.MimeType = ""
        formattingRule13.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule13.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule13.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule13.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule13.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule13.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        formattingRule13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        formattingRule13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        formattingRule13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        formattingRule13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule13.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule13.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule13.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule13.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule13.Style.Color = System.Drawing.Color.Black
        formattingRule13.Style.Font.Bold = True
        formattingRule13.Style.Font.Italic = False
        formattingRule13.Style.Font.Name = "Arial"
        formattingRule13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        formattingRule13.Style.Font.Strikeout = False
        formattingRule13.Style.Font.Underline = False
        formattingRule13.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule13.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule13.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule13.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule13.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingRule13.Style.Visible = True
        Me.TextBox46.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13})
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(7.5R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox46.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "Forma de Pago:"
        '
        'txtFormaPago
        '
        formattingRule14.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule14.Style.BackgroundImage.MimeType = ""
        formattingRule14.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingRule14.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingRule14.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingRule14.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingRule14.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingRule14.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingRule14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        formattingRule14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        formattingRule14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        formattingRule14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        formattingRule14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule14.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule14.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule14.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule14.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule14.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule14.Style.Color = System.Drawing.Color.Black
        formattingRule14.Style.Font.Bold = True
        formattingRule14.Style.Font.Italic = False
        formattingRule14.Style.Font.Name = "Arial"
        formattingRule14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        formattingRule14.Style.Font.Strikeout = False
        formattingRule14.Style.Font.Underline = False
        formattingRule14.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingRule14.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        formattingRule14.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule14.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule14.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        formattingRule14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingRule14.Style.Visible = True
        Me.txtFormaPago.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule14})
        Me.txtFormaPago.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(7.5R))
        Me.txtFormaPago.Name = "txtFormaPago"
        Me.txtFormaPago.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtFormaPago.Style.Font.Bold = False
        Me.txtFormaPago.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFormaPago.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFormaPago.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFormaPago.Value = "999-99999999"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(5.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbDetalleFactura, Me.ctbDetalleRemito})
        Me.detail.Name = "detail"
        Me.detail.PageBreak = Telerik.Reporting.PageBreak.None
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.detail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.detail.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        '
        'ctbDetalleFactura
        '
        Me.ctbDetalleFactura.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.635R)))
        Me.ctbDetalleFactura.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.8R)))
        Me.ctbDetalleFactura.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbDetalleFactura.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbDetalleFactura.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbDetalleFactura.Body.SetCellContent(0, 1, Me.TextBox50)
        Me.ctbDetalleFactura.Body.SetCellContent(1, 1, Me.TextBox51)
        Me.ctbDetalleFactura.Body.SetCellContent(2, 1, Me.txtImpTotalctb)
        Me.ctbDetalleFactura.Body.SetCellContent(0, 0, Me.TextBox8)
        Me.ctbDetalleFactura.Body.SetCellContent(1, 0, Me.TextBox9)
        Me.ctbDetalleFactura.Body.SetCellContent(2, 0, Me.TextBox11)
        tableGroup3.Name = "Group12"
        tableGroup2.ChildGroups.Add(tableGroup3)
        tableGroup2.Name = "Group11"
        tableGroup2.ReportItem = Me.TextBox1
        tableGroup4.ChildGroups.Add(tableGroup2)
        tableGroup4.Groupings.Add(New Telerik.Reporting.Grouping("=remito_id"))
        tableGroup4.Name = "grpEmpaque"
        tableGroup4.Sortings.Add(New Telerik.Reporting.Sorting("=remito_id", Telerik.Reporting.SortDirection.Asc))
        tableGroup6.Name = "Group6"
        tableGroup5.ChildGroups.Add(tableGroup6)
        tableGroup5.Name = "Group5"
        tableGroup5.ReportItem = Me.TextBox57
        tableGroup7.ChildGroups.Add(tableGroup5)
        tableGroup7.Filters.Add(New Telerik.Reporting.Filter("=factura_id", Telerik.Reporting.FilterOperator.Equal, "=0"))
        tableGroup7.Groupings.Add(New Telerik.Reporting.Grouping("=factura_id"))
        tableGroup7.Name = "grpImporte"
        Me.ctbDetalleFactura.ColumnGroups.Add(tableGroup4)
        Me.ctbDetalleFactura.ColumnGroups.Add(tableGroup7)
        Me.ctbDetalleFactura.Corner.SetCellContent(0, 1, Me.TextBox58)
        Me.ctbDetalleFactura.Corner.SetCellContent(0, 0, Me.TextBox59)
        Me.ctbDetalleFactura.Corner.SetCellContent(0, 2, Me.TextBox7)
        Me.ctbDetalleFactura.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox59, Me.TextBox58, Me.TextBox7, Me.TextBox8, Me.TextBox50, Me.TextBox9, Me.TextBox51, Me.TextBox11, Me.txtImpTotalctb, Me.TextBox1, Me.TextBox57, Me.TextBox60, Me.TextBox62, Me.TextBox5, Me.TextBox63, Me.TextBox6, Me.TextBox10, Me.txtTotalctb})
        Me.ctbDetalleFactura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
        Me.ctbDetalleFactura.Name = "ctbDetalleFactura"
        tableGroup9.Name = "Group8"
        tableGroup8.ChildGroups.Add(tableGroup9)
        tableGroup8.Name = "Group4"
        tableGroup8.ReportItem = Me.TextBox5
        tableGroup11.ChildGroups.Add(tableGroup8)
        tableGroup11.Name = "Group3"
        tableGroup11.ReportItem = Me.TextBox62
        tableGroup10.ChildGroups.Add(tableGroup11)
        tableGroup10.Name = "Group2"
        tableGroup13.Name = "Group9"
        tableGroup12.ChildGroups.Add(tableGroup13)
        tableGroup12.Name = "Group7"
        tableGroup12.ReportItem = Me.TextBox6
        tableGroup14.ChildGroups.Add(tableGroup12)
        tableGroup14.Name = "Group1"
        tableGroup14.ReportItem = Me.TextBox63
        tableGroup15.ChildGroups.Add(tableGroup14)
        tableGroup15.Groupings.Add(New Telerik.Reporting.Grouping("=producto_id"))
        tableGroup15.Groupings.Add(New Telerik.Reporting.Grouping("=servicio_id"))
        tableGroup15.Name = "grpClientes"
        tableGroup15.Sortings.Add(New Telerik.Reporting.Sorting("=orden_rubro_prod", Telerik.Reporting.SortDirection.Asc))
        tableGroup15.Sortings.Add(New Telerik.Reporting.Sorting("=descripcion", Telerik.Reporting.SortDirection.Asc))
        tableGroup16.ChildGroups.Add(tableGroup10)
        tableGroup16.ChildGroups.Add(tableGroup15)
        tableGroup16.Name = "Group10"
        tableGroup55.ChildGroups.Add(tableGroup16)
        tableGroup55.Groupings.Add(New Telerik.Reporting.Grouping("rubro_raiz_id"))
        tableGroup55.Name = "grpZonaVendedor"
        tableGroup55.ReportItem = Me.TextBox60
        tableGroup55.Sortings.Add(New Telerik.Reporting.Sorting("=orden_raiz", Telerik.Reporting.SortDirection.Asc))
        tableGroup18.Name = "Group19"
        tableGroup18.ReportItem = Me.txtTotalctb
        tableGroup17.ChildGroups.Add(tableGroup18)
        tableGroup17.Name = "Group18"
        tableGroup19.ChildGroups.Add(tableGroup17)
        tableGroup19.Name = "Group17"
        tableGroup20.ChildGroups.Add(tableGroup19)
        tableGroup20.Name = "Group16"
        tableGroup20.ReportItem = Me.TextBox10
        Me.ctbDetalleFactura.RowGroups.Add(tableGroup55)
        Me.ctbDetalleFactura.RowGroups.Add(tableGroup20)
        Me.ctbDetalleFactura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.778R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.ctbDetalleFactura.Style.Visible = True
        '
        'TextBox50
        '
        Me.TextBox50.Format = "{0:C2}"
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.StyleName = ""
        Me.TextBox50.Value = ""
        '
        'TextBox51
        '
        Me.TextBox51.Format = "{0:C2}"
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox51.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox51.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.StyleName = ""
        Me.TextBox51.Value = "=totalLinea"
        '
        'txtImpTotalctb
        '
        Me.txtImpTotalctb.Format = "{0:C2}"
        Me.txtImpTotalctb.Name = "txtImpTotalctb"
        Me.txtImpTotalctb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtImpTotalctb.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtImpTotalctb.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtImpTotalctb.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtImpTotalctb.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtImpTotalctb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpTotalctb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImpTotalctb.StyleName = ""
        Me.txtImpTotalctb.Value = "= SumarDistintos(totalLinea, factura_linea_id)"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.635R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.StyleName = ""
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.635R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox9.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        Me.TextBox9.Value = "=empaque"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.635R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox11.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = ""
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.485R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox58.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.143R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox59.StyleName = ""
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.715R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "CANTIDAD"
        '
        'ctbDetalleRemito
        '
        Me.ctbDetalleRemito.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.5R)))
        Me.ctbDetalleRemito.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbDetalleRemito.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbDetalleRemito.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbDetalleRemito.Body.SetCellContent(0, 0, Me.TextBox43)
        Me.ctbDetalleRemito.Body.SetCellContent(1, 0, Me.TextBox44)
        Me.ctbDetalleRemito.Body.SetCellContent(2, 0, Me.TextBox45)
        tableGroup22.Name = "Group6"
        tableGroup21.ChildGroups.Add(tableGroup22)
        tableGroup21.Name = "Group5"
        tableGroup21.ReportItem = Me.TextBox53
        tableGroup23.ChildGroups.Add(tableGroup21)
        tableGroup23.Filters.Add(New Telerik.Reporting.Filter("=factura_id", Telerik.Reporting.FilterOperator.Equal, "=0"))
        tableGroup23.Groupings.Add(New Telerik.Reporting.Grouping("=factura_id"))
        tableGroup23.Name = "grpImporte"
        Me.ctbDetalleRemito.ColumnGroups.Add(tableGroup23)
        Me.ctbDetalleRemito.Corner.SetCellContent(0, 1, Me.TextBox55)
        Me.ctbDetalleRemito.Corner.SetCellContent(0, 0, Me.TextBox56)
        Me.ctbDetalleRemito.Corner.SetCellContent(0, 2, Me.TextBox61)
        Me.ctbDetalleRemito.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox56, Me.TextBox55, Me.TextBox61, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox53, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox70})
        Me.ctbDetalleRemito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.ctbDetalleRemito.Name = "ctbDetalleRemito"
        tableGroup25.Name = "Group8"
        tableGroup24.ChildGroups.Add(tableGroup25)
        tableGroup24.Name = "Group4"
        tableGroup24.ReportItem = Me.TextBox66
        tableGroup27.ChildGroups.Add(tableGroup24)
        tableGroup27.Name = "Group3"
        tableGroup27.ReportItem = Me.TextBox65
        tableGroup26.ChildGroups.Add(tableGroup27)
        tableGroup26.Name = "Group2"
        tableGroup29.Name = "Group9"
        tableGroup28.ChildGroups.Add(tableGroup29)
        tableGroup28.Name = "Group7"
        tableGroup28.ReportItem = Me.TextBox68
        tableGroup30.ChildGroups.Add(tableGroup28)
        tableGroup30.Name = "Group1"
        tableGroup30.ReportItem = Me.TextBox67
        tableGroup31.ChildGroups.Add(tableGroup30)
        tableGroup31.Groupings.Add(New Telerik.Reporting.Grouping("=producto_id"))
        tableGroup31.Groupings.Add(New Telerik.Reporting.Grouping("=servicio_id"))
        tableGroup31.Name = "grpProductos"
        tableGroup31.Sortings.Add(New Telerik.Reporting.Sorting("=descripcion", Telerik.Reporting.SortDirection.Asc))
        tableGroup32.ChildGroups.Add(tableGroup26)
        tableGroup32.ChildGroups.Add(tableGroup31)
        tableGroup32.Name = "Group10"
        tableGroup33.ChildGroups.Add(tableGroup32)
        tableGroup33.Groupings.Add(New Telerik.Reporting.Grouping("nro_bulto"))
        tableGroup33.Name = "grpBulto"
        tableGroup33.ReportItem = Me.TextBox64
        tableGroup33.Sortings.Add(New Telerik.Reporting.Sorting("nro_bulto", Telerik.Reporting.SortDirection.Asc))
        tableGroup33.Sortings.Add(New Telerik.Reporting.Sorting("tipo_bulto", Telerik.Reporting.SortDirection.Asc))
        tableGroup35.Name = "Group19"
        tableGroup35.ReportItem = Me.TextBox70
        tableGroup34.ChildGroups.Add(tableGroup35)
        tableGroup34.Name = "Group18"
        tableGroup36.ChildGroups.Add(tableGroup34)
        tableGroup36.Name = "Group17"
        tableGroup37.ChildGroups.Add(tableGroup36)
        tableGroup37.Name = "Group16"
        tableGroup37.ReportItem = Me.TextBox69
        Me.ctbDetalleRemito.RowGroups.Add(tableGroup33)
        Me.ctbDetalleRemito.RowGroups.Add(tableGroup37)
        Me.ctbDetalleRemito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.792R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        '
        'TextBox43
        '
        Me.TextBox43.Format = "{0:C2}"
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.StyleName = ""
        Me.TextBox43.Value = ""
        '
        'TextBox44
        '
        Me.TextBox44.Format = "{0:C2}"
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox44.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.StyleName = ""
        Me.TextBox44.Value = "=sum(totalLinea)"
        '
        'TextBox45
        '
        Me.TextBox45.Format = "{0:C2}"
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox45.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox45.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.StyleName = ""
        Me.TextBox45.Value = "=sum(totalLinea)"
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.649R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox55.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox56
        '
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.143R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox56.StyleName = ""
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox61.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.Font.Bold = True
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.StyleName = ""
        Me.TextBox61.Value = "CANTIDAD"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PiePagina})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.PageBreak = Telerik.Reporting.PageBreak.None
        Me.ReportFooterSection1.PrintAtBottom = True
        Me.ReportFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        '
        'PiePagina
        '
        Me.PiePagina.CanGrow = False
        Me.PiePagina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.507R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.PiePagina.Name = "PiePagina"
        Me.PiePagina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.986R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.PiePagina.Style.Font.Bold = False
        Me.PiePagina.Style.Font.Italic = False
        Me.PiePagina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.PiePagina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.PiePagina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.PiePagina.Value = "= ""Página "" + PageNumber + "" de "" + PageCount"
        '
        'txtNovedades
        '
        Me.txtNovedades.CanGrow = True
        Me.txtNovedades.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.507R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtNovedades.Name = "txtNovedades"
        Me.txtNovedades.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.986R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtNovedades.Style.Font.Bold = False
        Me.txtNovedades.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNovedades.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNovedades.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtNovedades.Value = ""
        Me.txtNovedades.Visible = False
        '
        'ctbVentasVendedorRubro
        '
        Me.ctbVentasVendedorRubro.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0R)))
        Me.ctbVentasVendedorRubro.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0R)))
        Me.ctbVentasVendedorRubro.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0R)))
        Me.ctbVentasVendedorRubro.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0R)))
        Me.ctbVentasVendedorRubro.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0R)))
        Me.ctbVentasVendedorRubro.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.ctbVentasVendedorRubro.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbVentasVendedorRubro.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbVentasVendedorRubro.Body.SetCellContent(2, 1, Me.TextBox12)
        Me.ctbVentasVendedorRubro.Body.SetCellContent(1, 1, Me.TextBox13)
        Me.ctbVentasVendedorRubro.Body.SetCellContent(0, 1, Me.TextBox14)
        Me.ctbVentasVendedorRubro.Body.SetCellContent(0, 0, Me.TextBox17)
        Me.ctbVentasVendedorRubro.Body.SetCellContent(1, 0, Me.TextBox18)
        Me.ctbVentasVendedorRubro.Body.SetCellContent(2, 0, Me.TextBox19)
        Me.ctbVentasVendedorRubro.Body.SetCellContent(0, 3, Me.TextBox23)
        Me.ctbVentasVendedorRubro.Body.SetCellContent(1, 3, Me.TextBox24)
        Me.ctbVentasVendedorRubro.Body.SetCellContent(2, 3, Me.TextBox25)
        Me.ctbVentasVendedorRubro.Body.SetCellContent(0, 2, Me.TextBox27)
        Me.ctbVentasVendedorRubro.Body.SetCellContent(1, 2, Me.TextBox28)
        Me.ctbVentasVendedorRubro.Body.SetCellContent(2, 2, Me.TextBox29)
        Me.ctbVentasVendedorRubro.Body.SetCellContent(0, 4, Me.TextBox15)
        Me.ctbVentasVendedorRubro.Body.SetCellContent(1, 4, Me.TextBox16)
        Me.ctbVentasVendedorRubro.Body.SetCellContent(2, 4, Me.TextBox20)
        tableGroup39.Name = "Group9"
        tableGroup38.ChildGroups.Add(tableGroup39)
        tableGroup38.Name = "Group8"
        tableGroup38.ReportItem = Me.TextBox21
        tableGroup40.Name = "Group4"
        tableGroup41.ChildGroups.Add(tableGroup40)
        tableGroup41.Name = "Group7"
        tableGroup41.ReportItem = Me.TextBox22
        tableGroup43.Name = "Group14"
        tableGroup42.ChildGroups.Add(tableGroup43)
        tableGroup42.Name = "Group13"
        tableGroup42.ReportItem = Me.TextBox26
        tableGroup45.Name = "Group12"
        tableGroup44.ChildGroups.Add(tableGroup45)
        tableGroup44.Name = "Group11"
        tableGroup44.ReportItem = Me.TextBox30
        tableGroup47.Name = "Group6"
        tableGroup46.ChildGroups.Add(tableGroup47)
        tableGroup46.Name = "Group5"
        tableGroup46.ReportItem = Me.TextBox31
        tableGroup48.ChildGroups.Add(tableGroup38)
        tableGroup48.ChildGroups.Add(tableGroup41)
        tableGroup48.ChildGroups.Add(tableGroup42)
        tableGroup48.ChildGroups.Add(tableGroup44)
        tableGroup48.ChildGroups.Add(tableGroup46)
        tableGroup48.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        tableGroup48.Name = "ColumnGroup"
        Me.ctbVentasVendedorRubro.ColumnGroups.Add(tableGroup48)
        Me.ctbVentasVendedorRubro.Corner.SetCellContent(0, 1, Me.TextBox32)
        Me.ctbVentasVendedorRubro.Corner.SetCellContent(0, 0, Me.TextBox33)
        Me.ctbVentasVendedorRubro.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox33, Me.TextBox32, Me.TextBox17, Me.TextBox14, Me.TextBox27, Me.TextBox23, Me.TextBox15, Me.TextBox18, Me.TextBox13, Me.TextBox28, Me.TextBox24, Me.TextBox16, Me.TextBox19, Me.TextBox12, Me.TextBox29, Me.TextBox25, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox26, Me.TextBox30, Me.TextBox31, Me.TextBox34, Me.TextBox36, Me.TextBox37, Me.TextBox35})
        Me.ctbVentasVendedorRubro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.609R), Telerik.Reporting.Drawing.Unit.Cm(0.926R))
        Me.ctbVentasVendedorRubro.Name = "ctbVentasVendedorRubro"
        tableGroup50.Name = "Group3"
        tableGroup50.ReportItem = Me.TextBox36
        tableGroup49.ChildGroups.Add(tableGroup50)
        tableGroup49.Name = "Group2"
        tableGroup52.Name = "Group1"
        tableGroup52.ReportItem = Me.TextBox37
        tableGroup53.Groupings.Add(New Telerik.Reporting.Grouping("=rubro_id"))
        tableGroup53.Name = "grpRubro"
        tableGroup53.ReportItem = Me.TextBox35
        tableGroup53.Visible = False
        tableGroup54.ChildGroups.Add(tableGroup52)
        tableGroup54.ChildGroups.Add(tableGroup53)
        tableGroup54.Groupings.Add(New Telerik.Reporting.Grouping("cliente_id"))
        tableGroup54.Name = "grpClientes"
        tableGroup54.Sortings.Add(New Telerik.Reporting.Sorting("cliente_id", Telerik.Reporting.SortDirection.Asc))
        tableGroup51.ChildGroups.Add(tableGroup49)
        tableGroup51.ChildGroups.Add(tableGroup54)
        tableGroup51.Name = "Group10"
        tableGroup56.ChildGroups.Add(tableGroup51)
        tableGroup56.Groupings.Add(New Telerik.Reporting.Grouping("zona_id"))
        tableGroup56.Groupings.Add(New Telerik.Reporting.Grouping("vendedor_id"))
        tableGroup56.Name = "grpZonaVendedor"
        tableGroup56.ReportItem = Me.TextBox34
        tableGroup56.Sortings.Add(New Telerik.Reporting.Sorting("zona_id", Telerik.Reporting.SortDirection.Asc))
        tableGroup56.Sortings.Add(New Telerik.Reporting.Sorting("vendedor_id", Telerik.Reporting.SortDirection.Asc))
        Me.ctbVentasVendedorRubro.RowGroups.Add(tableGroup56)
        Me.ctbVentasVendedorRubro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.783R), Telerik.Reporting.Drawing.Unit.Cm(2.85R))
        Me.ctbVentasVendedorRubro.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.ctbVentasVendedorRubro.Style.Font.Bold = True
        Me.ctbVentasVendedorRubro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.ctbVentasVendedorRubro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox12
        '
        Me.TextBox12.Format = "{0:C2}"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "= sum(CDbl(IIf((Not esCambio And tipoFactura=""VENTA"" And PorcentajePromocion=100"& _
    "),(bonificacionUnitaria * cantidad), 0)))"
        '
        'TextBox13
        '
        Me.TextBox13.Format = "{0:C2}"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = "= sum(CDbl(IIf((Not esCambio And tipoFactura=""VENTA"" And PorcentajePromocion=100"& _
    "),(bonificacionUnitaria * cantidad), 0)))"
        '
        'TextBox14
        '
        Me.TextBox14.Format = "{0:C2}"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.StyleName = ""
        Me.TextBox14.Value = "= sum(CDbl(IIf((Not esCambio And tipoFactura=""VENTA"" And PorcentajePromocion=100"& _
    "),(bonificacionUnitaria * cantidad), 0)))"
        '
        'TextBox17
        '
        Me.TextBox17.Format = "{0:C2}"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.StyleName = ""
        Me.TextBox17.Value = "= sum(CDbl(IIf((Not esCambio And PorcentajePromocion<100 And tipoFactura=""VENTA""" & _
    "),subTotal, 0)))"
        '
        'TextBox18
        '
        Me.TextBox18.Format = "{0:C2}"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.StyleName = ""
        Me.TextBox18.Value = "= sum(CDbl(IIf((Not esCambio And PorcentajePromocion<100 And tipoFactura=""VENTA""" & _
    "),subTotal, 0)))"
        '
        'TextBox19
        '
        Me.TextBox19.Format = "{0:C2}"
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox19.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.StyleName = ""
        Me.TextBox19.Value = "= sum(CDbl(IIf((Not esCambio And PorcentajePromocion<100 And tipoFactura=""VENTA""" & _
    "),subTotal, 0)))"
        '
        'TextBox23
        '
        Me.TextBox23.Format = "{0:C2}"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.StyleName = ""
        Me.TextBox23.Value = resources.GetString("TextBox23.Value")
        '
        'TextBox24
        '
        Me.TextBox24.Format = "{0:C2}"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox24.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.StyleName = ""
        Me.TextBox24.Value = resources.GetString("TextBox24.Value")
        '
        'TextBox25
        '
        Me.TextBox25.Format = "{0:C2}"
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox25.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox25.Value = resources.GetString("TextBox25.Value")
        '
        'TextBox27
        '
        Me.TextBox27.Format = "{0:C2}"
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.StyleName = ""
        Me.TextBox27.Value = "= sum(CDbl(IIf((tipoFactura=""NOTA DE CREDITO"" And Not esCambio),subTotal, 0)))"
        '
        'TextBox28
        '
        Me.TextBox28.Format = "{0:C2}"
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox28.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.StyleName = ""
        Me.TextBox28.Value = "= sum(CDbl(IIf((tipoFactura=""NOTA DE CREDITO"" And Not esCambio),subTotal, 0)))"
        '
        'TextBox29
        '
        Me.TextBox29.Format = "{0:C2}"
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox29.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.StyleName = ""
        Me.TextBox29.Value = "= sum(CDbl(IIf((tipoFactura=""NOTA DE CREDITO"" And Not esCambio),subTotal, 0)))"
        '
        'TextBox15
        '
        Me.TextBox15.Format = "{0:C2}"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = "= sum(CDbl(IIf((esCambio And tipoFactura=""VENTA""),precio * cantidad, 0)))"
        '
        'TextBox16
        '
        Me.TextBox16.Format = "{0:C2}"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.StyleName = ""
        Me.TextBox16.Value = "= sum(CDbl(IIf((esCambio And tipoFactura=""VENTA""),precio * cantidad, 0)))"
        '
        'TextBox20
        '
        Me.TextBox20.Format = "{0:C2}"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = "= sum(CDbl(IIf((esCambio And tipoFactura=""VENTA""),precio * cantidad, 0)))"
        '
        'TextBox32
        '
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.306R), Telerik.Reporting.Drawing.Unit.Cm(0.85R))
        Me.TextBox32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.476R), Telerik.Reporting.Drawing.Unit.Cm(0.85R))
        Me.TextBox33.StyleName = ""
        '
        'rptFacturaRemito
        '
        group1.GroupFooter = Me.GroupFooterSection1
        group1.GroupHeader = Me.GroupHeaderSection1
        group1.Groupings.Add(New Telerik.Reporting.Grouping("=v_FacturaNro"))
        group1.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.All
        group1.Name = "Group1"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.detail, Me.ReportFooterSection1})
        Me.Name = "rptFacturaRemito"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(7.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Style.BorderColor.Default = System.Drawing.Color.Transparent
        Me.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(20.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
