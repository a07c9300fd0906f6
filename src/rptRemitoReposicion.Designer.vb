Partial Class rptRemitoReposicion
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents tbxLabelNumRemito As Telerik.Reporting.TextBox
    Friend WithEvents txtNroRemito As Telerik.Reporting.TextBox
    Friend WithEvents tbxLabelFechaRemito As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaRemito As Telerik.Reporting.TextBox
    Friend WithEvents lblDepositoDestino As Telerik.Reporting.TextBox
    Friend WithEvents txtDepositoDestino As Telerik.Reporting.TextBox
    Friend WithEvents txtDepositoOrigen As Telerik.Reporting.TextBox
    Friend WithEvents lblDepositoOrigen As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents tbxTotalProductos As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents txtUsuario As Telerik.Reporting.TextBox
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents ctbProductos As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcionProd1 As Telerik.Reporting.TextBox
    Friend WithEvents txtProdPrecio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents txtProdTitPrecio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents txtEntidad As Telerik.Reporting.TextBox
    Friend WithEvents ctbProductoStk As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcionProd2 As Telerik.Reporting.TextBox
    Friend WithEvents txtPSPrecio As Telerik.Reporting.TextBox
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents txtPSTitPrecio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents txtTituloPrMayorista1 As Telerik.Reporting.TextBox
    Friend WithEvents txtTituloPrMayorista2 As Telerik.Reporting.TextBox
    Friend WithEvents txtPrecioMayorista1 As Telerik.Reporting.TextBox
    Friend WithEvents txtPrecioMayorista2 As Telerik.Reporting.TextBox
    Friend WithEvents txtSucursal As Telerik.Reporting.TextBox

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
        Dim ReportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.txtProdTitPrecio = New Telerik.Reporting.TextBox()
        Me.txtTituloPrMayorista1 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.txtPSTitPrecio = New Telerik.Reporting.TextBox()
        Me.txtTituloPrMayorista2 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtTitulo = New Telerik.Reporting.TextBox()
        Me.tbxLabelNumRemito = New Telerik.Reporting.TextBox()
        Me.txtNroRemito = New Telerik.Reporting.TextBox()
        Me.tbxLabelFechaRemito = New Telerik.Reporting.TextBox()
        Me.txtFechaRemito = New Telerik.Reporting.TextBox()
        Me.lblDepositoDestino = New Telerik.Reporting.TextBox()
        Me.lblDepositoOrigen = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.txtUsuario = New Telerik.Reporting.TextBox()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.txtEntidad = New Telerik.Reporting.TextBox()
        Me.txtDepositoDestino = New Telerik.Reporting.TextBox()
        Me.txtDepositoOrigen = New Telerik.Reporting.TextBox()
        Me.txtSucursal = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbProductos = New Telerik.Reporting.Crosstab()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.txtDescripcionProd1 = New Telerik.Reporting.TextBox()
        Me.txtProdPrecio = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.txtPrecioMayorista1 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.ctbProductoStk = New Telerik.Reporting.Crosstab()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txtDescripcionProd2 = New Telerik.Reporting.TextBox()
        Me.txtPSPrecio = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.txtPrecioMayorista2 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.tbxTotalProductos = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.txtTotal = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.StyleName = ""
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.047R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "Cant."
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.657R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.StyleName = ""
        Me.TextBox24.Value = "Cod. Barra"
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.134R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox25.Value = "Producto"
        '
        'txtProdTitPrecio
        '
        Me.txtProdTitPrecio.Name = "txtProdTitPrecio"
        Me.txtProdTitPrecio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.445R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtProdTitPrecio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtProdTitPrecio.Style.Font.Bold = True
        Me.txtProdTitPrecio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtProdTitPrecio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtProdTitPrecio.StyleName = ""
        Me.txtProdTitPrecio.Value = "Pr. Unitario"
        '
        'txtTituloPrMayorista1
        '
        Me.txtTituloPrMayorista1.Name = "txtTituloPrMayorista1"
        Me.txtTituloPrMayorista1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTituloPrMayorista1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTituloPrMayorista1.Style.Font.Bold = True
        Me.txtTituloPrMayorista1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloPrMayorista1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloPrMayorista1.StyleName = ""
        Me.txtTituloPrMayorista1.Value = "Pr. Mayorista"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.996R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.StyleName = ""
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.148R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "ID"
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.671R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.StyleName = ""
        Me.TextBox10.Value = "Cod. Barra"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.197R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = "Producto"
        '
        'txtPSTitPrecio
        '
        Me.txtPSTitPrecio.Name = "txtPSTitPrecio"
        Me.txtPSTitPrecio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.486R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtPSTitPrecio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtPSTitPrecio.Style.Font.Bold = True
        Me.txtPSTitPrecio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPSTitPrecio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPSTitPrecio.StyleName = ""
        Me.txtPSTitPrecio.Value = "Pr. Unitario"
        '
        'txtTituloPrMayorista2
        '
        Me.txtTituloPrMayorista2.Name = "txtTituloPrMayorista2"
        Me.txtTituloPrMayorista2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.476R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTituloPrMayorista2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTituloPrMayorista2.Style.Font.Bold = True
        Me.txtTituloPrMayorista2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloPrMayorista2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloPrMayorista2.StyleName = ""
        Me.txtTituloPrMayorista2.Value = "Pr. Mayorista"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.2R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.tbxLabelNumRemito, Me.txtNroRemito, Me.tbxLabelFechaRemito, Me.txtFechaRemito, Me.lblDepositoDestino, Me.lblDepositoOrigen, Me.TextBox14, Me.txtUsuario, Me.txtImpresion, Me.txtEntidad, Me.txtDepositoDestino, Me.txtDepositoOrigen, Me.txtSucursal})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.85R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txtTitulo.Style.BackgroundColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.txtTitulo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitulo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtTitulo.Style.Font.Bold = False
        Me.txtTitulo.Style.Font.Italic = False
        Me.txtTitulo.Style.Font.Name = "Times New Roman"
        Me.txtTitulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(20.0R)
        Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitulo.Value = "Reposición"
        '
        'tbxLabelNumRemito
        '
        Me.tbxLabelNumRemito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.tbxLabelNumRemito.Name = "tbxLabelNumRemito"
        Me.tbxLabelNumRemito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.65R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.tbxLabelNumRemito.Style.Font.Bold = True
        Me.tbxLabelNumRemito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.tbxLabelNumRemito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tbxLabelNumRemito.Value = "Nro.:"
        '
        'txtNroRemito
        '
        Me.txtNroRemito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.989R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNroRemito.Name = "txtNroRemito"
        Me.txtNroRemito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNroRemito.Style.Font.Bold = True
        Me.txtNroRemito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNroRemito.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtNroRemito.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtNroRemito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNroRemito.Value = ""
        '
        'tbxLabelFechaRemito
        '
        Me.tbxLabelFechaRemito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.3R), Telerik.Reporting.Drawing.Unit.Cm(1.088R))
        Me.tbxLabelFechaRemito.Name = "tbxLabelFechaRemito"
        Me.tbxLabelFechaRemito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.65R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.tbxLabelFechaRemito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.tbxLabelFechaRemito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tbxLabelFechaRemito.Value = "Fecha :"
        '
        'txtFechaRemito
        '
        Me.txtFechaRemito.Format = "{0:d}"
        Me.txtFechaRemito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.989R), Telerik.Reporting.Drawing.Unit.Cm(1.088R))
        Me.txtFechaRemito.Name = "txtFechaRemito"
        Me.txtFechaRemito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFechaRemito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFechaRemito.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtFechaRemito.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFechaRemito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFechaRemito.Value = ""
        '
        'lblDepositoDestino
        '
        Me.lblDepositoDestino.Anchoring = CType(Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left, Telerik.Reporting.AnchoringStyles)
        Me.lblDepositoDestino.CanGrow = False
        Me.lblDepositoDestino.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.lblDepositoDestino.Name = "lblDepositoDestino"
        Me.lblDepositoDestino.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.lblDepositoDestino.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblDepositoDestino.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblDepositoDestino.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblDepositoDestino.Style.Font.Bold = True
        Me.lblDepositoDestino.Style.Font.Italic = True
        Me.lblDepositoDestino.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.lblDepositoDestino.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblDepositoDestino.Value = "Depósito Destino"
        '
        'lblDepositoOrigen
        '
        Me.lblDepositoOrigen.Anchoring = CType(Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left, Telerik.Reporting.AnchoringStyles)
        Me.lblDepositoOrigen.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.023R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.lblDepositoOrigen.Name = "lblDepositoOrigen"
        Me.lblDepositoOrigen.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.lblDepositoOrigen.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblDepositoOrigen.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblDepositoOrigen.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblDepositoOrigen.Style.Font.Bold = True
        Me.lblDepositoOrigen.Style.Font.Italic = True
        Me.lblDepositoOrigen.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.lblDepositoOrigen.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblDepositoOrigen.Value = "Depósito Origen"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.3R), Telerik.Reporting.Drawing.Unit.Cm(1.588R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.65R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Value = "Usuario:"
        '
        'txtUsuario
        '
        Me.txtUsuario.Format = "{0:d}"
        Me.txtUsuario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.989R), Telerik.Reporting.Drawing.Unit.Cm(1.588R))
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtUsuario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtUsuario.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtUsuario.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtUsuario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtUsuario.Value = ""
        '
        'txtImpresion
        '
        Me.txtImpresion.Format = "{0:d}"
        Me.txtImpresion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtImpresion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImpresion.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtImpresion.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtImpresion.Value = ""
        '
        'txtEntidad
        '
        Me.txtEntidad.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.023R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.txtEntidad.Name = "txtEntidad"
        Me.txtEntidad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.977R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtEntidad.Style.Font.Bold = True
        Me.txtEntidad.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtEntidad.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtEntidad.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtEntidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEntidad.Style.Visible = False
        Me.txtEntidad.Value = ""
        '
        'txtDepositoDestino
        '
        Me.txtDepositoDestino.Anchoring = CType(Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left, Telerik.Reporting.AnchoringStyles)
        Me.txtDepositoDestino.CanGrow = False
        Me.txtDepositoDestino.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.511R), Telerik.Reporting.Drawing.Unit.Cm(2.9R))
        Me.txtDepositoDestino.Name = "txtDepositoDestino"
        Me.txtDepositoDestino.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.489R), Telerik.Reporting.Drawing.Unit.Cm(0.818R))
        Me.txtDepositoDestino.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtDepositoDestino.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDepositoDestino.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDepositoDestino.Value = ""
        '
        'txtDepositoOrigen
        '
        Me.txtDepositoOrigen.Anchoring = CType(Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left, Telerik.Reporting.AnchoringStyles)
        Me.txtDepositoOrigen.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.034R), Telerik.Reporting.Drawing.Unit.Cm(2.9R))
        Me.txtDepositoOrigen.Name = "txtDepositoOrigen"
        Me.txtDepositoOrigen.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.477R), Telerik.Reporting.Drawing.Unit.Cm(0.818R))
        Me.txtDepositoOrigen.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtDepositoOrigen.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDepositoOrigen.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDepositoOrigen.Value = ""
        '
        'txtSucursal
        '
        Me.txtSucursal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.034R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.txtSucursal.Name = "txtSucursal"
        Me.txtSucursal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.977R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtSucursal.Style.Font.Bold = True
        Me.txtSucursal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtSucursal.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtSucursal.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtSucursal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtSucursal.Style.Visible = False
        Me.txtSucursal.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(2.4R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbProductos, Me.ctbProductoStk})
        Me.detail.Name = "detail"
        '
        'ctbProductos
        '
        Me.ctbProductos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.ctbProductos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.047R)))
        Me.ctbProductos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.657R)))
        Me.ctbProductos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(9.134R)))
        Me.ctbProductos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.445R)))
        Me.ctbProductos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.45R)))
        Me.ctbProductos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbProductos.Body.SetCellContent(0, 1, Me.TextBox18)
        Me.ctbProductos.Body.SetCellContent(0, 2, Me.TextBox21)
        Me.ctbProductos.Body.SetCellContent(0, 3, Me.txtDescripcionProd1)
        Me.ctbProductos.Body.SetCellContent(0, 4, Me.txtProdPrecio)
        Me.ctbProductos.Body.SetCellContent(0, 0, Me.Shape1)
        Me.ctbProductos.Body.SetCellContent(0, 5, Me.txtPrecioMayorista1)
        TableGroup3.Name = "Group10"
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.Name = "Group9"
        TableGroup2.ReportItem = Me.TextBox5
        TableGroup5.Name = "Group1"
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Name = "Group5"
        TableGroup4.ReportItem = Me.TextBox19
        TableGroup7.Name = "Group2"
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Name = "Group6"
        TableGroup6.ReportItem = Me.TextBox24
        TableGroup9.Name = "Group3"
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Name = "Group7"
        TableGroup8.ReportItem = Me.TextBox25
        TableGroup11.Name = "Group4"
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.Name = "Group8"
        TableGroup10.ReportItem = Me.txtProdTitPrecio
        TableGroup13.Name = "group1"
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup12.Name = "group"
        TableGroup12.ReportItem = Me.txtTituloPrMayorista1
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup4)
        TableGroup1.ChildGroups.Add(TableGroup6)
        TableGroup1.ChildGroups.Add(TableGroup8)
        TableGroup1.ChildGroups.Add(TableGroup10)
        TableGroup1.ChildGroups.Add(TableGroup12)
        TableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup1.Name = "ColumnGroup"
        Me.ctbProductos.ColumnGroups.Add(TableGroup1)
        Me.ctbProductos.Corner.SetCellContent(0, 0, Me.TextBox17)
        Me.ctbProductos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox17, Me.Shape1, Me.TextBox18, Me.TextBox21, Me.txtDescripcionProd1, Me.txtProdPrecio, Me.txtPrecioMayorista1, Me.TextBox5, Me.TextBox19, Me.TextBox24, Me.TextBox25, Me.txtProdTitPrecio, Me.txtTituloPrMayorista1})
        Me.ctbProductos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.023R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.ctbProductos.Name = "ctbProductos"
        TableGroup14.Groupings.Add(New Telerik.Reporting.Grouping("=producto_id"))
        TableGroup14.Name = "RowGroup"
        Me.ctbProductos.RowGroups.Add(TableGroup14)
        Me.ctbProductos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.734R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.047R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox18.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "=sum(cantidad)"
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.657R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox21.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = ""
        Me.TextBox21.Value = "=cod_bar"
        '
        'txtDescripcionProd1
        '
        Me.txtDescripcionProd1.Name = "txtDescripcionProd1"
        Me.txtDescripcionProd1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.134R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDescripcionProd1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDescripcionProd1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDescripcionProd1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcionProd1.StyleName = ""
        Me.txtDescripcionProd1.Value = "=descripcion"
        '
        'txtProdPrecio
        '
        Me.txtProdPrecio.Format = "{0:C2}"
        Me.txtProdPrecio.Name = "txtProdPrecio"
        Me.txtProdPrecio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.445R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtProdPrecio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtProdPrecio.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtProdPrecio.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtProdPrecio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtProdPrecio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtProdPrecio.StyleName = ""
        Me.txtProdPrecio.Value = "=Precio"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.2R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.PolygonShape(4, 45.0R, 0)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Shape1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.Shape1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Shape1.StyleName = ""
        '
        'txtPrecioMayorista1
        '
        Me.txtPrecioMayorista1.Format = "{0:C2}"
        Me.txtPrecioMayorista1.Name = "txtPrecioMayorista1"
        Me.txtPrecioMayorista1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPrecioMayorista1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtPrecioMayorista1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPrecioMayorista1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtPrecioMayorista1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecioMayorista1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecioMayorista1.StyleName = ""
        Me.txtPrecioMayorista1.Value = "=PrecioMayorista"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.009R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'ctbProductoStk
        '
        Me.ctbProductoStk.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.996R)))
        Me.ctbProductoStk.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.148R)))
        Me.ctbProductoStk.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.671R)))
        Me.ctbProductoStk.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(8.197R)))
        Me.ctbProductoStk.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.486R)))
        Me.ctbProductoStk.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.476R)))
        Me.ctbProductoStk.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbProductoStk.Body.SetCellContent(0, 1, Me.TextBox3)
        Me.ctbProductoStk.Body.SetCellContent(0, 2, Me.TextBox4)
        Me.ctbProductoStk.Body.SetCellContent(0, 3, Me.txtDescripcionProd2)
        Me.ctbProductoStk.Body.SetCellContent(0, 4, Me.txtPSPrecio)
        Me.ctbProductoStk.Body.SetCellContent(0, 0, Me.Shape2)
        Me.ctbProductoStk.Body.SetCellContent(0, 5, Me.txtPrecioMayorista2)
        TableGroup17.Name = "Group10"
        TableGroup16.ChildGroups.Add(TableGroup17)
        TableGroup16.Name = "Group9"
        TableGroup16.ReportItem = Me.TextBox8
        TableGroup19.Name = "Group1"
        TableGroup18.ChildGroups.Add(TableGroup19)
        TableGroup18.Name = "Group5"
        TableGroup18.ReportItem = Me.TextBox9
        TableGroup21.Name = "Group2"
        TableGroup20.ChildGroups.Add(TableGroup21)
        TableGroup20.Name = "Group6"
        TableGroup20.ReportItem = Me.TextBox10
        TableGroup23.Name = "Group3"
        TableGroup22.ChildGroups.Add(TableGroup23)
        TableGroup22.Name = "Group7"
        TableGroup22.ReportItem = Me.TextBox15
        TableGroup25.Name = "Group4"
        TableGroup24.ChildGroups.Add(TableGroup25)
        TableGroup24.Name = "Group8"
        TableGroup24.ReportItem = Me.txtPSTitPrecio
        TableGroup27.Name = "group3"
        TableGroup26.ChildGroups.Add(TableGroup27)
        TableGroup26.Name = "group2"
        TableGroup26.ReportItem = Me.txtTituloPrMayorista2
        TableGroup15.ChildGroups.Add(TableGroup16)
        TableGroup15.ChildGroups.Add(TableGroup18)
        TableGroup15.ChildGroups.Add(TableGroup20)
        TableGroup15.ChildGroups.Add(TableGroup22)
        TableGroup15.ChildGroups.Add(TableGroup24)
        TableGroup15.ChildGroups.Add(TableGroup26)
        TableGroup15.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup15.Name = "ColumnGroup"
        Me.ctbProductoStk.ColumnGroups.Add(TableGroup15)
        Me.ctbProductoStk.Corner.SetCellContent(0, 0, Me.TextBox20)
        Me.ctbProductoStk.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox20, Me.Shape2, Me.TextBox3, Me.TextBox4, Me.txtDescripcionProd2, Me.txtPSPrecio, Me.txtPrecioMayorista2, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox15, Me.txtPSTitPrecio, Me.txtTituloPrMayorista2})
        Me.ctbProductoStk.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.ctbProductoStk.Name = "ctbProductoStk"
        TableGroup28.Groupings.Add(New Telerik.Reporting.Grouping("=ps_id"))
        TableGroup28.Name = "RowGroup"
        Me.ctbProductoStk.RowGroups.Add(TableGroup28)
        Me.ctbProductoStk.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.975R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.148R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "=ps_id"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.671R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.StyleName = ""
        Me.TextBox4.Value = "=cod_bar"
        '
        'txtDescripcionProd2
        '
        Me.txtDescripcionProd2.Name = "txtDescripcionProd2"
        Me.txtDescripcionProd2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.197R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDescripcionProd2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDescripcionProd2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDescripcionProd2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcionProd2.StyleName = ""
        Me.txtDescripcionProd2.Value = "=descripcion"
        '
        'txtPSPrecio
        '
        Me.txtPSPrecio.Format = "{0:C2}"
        Me.txtPSPrecio.Name = "txtPSPrecio"
        Me.txtPSPrecio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.486R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPSPrecio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtPSPrecio.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPSPrecio.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtPSPrecio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPSPrecio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPSPrecio.StyleName = ""
        Me.txtPSPrecio.Value = "=Precio"
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.2R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.PolygonShape(4, 45.0R, 0)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.996R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Shape2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.Shape2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Shape2.StyleName = ""
        '
        'txtPrecioMayorista2
        '
        Me.txtPrecioMayorista2.Format = "{0:C2}"
        Me.txtPrecioMayorista2.Name = "txtPrecioMayorista2"
        Me.txtPrecioMayorista2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.476R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPrecioMayorista2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtPrecioMayorista2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPrecioMayorista2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtPrecioMayorista2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecioMayorista2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecioMayorista2.StyleName = ""
        Me.txtPrecioMayorista2.Value = "=PrecioMayorista"
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.009R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.1R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxTotalProductos, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.txtTotal, Me.TextBox2})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'tbxTotalProductos
        '
        Me.tbxTotalProductos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.265R), Telerik.Reporting.Drawing.Unit.Cm(1.9R))
        Me.tbxTotalProductos.Name = "tbxTotalProductos"
        Me.tbxTotalProductos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.977R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.tbxTotalProductos.Style.Font.Bold = True
        Me.tbxTotalProductos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tbxTotalProductos.Value = "=""Total de productos:  "" + sum(cantidad)"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(0.503R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Value = "Apellido y Nombre: "
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.208R), Telerik.Reporting.Drawing.Unit.Cm(1.005R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.899R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Value = "DNI: "
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.3R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.389R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Value = "Firma - Recibi Conforme "
        '
        'txtTotal
        '
        Me.txtTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.265R), Telerik.Reporting.Drawing.Unit.Cm(2.403R))
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.977R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTotal.Style.Font.Bold = True
        Me.txtTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTotal.Value = "=""Total: $"" + sum(cantidad*Precio)"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.265R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.977R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Value = "Verificado por"
        '
        'rptRemitoReposicion
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.ReportFooterSection1})
        Me.Name = "rptRemitoReposicion"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        ReportParameter1.AutoRefresh = True
        ReportParameter1.MultiValue = True
        ReportParameter1.Name = "parMostrarPrecio"
        ReportParameter1.Text = "Mostrar Precio"
        ReportParameter1.Visible = True
        Me.ReportParameters.Add(ReportParameter1)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
