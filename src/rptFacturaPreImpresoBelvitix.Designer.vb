Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Class rptFacturaPreImpresoBelvitix
    Inherits Telerik.Reporting.Report

    'Requerido por el Diseñador de Telerik Reporting
    Private Sub InitializeComponent()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtCodigo = New Telerik.Reporting.TextBox()
        Me.txtDescripcion = New Telerik.Reporting.TextBox()
        Me.txtPrecioU = New Telerik.Reporting.TextBox()
        Me.txtSubtotal = New Telerik.Reporting.TextBox()
        Me.txtCantidad = New Telerik.Reporting.TextBox()
        Me.txtFecha = New Telerik.Reporting.TextBox()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.txtDomicilio = New Telerik.Reporting.TextBox()
        Me.txtIva = New Telerik.Reporting.TextBox()
        Me.txtCuit = New Telerik.Reporting.TextBox()
        Me.txtImporteTotal = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtImpIva = New Telerik.Reporting.TextBox()
        Me.txtSuntuario = New Telerik.Reporting.TextBox()
        Me.txtFormaPago = New Telerik.Reporting.TextBox()
        Me.txtSubtotalNeto = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtNroFactura = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtNotaCredito = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCodigo, Me.txtDescripcion, Me.txtPrecioU, Me.txtSubtotal, Me.txtCantidad})
        Me.detail.Name = "detail"
        '
        'txtCodigo
        '
        Me.txtCodigo.Action = Nothing
        Me.txtCodigo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtCodigo.Style.Font.Bold = False
        Me.txtCodigo.Style.Font.Name = "Courier New"
        Me.txtCodigo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCodigo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCodigo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodigo.Value = "=codigo"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Action = Nothing
        Me.txtDescripcion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.1R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtDescripcion.Style.Font.Bold = False
        Me.txtDescripcion.Style.Font.Name = "Courier New"
        Me.txtDescripcion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDescripcion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcion.Value = "=descripcion"
        '
        'txtPrecioU
        '
        Me.txtPrecioU.Action = Nothing
        Me.txtPrecioU.Format = "{0:N2}"
        Me.txtPrecioU.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtPrecioU.Name = "txtPrecioU"
        Me.txtPrecioU.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtPrecioU.Style.Font.Bold = False
        Me.txtPrecioU.Style.Font.Name = "Courier New"
        Me.txtPrecioU.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPrecioU.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecioU.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecioU.Value = "=vPrecio"
        '
        'txtSubtotal
        '
        Me.txtSubtotal.Action = Nothing
        Me.txtSubtotal.Format = "{0:N2}"
        Me.txtSubtotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtSubtotal.Name = "txtSubtotal"
        Me.txtSubtotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtSubtotal.Style.Font.Bold = False
        Me.txtSubtotal.Style.Font.Name = "Courier New"
        Me.txtSubtotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtSubtotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubtotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotal.Value = "=vSubtotal"
        '
        'txtCantidad
        '
        Me.txtCantidad.Action = Nothing
        Me.txtCantidad.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.1R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtCantidad.Style.Font.Bold = False
        Me.txtCantidad.Style.Font.Name = "Courier New"
        Me.txtCantidad.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCantidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCantidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCantidad.Value = "=vCantidad"
        '
        'txtFecha
        '
        Me.txtFecha.Action = Nothing
        Me.txtFecha.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.1R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFecha.Style.Font.Bold = False
        Me.txtFecha.Style.Font.Name = "Courier New"
        Me.txtFecha.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFecha.Value = ""
        '
        'txtCliente
        '
        Me.txtCliente.Action = Nothing
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(4.1R))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.302R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCliente.Style.Font.Bold = False
        Me.txtCliente.Style.Font.Name = "Courier New"
        Me.txtCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtCliente.Value = ""
        '
        'txtDomicilio
        '
        Me.txtDomicilio.Action = Nothing
        Me.txtDomicilio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(4.7R))
        Me.txtDomicilio.Name = "txtDomicilio"
        Me.txtDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.302R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtDomicilio.Style.Font.Bold = False
        Me.txtDomicilio.Style.Font.Name = "Courier New"
        Me.txtDomicilio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtDomicilio.Value = ""
        '
        'txtIva
        '
        Me.txtIva.Action = Nothing
        Me.txtIva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.402R), Telerik.Reporting.Drawing.Unit.Cm(5.3R))
        Me.txtIva.Name = "txtIva"
        Me.txtIva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtIva.Style.Font.Bold = False
        Me.txtIva.Style.Font.Name = "Courier New"
        Me.txtIva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtIva.Value = ""
        '
        'txtCuit
        '
        Me.txtCuit.Action = Nothing
        Me.txtCuit.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(5.3R))
        Me.txtCuit.Name = "txtCuit"
        Me.txtCuit.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.402R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCuit.Style.Font.Bold = False
        Me.txtCuit.Style.Font.Name = "Courier New"
        Me.txtCuit.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtCuit.Value = ""
        '
        'txtImporteTotal
        '
        Me.txtImporteTotal.Action = Nothing
        Me.txtImporteTotal.Format = "{0:N2}"
        Me.txtImporteTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.8R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtImporteTotal.Name = "txtImporteTotal"
        Me.txtImporteTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.102R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtImporteTotal.Style.Font.Bold = True
        Me.txtImporteTotal.Style.Font.Name = "Courier New"
        Me.txtImporteTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImporteTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteTotal.Value = ""
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImporteTotal, Me.txtImpIva, Me.txtSuntuario, Me.txtFormaPago, Me.txtSubtotalNeto, Me.TextBox3})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtImpIva
        '
        Me.txtImpIva.Action = Nothing
        Me.txtImpIva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtImpIva.Name = "txtImpIva"
        Me.txtImpIva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtImpIva.Style.Font.Bold = False
        Me.txtImpIva.Style.Font.Name = "Courier New"
        Me.txtImpIva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImpIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpIva.Value = ""
        '
        'txtSuntuario
        '
        Me.txtSuntuario.Action = Nothing
        Me.txtSuntuario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.6R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSuntuario.Name = "txtSuntuario"
        Me.txtSuntuario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtSuntuario.Style.Font.Bold = False
        Me.txtSuntuario.Style.Font.Name = "Courier New"
        Me.txtSuntuario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSuntuario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSuntuario.Value = ""
        '
        'txtFormaPago
        '
        Me.txtFormaPago.Action = Nothing
        Me.txtFormaPago.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFormaPago.Name = "txtFormaPago"
        Me.txtFormaPago.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.7R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFormaPago.Style.Font.Bold = False
        Me.txtFormaPago.Style.Font.Name = "Courier New"
        Me.txtFormaPago.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFormaPago.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFormaPago.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFormaPago.Value = ""
        '
        'txtSubtotalNeto
        '
        Me.txtSubtotalNeto.Action = Nothing
        Me.txtSubtotalNeto.Format = "{0:N2}"
        Me.txtSubtotalNeto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSubtotalNeto.Name = "txtSubtotalNeto"
        Me.txtSubtotalNeto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtSubtotalNeto.Style.Font.Bold = False
        Me.txtSubtotalNeto.Style.Font.Name = "Courier New"
        Me.txtSubtotalNeto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSubtotalNeto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubtotalNeto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotalNeto.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.Action = Nothing
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Name = "Courier New"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Value = "Forma de Pago:"
        '
        'txtNroFactura
        '
        Me.txtNroFactura.Action = Nothing
        Me.txtNroFactura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.4R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.txtNroFactura.Name = "txtNroFactura"
        Me.txtNroFactura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtNroFactura.Style.Font.Bold = False
        Me.txtNroFactura.Style.Font.Name = "Courier New"
        Me.txtNroFactura.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNroFactura.Value = ""
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.5R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtIva, Me.txtCliente, Me.txtDomicilio, Me.txtCuit, Me.txtFecha, Me.txtNotaCredito, Me.txtNroFactura})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txtNotaCredito
        '
        Me.txtNotaCredito.Action = Nothing
        Me.txtNotaCredito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.txtNotaCredito.Name = "txtNotaCredito"
        Me.txtNotaCredito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtNotaCredito.Style.Font.Bold = False
        Me.txtNotaCredito.Style.Font.Name = "Courier New"
        Me.txtNotaCredito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNotaCredito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotaCredito.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNotaCredito.Value = ""
        '
        'rptFacturaPreImpresoBelvitix
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "rptFacturaPreImpresoBelvitix"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Legal
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(21.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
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
    Friend WithEvents txtNroFactura As Telerik.Reporting.TextBox
    Friend WithEvents txtNotaCredito As Telerik.Reporting.TextBox
    Friend WithEvents txtSubtotalNeto As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
End Class
