Option Compare Text

Imports modEntities
Imports modFunciones
Imports Telerik.Reporting.Drawing

''' <summary>
''' Lays out and fills a printable A4 quote for a branch: a header with the session's logo, company
''' and branch data, client, vehicle and seller; one detail row per quote line; and a footer with
''' the total, payment method, expiry legend, benefits and promotions. A constructor builds the
''' layout and loads the logo from ClsVariablesSesion.Instancia, which is shared state. The caller
''' then passes a presupuesto to CargarDatos, which writes the header and footer boxes and sets the
''' detail rows as DataSource. The footer total is a report expression that sums vTotalLinea over
''' those rows.
''' </summary>
Public Class subReportePresupuestoNORTARIO_OLD
    Inherits Telerik.Reporting.Report

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaCreacion As Telerik.Reporting.TextBox
    Friend WithEvents txtNroPresupuesto As Telerik.Reporting.TextBox
    Friend WithEvents txtCantidad As Telerik.Reporting.TextBox
    Friend WithEvents txtProducto As Telerik.Reporting.TextBox
    Friend WithEvents txtPrecio As Telerik.Reporting.TextBox
    Friend WithEvents txtSubtotal As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents tbxSucursal As Telerik.Reporting.TextBox
    Friend WithEvents tbxDireccion As Telerik.Reporting.TextBox
    Friend WithEvents tbxTelefono As Telerik.Reporting.TextBox
    Friend WithEvents tbxRazonSocial As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents txtCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtCuiODni As Telerik.Reporting.TextBox
    Friend WithEvents txtObservaciones As Telerik.Reporting.TextBox
    Friend WithEvents tbxVendedor As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents lblPrecio As Telerik.Reporting.TextBox
    Friend WithEvents lblSubTotal As Telerik.Reporting.TextBox
    Friend WithEvents lblTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtLabelCUIT As Telerik.Reporting.TextBox
    Friend WithEvents txtLabelIngBrutos As Telerik.Reporting.TextBox
    Friend WithEvents txtIngBrutos As Telerik.Reporting.TextBox
    Friend WithEvents txtCUIT As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents txtFormasPago As Telerik.Reporting.TextBox
    Friend WithEvents txtDomicilio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents txtChapa As Telerik.Reporting.TextBox
    Friend WithEvents txtMarca As Telerik.Reporting.TextBox
    Friend WithEvents txtAnio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtFechaImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtTelefono As Telerik.Reporting.TextBox
    Friend WithEvents txtPresupuestoValido As Telerik.Reporting.TextBox
    Friend WithEvents txtBeneficios As Telerik.Reporting.TextBox
    Friend WithEvents txtVendedorTel As Telerik.Reporting.TextBox
    Friend WithEvents txtPromociones As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Quote given to CargarDatos, and Nothing until then. Presup and the Presupuesto parameter
    ''' name the same object, so the method uses either one.
    ''' </summary>
    Dim Presup As presupuesto

    'NOTA: Los siguientes procedimientos son obligatorios para el Report Designer
    'Puede modificarlos utilizando el Report Designer.  
    'No los modifique con el editor de código.
    Private Sub InitializeComponent()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtFechaCreacion = New Telerik.Reporting.TextBox()
        Me.txtNroPresupuesto = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.tbxSucursal = New Telerik.Reporting.TextBox()
        Me.tbxDireccion = New Telerik.Reporting.TextBox()
        Me.tbxTelefono = New Telerik.Reporting.TextBox()
        Me.tbxRazonSocial = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.txtLabelCUIT = New Telerik.Reporting.TextBox()
        Me.txtLabelIngBrutos = New Telerik.Reporting.TextBox()
        Me.txtCUIT = New Telerik.Reporting.TextBox()
        Me.txtIngBrutos = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.lblPrecio = New Telerik.Reporting.TextBox()
        Me.lblSubTotal = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtObservaciones = New Telerik.Reporting.TextBox()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.txtCuiODni = New Telerik.Reporting.TextBox()
        Me.txtDomicilio = New Telerik.Reporting.TextBox()
        Me.tbxVendedor = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.txtChapa = New Telerik.Reporting.TextBox()
        Me.txtMarca = New Telerik.Reporting.TextBox()
        Me.txtAnio = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtProducto = New Telerik.Reporting.TextBox()
        Me.txtSubtotal = New Telerik.Reporting.TextBox()
        Me.txtPrecio = New Telerik.Reporting.TextBox()
        Me.txtCantidad = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtTotal = New Telerik.Reporting.TextBox()
        Me.lblTotal = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtFormasPago = New Telerik.Reporting.TextBox()
        Me.txtPresupuestoValido = New Telerik.Reporting.TextBox()
        Me.txtBeneficios = New Telerik.Reporting.TextBox()
        Me.txtPromociones = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtFechaImpresion = New Telerik.Reporting.TextBox()
        Me.txtTelefono = New Telerik.Reporting.TextBox()
        Me.txtVendedorTel = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.9603104591369629R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40019983053207397R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.9396896362304688R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0018144845962524R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Italic = True
        Me.TextBox1.Style.Font.Name = "Courier New"
        Me.TextBox1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(20.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox1.Style.Font.Underline = True
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Presupuesto "
        '
        'txtFechaCreacion
        '
        Me.txtFechaCreacion.Format = "{0:d}"
        Me.txtFechaCreacion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.200002670288086R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0021141767501831R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFechaCreacion.Name = "txtFechaCreacion"
        Me.txtFechaCreacion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.4428889751434326R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39989998936653137R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFechaCreacion.Style.Font.Name = "Arial"
        Me.txtFechaCreacion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFechaCreacion.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtFechaCreacion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFechaCreacion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaCreacion.Value = ""
        '
        'txtNroPresupuesto
        '
        Me.txtNroPresupuesto.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.200002670288086R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5010570883750916R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtNroPresupuesto.Name = "txtNroPresupuesto"
        Me.txtNroPresupuesto.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.4428889751434326R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999997079372406R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtNroPresupuesto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNroPresupuesto.Style.Font.Bold = True
        Me.txtNroPresupuesto.Style.Font.Name = "Arial"
        Me.txtNroPresupuesto.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtNroPresupuesto.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtNroPresupuesto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNroPresupuesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroPresupuesto.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.900199890136719R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0021141767501831R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.292485237121582R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999997079372406R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Arial"
        Me.TextBox3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Fecha:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.900199890136719R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5010570883750916R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2924853563308716R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999997079372406R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "Arial"
        Me.TextBox6.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Nro.:"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxSucursal, Me.tbxDireccion, Me.tbxTelefono, Me.tbxRazonSocial, Me.TextBox13, Me.TextBox9, Me.TextBox16, Me.txtLabelCUIT, Me.txtLabelIngBrutos, Me.txtCUIT, Me.txtIngBrutos})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.7565231323242188R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.8999996185302734R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.5101602077484131R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'tbxSucursal
        '
        Me.tbxSucursal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.5000009536743164R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.29970067739486694R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxSucursal.Name = "tbxSucursal"
        Me.tbxSucursal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.0999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.29950091242790222R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxSucursal.Style.Font.Name = "Arial"
        Me.tbxSucursal.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxSucursal.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxSucursal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxSucursal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxSucursal.Value = ""
        '
        'tbxDireccion
        '
        Me.tbxDireccion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.5000009536743164R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5994018912315369R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxDireccion.Name = "tbxDireccion"
        Me.tbxDireccion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.6999993324279785R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.29950091242790222R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxDireccion.Style.Font.Name = "Arial"
        Me.tbxDireccion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxDireccion.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxDireccion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxDireccion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxDireccion.Value = ""
        '
        'tbxTelefono
        '
        Me.tbxTelefono.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.5000009536743164R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.89910316467285156R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxTelefono.Name = "tbxTelefono"
        Me.tbxTelefono.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.6410360336303711R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.29950091242790222R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxTelefono.Style.Font.Name = "Arial"
        Me.tbxTelefono.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxTelefono.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxTelefono.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxTelefono.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxTelefono.Value = ""
        '
        'tbxRazonSocial
        '
        Me.tbxRazonSocial.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.5000009536743164R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(8.8314216384333122E-08R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxRazonSocial.Name = "tbxRazonSocial"
        Me.tbxRazonSocial.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.6408348083496094R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.29950091242790222R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxRazonSocial.Style.Font.Name = "Arial"
        Me.tbxRazonSocial.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxRazonSocial.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxRazonSocial.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxRazonSocial.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxRazonSocial.Style.Visible = True
        Me.tbxRazonSocial.Value = ""
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.3619345408151282E-07R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0093052793536117E-07R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.4999996423721313R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.29950091242790222R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Name = "Arial"
        Me.TextBox13.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox13.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox13.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Style.Visible = True
        Me.TextBox13.Value = "Empresa:"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.3619345408151282E-07R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.29970067739486694R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.4999996423721313R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.29950091242790222R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Name = "Arial"
        Me.TextBox9.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox9.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox9.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "Sucursal:"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.3619345408151282E-07R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.89910316467285156R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.4999996423721313R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.29950091242790222R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Name = "Arial"
        Me.TextBox16.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox16.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox16.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "Tel.:"
        '
        'txtLabelCUIT
        '
        Me.txtLabelCUIT.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.1410369873046875R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtLabelCUIT.Name = "txtLabelCUIT"
        Me.txtLabelCUIT.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.90822428464889526R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.29950091242790222R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtLabelCUIT.Style.Font.Bold = True
        Me.txtLabelCUIT.Style.Font.Name = "Arial"
        Me.txtLabelCUIT.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtLabelCUIT.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtLabelCUIT.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtLabelCUIT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtLabelCUIT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLabelCUIT.Style.Visible = False
        Me.txtLabelCUIT.Value = "CUIT:"
        '
        'txtLabelIngBrutos
        '
        Me.txtLabelIngBrutos.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(-2.1027193319866909E-09R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.2106592655181885R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtLabelIngBrutos.Name = "txtLabelIngBrutos"
        Me.txtLabelIngBrutos.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.4999996423721313R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.29950091242790222R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtLabelIngBrutos.Style.Font.Bold = True
        Me.txtLabelIngBrutos.Style.Font.Name = "Arial"
        Me.txtLabelIngBrutos.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtLabelIngBrutos.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtLabelIngBrutos.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtLabelIngBrutos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtLabelIngBrutos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLabelIngBrutos.Style.Visible = False
        Me.txtLabelIngBrutos.Value = "I.Brutos:"
        '
        'txtCUIT
        '
        Me.txtCUIT.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.0494580268859863R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCUIT.Name = "txtCUIT"
        Me.txtCUIT.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8369113206863403R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.29950091242790222R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCUIT.Style.Font.Name = "Arial"
        Me.txtCUIT.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCUIT.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtCUIT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCUIT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCUIT.Style.Visible = False
        Me.txtCUIT.Value = ""
        '
        'txtIngBrutos
        '
        Me.txtIngBrutos.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.5000009536743164R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.1988043785095215R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtIngBrutos.Name = "txtIngBrutos"
        Me.txtIngBrutos.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.2624881267547607R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.29950091242790222R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtIngBrutos.Style.Font.Name = "Arial"
        Me.txtIngBrutos.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtIngBrutos.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtIngBrutos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIngBrutos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIngBrutos.Style.Visible = False
        Me.txtIngBrutos.Value = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.088793836534023285R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.1557371616363525R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39979970455169678R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Cant."
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.2447311878204346R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.4181499481201172R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39979970455169678R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Producto"
        '
        'lblPrecio
        '
        Me.lblPrecio.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.663082122802734R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblPrecio.Name = "lblPrecio"
        Me.lblPrecio.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.6408348083496094R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39979970455169678R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblPrecio.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.lblPrecio.Style.Font.Bold = True
        Me.lblPrecio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblPrecio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblPrecio.Value = "Precio"
        '
        'lblSubTotal
        '
        Me.lblSubTotal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.304116249084473R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.0002002716064453R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblSubTotal.Name = "lblSubTotal"
        Me.lblSubTotal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.3387763500213623R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39979970455169678R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblSubTotal.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.lblSubTotal.Style.Font.Bold = True
        Me.lblSubTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblSubTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblSubTotal.Value = "Sub Total"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.088793836534023285R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.871316432952881R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.6000001430511475R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.picLogoEmpresa.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.676712989807129R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.4012956619262695R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.9661803245544434R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0002002716064453R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtObservaciones.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtObservaciones.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtObservaciones.Value = "observaciones"
        '
        'txtCliente
        '
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.088793836534023285R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.8999998569488525R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.3110065460205078R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50000029802322388R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCliente.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCliente.Value = "cliente"
        '
        'txtCuiODni
        '
        Me.txtCuiODni.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.088793836534023285R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.4012956619262695R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCuiODni.Name = "txtCuiODni"
        Me.txtCuiODni.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.3110065460205078R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50000029802322388R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCuiODni.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtCuiODni.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCuiODni.Value = "dni"
        '
        'txtDomicilio
        '
        Me.txtDomicilio.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.088793836534023285R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.901495933532715R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDomicilio.Name = "txtDomicilio"
        Me.txtDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.3110065460205078R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50000029802322388R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDomicilio.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtDomicilio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDomicilio.Value = "domicilio"
        '
        'tbxVendedor
        '
        Me.tbxVendedor.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.315641403198242R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.4000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxVendedor.Name = "tbxVendedor"
        Me.tbxVendedor.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.34088134765625R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50129783153533936R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxVendedor.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxVendedor.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxVendedor.Value = "vendedor"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.088793836534023285R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.3997993469238281R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7112060785293579R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50000029802322388R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Underline = True
        Me.TextBox11.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "Cliente"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.3000001907348633R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.3997993469238281R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.9321914911270142R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50000029802322388R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Underline = True
        Me.TextBox12.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "Vehículo"
        '
        'txtChapa
        '
        Me.txtChapa.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.40000057220459R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.8999998569488525R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtChapa.Name = "txtChapa"
        Me.txtChapa.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.8565239906311035R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50000029802322388R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtChapa.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtChapa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtChapa.Value = "chapa"
        '
        'txtMarca
        '
        Me.txtMarca.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.40000057220459R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.4012956619262695R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.2765116691589355R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50000029802322388R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMarca.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtMarca.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMarca.Value = "marca"
        '
        'txtAnio
        '
        Me.txtAnio.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.40000057220459R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.901495933532715R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtAnio.Name = "txtAnio"
        Me.txtAnio.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.2765116691589355R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50000029802322388R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtAnio.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtAnio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnio.Value = "anio"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.256525039672852R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.4000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.058917284011841R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50129783153533936R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox14.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox14.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Value = "Atendido por:"
        '
        'detail
        '
        Me.PageSettings.ColumnCount = 1
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.79999959468841553R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtProducto, Me.txtSubtotal, Me.txtPrecio, Me.txtCantidad})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtProducto
        '
        Me.txtProducto.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.3999998569488525R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(-4.0372211174144468E-07R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtProducto.Name = "txtProducto"
        Me.txtProducto.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.2628822326660156R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.56542378664016724R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtProducto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtProducto.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtProducto.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtProducto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtProducto.Value = "=descripcion"
        '
        'txtSubtotal
        '
        Me.txtSubtotal.Format = "{0:C2}"
        Me.txtSubtotal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.304118156433105R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0001998424413613975R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSubtotal.Name = "txtSubtotal"
        Me.txtSubtotal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.3387746810913086R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.56542378664016724R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSubtotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSubtotal.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSubtotal.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtSubtotal.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtSubtotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubtotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotal.Value = "=vTotalLinea"
        '
        'txtPrecio
        '
        Me.txtPrecio.Format = "{0:C2}"
        Me.txtPrecio.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.663081169128418R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(-4.0372211174144468E-07R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.6408348083496094R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.56542378664016724R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPrecio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrecio.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrecio.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtPrecio.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtPrecio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecio.Value = "=precio"
        '
        'txtCantidad
        '
        Me.txtCantidad.Format = "{0:N2}"
        Me.txtCantidad.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.088793836534023285R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(-4.0372211174144468E-07R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.2580621242523193R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.56542378664016724R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCantidad.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCantidad.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCantidad.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCantidad.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtCantidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCantidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCantidad.Value = "=cantidad"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(6.0999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotal, Me.lblTotal, Me.TextBox10, Me.txtFormasPago, Me.txtPresupuestoValido, Me.txtBeneficios, Me.txtPromociones})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.ReportFooterSection1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtTotal
        '
        Me.txtTotal.Format = "{0:C2}"
        Me.txtTotal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(11.666420936584473R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.10010048002004623R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.9764723777770996R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.45227459073066711R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotal.Style.Font.Bold = True
        Me.txtTotal.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotal.Value = "=sum(vTotalLinea)"
        '
        'lblTotal
        '
        Me.lblTotal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.256525039672852R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.11780045926570892R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.4096958637237549R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.43457460403442383R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lblTotal.Style.Font.Bold = True
        Me.lblTotal.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.lblTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lblTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblTotal.Value = "Total:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.088793836534023285R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.10422328859567642R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.0112061500549316R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.43045216798782349R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox10.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox10.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.TextBox10.Value = "Formas de Pago:"
        '
        'txtFormasPago
        '
        Me.txtFormasPago.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.1001999378204346R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.10422328859567642R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFormasPago.Name = "txtFormasPago"
        Me.txtFormasPago.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.8998003005981445R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.3957767486572266R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFormasPago.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFormasPago.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtFormasPago.Value = ""
        '
        'txtPresupuestoValido
        '
        Me.txtPresupuestoValido.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.000200271606445R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.9999995231628418R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPresupuestoValido.Name = "txtPresupuestoValido"
        Me.txtPresupuestoValido.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.6563215255737305R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50000029802322388R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPresupuestoValido.Style.Font.Bold = True
        Me.txtPresupuestoValido.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtPresupuestoValido.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtPresupuestoValido.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPresupuestoValido.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPresupuestoValido.Value = "Presupuesto valido por 7 dias"
        '
        'txtBeneficios
        '
        Me.txtBeneficios.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.088793836534023285R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.0000007152557373R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtBeneficios.Name = "txtBeneficios"
        Me.txtBeneficios.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(15.567728042602539R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.6000006198883057R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtBeneficios.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtBeneficios.Style.Font.Italic = True
        Me.txtBeneficios.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtBeneficios.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.txtBeneficios.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtBeneficios.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtBeneficios.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtBeneficios.Value = ""
        '
        'txtPromociones
        '
        Me.txtPromociones.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.088796257972717285R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.9000005722045898R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPromociones.Name = "txtPromociones"
        Me.txtPromociones.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(15.567728042602539R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.84625041484832764R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPromociones.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPromociones.Style.Font.Italic = True
        Me.txtPromociones.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtPromociones.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.txtPromociones.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtPromociones.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtPromociones.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtPromociones.Value = ""
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(6.5999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox3, Me.TextBox6, Me.Panel2, Me.TextBox2, Me.TextBox5, Me.lblPrecio, Me.TextBox1, Me.txtObservaciones, Me.txtCliente, Me.txtCuiODni, Me.txtDomicilio, Me.TextBox11, Me.TextBox12, Me.txtChapa, Me.txtMarca, Me.txtAnio, Me.TextBox14, Me.lblSubTotal, Me.tbxVendedor, Me.txtFechaCreacion, Me.txtNroPresupuesto, Me.txtFechaImpresion, Me.txtTelefono, Me.txtVendedorTel})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtFechaImpresion
        '
        Me.txtFechaImpresion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.59319019317627R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFechaImpresion.Name = "txtFechaImpresion"
        Me.txtFechaImpresion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.0497007369995117R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000000596046448R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFechaImpresion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFechaImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFechaImpresion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaImpresion.Value = "10/10/2015 20:30:50"
        '
        'txtTelefono
        '
        Me.txtTelefono.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.088793836534023285R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.4016962051391602R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(10.587718009948731R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50000029802322388R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTelefono.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtTelefono.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelefono.Value = "telefonos"
        '
        'txtVendedorTel
        '
        Me.txtVendedorTel.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.315642356872559R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.9014980792999268R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtVendedorTel.Name = "txtVendedorTel"
        Me.txtVendedorTel.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.34088134765625R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50129783153533936R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtVendedorTel.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtVendedorTel.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtVendedorTel.Value = "telefono"
        '
        'subReportePresupuestoNORTARIO_OLD
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(15.899999618530273R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.Name = "subReportePresupuestoNORTARIO"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' The logo comes from the session's branch, while CargarDatos fills the branch text from the
    ''' quote's own branch. The two can differ when a quote from another branch is printed.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Requires the session instance and its Sucursal to be set before the report is built.
        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    ''' <summary>
    ''' After the session swap it does the same work as the parameterless constructor.
    ''' </summary>
    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        InitializeComponent()
        ' This replaces the shared session instance for all code reading Instancia. It must run
        ' before the logo lookup below.
        ClsVariablesSesion.Instancia = ClsVarSesion
        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    ''' <summary>
    ''' Call once, after a constructor and before rendering. A second call appends the benefits
    ''' again, and it never hides CUIT or gross income boxes that the first call showed. Sucursal,
    ''' Empresa, Cliente, Vehiculo, Usuario, observaciones, cuit and ingreso_bruto must not be
    ''' Nothing, because each is read through a member without a check.
    ''' </summary>
    Public Sub CargarDatos(Presupuesto As presupuesto)
        Presup = Presupuesto

        ' Replaces the designer name, so a razonsocial of "X SA" gives "Presupuesto X SA".
        Me.Name = $"Presupuesto {Presup.Sucursal.Empresa.razonsocial}"
        tbxSucursal.Value = Presup.Sucursal.nombre
        tbxRazonSocial.Value = Presup.Sucursal.Empresa.razonsocial
        tbxDireccion.Value = Presup.Sucursal.direccion
        tbxTelefono.Value = Presup.Sucursal.telefono

        Dim PresupuestoDiasVencimiento As String
        ' The literal "7" is passed with the key. The returned string alone decides the legend
        ' below, and both branches replace the designer text.
        PresupuestoDiasVencimiento = Parametro.GetValor("PRESUPUESTO DIAS VENCIMIENTO", "7", "Numero de dias para la leyenda de vencimiento del presupuesto")
        ' The legend is shown only when the parameter is a number above zero. "15" prints
        ' "Presupuesto válido por 15 días", while "0", "-3" or "abc" leave it blank. The text is
        ' printed as stored, so "7.5" stays "7.5".
        If IsNumeric(PresupuestoDiasVencimiento) AndAlso CType(PresupuestoDiasVencimiento, Double) > 0 Then
            txtPresupuestoValido.Value = "Presupuesto válido por " & PresupuestoDiasVencimiento & " días"
        Else
            txtPresupuestoValido.Value = ""
        End If
        ' The CUIT and gross income both come from the company of the quote's branch. Both
        ' label and value start hidden and appear only when the value is non-empty.
        If Presup.Sucursal.Empresa.cuit.Length > 0 Then
            txtCUIT.Value = Presup.Sucursal.Empresa.cuit
            txtLabelCUIT.Visible = True
            txtCUIT.Visible = True
        End If
        If Presup.Sucursal.Empresa.ingreso_bruto.Length > 0 Then
            txtIngBrutos.Value = Presup.Sucursal.Empresa.ingreso_bruto
            txtLabelIngBrutos.Visible = True
            txtIngBrutos.Visible = True
        End If
        With Presupuesto
            ' The print date comes from the session's FechaHora, not from the quote, whose own
            ' date goes to txtFechaCreacion.
            txtFechaImpresion.Value = ClsVariablesSesion.Instancia.FechaHora
            txtNroPresupuesto.Value = .nro_presupuesto
            ' Time is dropped; the box formats with {0:d}.
            txtFechaCreacion.Value = .fechahora.Date
            txtCliente.Value = .Cliente.ApeyNom

            txtCuiODni.Value = .Cliente.cuitOdni
            txtDomicilio.Value = .Cliente.domicilio
            ' The prefix is added unconditionally, so a client without phones prints only "Tel.:
            ' ".
            txtTelefono.Value = "Tel.: " & .Cliente.v_telefonos
            txtChapa.Value = .Vehiculo.chapa
            txtAnio.Value = .Vehiculo.anio
            txtMarca.Value = .Vehiculo.vMarcaModelo

            tbxVendedor.Value = .Usuario.ApeyNom
            txtVendedorTel.Value = .Usuario.v_telefonos

            ' An observation of one character or less hides the box. Braces are removed because
            ' Telerik reads {…} inside a text value as an expression.
            If Presupuesto.observaciones.Length > 1 Then
                ' For example, "Pagar {en} 2 cuotas" prints "Observaciones: Pagar en 2 cuotas".
                txtObservaciones.Value = "Observaciones: " & Presupuesto.observaciones.Replace("{", "").Replace("}", "")
            Else
                txtObservaciones.Visible = False
            End If

            ' An id of zero or less leaves the payment box empty.
            If Presupuesto.forma_pago_id > 0 Then
                ' Otherwise the box keeps its designer value, an empty string.
                txtFormasPago.Value = Presupuesto.vFormaPago
            End If
            ' Field names must match the detail expressions "=cantidad", "=descripcion", "=precio"
            ' and "=vTotalLinea". Renaming a field breaks the binding and the footer sum.
            Dim Lineas = (From pl In .lstPresupuestoLinea
                          Select New With {.cantidad = CDec(pl.cantidad), .descripcion = pl.descripcion,
                              .precio = pl.vPrecioBonificado, .vTotalLinea = pl.vTotalLinea, .EstadoFila = pl.EstadoFila}).
                Where(Function(a) a.cantidad > 0 And a.EstadoFila <> "D").ToList

            ' Each element becomes one detail row, and sum(vTotalLinea) in the footer adds only
            ' these rows. Lines (cantidad 2, total 100), (cantidad 0, total 50) and (state "D",
            ' total 30) give one row and a total of 100.
            Me.DataSource = Lineas

            ' Grouping runs over every quote line, including the ones filtered out above. Each
            ' product adds its benefits once, even when it appears on several lines.
            For Each _prod As modEntities.producto In (From pl In Presupuesto.lstPresupuestoLinea Group By producto_id = pl.producto_id Into Group Select Group.First().Producto).ToList()
                ' Names are trimmed and upper-cased before the comparison, so " Beneficios "
                ' matches. Each value is followed by a newline, so the text ends with one.
                For Each _PP As modEntities.propiedad_producto In _prod.lst_PropiedadProducto.FindAll(Function(x) x.Propiedad.nombre.Trim.ToUpper = "BENEFICIOS")
                    'Si el articulo tiene la propiedad BENEFICIOS, la agrega al texto de la plantilla
                    txtBeneficios.Value += _PP.valor & vbNewLine
                Next
            Next

            ' Hidden when no product has a BENEFICIOS property.
            txtBeneficios.Visible = txtBeneficios.Value.Length <> 0

            ' This call passes the branch id and more arguments than the expiry lookup does. The
            ' box's visibility is never changed, so an empty result still prints its bordered
            ' frame.
            txtPromociones.Value = Parametro.GetValor("LEYENDA PROMOCIONES", "", "Leyenda para las promociones en el presupuesto",
                                                          Presup.Sucursal.id, ClsEnumerados.Acceso.Lectura, "VENTA")

        End With
    End Sub

End Class
