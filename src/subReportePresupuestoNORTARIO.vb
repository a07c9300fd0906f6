Option Compare Text

Imports modEntities

''' <summary>
''' Telerik report for one quote on A4 with no margins. Build it with either constructor, then call
''' CargarDatos. CargarDatos fills the header and footer text boxes and ends by calling
''' CargarDetallePresupuesto, which picks the IVA layout and sets both data sources.
''' </summary>
Public Class subReportePresupuestoNORTARIO
    Inherits Telerik.Reporting.Report

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaCreacion As Telerik.Reporting.TextBox
    Friend WithEvents txtNroPresupuesto As Telerik.Reporting.TextBox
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
    ''' <summary>
    ''' The CUIT label and value start hidden in the designer, and CargarDatos makes them visible
    ''' only when the company has a CUIT.
    ''' </summary>
    Friend WithEvents txtLabelCUIT As Telerik.Reporting.TextBox
    Friend WithEvents txtLabelIngBrutos As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The Ingresos Brutos label and value start hidden in the designer, and CargarDatos shows them
    ''' only for a non-empty value.
    ''' </summary>
    Friend WithEvents txtIngBrutos As Telerik.Reporting.TextBox
    Friend WithEvents txtCUIT As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Set in both constructors from the session branch's header bytes. ScaleProportional fits the
    ''' image inside 5.871 x 2.6 cm without distorting it.
    ''' </summary>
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
    Friend WithEvents txtFechaImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtTelefono As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Its designer text is always replaced in CargarDatos, either with the parameter-driven legend
    ''' or with an empty string.
    ''' </summary>
    Friend WithEvents txtPresupuestoValido As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Filled only when the payment type is listed in the promotions configuration, one BENEFICIOS
    ''' property value per line.
    ''' </summary>
    Friend WithEvents txtBeneficios As Telerik.Reporting.TextBox
    Friend WithEvents txtVendedorTel As Telerik.Reporting.TextBox
    Friend WithEvents txtPromociones As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The three total boxes read =TotalNeto, =TotalIVA and =TotalPresupuesto from the report's own
    ''' data source, not from the crosstab rows.
    ''' </summary>
    Friend WithEvents txtTotalNeto As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalIva As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalPresupuesto As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Crosstab with one row per quote line. The column group groups on a constant, so all four
    ''' columns form one group. The row group keys on pl_id, so two rows sharing an id would
    ''' collapse into one row.
    ''' </summary>
    Friend WithEvents ctPresupuesto As Telerik.Reporting.Crosstab
    Friend WithEvents txtDescripcionProd As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound to =precioNeto by the designer. CargarDetallePresupuesto changes it to =precio for the
    ''' INCLUIDO layout.
    ''' </summary>
    Friend WithEvents txtPrecio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound to =TotalLinea by default. The SIN layout changes it to =TotalLineaNeto.
    ''' </summary>
    Friend WithEvents txtTotalLinea As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Row header cell for the quantity. Its number format is chosen at run time from the decimals
    ''' parameter.
    ''' </summary>
    Friend WithEvents colCantidad As Telerik.Reporting.TextBox
    Friend WithEvents txtColProducto As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Header of the IVA column, which is filtered on mostrarIVA = True. When that column is
    ''' dropped, its width is added to the product header and body cells.
    ''' </summary>
    Friend WithEvents txtColIva As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents lblTotalNeto As Telerik.Reporting.TextBox
    Friend WithEvents lblTotalIva As Telerik.Reporting.TextBox
    Friend WithEvents lblTotalPresupuesto As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Its placeholder text is replaced by a price note chosen in CargarDetallePresupuesto, except
    ''' for values outside the three TIPO_IVA cases.
    ''' </summary>
    Friend WithEvents txtObsIVA As Telerik.Reporting.TextBox
    ''' <summary>
    ''' PrintOnEveryPage repeats the logo, company, client, vehicle and seller block on each page of
    ''' a multi-page quote.
    ''' </summary>
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection

    ''' <summary>
    ''' Assigned in CargarDatos and read by CargarDetallePresupuesto for the lines and the totals.
    ''' It is Nothing until CargarDatos runs.
    ''' </summary>
    Private Presup As presupuesto

    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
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
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Me.txtColProducto = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txtColIva = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.colCantidad = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.txtTelefono = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtFechaImpresion = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtNroPresupuesto = New Telerik.Reporting.TextBox()
        Me.txtFechaCreacion = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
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
        Me.tbxVendedor = New Telerik.Reporting.TextBox()
        Me.txtVendedorTel = New Telerik.Reporting.TextBox()
        Me.txtObservaciones = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.txtCuiODni = New Telerik.Reporting.TextBox()
        Me.txtDomicilio = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.txtChapa = New Telerik.Reporting.TextBox()
        Me.txtMarca = New Telerik.Reporting.TextBox()
        Me.txtAnio = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctPresupuesto = New Telerik.Reporting.Crosstab()
        Me.txtDescripcionProd = New Telerik.Reporting.TextBox()
        Me.txtPrecio = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.txtTotalLinea = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtFormasPago = New Telerik.Reporting.TextBox()
        Me.txtPresupuestoValido = New Telerik.Reporting.TextBox()
        Me.txtBeneficios = New Telerik.Reporting.TextBox()
        Me.txtPromociones = New Telerik.Reporting.TextBox()
        Me.txtTotalNeto = New Telerik.Reporting.TextBox()
        Me.txtTotalIva = New Telerik.Reporting.TextBox()
        Me.txtTotalPresupuesto = New Telerik.Reporting.TextBox()
        Me.lblTotalNeto = New Telerik.Reporting.TextBox()
        Me.lblTotalIva = New Telerik.Reporting.TextBox()
        Me.lblTotalPresupuesto = New Telerik.Reporting.TextBox()
        Me.txtObsIVA = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'txtColProducto
        '
        Me.txtColProducto.Name = "txtColProducto"
        Me.txtColProducto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.609R))
        Me.txtColProducto.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtColProducto.Style.Font.Bold = True
        Me.txtColProducto.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtColProducto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColProducto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColProducto.StyleName = ""
        Me.txtColProducto.Value = "Producto"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0.609R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.StyleName = ""
        Me.TextBox8.Value = "Precio U."
        '
        'txtColIva
        '
        Me.txtColIva.Name = "txtColIva"
        Me.txtColIva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.609R))
        Me.txtColIva.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtColIva.Style.Font.Bold = True
        Me.txtColIva.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtColIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColIva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColIva.StyleName = ""
        Me.txtColIva.Value = "IVA"
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.609R))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.StyleName = ""
        Me.TextBox24.Value = "SubTotal"
        '
        'colCantidad
        '
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.609R))
        Me.colCantidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.colCantidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.colCantidad.Value = "=cantidad"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(6.5R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTelefono, Me.TextBox1, Me.txtFechaImpresion, Me.TextBox6, Me.txtNroPresupuesto, Me.txtFechaCreacion, Me.TextBox3, Me.Panel2, Me.tbxVendedor, Me.txtVendedorTel, Me.txtObservaciones, Me.TextBox14, Me.TextBox11, Me.txtCliente, Me.txtCuiODni, Me.txtDomicilio, Me.picLogoEmpresa, Me.TextBox12, Me.txtChapa, Me.txtMarca, Me.txtAnio})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        '
        'txtTelefono
        '
        Me.txtTelefono.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(5.5R))
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.588R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTelefono.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtTelefono.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelefono.Value = "telefonos"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.071R), Telerik.Reporting.Drawing.Unit.Cm(0.498R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.94R), Telerik.Reporting.Drawing.Unit.Cm(1.002R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Italic = True
        Me.TextBox1.Style.Font.Name = "Courier New"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(20.0R)
        Me.TextBox1.Style.Font.Underline = True
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Presupuesto "
        '
        'txtFechaImpresion
        '
        Me.txtFechaImpresion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.7R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtFechaImpresion.Name = "txtFechaImpresion"
        Me.txtFechaImpresion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.05R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFechaImpresion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFechaImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFechaImpresion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaImpresion.Value = "10/10/2015 20:30:50"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.007R), Telerik.Reporting.Drawing.Unit.Cm(0.599R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.292R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "Arial"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Nro.:"
        '
        'txtNroPresupuesto
        '
        Me.txtNroPresupuesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.307R), Telerik.Reporting.Drawing.Unit.Cm(0.599R))
        Me.txtNroPresupuesto.Name = "txtNroPresupuesto"
        Me.txtNroPresupuesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.443R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtNroPresupuesto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNroPresupuesto.Style.Font.Bold = True
        Me.txtNroPresupuesto.Style.Font.Name = "Arial"
        Me.txtNroPresupuesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNroPresupuesto.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtNroPresupuesto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNroPresupuesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroPresupuesto.Value = ""
        '
        'txtFechaCreacion
        '
        Me.txtFechaCreacion.Format = "{0:d}"
        Me.txtFechaCreacion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.307R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.txtFechaCreacion.Name = "txtFechaCreacion"
        Me.txtFechaCreacion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.443R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFechaCreacion.Style.Font.Name = "Arial"
        Me.txtFechaCreacion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFechaCreacion.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtFechaCreacion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFechaCreacion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaCreacion.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.007R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.292R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Arial"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Fecha:"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxSucursal, Me.tbxDireccion, Me.tbxTelefono, Me.tbxRazonSocial, Me.TextBox13, Me.TextBox9, Me.TextBox16, Me.txtLabelCUIT, Me.txtLabelIngBrutos, Me.txtCUIT, Me.txtIngBrutos})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.864R), Telerik.Reporting.Drawing.Unit.Cm(1.698R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.9R), Telerik.Reporting.Drawing.Unit.Cm(1.511R))
        '
        'tbxSucursal
        '
        Me.tbxSucursal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.tbxSucursal.Name = "tbxSucursal"
        Me.tbxSucursal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.1R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.tbxSucursal.Style.Font.Name = "Arial"
        Me.tbxSucursal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.tbxSucursal.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.tbxSucursal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxSucursal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxSucursal.Value = ""
        '
        'tbxDireccion
        '
        Me.tbxDireccion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.599R))
        Me.tbxDireccion.Name = "tbxDireccion"
        Me.tbxDireccion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.tbxDireccion.Style.Font.Name = "Arial"
        Me.tbxDireccion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.tbxDireccion.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.tbxDireccion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxDireccion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxDireccion.Value = ""
        '
        'tbxTelefono
        '
        Me.tbxTelefono.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.tbxTelefono.Name = "tbxTelefono"
        Me.tbxTelefono.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.641R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.tbxTelefono.Style.Font.Name = "Arial"
        Me.tbxTelefono.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.tbxTelefono.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.tbxTelefono.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxTelefono.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxTelefono.Value = ""
        '
        'tbxRazonSocial
        '
        Me.tbxRazonSocial.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.tbxRazonSocial.Name = "tbxRazonSocial"
        Me.tbxRazonSocial.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.641R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.tbxRazonSocial.Style.Font.Name = "Arial"
        Me.tbxRazonSocial.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.tbxRazonSocial.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.tbxRazonSocial.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxRazonSocial.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxRazonSocial.Style.Visible = True
        Me.tbxRazonSocial.Value = ""
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Name = "Arial"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox13.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Style.Visible = True
        Me.TextBox13.Value = "Empresa:"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Name = "Arial"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox9.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "Sucursal:"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Name = "Arial"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox16.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "Tel.:"
        '
        'txtLabelCUIT
        '
        Me.txtLabelCUIT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.141R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtLabelCUIT.Name = "txtLabelCUIT"
        Me.txtLabelCUIT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.908R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtLabelCUIT.Style.Font.Bold = True
        Me.txtLabelCUIT.Style.Font.Name = "Arial"
        Me.txtLabelCUIT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtLabelCUIT.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtLabelCUIT.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtLabelCUIT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtLabelCUIT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLabelCUIT.Style.Visible = False
        Me.txtLabelCUIT.Value = "CUIT:"
        '
        'txtLabelIngBrutos
        '
        Me.txtLabelIngBrutos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.211R))
        Me.txtLabelIngBrutos.Name = "txtLabelIngBrutos"
        Me.txtLabelIngBrutos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtLabelIngBrutos.Style.Font.Bold = True
        Me.txtLabelIngBrutos.Style.Font.Name = "Arial"
        Me.txtLabelIngBrutos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtLabelIngBrutos.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtLabelIngBrutos.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtLabelIngBrutos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtLabelIngBrutos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLabelIngBrutos.Style.Visible = False
        Me.txtLabelIngBrutos.Value = "I.Brutos:"
        '
        'txtCUIT
        '
        Me.txtCUIT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.049R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCUIT.Name = "txtCUIT"
        Me.txtCUIT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.837R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtCUIT.Style.Font.Name = "Arial"
        Me.txtCUIT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCUIT.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtCUIT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCUIT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCUIT.Style.Visible = False
        Me.txtCUIT.Value = ""
        '
        'txtIngBrutos
        '
        Me.txtIngBrutos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(1.199R))
        Me.txtIngBrutos.Name = "txtIngBrutos"
        Me.txtIngBrutos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.262R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtIngBrutos.Style.Font.Name = "Arial"
        Me.txtIngBrutos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtIngBrutos.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtIngBrutos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIngBrutos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIngBrutos.Style.Visible = False
        Me.txtIngBrutos.Value = ""
        '
        'tbxVendedor
        '
        Me.tbxVendedor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.427R), Telerik.Reporting.Drawing.Unit.Cm(3.498R))
        Me.tbxVendedor.Name = "tbxVendedor"
        Me.tbxVendedor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.341R), Telerik.Reporting.Drawing.Unit.Cm(0.501R))
        Me.tbxVendedor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tbxVendedor.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.tbxVendedor.Value = "vendedor"
        '
        'txtVendedorTel
        '
        Me.txtVendedorTel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.427R), Telerik.Reporting.Drawing.Unit.Cm(3.999R))
        Me.txtVendedorTel.Name = "txtVendedorTel"
        Me.txtVendedorTel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.341R), Telerik.Reporting.Drawing.Unit.Cm(0.501R))
        Me.txtVendedorTel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtVendedorTel.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtVendedorTel.Value = "telefono"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.788R), Telerik.Reporting.Drawing.Unit.Cm(4.499R))
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.112R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtObservaciones.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtObservaciones.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtObservaciones.Value = "observaciones"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.368R), Telerik.Reporting.Drawing.Unit.Cm(3.498R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.059R), Telerik.Reporting.Drawing.Unit.Cm(0.501R))
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Value = "Atendido por:"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(3.498R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.711R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Underline = True
        Me.TextBox11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "Cliente"
        '
        'txtCliente
        '
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(3.998R))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.311R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCliente.Value = "cliente"
        '
        'txtCuiODni
        '
        Me.txtCuiODni.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(4.499R))
        Me.txtCuiODni.Name = "txtCuiODni"
        Me.txtCuiODni.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.311R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCuiODni.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCuiODni.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCuiODni.Value = "dni"
        '
        'txtDomicilio
        '
        Me.txtDomicilio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(4.999R))
        Me.txtDomicilio.Name = "txtDomicilio"
        Me.txtDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.311R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDomicilio.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDomicilio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDomicilio.Value = "domicilio"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.871R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.411R), Telerik.Reporting.Drawing.Unit.Cm(3.498R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.932R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Underline = True
        Me.TextBox12.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "Vehículo"
        '
        'txtChapa
        '
        Me.txtChapa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.511R), Telerik.Reporting.Drawing.Unit.Cm(3.998R))
        Me.txtChapa.Name = "txtChapa"
        Me.txtChapa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.857R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtChapa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtChapa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtChapa.Value = "chapa"
        '
        'txtMarca
        '
        Me.txtMarca.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.511R), Telerik.Reporting.Drawing.Unit.Cm(4.499R))
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.277R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtMarca.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtMarca.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMarca.Value = "marca"
        '
        'txtAnio
        '
        Me.txtAnio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.511R), Telerik.Reporting.Drawing.Unit.Cm(4.999R))
        Me.txtAnio.Name = "txtAnio"
        Me.txtAnio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.277R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtAnio.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtAnio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnio.Value = "anio"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctPresupuesto})
        Me.detail.KeepTogether = False
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'ctPresupuesto
        '
        Me.ctPresupuesto.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(8.0R)))
        Me.ctPresupuesto.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.8R)))
        Me.ctPresupuesto.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.ctPresupuesto.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.0R)))
        Me.ctPresupuesto.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.609R)))
        Me.ctPresupuesto.Body.SetCellContent(0, 0, Me.txtDescripcionProd)
        Me.ctPresupuesto.Body.SetCellContent(0, 1, Me.txtPrecio)
        Me.ctPresupuesto.Body.SetCellContent(0, 2, Me.TextBox25)
        Me.ctPresupuesto.Body.SetCellContent(0, 3, Me.txtTotalLinea)
        TableGroup3.Name = "group2"
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.Name = "group14"
        TableGroup2.ReportItem = Me.txtColProducto
        TableGroup5.Name = "group7"
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Name = "group15"
        TableGroup4.ReportItem = Me.TextBox8
        TableGroup7.Name = "group16"
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Filters.Add(New Telerik.Reporting.Filter("=mostrarIVA", Telerik.Reporting.FilterOperator.Equal, "=True"))
        TableGroup6.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarIVA"))
        TableGroup6.Name = "grpMostrarIVA"
        TableGroup6.ReportItem = Me.txtColIva
        TableGroup6.Sortings.Add(New Telerik.Reporting.Sorting("=mostrarIVA", Telerik.Reporting.SortDirection.Asc))
        TableGroup9.Name = "group18"
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Name = "group17"
        TableGroup8.ReportItem = Me.TextBox24
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup4)
        TableGroup1.ChildGroups.Add(TableGroup6)
        TableGroup1.ChildGroups.Add(TableGroup8)
        TableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup1.Name = "columnGroup"
        Me.ctPresupuesto.ColumnGroups.Add(TableGroup1)
        Me.ctPresupuesto.Corner.SetCellContent(0, 0, Me.TextBox28)
        Me.ctPresupuesto.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox28, Me.txtDescripcionProd, Me.txtPrecio, Me.TextBox25, Me.txtTotalLinea, Me.txtColProducto, Me.TextBox8, Me.txtColIva, Me.TextBox24, Me.colCantidad})
        Me.ctPresupuesto.KeepTogether = False
        Me.ctPresupuesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.ctPresupuesto.Name = "ctPresupuesto"
        TableGroup10.Groupings.Add(New Telerik.Reporting.Grouping("=pl_id"))
        TableGroup10.Name = "rowGroup1"
        TableGroup10.ReportItem = Me.colCantidad
        Me.ctPresupuesto.RowGroups.Add(TableGroup10)
        Me.ctPresupuesto.RowHeadersPrintOnEveryPage = True
        Me.ctPresupuesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.8R), Telerik.Reporting.Drawing.Unit.Cm(1.218R))
        '
        'txtDescripcionProd
        '
        Me.txtDescripcionProd.Name = "txtDescripcionProd"
        Me.txtDescripcionProd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.609R))
        Me.txtDescripcionProd.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDescripcionProd.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDescripcionProd.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcionProd.Value = "=descripcion"
        '
        'txtPrecio
        '
        Me.txtPrecio.Format = "{0:C2}"
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0.609R))
        Me.txtPrecio.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtPrecio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecio.StyleName = ""
        Me.txtPrecio.Value = "=precioNeto"
        '
        'TextBox25
        '
        Me.TextBox25.Format = ""
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.609R))
        Me.TextBox25.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox25.Value = "=ivaTipo"
        '
        'txtTotalLinea
        '
        Me.txtTotalLinea.Format = "{0:C2}"
        Me.txtTotalLinea.Name = "txtTotalLinea"
        Me.txtTotalLinea.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.609R))
        Me.txtTotalLinea.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtTotalLinea.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalLinea.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalLinea.StyleName = ""
        Me.txtTotalLinea.Value = "=TotalLinea"
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.609R))
        Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox28.Style.Font.Bold = True
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "Cant."
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.5R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10, Me.txtFormasPago, Me.txtPresupuestoValido, Me.txtBeneficios, Me.txtPromociones, Me.txtTotalNeto, Me.txtTotalIva, Me.txtTotalPresupuesto, Me.lblTotalNeto, Me.lblTotalIva, Me.lblTotalPresupuesto, Me.txtObsIVA})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.ReportFooterSection1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.089R), Telerik.Reporting.Drawing.Unit.Cm(0.104R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.011R), Telerik.Reporting.Drawing.Unit.Cm(0.43R))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox10.Value = "Formas de Pago:"
        '
        'txtFormasPago
        '
        Me.txtFormasPago.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.104R))
        Me.txtFormasPago.Name = "txtFormasPago"
        Me.txtFormasPago.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.9R), Telerik.Reporting.Drawing.Unit.Cm(1.396R))
        Me.txtFormasPago.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFormasPago.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFormasPago.Value = ""
        '
        'txtPresupuestoValido
        '
        Me.txtPresupuestoValido.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.089R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.txtPresupuestoValido.Name = "txtPresupuestoValido"
        Me.txtPresupuestoValido.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.656R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPresupuestoValido.Style.Font.Bold = True
        Me.txtPresupuestoValido.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPresupuestoValido.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtPresupuestoValido.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPresupuestoValido.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPresupuestoValido.Value = "Presupuesto valido por 7 dias"
        '
        'txtBeneficios
        '
        Me.txtBeneficios.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.089R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.txtBeneficios.Name = "txtBeneficios"
        Me.txtBeneficios.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.661R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.txtBeneficios.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtBeneficios.Style.Font.Italic = True
        Me.txtBeneficios.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtBeneficios.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.txtBeneficios.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtBeneficios.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtBeneficios.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtBeneficios.Value = ""
        '
        'txtPromociones
        '
        Me.txtPromociones.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.089R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.txtPromociones.Name = "txtPromociones"
        Me.txtPromociones.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.675R), Telerik.Reporting.Drawing.Unit.Cm(0.846R))
        Me.txtPromociones.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPromociones.Style.Font.Italic = True
        Me.txtPromociones.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtPromociones.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.txtPromociones.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPromociones.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtPromociones.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtPromociones.Value = ""
        '
        'txtTotalNeto
        '
        Me.txtTotalNeto.Format = "{0:C2}"
        Me.txtTotalNeto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.4R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTotalNeto.Name = "txtTotalNeto"
        Me.txtTotalNeto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.35R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtTotalNeto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTotalNeto.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtTotalNeto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalNeto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalNeto.StyleName = ""
        Me.txtTotalNeto.Value = "=TotalNeto"
        '
        'txtTotalIva
        '
        Me.txtTotalIva.Format = "{0:C2}"
        Me.txtTotalIva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTotalIva.Name = "txtTotalIva"
        Me.txtTotalIva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.35R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtTotalIva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTotalIva.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtTotalIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalIva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalIva.StyleName = ""
        Me.txtTotalIva.Value = "=TotalIVA"
        '
        'txtTotalPresupuesto
        '
        Me.txtTotalPresupuesto.Format = "{0:C2}"
        Me.txtTotalPresupuesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.4R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtTotalPresupuesto.Name = "txtTotalPresupuesto"
        Me.txtTotalPresupuesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.35R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtTotalPresupuesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTotalPresupuesto.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtTotalPresupuesto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalPresupuesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalPresupuesto.StyleName = ""
        Me.txtTotalPresupuesto.Value = "=TotalPresupuesto"
        '
        'lblTotalNeto
        '
        Me.lblTotalNeto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.99R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.lblTotalNeto.Name = "lblTotalNeto"
        Me.lblTotalNeto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.41R), Telerik.Reporting.Drawing.Unit.Cm(0.435R))
        Me.lblTotalNeto.Style.Font.Bold = True
        Me.lblTotalNeto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.lblTotalNeto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lblTotalNeto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblTotalNeto.Value = "NETO:"
        '
        'lblTotalIva
        '
        Me.lblTotalIva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.99R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.lblTotalIva.Name = "lblTotalIva"
        Me.lblTotalIva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.41R), Telerik.Reporting.Drawing.Unit.Cm(0.435R))
        Me.lblTotalIva.Style.Font.Bold = True
        Me.lblTotalIva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.lblTotalIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lblTotalIva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblTotalIva.Value = "IVA:"
        '
        'lblTotalPresupuesto
        '
        Me.lblTotalPresupuesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.99R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.lblTotalPresupuesto.Name = "lblTotalPresupuesto"
        Me.lblTotalPresupuesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.41R), Telerik.Reporting.Drawing.Unit.Cm(0.435R))
        Me.lblTotalPresupuesto.Style.Font.Bold = True
        Me.lblTotalPresupuesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.lblTotalPresupuesto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lblTotalPresupuesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblTotalPresupuesto.Value = "TOTAL:"
        '
        'txtObsIVA
        '
        Me.txtObsIVA.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.985R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.txtObsIVA.Name = "txtObsIVA"
        Me.txtObsIVA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.765R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtObsIVA.Style.Font.Bold = True
        Me.txtObsIVA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtObsIVA.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtObsIVA.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtObsIVA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtObsIVA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtObsIVA.Value = "Obs IVA"
        '
        'subReportePresupuestoNORTARIO
        '
        Group2.GroupFooter = Me.groupFooterSection
        Group2.GroupHeader = Me.groupHeaderSection
        Group2.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.detail, Me.ReportFooterSection1})
        Me.Name = "subReportePresupuestoNORTARIO"
        Me.PageSettings.ColumnCount = 1
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' The logo comes from the session branch, not from the quote's branch.
        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    Public Sub New(ClsVarSesion As ClsVariablesSesion)

        ' This call is required by the designer.
        InitializeComponent()
        ' This replaces the shared session instance for every caller of
        ' ClsVariablesSesion.Instancia, not just this report.
        ClsVariablesSesion.Instancia = ClsVarSesion
        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    ''' <summary>
    ''' Selects the price layout. INCLUIDO shows final prices and only TOTAL. DISCRIMINADO adds the
    ''' IVA column, shows NETO, IVA and TOTAL, and may add a rounding row. SIN shows net prices and
    ''' shows the net amount as the total.
    ''' </summary>
    Public Enum TIPO_IVA
        INCLUIDO = 0
        DISCRIMINADO = 1
        SIN = 2
    End Enum

    ''' <summary>
    ''' Presup must be assigned before CargarDetallePresupuesto runs, since it reads the lines and
    ''' totals from it.
    ''' </summary>
    Public Sub CargarDatos(Presupuesto As presupuesto, Optional tipoReporte As TIPO_IVA = TIPO_IVA.INCLUIDO)

        Presup = Presupuesto
        ' The report's Name carries the company's legal name, so it differs for each company.
        Me.Name = $"Presupuesto {Presup.Sucursal.Empresa.razonsocial}"

        tbxSucursal.Value = Presup.Sucursal.nombre
        tbxRazonSocial.Value = Presup.Sucursal.Empresa.razonsocial
        tbxDireccion.Value = Presup.Sucursal.direccion
        tbxTelefono.Value = Presup.Sucursal.telefono

        'Leyenda del presupuesto valido por
        Dim dias_validez As String = parametro.GetValor("PRESUPUESTO DIAS VENCIMIENTO", "7", "Numero de dias para la leyenda de vencimiento del presupuesto")
        ' A non-numeric value or a value of 0 or less leaves the validity legend blank.
        If IsNumeric(dias_validez) AndAlso dias_validez > 0 Then
            ' The string is converted to a number for the comparison. For example, a parameter of
            ' "15" prints "Presupuesto válido por 15 días".
            txtPresupuestoValido.Value = "Presupuesto válido por " & dias_validez & " días"
        Else
            ' This clears the designer's fixed seven-day text, so an invalid parameter prints
            ' nothing rather than a stale legend.
            txtPresupuestoValido.Value = ""
        End If

        ' The CUIT and Ingresos Brutos both come from the quote's company. Both labels stay
        ' hidden unless their value is non-empty.
        If Presup.Sucursal.Empresa.cuit.Length > 0 Then
            ' This code only ever turns visibility on. It relies on the designer defaults for the
            ' hidden state.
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
            ' The print timestamp comes from the session, not from the quote, and it overwrites
            ' the designer's sample value.
            txtFechaImpresion.Value = ClsVariablesSesion.Instancia.FechaHora

            txtNroPresupuesto.Value = .nro_presupuesto
            ' .Date drops the time, and the designer's {0:d} prints only the date.
            txtFechaCreacion.Value = .fechahora.Date

            txtCliente.Value = .Cliente.ApeyNom
            txtCuiODni.Value = .Cliente.cuitOdni

            txtDomicilio.Value = .Cliente.domicilio
            ' The prefix is always added, so a client with no phones still prints "Tel.: ".
            txtTelefono.Value = "Tel.: " & .Cliente.v_telefonos

            txtChapa.Value = .Vehiculo.chapa
            txtAnio.Value = .Vehiculo.anio
            ' Placement follows the designer's layout, so brand and model print above the year
            ' even though the year is assigned first.
            txtMarca.Value = .Vehiculo.vMarcaModelo

            tbxVendedor.Value = .Usuario.ApeyNom
            txtVendedorTel.Value = .Usuario.v_telefonos

            ' A one-character observation is hidden. Braces are removed because Telerik reads text
            ' inside {} in a value as an embedded expression.
            If Presupuesto.observaciones.Length > 1 Then
                txtObservaciones.Value = "Observaciones: " & Presupuesto.observaciones.Replace("{", "").Replace("}", "")
            Else
                ' The box is hidden rather than emptied, so its designer placeholder text never
                ' prints.
                txtObservaciones.Visible = False
            End If

            ' With no forma_pago_id the payment field stays empty.
            If Presupuesto.forma_pago_id > 0 Then
                txtFormasPago.Value = Presupuesto.vFormaPago
            End If

            'configuro si muestro decimales de cantidad
            If parametro.GetValor("PRODUCTO CANTIDAD CON DECIMALES", "NO",
                                  "SI: si es sistema maneja cantidades de productos con decimales, NO: si solo maneja cantidades entera").
                Equals("NO") Then
                ' Quantities print as whole numbers unless the parameter is anything other than
                ' exactly "NO".
                colCantidad.Format = "{0:N0}"
            Else
                ' String.Equals is ordinal and ignores Option Compare Text, so a lowercase "no"
                ' also lands here and quantities print with two decimals.
                colCantidad.Format = "{0:N2}"
            End If

            ' Runs after the quantity format is set. From here on, the report's layout and both
            ' data sources are fixed, and the benefits code below only fills footer text.
            CargarDetallePresupuesto(tipoReporte)

            'Leyendas para cada promocion o condicion de la forma de pago
            If cfg_Configuracion.Param_FORMA_PAGO_LEYENDA_PROMOCIONES IsNot Nothing _
                    AndAlso cfg_Configuracion.Param_FORMA_PAGO_LEYENDA_PROMOCIONES.Contains(Presupuesto.Forma_pago.tipo) Then
                'si uso la forma de pago especial la leyenda viene del producto
                For Each pl_producto In (Presupuesto.lstPresupuestoLinea _
                                         .GroupBy(Function(pl) pl.producto_id,
                                                  Function(producto_id, pl) New With {.producto_id = producto_id, .Group = pl}) _
                                         .Select(Function(a) a.Group.First.Producto) _
                                         ).ToList

                    ' Products are grouped by producto_id above, so a product on several lines
                    ' adds its benefits once. The property name is matched trimmed and
                    ' upper-cased.
                    For Each propiedad In pl_producto.lst_PropiedadProducto.FindAll(
                                                Function(x) x.Propiedad.nombre.Trim.ToUpper = "BENEFICIOS")

                        ' This appends to the designer's empty value, one benefit per line.
                        txtBeneficios.Value &= propiedad.valor & vbNewLine
                    Next
                Next

                ' If the promotions condition above fails, this is skipped and the box stays
                ' visible and empty.
                txtBeneficios.Visible = (txtBeneficios.Value.Length <> 0)
                'Leyenda promociones
                txtPromociones.Value = parametro.GetValor("LEYENDA PROMOCIONES", "", "Leyenda para las promociones en el presupuesto", Presup.Sucursal.id, ClsEnumerados.Acceso.VENTA, "VENTA")
            End If

        End With

    End Sub

    ''' <summary>
    ''' Chooses the layout and edits cell bindings and widths in place. It projects the quote lines
    ''' into crosstab rows, computes a rounding adjustment for the DISCRIMINADO layout, then binds
    ''' the totals and the rows.
    ''' </summary>
    Private Sub CargarDetallePresupuesto(Optional tipo_iva As TIPO_IVA = TIPO_IVA.INCLUIDO)

        ' When True, mostrarIVA is False on every row, and the grpMostrarIVA filter drops the IVA
        ' column from the crosstab.
        Dim esNortarioPriced As Boolean = False

        ' There is no Case Else, so any other numeric value keeps esNortarioPriced False. It then
        ' behaves like DISCRIMINADO, and txtObsIVA keeps its placeholder.
        Select Case tipo_iva
            Case TIPO_IVA.INCLUIDO
                txtObsIVA.Value = "Precios Finales - Incluyen IVA"
                esNortarioPriced = True
                ' The price column defaults to =precioNeto; INCLUIDO shows the price with IVA
                ' instead.
                txtPrecio.Value = "=precio"
            ' DISCRIMINADO keeps the designer bindings: net unit price, IVA type column and
            ' =TotalLinea, with all three footer totals visible.
            Case TIPO_IVA.DISCRIMINADO
                txtObsIVA.Value = "Precios Finales - Incluyen IVA"

            Case TIPO_IVA.SIN
                esNortarioPriced = True
                ' SIN shows net unit prices and the net line totals, with the IVA column dropped.
                txtObsIVA.Value = "Precios Netos - No Incluyen IVA"
                'cambio el value de las celdas para que en el crosstab me muestre los datos correctos
                txtTotalLinea.Value = "=TotalLineaNeto"
        End Select

        ' The report itself binds to this single object, and the footer totals read its fields.
        Dim Header = New With {.TotalPresupuesto = Presup.vPrecioTotal, .TotalNeto = Presup.vTotalNeto, .TotalIVA = Presup.vTotalIva}

        ' Each TotalLineaNeto rounds the unit net price to 2 decimals before multiplying. For
        ' example, 10.005 becomes 10.01, and times 3 gives 30.03. Lines with cantidad 0 or less
        ' are dropped.
        Dim lstPl = Presup.lstPresupuestoLinea _
                          .Select(Function(pl) New With {.pl_id = pl.id, pl.cantidad, pl.descripcion, .precioNeto = pl.vPrecioBonificadoSinIva,
                                   .precio = pl.vPrecioBonificado, .TotalLineaNeto = Math.Round(Math.Round(pl.vPrecioBonificadoSinIva, 2, MidpointRounding.AwayFromZero) * pl.cantidad, 2, MidpointRounding.AwayFromZero),
                                   .ivaTipo = (pl.vTipoIvaLinea + pl.vIvaLineaPromocion), .TotalIVALinea = pl.vTotalIvaLinea, .TotalLinea = pl.vTotalLinea,
                                    .TotalPresupuesto = Presup.vPrecioTotal, .TotalNeto = Presup.vTotalNeto, .TotalIva = Presup.vTotalIva, .mostrarIVA = Not esNortarioPriced, .vOrdenAdic = pl.vOrdenAdic}) _
                          .Where(Function(a) a.cantidad > 0)

        'Ordeno por vOrdenAdic para respetar el orden en el que los agrego el usuario
        Dim lista = lstPl.OrderBy(Function(x) x.vOrdenAdic).ToList

        ' Decimal, so the subtraction below adds no binary rounding error of its own.
        Dim ajuste = 0D 'Monto de ajuste por diferencias de redondeo

        If Not esNortarioPriced Then
            ' Only the DISCRIMINADO layout gets here. The ajuste is the quote total minus the
            ' rounded sum of the net lines plus their IVA. For example, a total of 100.00 against
            ' 82.64 + 17.35 = 99.99 gives an ajuste of 0.01.
            ajuste = Presup.vPrecioTotal - Math.Round(lista.Sum(Function(x) x.TotalLineaNeto) + lista.Sum(Function(x) x.TotalIVALinea), 2, MidpointRounding.AwayFromZero)
        Else
            'Ajusto el ancho de la columna de los productos y descripcion
            txtColProducto.Width += txtColIva.Width
            ' The product header and body cells both take the IVA column's width, so the table
            ' keeps its 17.8 cm.
            txtDescripcionProd.Width += txtColIva.Width
            ' INCLUIDO hides the NETO row, leaving only TOTAL.
            If tipo_iva = TIPO_IVA.INCLUIDO Then
                lblTotalNeto.Visible = False
                txtTotalNeto.Visible = False
            End If
            ' Both INCLUIDO and SIN hide the IVA total row.
            lblTotalIva.Visible = False
            txtTotalIva.Visible = False
            If tipo_iva = TIPO_IVA.SIN Then
                ' In SIN the net amount is shown as the only total, under the TOTAL label.
                lblTotalNeto.Value = "TOTAL:"
                ' SIN hides the TOTAL row. The relabeled NETO row takes its place and shows the
                ' net amount.
                lblTotalPresupuesto.Visible = False
                txtTotalPresupuesto.Visible = False
            End If
        End If

        ' In INCLUIDO and SIN the ajuste stays 0, so no row is added.
        If ajuste <> 0D Then 'Esto evita mostrar un ajuste en 0
            ' This must keep the same member names, order and types as the projection in lstPl, or
            ' lista.Add will not accept it. pl_id 0 is the row group key of this extra row.
            Dim ajusteLinea = New With {.pl_id = 0, .cantidad = 1D, .descripcion = "Ajuste", .precioNeto = ajuste,
                                        .precio = ajuste, .TotalLineaNeto = ajuste,
                                        .ivaTipo = 0D, .TotalIVALinea = 0D, .TotalLinea = ajuste,
                                        .TotalPresupuesto = Presup.vPrecioTotal, .TotalNeto = Presup.vTotalNeto, .TotalIva = Presup.vTotalIva, .mostrarIVA = Not esNortarioPriced, .vOrdenAdic = Presup.lstPresupuestoLinea.First.vOrdenAdic}

            ' It is added after sorting, so the adjustment row comes after every quoted line in
            ' the list.
            lista.Add(ajusteLinea) 'Ajusto la diferencia causada por decimales en el presupuesto
        End If

        ' The Header member names must stay TotalPresupuesto, TotalNeto and TotalIVA, because the
        ' footer boxes bind to those names.
        Me.DataSource = Header
        ' The crosstab gets the line list separately from the report's Header source.
        ctPresupuesto.DataSource = lista

    End Sub

End Class
