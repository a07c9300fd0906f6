Partial Class rptOrdenCompraMinisterio
    Inherits Telerik.Reporting.Report
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents DetailSection1 As Telerik.Reporting.DetailSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents pbxLogo As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents txtDatos As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtComprobante As Telerik.Reporting.TextBox
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents txtProveedor As Telerik.Reporting.TextBox
    Friend WithEvents txtDatosContratacion As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalLetras As Telerik.Reporting.TextBox
    Friend WithEvents txtCondiciones As Telerik.Reporting.TextBox
    Friend WithEvents txtLeyendas As Telerik.Reporting.TextBox
    Friend WithEvents crtLineas As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitProd As Telerik.Reporting.TextBox
    Friend WithEvents txtPrecio As Telerik.Reporting.TextBox
    Friend WithEvents txtTitRenglon As Telerik.Reporting.TextBox
    Friend WithEvents txtCantidad As Telerik.Reporting.TextBox
    Friend WithEvents txtCodBarra As Telerik.Reporting.TextBox
    Friend WithEvents txtRenglon As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitFechaFirma As Telerik.Reporting.TextBox
    Friend WithEvents txtTitResponsableFirma As Telerik.Reporting.TextBox
    Friend WithEvents txtTitSolicito As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaSolicito As Telerik.Reporting.TextBox
    Friend WithEvents txtResponsableSolicito As Telerik.Reporting.TextBox
    Friend WithEvents txtTitAutorizo As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaAutorizo As Telerik.Reporting.TextBox
    Friend WithEvents txtResponsableAutorizo As Telerik.Reporting.TextBox
    Friend WithEvents txtTitRecibio As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaRecibio As Telerik.Reporting.TextBox
    Friend WithEvents txtResponsableRecibio As Telerik.Reporting.TextBox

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
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.pbxLogo = New Telerik.Reporting.PictureBox()
        Me.txtDatos = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtFecha = New Telerik.Reporting.TextBox()
        Me.txtComprobante = New Telerik.Reporting.TextBox()
        Me.txtProveedor = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtDatosContratacion = New Telerik.Reporting.TextBox()
        Me.DetailSection1 = New Telerik.Reporting.DetailSection()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.txtTotalLetras = New Telerik.Reporting.TextBox()
        Me.txtCondiciones = New Telerik.Reporting.TextBox()
        Me.txtLeyendas = New Telerik.Reporting.TextBox()
        Me.txtTitFechaFirma = New Telerik.Reporting.TextBox()
        Me.txtTitResponsableFirma = New Telerik.Reporting.TextBox()
        Me.txtTitSolicito = New Telerik.Reporting.TextBox()
        Me.txtFechaSolicito = New Telerik.Reporting.TextBox()
        Me.txtResponsableSolicito = New Telerik.Reporting.TextBox()
        Me.txtTitAutorizo = New Telerik.Reporting.TextBox()
        Me.txtFechaAutorizo = New Telerik.Reporting.TextBox()
        Me.txtResponsableAutorizo = New Telerik.Reporting.TextBox()
        Me.txtTitRecibio = New Telerik.Reporting.TextBox()
        Me.txtFechaRecibio = New Telerik.Reporting.TextBox()
        Me.txtResponsableRecibio = New Telerik.Reporting.TextBox()
        Me.crtLineas = New Telerik.Reporting.Crosstab()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtTitProd = New Telerik.Reporting.TextBox()
        Me.txtPrecio = New Telerik.Reporting.TextBox()
        Me.txtTitRenglon = New Telerik.Reporting.TextBox()
        Me.txtCantidad = New Telerik.Reporting.TextBox()
        Me.txtCodBarra = New Telerik.Reporting.TextBox()
        Me.txtRenglon = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.9R)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        Me.PageHeaderSection1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbxLogo, Me.txtDatos, Me.TextBox18, Me.TextBox16, Me.TextBox10, Me.TextBox1, Me.txtFecha, Me.txtComprobante, Me.txtProveedor})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.0R), Telerik.Reporting.Drawing.Unit.Cm(4.9R))
        Me.Panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'pbxLogo
        '
        Me.pbxLogo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pbxLogo.Name = "pbxLogo"
        Me.pbxLogo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.pbxLogo.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtDatos
        '
        Me.txtDatos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(1.9R))
        Me.txtDatos.Name = "txtDatos"
        Me.txtDatos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.8R), Telerik.Reporting.Drawing.Unit.Cm(0.983R))
        Me.txtDatos.Style.Font.Bold = False
        Me.txtDatos.Style.Font.Italic = False
        Me.txtDatos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDatos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDatos.Value = ""
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.8R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.TextBox18.Style.Font.Bold = False
        Me.TextBox18.Style.Font.Italic = False
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "DOCUMENTO NO VALIDO COMO FACTURA"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.3R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Outset
        Me.TextBox16.Style.Font.Bold = False
        Me.TextBox16.Style.Font.Italic = False
        Me.TextBox16.Style.Font.Name = "Times New Roman"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(26.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Value = "X"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.1R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.7R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Value = "ORDEN DE COMPRA"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox1.Value = "Fecha:"
        '
        'txtFecha
        '
        Me.txtFecha.Format = "{0:d}"
        Me.txtFecha.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.4R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.349R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtFecha.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFecha.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFecha.Value = ""
        '
        'txtComprobante
        '
        Me.txtComprobante.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.9R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txtComprobante.Name = "txtComprobante"
        Me.txtComprobante.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.849R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtComprobante.Style.Font.Bold = True
        Me.txtComprobante.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtComprobante.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtComprobante.Value = ""
        '
        'txtProveedor
        '
        Me.txtProveedor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.txtProveedor.Name = "txtProveedor"
        Me.txtProveedor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.449R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.txtProveedor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtProveedor.Value = "Proveedor:"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDatosContratacion})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.ReportHeaderSection1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtDatosContratacion
        '
        Me.txtDatosContratacion.CanGrow = True
        Me.txtDatosContratacion.CanShrink = True
        Me.txtDatosContratacion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtDatosContratacion.Multiline = True
        Me.txtDatosContratacion.Name = "txtDatosContratacion"
        Me.txtDatosContratacion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.449R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDatosContratacion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtDatosContratacion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDatosContratacion.Value = ""
        '
        'DetailSection1
        '
        Me.DetailSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.2R)
        Me.DetailSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.crtLineas})
        Me.DetailSection1.Name = "DetailSection1"
        Me.DetailSection1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.DetailSection1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.CanShrink = True
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.9R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'Panel2
        '
        Me.Panel2.CanShrink = True
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotalLetras, Me.txtTitFechaFirma, Me.txtTitResponsableFirma, Me.txtTitSolicito, Me.txtFechaSolicito, Me.txtResponsableSolicito, Me.txtTitAutorizo, Me.txtFechaAutorizo, Me.txtResponsableAutorizo, Me.txtTitRecibio, Me.txtFechaRecibio, Me.txtResponsableRecibio, Me.txtCondiciones, Me.txtLeyendas})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.0R), Telerik.Reporting.Drawing.Unit.Cm(4.9R))
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtTotalLetras
        '
        Me.txtTotalLetras.CanGrow = True
        Me.txtTotalLetras.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.txtTotalLetras.Name = "txtTotalLetras"
        Me.txtTotalLetras.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.449R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTotalLetras.Style.Font.Bold = True
        Me.txtTotalLetras.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTotalLetras.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtTotalLetras.Value = ""
        '
        'txtCondiciones
        '
        Me.txtCondiciones.CanGrow = True
        Me.txtCondiciones.CanShrink = True
        Me.txtCondiciones.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(3.5R))
        Me.txtCondiciones.Multiline = True
        Me.txtCondiciones.Name = "txtCondiciones"
        Me.txtCondiciones.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.449R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCondiciones.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCondiciones.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtCondiciones.Value = ""
        '
        'txtLeyendas
        '
        Me.txtLeyendas.CanGrow = True
        Me.txtLeyendas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.txtLeyendas.Multiline = True
        Me.txtLeyendas.Name = "txtLeyendas"
        Me.txtLeyendas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.449R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtLeyendas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtLeyendas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtLeyendas.Value = ""
        '
        'txtTitFechaFirma
        '
        Me.txtTitFechaFirma.Format = ""
        Me.txtTitFechaFirma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txtTitFechaFirma.Name = "txtTitFechaFirma"
        Me.txtTitFechaFirma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitFechaFirma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitFechaFirma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTitFechaFirma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitFechaFirma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitFechaFirma.Value = "Fecha"
        '
        'txtTitResponsableFirma
        '
        Me.txtTitResponsableFirma.Format = ""
        Me.txtTitResponsableFirma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txtTitResponsableFirma.Name = "txtTitResponsableFirma"
        Me.txtTitResponsableFirma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.351R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitResponsableFirma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitResponsableFirma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTitResponsableFirma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitResponsableFirma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitResponsableFirma.Value = "Responsable"
        '
        'txtTitSolicito
        '
        Me.txtTitSolicito.Format = ""
        Me.txtTitSolicito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txtTitSolicito.Name = "txtTitSolicito"
        Me.txtTitSolicito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitSolicito.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtTitSolicito.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitSolicito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTitSolicito.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTitSolicito.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitSolicito.Value = "Solicitó"
        '
        'txtFechaSolicito
        '
        Me.txtFechaSolicito.Format = "{0:d}"
        Me.txtFechaSolicito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txtFechaSolicito.Name = "txtFechaSolicito"
        Me.txtFechaSolicito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtFechaSolicito.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtFechaSolicito.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFechaSolicito.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFechaSolicito.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFechaSolicito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtFechaSolicito.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFechaSolicito.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaSolicito.Value = ""
        '
        'txtResponsableSolicito
        '
        Me.txtResponsableSolicito.Format = ""
        Me.txtResponsableSolicito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txtResponsableSolicito.Name = "txtResponsableSolicito"
        Me.txtResponsableSolicito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.351R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtResponsableSolicito.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtResponsableSolicito.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtResponsableSolicito.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResponsableSolicito.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResponsableSolicito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtResponsableSolicito.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtResponsableSolicito.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtResponsableSolicito.Value = ""
        '
        'txtTitAutorizo
        '
        Me.txtTitAutorizo.Format = ""
        Me.txtTitAutorizo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txtTitAutorizo.Name = "txtTitAutorizo"
        Me.txtTitAutorizo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitAutorizo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtTitAutorizo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitAutorizo.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTitAutorizo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTitAutorizo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTitAutorizo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitAutorizo.Value = "Autorizó"
        '
        'txtFechaAutorizo
        '
        Me.txtFechaAutorizo.Format = "{0:d}"
        Me.txtFechaAutorizo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txtFechaAutorizo.Name = "txtFechaAutorizo"
        Me.txtFechaAutorizo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtFechaAutorizo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtFechaAutorizo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFechaAutorizo.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFechaAutorizo.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFechaAutorizo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtFechaAutorizo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFechaAutorizo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaAutorizo.Value = ""
        '
        'txtResponsableAutorizo
        '
        Me.txtResponsableAutorizo.Format = ""
        Me.txtResponsableAutorizo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txtResponsableAutorizo.Name = "txtResponsableAutorizo"
        Me.txtResponsableAutorizo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.351R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtResponsableAutorizo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtResponsableAutorizo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtResponsableAutorizo.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResponsableAutorizo.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResponsableAutorizo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtResponsableAutorizo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtResponsableAutorizo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtResponsableAutorizo.Value = ""
        '
        'txtTitRecibio
        '
        Me.txtTitRecibio.Format = ""
        Me.txtTitRecibio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(2.7R))
        Me.txtTitRecibio.Name = "txtTitRecibio"
        Me.txtTitRecibio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitRecibio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitRecibio.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTitRecibio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTitRecibio.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTitRecibio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitRecibio.Value = "Recibió"
        '
        'txtFechaRecibio
        '
        Me.txtFechaRecibio.Format = "{0:d}"
        Me.txtFechaRecibio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(2.7R))
        Me.txtFechaRecibio.Name = "txtFechaRecibio"
        Me.txtFechaRecibio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtFechaRecibio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFechaRecibio.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFechaRecibio.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFechaRecibio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtFechaRecibio.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFechaRecibio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaRecibio.Value = ""
        '
        'txtResponsableRecibio
        '
        Me.txtResponsableRecibio.Format = ""
        Me.txtResponsableRecibio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(2.7R))
        Me.txtResponsableRecibio.Name = "txtResponsableRecibio"
        Me.txtResponsableRecibio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.351R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtResponsableRecibio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtResponsableRecibio.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResponsableRecibio.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResponsableRecibio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtResponsableRecibio.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtResponsableRecibio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtResponsableRecibio.Value = ""
        '
        'crtLineas
        '
        Me.crtLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.031R)))
        Me.crtLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.852R)))
        Me.crtLineas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.crtLineas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.crtLineas.Body.SetCellContent(0, 0, Me.TextBox7)
        Me.crtLineas.Body.SetCellContent(0, 1, Me.TextBox5)
        Me.crtLineas.Body.SetCellContent(1, 0, Me.TextBox8)
        Me.crtLineas.Body.SetCellContent(1, 1, Me.TextBox9)
        TableGroup3.Name = "kg"
        TableGroup3.ReportItem = Me.txtTitProd
        TableGroup4.Name = "MostrarImporte"
        TableGroup4.ReportItem = Me.txtPrecio
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.ChildGroups.Add(TableGroup4)
        TableGroup2.Name = "group2"
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.Name = "Group6"
        Me.crtLineas.ColumnGroups.Add(TableGroup1)
        Me.crtLineas.Corner.SetCellContent(0, 0, Me.txtTitRenglon)
        Me.crtLineas.Corner.SetCellContent(0, 1, Me.txtCantidad)
        Me.crtLineas.Corner.SetCellContent(0, 2, Me.txtCodBarra)
        Me.crtLineas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitRenglon, Me.txtCantidad, Me.txtCodBarra, Me.TextBox7, Me.TextBox5, Me.txtTitProd, Me.txtPrecio, Me.TextBox8, Me.TextBox9, Me.txtRenglon, Me.TextBox2, Me.TextBox3, Me.TextBox4})
        Me.crtLineas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.crtLineas.Name = "crtLineas"
        TableGroup8.Name = "Group3"
        TableGroup7.ChildGroups.Add(TableGroup8)
        TableGroup7.Name = "GroupDetalle"
        TableGroup7.ReportItem = Me.TextBox3
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Name = "Group1"
        TableGroup6.ReportItem = Me.TextBox2
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.Groupings.Add(New Telerik.Reporting.Grouping("=renglon"))
        TableGroup5.Name = "RowGroup"
        TableGroup5.ReportItem = Me.txtRenglon
        TableGroup10.Name = "group3"
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.Name = "group"
        TableGroup9.ReportItem = Me.TextBox4
        Me.crtLineas.RowGroups.Add(TableGroup5)
        Me.crtLineas.RowGroups.Add(TableGroup9)
        Me.crtLineas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.677R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.crtLineas.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.crtLineas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.crtLineas.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.crtLineas.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox7
        '
        Me.TextBox7.Format = "{0:C2}"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.031R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox7.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox7.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.25R)
        Me.TextBox7.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "=importe"
        '
        'TextBox5
        '
        Me.TextBox5.Format = "{0:C2}"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.852R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.25R)
        Me.TextBox5.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.StyleName = ""
        Me.TextBox5.Value = "=v_totallinea"
        '
        'txtTitProd
        '
        Me.txtTitProd.Name = "txtTitProd"
        Me.txtTitProd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.031R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitProd.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitProd.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtTitProd.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.txtTitProd.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitProd.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitProd.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitProd.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitProd.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitProd.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitProd.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitProd.Style.Font.Bold = True
        Me.txtTitProd.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTitProd.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitProd.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitProd.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitProd.StyleName = ""
        Me.txtTitProd.Value = "Precio Unitario"
        '
        'txtPrecio
        '
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.852R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtPrecio.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtPrecio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrecio.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPrecio.Style.Font.Bold = True
        Me.txtPrecio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtPrecio.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPrecio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrecio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecio.StyleName = ""
        Me.txtPrecio.Value = "Importe"
        '
        'txtTitRenglon
        '
        Me.txtTitRenglon.Name = "txtTitRenglon"
        Me.txtTitRenglon.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitRenglon.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitRenglon.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtTitRenglon.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitRenglon.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitRenglon.Style.Font.Bold = True
        Me.txtTitRenglon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTitRenglon.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitRenglon.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitRenglon.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitRenglon.Value = "Renglón"
        '
        'txtCantidad
        '
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCantidad.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtCantidad.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtCantidad.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.txtCantidad.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCantidad.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCantidad.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCantidad.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCantidad.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCantidad.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCantidad.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCantidad.Style.Font.Bold = True
        Me.txtCantidad.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtCantidad.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCantidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCantidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCantidad.Value = "Cantidad"
        '
        'txtCodBarra
        '
        Me.txtCodBarra.Name = "txtCodBarra"
        Me.txtCodBarra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.994R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCodBarra.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtCodBarra.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtCodBarra.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.txtCodBarra.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodBarra.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodBarra.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodBarra.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodBarra.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodBarra.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCodBarra.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCodBarra.Style.Font.Bold = True
        Me.txtCodBarra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtCodBarra.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCodBarra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCodBarra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodBarra.StyleName = ""
        Me.txtCodBarra.Value = "Detalle"
        '
        'txtRenglon
        '
        Me.txtRenglon.Name = "txtRenglon"
        Me.txtRenglon.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRenglon.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtRenglon.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRenglon.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtRenglon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.25R)
        Me.txtRenglon.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtRenglon.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtRenglon.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRenglon.Value = "=renglon"
        '
        'TextBox2
        '
        Me.TextBox2.Format = "{0:#,##0.##}"
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox2.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox2.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.25R)
        Me.TextBox2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "=cantidad"
        '
        'TextBox3
        '
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.994R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox3.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox3.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.25R)
        Me.TextBox3.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.StyleName = ""
        Me.TextBox3.Value = "=descripcion"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.794R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.StyleName = ""
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.031R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox8.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.StyleName = ""
        Me.TextBox8.Value = "TOTAL"
        '
        'TextBox9
        '
        Me.TextBox9.Format = "{0:C2}"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.852R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox9.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        Me.TextBox9.Value = "=SUM(v_totallinea)"
        '
        'rptOrdenCompraMinisterio
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PageHeaderSection1, Me.ReportHeaderSection1, Me.DetailSection1, Me.ReportFooterSection1})
        Me.Name = "rptOrdenCompraMinisterio"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Style.Color = System.Drawing.Color.Black
        Me.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
