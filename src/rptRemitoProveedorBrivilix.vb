Option Compare Text

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones.FuncUtiles
Imports MySql.Data.MySqlClient
Imports System.Text.RegularExpressions
''' <summary>
''' Prints a supplier delivery note (remito) on A4, with the company header, a table of goods and a
''' tear-off receipt stub with signature lines. InitializeComponent lays out every section with
''' fixed positions in centimetres. After either constructor, CargarDatos must be called with the
''' remito. It applies the logo and column visibility, groups the remito lines into rows bound as
''' DataSource, and fills the header and stub from the remito record. The detail cells read those
''' rows by field name, and the report groups by remito_id so that the header and footer of group1
''' wrap the whole table.
''' </summary>
Public Class rptRemitoProveedorBrivilix
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents picLogo As Telerik.Reporting.PictureBox
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtX As Telerik.Reporting.TextBox
    Friend WithEvents txtNoValido As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents pnlNumero As Telerik.Reporting.Panel
    Friend WithEvents txtNumRemito As Telerik.Reporting.TextBox
    Friend WithEvents lblFecha As Telerik.Reporting.TextBox
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents lblOrigen As Telerik.Reporting.TextBox
    Friend WithEvents txtOrigen As Telerik.Reporting.TextBox
    Friend WithEvents txtRazonSocial As Telerik.Reporting.TextBox
    Friend WithEvents txtDireccion As Telerik.Reporting.TextBox
    Friend WithEvents txtTelefonos As Telerik.Reporting.TextBox
    Friend WithEvents txtMail As Telerik.Reporting.TextBox
    Friend WithEvents txtTransporte As Telerik.Reporting.TextBox
    Friend WithEvents lblEntidad As Telerik.Reporting.TextBox
    Friend WithEvents txtEntidad As Telerik.Reporting.TextBox
    Friend WithEvents lblDestino As Telerik.Reporting.TextBox
    Friend WithEvents txtDestino As Telerik.Reporting.TextBox
    Friend WithEvents lblObs As Telerik.Reporting.TextBox
    Friend WithEvents txtObs As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Column titles for the table; PrintOnEveryPage repeats them above the rows on each page.
    ''' </summary>
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents txtTitCodigo As Telerik.Reporting.TextBox
    Friend WithEvents txtTitProducto As Telerik.Reporting.TextBox
    Friend WithEvents txtTitCantidad As Telerik.Reporting.TextBox
    Friend WithEvents txtTitUnidad As Telerik.Reporting.TextBox
    Friend WithEvents txtTitBultos As Telerik.Reporting.TextBox
    Friend WithEvents txtTitDeposito As Telerik.Reporting.TextBox
    ''' <summary>
    ''' One table row of six cells, each bound by an expression such as "=codigo" to a field of the
    ''' rows built in CargarDatos.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtCodigo As Telerik.Reporting.TextBox
    Friend WithEvents txtProducto As Telerik.Reporting.TextBox
    Friend WithEvents txtCantidad As Telerik.Reporting.TextBox
    Friend WithEvents txtUnidad As Telerik.Reporting.TextBox
    Friend WithEvents txtBultos As Telerik.Reporting.TextBox
    Friend WithEvents txtDeposito As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Holds the legend and the receipt stub; KeepTogether stops the 6 cm block from splitting
    ''' across pages.
    ''' </summary>
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents txtLineaPie As Telerik.Reporting.TextBox
    Friend WithEvents txtPieDePagina As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Receipt stub under a dashed top border, filled from the same remito as the page header.
    ''' </summary>
    Friend WithEvents pnlTalonRetiro As Telerik.Reporting.Panel
    Friend WithEvents lblNroTalon As Telerik.Reporting.TextBox
    Friend WithEvents txtNroComprobante As Telerik.Reporting.TextBox
    Friend WithEvents lblFechaTalon As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaTalon As Telerik.Reporting.TextBox
    Friend WithEvents txtClienteTalon As Telerik.Reporting.TextBox
    Friend WithEvents txtNombreClienteTalon As Telerik.Reporting.TextBox
    Friend WithEvents lblDniTalon As Telerik.Reporting.TextBox
    Friend WithEvents txtNroDniTalon As Telerik.Reporting.TextBox
    Friend WithEvents txtRecibiConforme As Telerik.Reporting.TextBox
    Friend WithEvents txtFirmaTalon As Telerik.Reporting.TextBox
    Friend WithEvents txtAclaracionTalon As Telerik.Reporting.TextBox
    Friend WithEvents txtDniFirmaTalon As Telerik.Reporting.TextBox
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtPaginas As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.txtLineaPie = New Telerik.Reporting.TextBox()
        Me.txtPieDePagina = New Telerik.Reporting.TextBox()
        Me.pnlTalonRetiro = New Telerik.Reporting.Panel()
        Me.lblNroTalon = New Telerik.Reporting.TextBox()
        Me.txtNroComprobante = New Telerik.Reporting.TextBox()
        Me.lblFechaTalon = New Telerik.Reporting.TextBox()
        Me.txtFechaTalon = New Telerik.Reporting.TextBox()
        Me.txtClienteTalon = New Telerik.Reporting.TextBox()
        Me.txtNombreClienteTalon = New Telerik.Reporting.TextBox()
        Me.lblDniTalon = New Telerik.Reporting.TextBox()
        Me.txtNroDniTalon = New Telerik.Reporting.TextBox()
        Me.txtRecibiConforme = New Telerik.Reporting.TextBox()
        Me.txtFirmaTalon = New Telerik.Reporting.TextBox()
        Me.txtAclaracionTalon = New Telerik.Reporting.TextBox()
        Me.txtDniFirmaTalon = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.txtTitCodigo = New Telerik.Reporting.TextBox()
        Me.txtTitProducto = New Telerik.Reporting.TextBox()
        Me.txtTitCantidad = New Telerik.Reporting.TextBox()
        Me.txtTitUnidad = New Telerik.Reporting.TextBox()
        Me.txtTitBultos = New Telerik.Reporting.TextBox()
        Me.txtTitDeposito = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.picLogo = New Telerik.Reporting.PictureBox()
        Me.txtTitulo = New Telerik.Reporting.TextBox()
        Me.txtX = New Telerik.Reporting.TextBox()
        Me.txtNoValido = New Telerik.Reporting.TextBox()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.pnlNumero = New Telerik.Reporting.Panel()
        Me.txtNumRemito = New Telerik.Reporting.TextBox()
        Me.lblFecha = New Telerik.Reporting.TextBox()
        Me.txtFecha = New Telerik.Reporting.TextBox()
        Me.lblOrigen = New Telerik.Reporting.TextBox()
        Me.txtOrigen = New Telerik.Reporting.TextBox()
        Me.txtRazonSocial = New Telerik.Reporting.TextBox()
        Me.txtDireccion = New Telerik.Reporting.TextBox()
        Me.txtTelefonos = New Telerik.Reporting.TextBox()
        Me.txtMail = New Telerik.Reporting.TextBox()
        Me.txtTransporte = New Telerik.Reporting.TextBox()
        Me.lblEntidad = New Telerik.Reporting.TextBox()
        Me.txtEntidad = New Telerik.Reporting.TextBox()
        Me.lblDestino = New Telerik.Reporting.TextBox()
        Me.txtDestino = New Telerik.Reporting.TextBox()
        Me.lblObs = New Telerik.Reporting.TextBox()
        Me.txtObs = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtCodigo = New Telerik.Reporting.TextBox()
        Me.txtProducto = New Telerik.Reporting.TextBox()
        Me.txtCantidad = New Telerik.Reporting.TextBox()
        Me.txtUnidad = New Telerik.Reporting.TextBox()
        Me.txtBultos = New Telerik.Reporting.TextBox()
        Me.txtDeposito = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtPaginas = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Unit.Cm(6.0R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtLineaPie, Me.txtPieDePagina, Me.pnlTalonRetiro})
        Me.groupFooterSection.KeepTogether = True
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.BorderStyle.Top = BorderType.Solid
        '
        'txtLineaPie
        '
        Me.txtLineaPie.CanGrow = False
        Me.txtLineaPie.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.4R))
        Me.txtLineaPie.Name = "txtLineaPie"
        Me.txtLineaPie.Size = New SizeU(Unit.Cm(19.0R), Unit.Cm(0.299R))
        Me.txtLineaPie.Style.BorderColor.Top = Color.DimGray
        Me.txtLineaPie.Style.BorderStyle.Top = BorderType.Solid
        Me.txtLineaPie.Style.Font.Size = Unit.Point(7.0R)
        Me.txtLineaPie.Value = ""
        '
        'txtPieDePagina
        '
        Me.txtPieDePagina.CanGrow = False
        Me.txtPieDePagina.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.5R))
        Me.txtPieDePagina.Name = "txtPieDePagina"
        Me.txtPieDePagina.Size = New SizeU(Unit.Cm(18.807R), Unit.Cm(0.599R))
        Me.txtPieDePagina.Style.Font.Size = Unit.Point(7.0R)
        Me.txtPieDePagina.Style.TextAlign = HorizontalAlign.Left
        Me.txtPieDePagina.Value = ""
        '
        'pnlTalonRetiro
        '
        Me.pnlTalonRetiro.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lblNroTalon, Me.txtNroComprobante, Me.lblFechaTalon, Me.txtFechaTalon, Me.txtClienteTalon, Me.txtNombreClienteTalon, Me.lblDniTalon, Me.txtNroDniTalon, Me.txtRecibiConforme, Me.txtFirmaTalon, Me.txtAclaracionTalon, Me.txtDniFirmaTalon})
        Me.pnlTalonRetiro.Location = New PointU(Unit.Cm(0.052R), Unit.Cm(1.5R))
        Me.pnlTalonRetiro.Name = "pnlTalonRetiro"
        Me.pnlTalonRetiro.Size = New SizeU(Unit.Cm(18.896R), Unit.Cm(4.5R))
        Me.pnlTalonRetiro.Style.BorderStyle.Default = BorderType.None
        Me.pnlTalonRetiro.Style.BorderStyle.Top = BorderType.Dashed
        Me.pnlTalonRetiro.Style.BorderWidth.Top = Unit.Point(0.5R)
        Me.pnlTalonRetiro.Style.Padding.Left = Unit.Cm(0.099R)
        Me.pnlTalonRetiro.Style.VerticalAlign = VerticalAlign.Middle
        '
        'lblNroTalon
        '
        Me.lblNroTalon.Location = New PointU(Unit.Cm(0.649R), Unit.Cm(0.788R))
        Me.lblNroTalon.Name = "lblNroTalon"
        Me.lblNroTalon.Size = New SizeU(Unit.Cm(1.351R), Unit.Cm(0.5R))
        Me.lblNroTalon.Style.Font.Bold = True
        Me.lblNroTalon.Style.Font.Size = Unit.Point(9.0R)
        Me.lblNroTalon.Style.Padding.Left = Unit.Cm(0.099R)
        Me.lblNroTalon.Style.TextAlign = HorizontalAlign.Right
        Me.lblNroTalon.Style.VerticalAlign = VerticalAlign.Middle
        Me.lblNroTalon.Value = "Nro.:"
        '
        'txtNroComprobante
        '
        Me.txtNroComprobante.Location = New PointU(Unit.Cm(2.0R), Unit.Cm(0.788R))
        Me.txtNroComprobante.Name = "txtNroComprobante"
        Me.txtNroComprobante.Size = New SizeU(Unit.Cm(3.1R), Unit.Cm(0.5R))
        Me.txtNroComprobante.Style.Font.Size = Unit.Point(9.0R)
        Me.txtNroComprobante.Style.Padding.Left = Unit.Cm(0.099R)
        Me.txtNroComprobante.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtNroComprobante.Value = ""
        '
        'lblFechaTalon
        '
        Me.lblFechaTalon.Location = New PointU(Unit.Cm(5.195R), Unit.Cm(0.788R))
        Me.lblFechaTalon.Name = "lblFechaTalon"
        Me.lblFechaTalon.Size = New SizeU(Unit.Cm(1.35R), Unit.Cm(0.5R))
        Me.lblFechaTalon.Style.Font.Bold = True
        Me.lblFechaTalon.Style.Font.Size = Unit.Point(9.0R)
        Me.lblFechaTalon.Style.Padding.Left = Unit.Cm(0.099R)
        Me.lblFechaTalon.Style.VerticalAlign = VerticalAlign.Middle
        Me.lblFechaTalon.Value = "Fecha:"
        '
        'txtFechaTalon
        '
        Me.txtFechaTalon.Location = New PointU(Unit.Cm(6.546R), Unit.Cm(0.788R))
        Me.txtFechaTalon.Name = "txtFechaTalon"
        Me.txtFechaTalon.Size = New SizeU(Unit.Cm(3.0R), Unit.Cm(0.5R))
        Me.txtFechaTalon.Style.Font.Size = Unit.Point(9.0R)
        Me.txtFechaTalon.Style.Padding.Left = Unit.Cm(0.099R)
        Me.txtFechaTalon.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFechaTalon.Value = ""
        '
        'txtClienteTalon
        '
        Me.txtClienteTalon.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(1.587R))
        Me.txtClienteTalon.Name = "txtClienteTalon"
        Me.txtClienteTalon.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5R))
        Me.txtClienteTalon.Style.Font.Bold = True
        Me.txtClienteTalon.Style.Font.Size = Unit.Point(9.0R)
        Me.txtClienteTalon.Style.Padding.Left = Unit.Cm(0.099R)
        Me.txtClienteTalon.Style.TextAlign = HorizontalAlign.Right
        Me.txtClienteTalon.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtClienteTalon.Value = "Proveedor:"
        '
        'txtNombreClienteTalon
        '
        Me.txtNombreClienteTalon.Location = New PointU(Unit.Cm(2.0R), Unit.Cm(1.587R))
        Me.txtNombreClienteTalon.Name = "txtNombreClienteTalon"
        Me.txtNombreClienteTalon.Size = New SizeU(Unit.Cm(7.575R), Unit.Cm(0.5R))
        Me.txtNombreClienteTalon.Style.Font.Size = Unit.Point(9.0R)
        Me.txtNombreClienteTalon.Style.Padding.Left = Unit.Cm(0.099R)
        Me.txtNombreClienteTalon.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtNombreClienteTalon.Value = ""
        '
        'lblDniTalon
        '
        Me.lblDniTalon.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(2.288R))
        Me.lblDniTalon.Name = "lblDniTalon"
        Me.lblDniTalon.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5R))
        Me.lblDniTalon.Style.Font.Bold = True
        Me.lblDniTalon.Style.Font.Size = Unit.Point(9.0R)
        Me.lblDniTalon.Style.Padding.Left = Unit.Cm(0.099R)
        Me.lblDniTalon.Style.TextAlign = HorizontalAlign.Right
        Me.lblDniTalon.Style.VerticalAlign = VerticalAlign.Middle
        Me.lblDniTalon.Value = "DNI:"
        '
        'txtNroDniTalon
        '
        Me.txtNroDniTalon.Location = New PointU(Unit.Cm(2.0R), Unit.Cm(2.288R))
        Me.txtNroDniTalon.Name = "txtNroDniTalon"
        Me.txtNroDniTalon.Size = New SizeU(Unit.Cm(3.7R), Unit.Cm(0.5R))
        Me.txtNroDniTalon.Style.Font.Size = Unit.Point(9.0R)
        Me.txtNroDniTalon.Style.Padding.Left = Unit.Cm(0.099R)
        Me.txtNroDniTalon.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtNroDniTalon.Value = ""
        '
        'txtRecibiConforme
        '
        Me.txtRecibiConforme.Location = New PointU(Unit.Cm(5.449R), Unit.Cm(3.2R))
        Me.txtRecibiConforme.Name = "txtRecibiConforme"
        Me.txtRecibiConforme.Size = New SizeU(Unit.Cm(4.717R), Unit.Cm(0.5R))
        Me.txtRecibiConforme.Style.Font.Bold = True
        Me.txtRecibiConforme.Style.Font.Size = Unit.Point(9.0R)
        Me.txtRecibiConforme.Style.Padding.Left = Unit.Cm(0.099R)
        Me.txtRecibiConforme.Style.TextAlign = HorizontalAlign.Right
        Me.txtRecibiConforme.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtRecibiConforme.Value = "RECIBI / RETIRE CONFORME"
        '
        'txtFirmaTalon
        '
        Me.txtFirmaTalon.Location = New PointU(Unit.Cm(11.345R), Unit.Cm(1.6R))
        Me.txtFirmaTalon.Name = "txtFirmaTalon"
        Me.txtFirmaTalon.Size = New SizeU(Unit.Cm(7.199R), Unit.Cm(1.099R))
        Me.txtFirmaTalon.Style.BorderStyle.Top = BorderType.Dashed
        Me.txtFirmaTalon.Style.BorderWidth.Top = Unit.Point(0.5R)
        Me.txtFirmaTalon.Style.Font.Size = Unit.Point(9.0R)
        Me.txtFirmaTalon.Style.Padding.Top = Unit.Cm(0.099R)
        Me.txtFirmaTalon.Style.TextAlign = HorizontalAlign.Center
        Me.txtFirmaTalon.Style.VerticalAlign = VerticalAlign.Top
        Me.txtFirmaTalon.Value = "Firma"
        '
        'txtAclaracionTalon
        '
        Me.txtAclaracionTalon.Location = New PointU(Unit.Cm(11.346R), Unit.Cm(2.7R))
        Me.txtAclaracionTalon.Name = "txtAclaracionTalon"
        Me.txtAclaracionTalon.Size = New SizeU(Unit.Cm(7.199R), Unit.Cm(1.099R))
        Me.txtAclaracionTalon.Style.BorderStyle.Top = BorderType.Dashed
        Me.txtAclaracionTalon.Style.BorderWidth.Top = Unit.Point(0.5R)
        Me.txtAclaracionTalon.Style.Font.Size = Unit.Point(9.0R)
        Me.txtAclaracionTalon.Style.Padding.Top = Unit.Cm(0.099R)
        Me.txtAclaracionTalon.Style.TextAlign = HorizontalAlign.Center
        Me.txtAclaracionTalon.Style.VerticalAlign = VerticalAlign.Top
        Me.txtAclaracionTalon.Value = "Aclaración"
        '
        'txtDniFirmaTalon
        '
        Me.txtDniFirmaTalon.Location = New PointU(Unit.Cm(11.346R), Unit.Cm(3.8R))
        Me.txtDniFirmaTalon.Name = "txtDniFirmaTalon"
        Me.txtDniFirmaTalon.Size = New SizeU(Unit.Cm(7.199R), Unit.Cm(0.501R))
        Me.txtDniFirmaTalon.Style.BorderStyle.Top = BorderType.Dashed
        Me.txtDniFirmaTalon.Style.BorderWidth.Top = Unit.Point(0.5R)
        Me.txtDniFirmaTalon.Style.Font.Size = Unit.Point(9.0R)
        Me.txtDniFirmaTalon.Style.Padding.Top = Unit.Cm(0.099R)
        Me.txtDniFirmaTalon.Style.TextAlign = HorizontalAlign.Center
        Me.txtDniFirmaTalon.Style.VerticalAlign = VerticalAlign.Top
        Me.txtDniFirmaTalon.Value = "DNI"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Unit.Cm(0.6R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitCodigo, Me.txtTitProducto, Me.txtTitCantidad, Me.txtTitUnidad, Me.txtTitBultos, Me.txtTitDeposito})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        '
        'txtTitCodigo
        '
        Me.txtTitCodigo.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.0R))
        Me.txtTitCodigo.Name = "txtTitCodigo"
        Me.txtTitCodigo.Size = New SizeU(Unit.Cm(3.2R), Unit.Cm(0.6R))
        Me.txtTitCodigo.Style.BorderStyle.Default = BorderType.Solid
        Me.txtTitCodigo.Style.Font.Bold = True
        Me.txtTitCodigo.Style.Font.Size = Unit.Point(7.0R)
        Me.txtTitCodigo.Style.TextAlign = HorizontalAlign.Center
        Me.txtTitCodigo.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTitCodigo.Value = "Código"
        '
        'txtTitProducto
        '
        Me.txtTitProducto.Location = New PointU(Unit.Cm(3.2R), Unit.Cm(0.0R))
        Me.txtTitProducto.Name = "txtTitProducto"
        Me.txtTitProducto.Size = New SizeU(Unit.Cm(8.9R), Unit.Cm(0.6R))
        Me.txtTitProducto.Style.BorderStyle.Default = BorderType.Solid
        Me.txtTitProducto.Style.Font.Bold = True
        Me.txtTitProducto.Style.Font.Size = Unit.Point(7.0R)
        Me.txtTitProducto.Style.TextAlign = HorizontalAlign.Center
        Me.txtTitProducto.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTitProducto.Value = "Producto / Servicio"
        '
        'txtTitCantidad
        '
        Me.txtTitCantidad.Location = New PointU(Unit.Cm(12.1R), Unit.Cm(0.0R))
        Me.txtTitCantidad.Name = "txtTitCantidad"
        Me.txtTitCantidad.Size = New SizeU(Unit.Cm(1.6R), Unit.Cm(0.6R))
        Me.txtTitCantidad.Style.BorderStyle.Default = BorderType.Solid
        Me.txtTitCantidad.Style.BorderStyle.Right = BorderType.None
        Me.txtTitCantidad.Style.Font.Bold = True
        Me.txtTitCantidad.Style.Font.Size = Unit.Point(6.0R)
        Me.txtTitCantidad.Style.TextAlign = HorizontalAlign.Center
        Me.txtTitCantidad.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTitCantidad.Value = "Cantidad"
        '
        'txtTitUnidad
        '
        Me.txtTitUnidad.Location = New PointU(Unit.Cm(13.7R), Unit.Cm(0.0R))
        Me.txtTitUnidad.Name = "txtTitUnidad"
        Me.txtTitUnidad.Size = New SizeU(Unit.Cm(0.8R), Unit.Cm(0.6R))
        Me.txtTitUnidad.Style.BorderStyle.Default = BorderType.Solid
        Me.txtTitUnidad.Style.BorderStyle.Left = BorderType.None
        Me.txtTitUnidad.Style.Font.Bold = True
        Me.txtTitUnidad.Style.Font.Size = Unit.Point(6.0R)
        Me.txtTitUnidad.Style.TextAlign = HorizontalAlign.Center
        Me.txtTitUnidad.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTitUnidad.Value = ""
        '
        'txtTitBultos
        '
        Me.txtTitBultos.Location = New PointU(Unit.Cm(14.5R), Unit.Cm(0.0R))
        Me.txtTitBultos.Name = "txtTitBultos"
        Me.txtTitBultos.Size = New SizeU(Unit.Cm(1.3R), Unit.Cm(0.6R))
        Me.txtTitBultos.Style.BorderStyle.Default = BorderType.Solid
        Me.txtTitBultos.Style.Font.Bold = True
        Me.txtTitBultos.Style.Font.Size = Unit.Point(7.0R)
        Me.txtTitBultos.Style.TextAlign = HorizontalAlign.Center
        Me.txtTitBultos.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTitBultos.Value = "Bultos"
        '
        'txtTitDeposito
        '
        Me.txtTitDeposito.Location = New PointU(Unit.Cm(15.8R), Unit.Cm(0.0R))
        Me.txtTitDeposito.Name = "txtTitDeposito"
        Me.txtTitDeposito.Size = New SizeU(Unit.Cm(3.2R), Unit.Cm(0.6R))
        Me.txtTitDeposito.Style.BorderStyle.Default = BorderType.Solid
        Me.txtTitDeposito.Style.Font.Bold = True
        Me.txtTitDeposito.Style.Font.Size = Unit.Point(7.0R)
        Me.txtTitDeposito.Style.TextAlign = HorizontalAlign.Center
        Me.txtTitDeposito.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTitDeposito.Value = "Depósito"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Unit.Cm(6.3R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogo, Me.txtTitulo, Me.txtX, Me.txtNoValido, Me.txtImpresion, Me.pnlNumero, Me.txtRazonSocial, Me.txtDireccion, Me.txtTelefonos, Me.txtMail, Me.txtTransporte, Me.lblEntidad, Me.txtEntidad, Me.lblDestino, Me.txtDestino, Me.lblObs, Me.txtObs})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'picLogo
        '
        Me.picLogo.Location = New PointU(Unit.Cm(0.3R), Unit.Cm(0.6R))
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New SizeU(Unit.Cm(5.6R), Unit.Cm(2.1R))
        Me.picLogo.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogo.Style.BorderStyle.Default = BorderType.Solid
        Me.picLogo.Style.Padding.Bottom = Unit.Cm(0.2R)
        Me.picLogo.Style.Padding.Left = Unit.Cm(0.2R)
        Me.picLogo.Style.Padding.Right = Unit.Cm(0.2R)
        Me.picLogo.Style.Padding.Top = Unit.Cm(0.2R)
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New PointU(Unit.Cm(8.0R), Unit.Cm(0.0R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New SizeU(Unit.Cm(2.3R), Unit.Cm(0.7R))
        Me.txtTitulo.Style.Font.Size = Unit.Point(15.0R)
        Me.txtTitulo.Style.TextAlign = HorizontalAlign.Center
        Me.txtTitulo.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTitulo.Value = "REMITO"
        '
        'txtX
        '
        Me.txtX.Location = New PointU(Unit.Cm(8.0R), Unit.Cm(0.7R))
        Me.txtX.Name = "txtX"
        Me.txtX.Size = New SizeU(Unit.Cm(2.3R), Unit.Cm(1.982R))
        Me.txtX.Style.BackgroundColor = Color.FromArgb(224, 224, 224)
        Me.txtX.Style.BorderStyle.Default = BorderType.Dotted
        Me.txtX.Style.Font.Name = "Times New Roman"
        Me.txtX.Style.Font.Size = Unit.Point(50.0R)
        Me.txtX.Style.TextAlign = HorizontalAlign.Center
        Me.txtX.Value = "X"
        '
        'txtNoValido
        '
        Me.txtNoValido.Location = New PointU(Unit.Cm(7.6R), Unit.Cm(2.832R))
        Me.txtNoValido.Name = "txtNoValido"
        Me.txtNoValido.Size = New SizeU(Unit.Cm(3.0R), Unit.Cm(1.008R))
        Me.txtNoValido.Style.Font.Size = Unit.Point(8.0R)
        Me.txtNoValido.Style.TextAlign = HorizontalAlign.Center
        Me.txtNoValido.Value = "DOCUMENTO NO VALIDO COMO FACTURA"
        '
        'txtImpresion
        '
        Me.txtImpresion.Location = New PointU(Unit.Cm(12.3R), Unit.Cm(0.1R))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New SizeU(Unit.Cm(6.6R), Unit.Cm(0.6R))
        Me.txtImpresion.Style.Font.Size = Unit.Point(8.0R)
        Me.txtImpresion.Style.TextAlign = HorizontalAlign.Right
        Me.txtImpresion.Value = ""
        '
        'pnlNumero
        '
        Me.pnlNumero.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNumRemito, Me.lblFecha, Me.txtFecha, Me.lblOrigen, Me.txtOrigen})
        Me.pnlNumero.Location = New PointU(Unit.Cm(12.3R), Unit.Cm(0.8R))
        Me.pnlNumero.Name = "pnlNumero"
        Me.pnlNumero.Size = New SizeU(Unit.Cm(6.6R), Unit.Cm(1.9R))
        Me.pnlNumero.Style.BorderStyle.Default = BorderType.Solid
        '
        'txtNumRemito
        '
        Me.txtNumRemito.Location = New PointU(Unit.Cm(1.5R), Unit.Cm(0.2R))
        Me.txtNumRemito.Name = "txtNumRemito"
        Me.txtNumRemito.Size = New SizeU(Unit.Cm(4.9R), Unit.Cm(0.4R))
        Me.txtNumRemito.Style.BorderStyle.Default = BorderType.Solid
        Me.txtNumRemito.Style.Font.Name = "Times New Roman"
        Me.txtNumRemito.Style.Font.Size = Unit.Point(11.0R)
        Me.txtNumRemito.Style.TextAlign = HorizontalAlign.Center
        Me.txtNumRemito.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtNumRemito.Value = ""
        '
        'lblFecha
        '
        Me.lblFecha.Location = New PointU(Unit.Cm(0.1R), Unit.Cm(0.758R))
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New SizeU(Unit.Cm(1.4R), Unit.Cm(0.4R))
        Me.lblFecha.Style.Font.Bold = True
        Me.lblFecha.Style.Font.Size = Unit.Point(9.0R)
        Me.lblFecha.Value = "Fecha:"
        '
        'txtFecha
        '
        Me.txtFecha.Location = New PointU(Unit.Cm(1.5R), Unit.Cm(0.7R))
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New SizeU(Unit.Cm(4.9R), Unit.Cm(0.458R))
        Me.txtFecha.Style.BorderStyle.Default = BorderType.Solid
        Me.txtFecha.Style.Font.Name = "Times New Roman"
        Me.txtFecha.Style.Font.Size = Unit.Point(9.0R)
        Me.txtFecha.Style.TextAlign = HorizontalAlign.Right
        Me.txtFecha.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFecha.Value = ""
        '
        'lblOrigen
        '
        Me.lblOrigen.Location = New PointU(Unit.Cm(0.1R), Unit.Cm(1.358R))
        Me.lblOrigen.Name = "lblOrigen"
        Me.lblOrigen.Size = New SizeU(Unit.Cm(1.4R), Unit.Cm(0.4R))
        Me.lblOrigen.Style.Font.Bold = True
        Me.lblOrigen.Style.Font.Size = Unit.Point(9.0R)
        Me.lblOrigen.Value = "Origen:"
        '
        'txtOrigen
        '
        Me.txtOrigen.Location = New PointU(Unit.Cm(1.5R), Unit.Cm(1.3R))
        Me.txtOrigen.Name = "txtOrigen"
        Me.txtOrigen.Size = New SizeU(Unit.Cm(4.9R), Unit.Cm(0.458R))
        Me.txtOrigen.Style.BorderStyle.Default = BorderType.Solid
        Me.txtOrigen.Style.Font.Name = "Times New Roman"
        Me.txtOrigen.Style.Font.Size = Unit.Point(9.0R)
        Me.txtOrigen.Style.TextAlign = HorizontalAlign.Right
        Me.txtOrigen.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtOrigen.Value = ""
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.Location = New PointU(Unit.Cm(0.3R), Unit.Cm(2.7R))
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Size = New SizeU(Unit.Cm(7.1R), Unit.Cm(0.4R))
        Me.txtRazonSocial.Style.Font.Size = Unit.Point(9.0R)
        Me.txtRazonSocial.Value = ""
        '
        'txtDireccion
        '
        Me.txtDireccion.Location = New PointU(Unit.Cm(0.3R), Unit.Cm(3.1R))
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New SizeU(Unit.Cm(7.1R), Unit.Cm(0.4R))
        Me.txtDireccion.Style.Font.Size = Unit.Point(9.0R)
        Me.txtDireccion.Value = ""
        '
        'txtTelefonos
        '
        Me.txtTelefonos.Location = New PointU(Unit.Cm(0.3R), Unit.Cm(3.5R))
        Me.txtTelefonos.Name = "txtTelefonos"
        Me.txtTelefonos.Size = New SizeU(Unit.Cm(7.1R), Unit.Cm(0.4R))
        Me.txtTelefonos.Style.Font.Size = Unit.Point(9.0R)
        Me.txtTelefonos.Value = ""
        '
        'txtMail
        '
        Me.txtMail.Location = New PointU(Unit.Cm(0.3R), Unit.Cm(3.9R))
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Size = New SizeU(Unit.Cm(7.1R), Unit.Cm(0.4R))
        Me.txtMail.Style.Font.Size = Unit.Point(9.0R)
        Me.txtMail.Value = ""
        '
        'txtTransporte
        '
        Me.txtTransporte.Location = New PointU(Unit.Cm(0.3R), Unit.Cm(4.308R))
        Me.txtTransporte.Name = "txtTransporte"
        Me.txtTransporte.Size = New SizeU(Unit.Cm(10.7R), Unit.Cm(0.4R))
        Me.txtTransporte.Style.Font.Size = Unit.Point(9.0R)
        Me.txtTransporte.Value = ""
        '
        'lblEntidad
        '
        Me.lblEntidad.Location = New PointU(Unit.Cm(10.7R), Unit.Cm(2.8R))
        Me.lblEntidad.Name = "lblEntidad"
        Me.lblEntidad.Size = New SizeU(Unit.Cm(1.8R), Unit.Cm(0.4R))
        Me.lblEntidad.Style.Font.Size = Unit.Point(9.0R)
        Me.lblEntidad.Style.Padding.Right = Unit.Cm(0.1R)
        Me.lblEntidad.Style.TextAlign = HorizontalAlign.Right
        Me.lblEntidad.Value = "Proveedor:"
        '
        'txtEntidad
        '
        Me.txtEntidad.Location = New PointU(Unit.Cm(12.501R), Unit.Cm(2.8R))
        Me.txtEntidad.Name = "txtEntidad"
        Me.txtEntidad.Size = New SizeU(Unit.Cm(6.399R), Unit.Cm(0.4R))
        Me.txtEntidad.Style.Font.Size = Unit.Point(9.0R)
        Me.txtEntidad.Style.Padding.Left = Unit.Cm(0.1R)
        Me.txtEntidad.Value = ""
        '
        'lblDestino
        '
        Me.lblDestino.Location = New PointU(Unit.Cm(11.1R), Unit.Cm(3.39R))
        Me.lblDestino.Name = "lblDestino"
        Me.lblDestino.Size = New SizeU(Unit.Cm(1.4R), Unit.Cm(0.4R))
        Me.lblDestino.Style.Font.Size = Unit.Point(9.0R)
        Me.lblDestino.Style.Padding.Right = Unit.Cm(0.1R)
        Me.lblDestino.Style.TextAlign = HorizontalAlign.Right
        Me.lblDestino.Value = "Destino:"
        '
        'txtDestino
        '
        Me.txtDestino.Location = New PointU(Unit.Cm(12.501R), Unit.Cm(3.39R))
        Me.txtDestino.Name = "txtDestino"
        Me.txtDestino.Size = New SizeU(Unit.Cm(6.399R), Unit.Cm(0.91R))
        Me.txtDestino.Style.Font.Size = Unit.Point(9.0R)
        Me.txtDestino.Style.Padding.Left = Unit.Cm(0.1R)
        Me.txtDestino.Value = ""
        '
        'lblObs
        '
        Me.lblObs.Location = New PointU(Unit.Cm(0.3R), Unit.Cm(4.8R))
        Me.lblObs.Name = "lblObs"
        Me.lblObs.Size = New SizeU(Unit.Cm(2.3R), Unit.Cm(0.4R))
        Me.lblObs.Style.Font.Size = Unit.Point(9.0R)
        Me.lblObs.Style.VerticalAlign = VerticalAlign.Middle
        Me.lblObs.Value = "Observaciones:"
        '
        'txtObs
        '
        Me.txtObs.Location = New PointU(Unit.Cm(2.6R), Unit.Cm(4.8R))
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New SizeU(Unit.Cm(16.3R), Unit.Cm(1.2R))
        Me.txtObs.Style.Font.Size = Unit.Point(8.0R)
        Me.txtObs.Value = ""
        '
        'detail
        '
        Me.detail.Height = Unit.Cm(0.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCodigo, Me.txtProducto, Me.txtCantidad, Me.txtUnidad, Me.txtBultos, Me.txtDeposito})
        Me.detail.Name = "detail"
        '
        'txtCodigo
        '
        Me.txtCodigo.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.0R))
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New SizeU(Unit.Cm(3.2R), Unit.Cm(0.5R))
        Me.txtCodigo.Style.BorderStyle.Left = BorderType.Solid
        Me.txtCodigo.Style.BorderStyle.Right = BorderType.Solid
        Me.txtCodigo.Style.Font.Size = Unit.Point(8.0R)
        Me.txtCodigo.Style.Padding.Right = Unit.Cm(0.1R)
        Me.txtCodigo.Style.TextAlign = HorizontalAlign.Right
        Me.txtCodigo.Value = "=codigo"
        '
        'txtProducto
        '
        Me.txtProducto.Location = New PointU(Unit.Cm(3.2R), Unit.Cm(0.0R))
        Me.txtProducto.Name = "txtProducto"
        Me.txtProducto.Size = New SizeU(Unit.Cm(8.9R), Unit.Cm(0.5R))
        Me.txtProducto.Style.BorderStyle.Right = BorderType.Solid
        Me.txtProducto.Style.Font.Size = Unit.Point(7.0R)
        Me.txtProducto.Style.Padding.Left = Unit.Cm(0.1R)
        Me.txtProducto.Style.TextAlign = HorizontalAlign.Left
        Me.txtProducto.Value = "=descripcion"
        '
        'txtCantidad
        '
        Me.txtCantidad.Format = "{0:N2}"
        Me.txtCantidad.Location = New PointU(Unit.Cm(12.1R), Unit.Cm(0.0R))
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New SizeU(Unit.Cm(1.6R), Unit.Cm(0.5R))
        Me.txtCantidad.Style.Font.Size = Unit.Point(8.0R)
        Me.txtCantidad.Style.TextAlign = HorizontalAlign.Right
        Me.txtCantidad.Value = "=cantidad"
        '
        'txtUnidad
        '
        Me.txtUnidad.Location = New PointU(Unit.Cm(13.7R), Unit.Cm(0.0R))
        Me.txtUnidad.Name = "txtUnidad"
        Me.txtUnidad.Size = New SizeU(Unit.Cm(0.8R), Unit.Cm(0.5R))
        Me.txtUnidad.Style.BorderStyle.Right = BorderType.Solid
        Me.txtUnidad.Style.Font.Size = Unit.Point(8.0R)
        Me.txtUnidad.Style.TextAlign = HorizontalAlign.Center
        Me.txtUnidad.Value = "=v_unidad"
        '
        'txtBultos
        '
        Me.txtBultos.Format = "{0:N2}"
        Me.txtBultos.Location = New PointU(Unit.Cm(14.5R), Unit.Cm(0.0R))
        Me.txtBultos.Name = "txtBultos"
        Me.txtBultos.Size = New SizeU(Unit.Cm(1.3R), Unit.Cm(0.5R))
        Me.txtBultos.Style.BorderStyle.Right = BorderType.Solid
        Me.txtBultos.Style.Font.Size = Unit.Point(8.0R)
        Me.txtBultos.Style.Padding.Right = Unit.Cm(0.1R)
        Me.txtBultos.Style.TextAlign = HorizontalAlign.Right
        Me.txtBultos.Value = "=cant_bultos"
        '
        'txtDeposito
        '
        Me.txtDeposito.Location = New PointU(Unit.Cm(15.8R), Unit.Cm(0.0R))
        Me.txtDeposito.Name = "txtDeposito"
        Me.txtDeposito.Size = New SizeU(Unit.Cm(3.2R), Unit.Cm(0.5R))
        Me.txtDeposito.Style.BorderStyle.Right = BorderType.Solid
        Me.txtDeposito.Style.Font.Size = Unit.Point(8.0R)
        Me.txtDeposito.Style.Padding.Left = Unit.Cm(0.1R)
        Me.txtDeposito.Style.TextAlign = HorizontalAlign.Left
        Me.txtDeposito.Value = "=v_DepositoNombre"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Unit.Cm(0.6R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtPaginas})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'txtPaginas
        '
        Me.txtPaginas.Location = New PointU(Unit.Cm(0.2R), Unit.Cm(0.1R))
        Me.txtPaginas.Name = "txtPaginas"
        Me.txtPaginas.Size = New SizeU(Unit.Cm(18.6R), Unit.Cm(0.4R))
        Me.txtPaginas.Style.Font.Size = Unit.Point(7.0R)
        Me.txtPaginas.Style.TextAlign = HorizontalAlign.Center
        Me.txtPaginas.Value = "= ""Página "" + PageNumber + "" de "" + PageCount"
        '
        'group1
        '
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Groupings.Add(New Telerik.Reporting.Grouping("=remito_id"))
        group1.Name = "group"
        '
        'rptRemitoProveedorBrivilix
        '
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptRemitoProveedorBrivilix"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New MarginsU(Unit.Cm(1.0R), Unit.Cm(1.0R), Unit.Cm(1.0R), Unit.Cm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = Color.White
        Me.Width = Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ''' <summary>
    ''' Leaves ClsVariablesSesion.Instancia as it is, and CargarDatos reads the branch and
    ''' connection from it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'Requerido para el diseñador de Telerik Reporting.
        InitializeComponent()
    End Sub

    Public Sub New(VariableSesion As ClsVariablesSesion)
        MyBase.New()
        'Requerido para el diseñador de Telerik Reporting.
        InitializeComponent()
        ' This overwrites the shared session instance, so every later use of
        ' ClsVariablesSesion.Instancia sees this session.
        ClsVariablesSesion.Instancia = VariableSesion
    End Sub

    ''' <summary>
    ''' The remito's lst_RemitoLinea must hold at least one line. The steps run in order: layout
    ''' changes first, then the rows are bound, then the header and stub fields are set.
    ''' </summary>
    Public Sub CargarDatos(datosRemito As remito)
        '' Logo 
        If cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE Then
            ' Removes the solid border that InitializeComponent puts around the logo.
            picLogo.Style.BorderStyle.Default = BorderType.None
        End If
        ' The logo comes from the session's branch, not from the remito's origin branch.
        picLogo.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        ' A copy of the lines, so Count and First below work on the same fixed list.
        Dim lineasRemito = New List(Of remito_linea)(datosRemito.lst_RemitoLinea)
        ' With no lines the report keeps no data source and no header values.
        If lineasRemito.Count = 0 Then
            MessageBox.Show("Error en la generación de remito", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim propiedad_bulto As String = parametro.GetValor("PROPIEDAD BULTO", "m2 por CAJA,UNIDAD POR CAJA",
                                                           "Indicar, separadas por coma, los nombres de las propiedades que permiten indicar la cantidad unitaria por cada bulto. Ej: m2 por CAJA,Metros por Rollo, etc.")
        ' Names are compared case-insensitively and trimmed, so "a, b" matches a property named
        ' "b". The packages column stays only if some configured name matches an existing property.
        If Not String.IsNullOrWhiteSpace(propiedad_bulto) AndAlso
           ClsEnumerados.Instancia.lst_Propiedad.Exists(Function(x) propiedad_bulto.ToLower.Split(","c).Any(Function(n) n.Trim = x.nombre.ToLower)) Then

        Else
            ' Sin propiedades de bulto: oculto la columna de bultos
            Dim anchoColBultos = txtTitBultos.Width

            txtTitBultos.Visible = False
            ' Title and cell are hidden together so the header and rows stay aligned.
            txtBultos.Visible = False
            txtTitProducto.Width += anchoColBultos
            txtProducto.Width += anchoColBultos

            ' Worked example: the packages column is 1.3 cm wide. The product cells grow from 8.9
            ' to 10.2 cm, quantity moves from 12.1 to 13.4 cm and unit from 13.7 to 15.0 cm. Unit
            ' then ends at 15.8 cm, where the warehouse column begins, so the row still spans 19
            ' cm.
            For Each col In {txtTitCantidad, txtTitUnidad, txtCantidad, txtUnidad}
                col.Left += anchoColBultos
            Next
        End If

        ' Lines are merged only when product, origin warehouse and description all match, so one
        ' product drawn from two warehouses prints as two rows. Code, warehouse name and remito_id
        ' come from the first line of each group.
        Dim query = From rl In lineasRemito
                    Group By rl.producto_id, rl.deposito_origen_id, rl.descripcion Into Group
                    Let prod = ProductoDeLinea(Group.First)
                    Let cant = Group.Sum(Function(x) x.cantidad)
                    Select Group.First.remito_id,
                           codigo = If(prod Is Nothing, Group.First.v_ProductoCodBar, prod.v_CodigoBarra),
                           Group.First.descripcion,
                           cantidad = cant,
                           v_unidad = If(prod Is Nothing OrElse
                                         String.IsNullOrEmpty(prod.vMagnitudAbreviada),
                                         "u", prod.vMagnitudAbreviada),
                           cant_bultos = If(prod Is Nothing, cant, prod.vCantBultos(cant)),
                           v_DepositoNombre = If(Group.First.Remito.sucursal_destino_id = ClsVariablesSesion.Instancia.Sucursal.id,
                                                 Group.First.v_DepositoDestinoNombre, Group.First.v_DepositoOrigenNombre)

        ' Materialized once so the product lookups run before binding. All rows share one
        ' remito_id, so group1 forms a single group: the column header repeats on each page and
        ' the footer with the stub prints once at the end.
        Dim dataSRem = query.ToList

        ' The Select names (remito_id, codigo, descripcion, cantidad, v_unidad, cant_bultos,
        ' v_DepositoNombre) must match the detail expressions and the grouping; renaming one
        ' leaves its column blank. Rows without a product show the quantity as packages. The
        ' warehouse shown is the destination warehouse when the remito goes to the session's
        ' branch, and the origin warehouse otherwise.
        Me.DataSource = dataSRem

        ' Header data comes from the first line's remito. It is reloaded by id when that remito is
        ' missing or unsaved.
        Dim objRem As remito = lineasRemito.First.Remito
        ' An id of 0 means the remito is not saved, so it is loaded again by datosRemito.id over
        ' the session connection.
        If objRem Is Nothing OrElse objRem.id = 0 Then
            objRem = New remito
            objRem.FillByremito(datosRemito.id, ClsVariablesSesion.Instancia.getConn)
        End If

        With objRem
            ' Company name, address, phones and mail all come from the origin branch of the
            ' remito.
            txtRazonSocial.Value = .Sucursal_origen.Empresa.razonsocial
            txtDireccion.Value = .Sucursal_origen.direccion
            ' The mobile number is added only when it is not empty. Telefono "4444" with celular
            ' "155" prints "4444 - 155"; an empty or Nothing celular prints "4444".
            txtTelefonos.Value = .Sucursal_origen.telefono & If(.Sucursal_origen.celular <> "", " - " & .Sucursal_origen.celular, "")
            txtMail.Value = .Sucursal_origen.Entidad.v_FirstMail

            txtNumRemito.Value = .num_remito
            ' "D" is the long date pattern of the current culture; the stub uses the short "d"
            ' pattern.
            txtFecha.Value = .fechahora.ToString("D")
            txtOrigen.Value = .v_EmpresaSucursalOrigen


            ' Print time from ClsMain.FechaHora, separate from the remito's own date.
            txtImpresion.Value = "Impresion: " & ClsMain.FechaHora

            txtEntidad.Value = .v_EntidadDestino_AyN
            ' The destination address prefers the client branch, then the destination entity's
            ' address, and otherwise shows "Sin domicilio".
            If .cliente_sucursal_id > 0 AndAlso Not .ClienteSucursal Is Nothing Then
                txtDestino.Value = .ClienteSucursal.direccion
            ' An entity whose domicilio is empty falls through to "Sin domicilio".
            ElseIf .entidad_destino_id > 0 AndAlso Not .EntidadDestino Is Nothing AndAlso Not .EntidadDestino.domicilio.Length = 0 Then
                txtDestino.Value = .EntidadDestino.domicilio
            Else
                txtDestino.Value = "Sin domicilio"
            End If

            ' With no transport, or a transport with an empty name, the line stays blank.
            If .transporte_id > 0 AndAlso Not .Transporte Is Nothing AndAlso .Transporte.AyN.Length > 0 Then
                txtTransporte.Value = "Transporte: " & .Transporte.AyN
            Else
                txtTransporte.Value = ""
            End If

            ' Removes the hidden block from the observations and collapses blank lines before
            ' printing.
            txtObs.Value = LimpiarObservaciones(.observaciones)

            ' --3. Configuracion del pie de pagina del reporte
            txtPieDePagina.Value = parametro.GetValor("LEYENDA PIE REMITO PROVEEDOR",
                                                      "",
                                                      "Leyenda que se imprime al pie del remito a proveedor, arriba del talón. Vacío = sin leyenda.",
                                                      ClsEnumerados.Acceso.NoUsuario, "REPORTES")
            ' An empty legend hides both the separator line and the text.
            If txtPieDePagina.Value.Length <= 0 Then
                txtLineaPie.Visible = False
                txtPieDePagina.Visible = False
            End If

            'Seteo de los datos de talon.
            txtNroComprobante.Value = .num_remito
            txtFechaTalon.Value = .fechahora.ToString("d")

            ' The stub repeats the same destination name shown in the page header.
            txtNombreClienteTalon.Value = .v_EntidadDestino_AyN
            ' A valid CUIT changes the label to "CUIT:". Without a destination entity the stub
            ' keeps "DNI:" with an empty number.
            If .entidad_destino_id > 0 AndAlso Not .EntidadDestino Is Nothing Then
                Dim cuitDni = .EntidadDestino.cuitOdni
                ' Only the label changes; the number prints as stored either way.
                lblDniTalon.Value = If(modFunciones.FuncUtiles.CuitValido(cuitDni), "CUIT:", "DNI:")
                txtNroDniTalon.Value = cuitDni
            End If

        End With

    End Sub

    ''' <summary>
    ''' A direct product id takes precedence over a stock item. Nothing makes the caller fall back
    ''' to the line's barcode and unit "u".
    ''' </summary>
    Private Function ProductoDeLinea(rl As remito_linea) As producto
        If rl.producto_id > 0 Then Return rl.Producto
        ' A stock item resolves to the product it belongs to.
        If rl.producto_stk_id > 0 Then Return rl.Producto_Stk.Producto
        Return Nothing
    End Function

    ''' <summary>
    ''' Null or empty input returns "".
    ''' </summary>
    Private Function LimpiarObservaciones(textoOriginal As String) As String
        If String.IsNullOrEmpty(textoOriginal) Then
            Return ""
        End If

        ' --- PASO 1: Borrado de bloque oculto ---
        Dim caracteres As String = cfg_Configuracion.Param_CARACTER_OCULTA_OBSERVACIONES
        ' The configured value must hold at least two characters: the first opens a hidden block
        ' and the second closes it. A shorter value throws here.
        Dim charInicio As String = caracteres(0)
        Dim charFin As String = caracteres(1)
        Dim textoSinBloqueOculto As String

        ' Bloque incompleto: si inicio existe y fin NO existe -> corte desde el inicio
        If textoOriginal.Contains(charInicio) AndAlso Not textoOriginal.Contains(charFin) Then
            ' Example with "[" as start and "]" as end: "Entregar [nota" becomes "Entregar",
            ' because everything from the first start character onward is dropped.
            Dim index As Integer = textoOriginal.IndexOf(charInicio)
            textoSinBloqueOculto = textoOriginal.Substring(0, index).Trim()
        Else
            ' Bloque completo: escapar caracteres para el Regex
            Dim patternBloque As String = "\" & charInicio & ".*?\" & charFin
            ' Each character is escaped with a backslash for the pattern. The lazy ".*?" removes
            ' each block on its own, and Singleline lets a block span line breaks. With "[" and
            ' "]", "a [x] b [y] c" becomes "a  b  c", and the inner double spaces remain. Text
            ' that holds only the end character does not match and comes back unchanged.
            textoSinBloqueOculto = Regex.Replace(textoOriginal, patternBloque, "", RegexOptions.Singleline)
        End If

        ' --- PASO 2: Normalización estándar ---
        ' Colapsa saltos de línea múltiples y recorta espacios en blanco sobrantes
        Dim resultadoFinal As String = Regex.Replace(textoSinBloqueOculto, "(\r?\n\s*\r?\n)+", vbCrLf).Trim()

        ' Runs of blank lines are replaced by one line break, so blank lines disappear rather than
        ' shrink to one: "a" CRLF CRLF CRLF "b" returns "a" CRLF "b".
        Return resultadoFinal
    End Function

End Class
