Option Compare Text
Imports modEntities
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
''' <summary>
''' Fills a fixed-layout legal-size form with zero margins, so every position is fixed; call
''' CargarDatos after construction to bind the data.
''' </summary>
Public Class rptFacturaPreImpresoGarsania
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Prints an invoice onto a pre-printed legal-size form. Courier New text boxes sit at fixed
    ''' centimetre positions: customer fiscal data in the header, one detail row per item line, and
    ''' totals, payments and an optional extra footer in the footer. CargarDatos reads the Factura
    ''' through modFiscal.ClsFiscal and writes the header and footer boxes directly. For the item
    ''' lines it sets DataSource to a list of private linea rows, and the detail expressions bind to
    ''' their computed string properties. The nested linea.CargarLista builds that list and pads it
    ''' with blank rows up to a requested count.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents txtCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtDomicilio As Telerik.Reporting.TextBox
    Friend WithEvents txtIva As Telerik.Reporting.TextBox
    Friend WithEvents txtCuit As Telerik.Reporting.TextBox
    Friend WithEvents txtCodigo As Telerik.Reporting.TextBox
    Friend WithEvents txtCantidad As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents txtPrecioU As Telerik.Reporting.TextBox
    Friend WithEvents txtSubtotal As Telerik.Reporting.TextBox
    Friend WithEvents txtImporteTotal As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtImpIva As Telerik.Reporting.TextBox
    Friend WithEvents txtSuntuario As Telerik.Reporting.TextBox
    Friend WithEvents txtFormaPago As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Detail column bound to vIva, so each row shows the line's IVA rate in parentheses rather
    ''' than an amount.
    ''' </summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtNroFactura As Telerik.Reporting.TextBox
    Friend WithEvents txtNotaCredito As Telerik.Reporting.TextBox
    Friend WithEvents txtSubtotalNeto As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Fixed footer label with no data binding.
    ''' </summary>
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents txtPie As Telerik.Reporting.TextBox
    Private Sub InitializeComponent()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtCodigo = New Telerik.Reporting.TextBox()
        Me.txtCantidad = New Telerik.Reporting.TextBox()
        Me.txtDescripcion = New Telerik.Reporting.TextBox()
        Me.txtPrecioU = New Telerik.Reporting.TextBox()
        Me.txtSubtotal = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtFecha = New Telerik.Reporting.TextBox()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.txtDomicilio = New Telerik.Reporting.TextBox()
        Me.txtIva = New Telerik.Reporting.TextBox()
        Me.txtCuit = New Telerik.Reporting.TextBox()
        Me.txtImporteTotal = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtPie = New Telerik.Reporting.TextBox()
        Me.txtImpIva = New Telerik.Reporting.TextBox()
        Me.txtSuntuario = New Telerik.Reporting.TextBox()
        Me.txtFormaPago = New Telerik.Reporting.TextBox()
        Me.txtNroFactura = New Telerik.Reporting.TextBox()
        Me.txtSubtotalNeto = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtNotaCredito = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.60000020265579224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCodigo, Me.txtCantidad, Me.txtDescripcion, Me.txtPrecioU, Me.txtSubtotal, Me.TextBox1})
        Me.detail.Name = "detail"
        '
        'txtCodigo
        '
        Me.txtCodigo.Action = Nothing
        Me.txtCodigo.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.89959943294525146R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCodigo.Style.Font.Bold = False
        Me.txtCodigo.Style.Font.Name = "Courier New"
        Me.txtCodigo.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCodigo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCodigo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodigo.Value = "=codigo"
        '
        'txtCantidad
        '
        Me.txtCantidad.Action = Nothing
        Me.txtCantidad.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.8997998237609863R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCantidad.Style.Font.Bold = False
        Me.txtCantidad.Style.Font.Name = "Courier New"
        Me.txtCantidad.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCantidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCantidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCantidad.Value = "=vCantidad"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Action = Nothing
        Me.txtDescripcion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.3000001907348633R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.299600124359131R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDescripcion.Style.Font.Bold = False
        Me.txtDescripcion.Style.Font.Name = "Courier New"
        Me.txtDescripcion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtDescripcion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcion.Value = "=descripcion"
        '
        'txtPrecioU
        '
        Me.txtPrecioU.Action = Nothing
        Me.txtPrecioU.Format = "{0:N2}"
        Me.txtPrecioU.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.100001335144043R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPrecioU.Name = "txtPrecioU"
        Me.txtPrecioU.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPrecioU.Style.Font.Bold = False
        Me.txtPrecioU.Style.Font.Name = "Courier New"
        Me.txtPrecioU.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtPrecioU.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecioU.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecioU.Value = "=vPrecio"
        '
        'txtSubtotal
        '
        Me.txtSubtotal.Action = Nothing
        Me.txtSubtotal.Format = "{0:N2}"
        Me.txtSubtotal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.600200653076172R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSubtotal.Name = "txtSubtotal"
        Me.txtSubtotal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.2017803192138672R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSubtotal.Style.Font.Bold = False
        Me.txtSubtotal.Style.Font.Name = "Courier New"
        Me.txtSubtotal.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtSubtotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubtotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotal.Value = "=vSubtotal"
        '
        'TextBox1
        '
        Me.TextBox1.Action = Nothing
        Me.TextBox1.Format = "{0:N2}"
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.599801063537598R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Name = "Courier New"
        Me.TextBox1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "=vIva"
        '
        'txtFecha
        '
        Me.txtFecha.Action = Nothing
        Me.txtFecha.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.200000762939453R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.4000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.8019828796386719R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFecha.Style.Font.Bold = False
        Me.txtFecha.Style.Font.Name = "Courier New"
        Me.txtFecha.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(12.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFecha.Value = ""
        '
        'txtCliente
        '
        Me.txtCliente.Action = Nothing
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.5000007152557373R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.3000001907348633R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(17.301979064941406R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCliente.Style.Font.Bold = False
        Me.txtCliente.Style.Font.Name = "Courier New"
        Me.txtCliente.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(12.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCliente.Value = ""
        '
        'txtDomicilio
        '
        Me.txtDomicilio.Action = Nothing
        Me.txtDomicilio.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.5000007152557373R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDomicilio.Name = "txtDomicilio"
        Me.txtDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(17.301979064941406R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDomicilio.Style.Font.Bold = False
        Me.txtDomicilio.Style.Font.Name = "Courier New"
        Me.txtDomicilio.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(12.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtDomicilio.Value = ""
        '
        'txtIva
        '
        Me.txtIva.Action = Nothing
        Me.txtIva.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.500002384185791R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.600000381469727R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtIva.Name = "txtIva"
        Me.txtIva.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtIva.Style.Font.Bold = False
        Me.txtIva.Style.Font.Name = "Courier New"
        Me.txtIva.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(12.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtIva.Value = ""
        '
        'txtCuit
        '
        Me.txtCuit.Action = Nothing
        Me.txtCuit.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.40000057220459R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.59999942779541R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCuit.Name = "txtCuit"
        Me.txtCuit.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.4019813537597656R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCuit.Style.Font.Bold = False
        Me.txtCuit.Style.Font.Name = "Courier New"
        Me.txtCuit.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(12.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCuit.Value = ""
        '
        'txtImporteTotal
        '
        Me.txtImporteTotal.Action = Nothing
        Me.txtImporteTotal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.699901580810547R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImporteTotal.Name = "txtImporteTotal"
        Me.txtImporteTotal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.1020791530609131R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImporteTotal.Style.Font.Bold = True
        Me.txtImporteTotal.Style.Font.Name = "Courier New"
        Me.txtImporteTotal.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImporteTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteTotal.Value = ""
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(2.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtPie, Me.txtImporteTotal, Me.txtImpIva, Me.txtSuntuario, Me.txtFormaPago, Me.txtNroFactura, Me.txtSubtotalNeto, Me.TextBox3})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtPie
        '
        Me.txtPie.Action = Nothing
        Me.txtPie.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.89959943294525146R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49999934434890747R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPie.Name = "txtPie"
        Me.txtPie.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.902379989624023R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.2000000476837158R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPie.Style.Font.Bold = False
        Me.txtPie.Style.Font.Name = "Courier New"
        Me.txtPie.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtPie.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtPie.Style.Visible = False
        Me.txtPie.Value = "(Pie)->si lleva pie se pone " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "visible y arriba de FormaPago " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Doble de alto que una línea."
        '
        'txtImpIva
        '
        Me.txtImpIva.Action = Nothing
        Me.txtImpIva.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.399799346923828R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpIva.Name = "txtImpIva"
        Me.txtImpIva.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.099799633026123R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39979940652847291R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpIva.Style.Font.Bold = False
        Me.txtImpIva.Style.Font.Name = "Courier New"
        Me.txtImpIva.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImpIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpIva.Value = ""
        '
        'txtSuntuario
        '
        Me.txtSuntuario.Action = Nothing
        Me.txtSuntuario.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.4997992515563965R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSuntuario.Name = "txtSuntuario"
        Me.txtSuntuario.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39979940652847291R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSuntuario.Style.Font.Bold = False
        Me.txtSuntuario.Style.Font.Name = "Courier New"
        Me.txtSuntuario.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtSuntuario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSuntuario.Value = ""
        '
        'txtFormaPago
        '
        Me.txtFormaPago.Action = Nothing
        Me.txtFormaPago.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(7.900303363800049R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFormaPago.Name = "txtFormaPago"
        Me.txtFormaPago.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.699496746063232R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.5998996496200562R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFormaPago.Style.Font.Bold = False
        Me.txtFormaPago.Style.Font.Name = "Courier New"
        Me.txtFormaPago.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFormaPago.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFormaPago.Value = ""
        '
        'txtNroFactura
        '
        Me.txtNroFactura.Action = Nothing
        Me.txtNroFactura.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.89959943294525146R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.900399088859558R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtNroFactura.Name = "txtNroFactura"
        Me.txtNroFactura.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.8995995521545409R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtNroFactura.Style.Font.Bold = False
        Me.txtNroFactura.Style.Font.Name = "Courier New"
        Me.txtNroFactura.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtNroFactura.Value = ""
        '
        'txtSubtotalNeto
        '
        Me.txtSubtotalNeto.Action = Nothing
        Me.txtSubtotalNeto.Format = "{0:N2}"
        Me.txtSubtotalNeto.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.89959943294525146R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSubtotalNeto.Name = "txtSubtotalNeto"
        Me.txtSubtotalNeto.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39979943633079529R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSubtotalNeto.Style.Font.Bold = False
        Me.txtSubtotalNeto.Style.Font.Name = "Courier New"
        Me.txtSubtotalNeto.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtSubtotalNeto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubtotalNeto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotalNeto.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.Action = Nothing
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4996962547302246R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39979940652847291R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Name = "Courier New"
        Me.TextBox3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Value = "RECIBI(MOS):"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(8.1999998092651367R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtIva, Me.txtCliente, Me.txtDomicilio, Me.txtCuit, Me.txtFecha, Me.txtNotaCredito})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txtNotaCredito
        '
        Me.txtNotaCredito.Action = Nothing
        Me.txtNotaCredito.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.9000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtNotaCredito.Name = "txtNotaCredito"
        Me.txtNotaCredito.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.301980972290039R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59950059652328491R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtNotaCredito.Style.Font.Bold = False
        Me.txtNotaCredito.Style.Font.Name = "Courier New"
        Me.txtNotaCredito.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(12.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtNotaCredito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotaCredito.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNotaCredito.Value = ""
        '
        'rptFacturaPreImpresoGarsania
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Legal
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(20.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.Name = "rptFacturaPreImpresoGarsania"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The extra-footer check must run before the list is built, because it lowers the line count
    ''' that is passed to CargarLista.
    ''' </summary>
    Public Sub CargarDatos(ByVal Fc As Factura)

        ' setFactura must be assigned before any getter is read: the name, address, document, item
        ' lines and payments all come from ClsFiscal after that.
        Dim ClsFiscal As New modFiscal.ClsFiscal
        ClsFiscal.setFactura = Fc

        txtFecha.Value = Fc.fecha
        txtCliente.Value = ClsFiscal.getRazonSocial
        ' The address and the locality/province are joined with a single space into one header
        ' line.
        txtDomicilio.Value = ClsFiscal.getDomicilio & " " & ClsFiscal.getLocProv
        ' An empty IVA condition prints as final consumer.
        If Fc.Cliente.iva.Length = 0 Then
            txtIva.Value = "CONSUMIDOR FINAL"
        Else
            txtIva.Value = Fc.Cliente.iva
        End If
        ' Option Compare Text makes these string tests case-insensitive.
        If Fc.tipo_factura = "NOTA DE CREDITO" Or Fc.tipo_factura = "NOTA DE DEBITO" Then
            txtNotaCredito.Value = Fc.tipo_factura
        Else
            txtNotaCredito.Value = ""
        End If
        ' The invoice number prints in the footer, near the bottom-left, not in the header.
        txtNroFactura.Value = Fc.nro_factura
        txtCuit.Value = ClsFiscal.getDocumento
        'Si hay PieAdicional entre DatosFiscales y Lineas de Factura
        Dim Cant As Integer = 10
        ' An extra footer costs two item lines (10 down to 8). The footer grows by txtPie's height
        ' and every footer text box moves down by that amount.
        If Fc.vCaracteristicaPieIdAdic > 0 Then
            Cant = Cant - 2
            With ReportFooterSection1
                .Height += txtPie.Height
            End With
            ' The match is an exact type check, so only TextBox items move; every footer item is
            ' currently a TextBox.
            For Each Txt As ReportItemBase In ReportFooterSection1.Items
                If Txt.GetType Is GetType(Telerik.Reporting.TextBox) Then
                    Dim txtBox As Telerik.Reporting.TextBox = Txt
                    With txtBox
                        .Top += txtPie.Height
                    End With
                End If
            Next
            ' The loop above also moved txtPie, so it is reset to the top here to sit above the
            ' shifted items.
            txtPie.Top = New Unit(0)
            txtPie.Visible = True
            txtPie.Value = Fc.vPieAdic
        End If

        Dim lineas As New linea
        Dim lst As New List(Of linea)
        ' CargarLista runs on a throwaway linea instance and returns a new list; that instance is
        ' not part of the list.
        lst = lineas.CargarLista(ClsFiscal.lstLineasFactura, Fc, Cant)
        Me.DataSource = lst

        txtImporteTotal.Value = Fc.v_TotalFactura
        ' Only type A shows an IVA total, net of its discount; other types leave the box blank,
        ' which matches vPrecio folding IVA into each price for them.
        If Fc.tipo = "A" Then txtImpIva.Value = "IVA:" & Math.Round(Fc.v_TotalIva - Fc.v_TotalIvaBonificacion, 2)
        If Fc.tipo = "A" AndAlso Fc.v_TotalSuntuario <> 0 Then txtSuntuario.Value = "SUNTUARIO:" & Math.Round(Fc.v_TotalSuntuario - Fc.v_TotalSuntuarioBonificacion, 2)

        ' dblResta is the running total of everything paid by the listed payment forms.
        Dim dblResta As Decimal
        For Each fp In ClsFiscal.lstFormaPago
            ' txtFormaPago starts empty from InitializeComponent, so each payment adds one line of
            ' description and rounded amount.
            txtFormaPago.Value &= fp.descripcion & " " & Math.Round(fp.total, 2) & vbNewLine
            'SI LA FACTURA HA SIDO CANCELADA PARCIALMENTE EN LA FECHA
            dblResta += fp.total
        Next
        ' Payments short of the total leave the rest on account. For example, a total of 1000 with
        ' payments of 600 prints CTA CTE 400. Abs keeps credit notes with negative totals
        ' comparable.
        If Math.Abs(dblResta) < Math.Abs(Fc.v_TotalFactura) Then
            txtFormaPago.Value &= "CTA CTE " & Math.Round(Fc.v_TotalFactura - dblResta, 2) & vbNewLine
        End If

        ' Padding lines add nothing, since their cantidad and neto are 0.
        If Fc.tipo = "A" Then txtSubtotalNeto.Value = "Subtot. " & String.Format("{0:0.00}", lst.Sum(Function(li) li.cantidad * li.neto))
    End Sub

    ''' <summary>
    ''' One printed detail row holding raw values plus display strings. A default instance, with
    ''' cantidad 0 and Factura Nothing, is a padding row that prints fully blank.
    ''' </summary>
    Private Class linea
        Public Property codigo As String = ""
        Public Property cantidad As Double = 0
        Public ReadOnly Property vCantidad As String
            Get
                ' A zero quantity marks a padding line and prints blank.
                If cantidad = 0 Then
                    Return ""
                Else
                    ' The Double is converted to a string without a fixed format, so 2.5 prints as
                    ' "2.5" and not "2.50".
                    Return Math.Round(cantidad, 2)
                End If
            End Get
        End Property
        Public Property descripcion As String = ""
        Public Property neto As Decimal = 0D
        Public ReadOnly Property vSubtotal As String
            Get
                If cantidad = 0 Then
                    Return ""
                ElseIf IsNumeric(vPrecio) Then
                    ' This multiplies by the already rounded price string converted back to a
                    ' number: cantidad 3 and vPrecio "121.00" give 363.
                    Return Math.Round(cantidad * vPrecio, 2)
                Else
                    Return ""
                End If
            End Get
        End Property
        Public Property subtotal As Decimal = 0D
        Public ReadOnly Property vPrecio As String
            Get
                ' Padding lines have no Factura, so their price prints blank.
                If Factura Is Nothing Then
                    Return ""
                Else
                    Dim resultado As Decimal
                    ' Type A prints net prices. Other types fold in IVA and luxury tax: neto 100,
                    ' iva 21, suntuario 0 gives 121.00.
                    If Factura.tipo = "A" Then
                        resultado = neto
                    Else
                        resultado = neto
                        resultado += neto * (iva / 100)
                        resultado += neto * (suntuario / 100)
                    End If
                    Return Math.Round(resultado, 2)
                End If
            End Get
        End Property
        ''' <summary>
        ''' iva and suntuario are percentages, since vPrecio divides both by 100.
        ''' </summary>
        Public Property iva As Decimal = 0D
        Public ReadOnly Property vIva As String
            Get
                Dim r As String
                If iva <> 0D Then
                    ' An iva of 21 prints "(21.00)"; a zero rate, including on padding rows,
                    ' prints blank.
                    r = "(" & iva.ToString("0.00") & ")"
                Else
                    r = ""
                End If
                Return r
            End Get
        End Property
        Public Property suntuario As Decimal = 0D
        Public Property Factura As Factura
        ''' <summary>
        ''' lst is late-bound, so each element must expose v_CodigoBarra, cantidad, descripcion,
        ''' ImporteNeto, v_PrecioBonificado, iva and suntuario; a missing member fails only at run
        ''' time.
        ''' </summary>
        Public Function CargarLista(ByVal lst As Object, ByVal F As Factura, ByVal CantLineasFc As Integer) As List(Of linea)
            Factura = F
            Dim lista As New List(Of linea)
            Dim lineas As linea
            For Each fc In lst
                lineas = New linea
                With lineas
                    .codigo = fc.v_CodigoBarra
                    .cantidad = fc.cantidad
                    .descripcion = fc.descripcion
                    .neto = fc.ImporteNeto
                    ' A negative discounted price makes the line's net negative too.
                    If fc.v_PrecioBonificado < 0 Then .neto *= -1
                    .iva = fc.iva
                    .suntuario = fc.suntuario
                    ' Each row keeps its own Factura reference, which is how vPrecio tells real
                    ' rows from padding and picks the type A or non-A price.
                    .Factura = Factura
                End With
                lista.Add(lineas)
            Next
            ' With 3 real lines and CantLineasFc 10, the loop adds 7 blank rows; with the extra
            ' footer the count is 8, so it adds 5.
            Dim r As Integer = lista.Count
            ' Pads with blank lines up to CantLineasFc. With more real lines than that, the loop
            ' runs zero times and nothing is trimmed.
            For x As Int32 = 1 To CantLineasFc - r
                lista.Add(New linea)
            Next
            Return lista
        End Function
    End Class
End Class
