Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Class rptPresupuestoTORVAVEL_Logos
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Dim reportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter2 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.txtTitBultos = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.txtTitPrecioFact = New Telerik.Reporting.TextBox()
        Me.txtTitBonificacion = New Telerik.Reporting.TextBox()
        Me.txtTitSubtotal = New Telerik.Reporting.TextBox()
        Me.txtCantidadFac = New Telerik.Reporting.TextBox()
        Me.txtDescripcionFac = New Telerik.Reporting.TextBox()
        Me.txtCodigoFac = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtFechaCreacion = New Telerik.Reporting.TextBox()
        Me.txtNroPresupuesto = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtObservaciones = New Telerik.Reporting.TextBox()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.txtCuiODni = New Telerik.Reporting.TextBox()
        Me.txtDomicilio = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.crtLineasPresup = New Telerik.Reporting.Crosstab()
        Me.txtPrecioFac = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.txtSubtotalLinea = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.txtMagnitud = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.txtTitDescripcionFac = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtTotal = New Telerik.Reporting.TextBox()
        Me.lblTotal = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtFormasPago = New Telerik.Reporting.TextBox()
        Me.txtPresupuestoValido = New Telerik.Reporting.TextBox()
        Me.txtBeneficios = New Telerik.Reporting.TextBox()
        Me.txtObsIVA = New Telerik.Reporting.TextBox()
        Me.txtPieDePagina = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtFechaImpresion = New Telerik.Reporting.TextBox()
        Me.pnlCliente = New Telerik.Reporting.Panel()
        Me.txtTitDni = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txtCuitEmpresa = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.tbxVendedor = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.txtTitIVA = New Telerik.Reporting.TextBox()
        Me.txtIva = New Telerik.Reporting.TextBox()
        Me.lblTotalNeto = New Telerik.Reporting.TextBox()
        Me.lblTotalIva = New Telerik.Reporting.TextBox()
        Me.txtTotalIva = New Telerik.Reporting.TextBox()
        Me.txtTotalNeto = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'txtTitBultos
        '
        Me.txtTitBultos.Name = "txtTitBultos"
        Me.txtTitBultos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.505R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitBultos.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitBultos.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtTitBultos.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBultos.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBultos.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitBultos.Style.Font.Bold = True
        Me.txtTitBultos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitBultos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitBultos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitBultos.StyleName = ""
        Me.txtTitBultos.Value = "Bultos"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.StyleName = ""
        '
        'txtTitPrecioFact
        '
        Me.txtTitPrecioFact.Name = "txtTitPrecioFact"
        Me.txtTitPrecioFact.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.444R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitPrecioFact.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitPrecioFact.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtTitPrecioFact.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitPrecioFact.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitPrecioFact.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitPrecioFact.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitPrecioFact.Style.Font.Bold = True
        Me.txtTitPrecioFact.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitPrecioFact.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitPrecioFact.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitPrecioFact.Value = "Precio Unit."
        '
        'txtTitBonificacion
        '
        Me.txtTitBonificacion.Name = "txtTitBonificacion"
        Me.txtTitBonificacion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.779R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitBonificacion.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitBonificacion.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBonificacion.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitBonificacion.Style.Font.Bold = True
        Me.txtTitBonificacion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitBonificacion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitBonificacion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitBonificacion.StyleName = ""
        Me.txtTitBonificacion.Value = "Bonif."
        '
        'txtTitSubtotal
        '
        Me.txtTitSubtotal.Name = "txtTitSubtotal"
        Me.txtTitSubtotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.581R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitSubtotal.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitSubtotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitSubtotal.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitSubtotal.Style.Font.Bold = True
        Me.txtTitSubtotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitSubtotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitSubtotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitSubtotal.StyleName = ""
        Me.txtTitSubtotal.Value = "Subtotal"
        '
        'txtCantidadFac
        '
        Me.txtCantidadFac.Multiline = True
        Me.txtCantidadFac.Name = "txtCantidadFac"
        Me.txtCantidadFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.505R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCantidadFac.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtCantidadFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCantidadFac.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCantidadFac.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCantidadFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCantidadFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCantidadFac.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCantidadFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCantidadFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCantidadFac.StyleName = ""
        Me.txtCantidadFac.Value = "=cantidad"
        '
        'txtDescripcionFac
        '
        Me.txtDescripcionFac.Multiline = True
        Me.txtDescripcionFac.Name = "txtDescripcionFac"
        Me.txtDescripcionFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.63R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDescripcionFac.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtDescripcionFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDescripcionFac.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDescripcionFac.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDescripcionFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDescripcionFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDescripcionFac.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDescripcionFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDescripcionFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcionFac.StyleName = ""
        Me.txtDescripcionFac.Value = "=descripcion"
        '
        'txtCodigoFac
        '
        Me.txtCodigoFac.Multiline = True
        Me.txtCodigoFac.Name = "txtCodigoFac"
        Me.txtCodigoFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.628R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCodigoFac.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtCodigoFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodigoFac.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodigoFac.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodigoFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCodigoFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodigoFac.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCodigoFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCodigoFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodigoFac.Value = "=v_Codigo"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.877R), Telerik.Reporting.Drawing.Unit.Cm(3.8R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.297R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Italic = False
        Me.TextBox1.Style.Font.Name = "Calibri"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox1.Style.Font.Strikeout = False
        Me.TextBox1.Style.Font.Underline = False
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Value = "Presupuesto "
        '
        'txtFechaCreacion
        '
        Me.txtFechaCreacion.Format = "{0:d}"
        Me.txtFechaCreacion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.9R), Telerik.Reporting.Drawing.Unit.Cm(4.8R))
        Me.txtFechaCreacion.Name = "txtFechaCreacion"
        Me.txtFechaCreacion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtFechaCreacion.Style.Font.Name = "Arial"
        Me.txtFechaCreacion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFechaCreacion.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtFechaCreacion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFechaCreacion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaCreacion.Value = "99/99/9999 99:99"
        '
        'txtNroPresupuesto
        '
        Me.txtNroPresupuesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.txtNroPresupuesto.Name = "txtNroPresupuesto"
        Me.txtNroPresupuesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtNroPresupuesto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNroPresupuesto.Style.Font.Bold = True
        Me.txtNroPresupuesto.Style.Font.Name = "Arial"
        Me.txtNroPresupuesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.txtNroPresupuesto.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtNroPresupuesto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtNroPresupuesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroPresupuesto.Value = "9999-99999999"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.526R), Telerik.Reporting.Drawing.Unit.Cm(4.8R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.607R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Arial"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Fecha:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.526R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.607R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "Arial"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Nro:"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.picLogoEmpresa.Style.BackgroundImage.MimeType = "image/jpeg"
        Me.picLogoEmpresa.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(2.116R))
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.09R), Telerik.Reporting.Drawing.Unit.Cm(1.484R))
        Me.txtObservaciones.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtObservaciones.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtObservaciones.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtObservaciones.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtObservaciones.Value = "observaciones"
        '
        'txtCliente
        '
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.239R))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCliente.Value = "cliente"
        '
        'txtCuiODni
        '
        Me.txtCuiODni.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.502R), Telerik.Reporting.Drawing.Unit.Cm(0.239R))
        Me.txtCuiODni.Name = "txtCuiODni"
        Me.txtCuiODni.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.298R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCuiODni.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCuiODni.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCuiODni.Value = "dni"
        '
        'txtDomicilio
        '
        Me.txtDomicilio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.021R), Telerik.Reporting.Drawing.Unit.Cm(0.839R))
        Me.txtDomicilio.Name = "txtDomicilio"
        Me.txtDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.779R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDomicilio.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDomicilio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDomicilio.Value = "domicilio"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.239R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Underline = False
        Me.TextBox11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "Cliente:"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.crtLineasPresup})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        '
        'crtLineasPresup
        '
        Me.crtLineasPresup.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.505R)))
        Me.crtLineasPresup.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79R)))
        Me.crtLineasPresup.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.444R)))
        Me.crtLineasPresup.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.127R)))
        Me.crtLineasPresup.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.779R)))
        Me.crtLineasPresup.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.581R)))
        Me.crtLineasPresup.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.crtLineasPresup.Body.SetCellContent(0, 2, Me.txtPrecioFac)
        Me.crtLineasPresup.Body.SetCellContent(0, 4, Me.TextBox7)
        Me.crtLineasPresup.Body.SetCellContent(0, 5, Me.txtSubtotalLinea)
        Me.crtLineasPresup.Body.SetCellContent(0, 0, Me.TextBox20)
        Me.crtLineasPresup.Body.SetCellContent(0, 1, Me.txtMagnitud)
        Me.crtLineasPresup.Body.SetCellContent(0, 3, Me.txtIva)
        tableGroup4.Name = "group7"
        tableGroup3.ChildGroups.Add(tableGroup4)
        tableGroup3.Name = "group8"
        tableGroup3.ReportItem = Me.txtTitBultos
        tableGroup2.ChildGroups.Add(tableGroup3)
        tableGroup2.Filters.Add(New Telerik.Reporting.Filter("=mostrarCantBultos", Telerik.Reporting.FilterOperator.Equal, "=True"))
        tableGroup2.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarCantBultos"))
        tableGroup2.Name = "mostrarBultosCant"
        tableGroup7.Name = "group10"
        tableGroup6.ChildGroups.Add(tableGroup7)
        tableGroup6.Name = "group9"
        tableGroup6.ReportItem = Me.TextBox16
        tableGroup5.ChildGroups.Add(tableGroup6)
        tableGroup5.Name = "group6"
        tableGroup10.Name = "group"
        tableGroup9.ChildGroups.Add(tableGroup10)
        tableGroup9.Name = "group2"
        tableGroup9.ReportItem = Me.txtTitPrecioFact
        tableGroup12.Name = "group12"
        tableGroup11.ChildGroups.Add(tableGroup12)
        tableGroup11.Name = "group11"
        tableGroup11.ReportItem = Me.txtTitIVA
        tableGroup14.Name = "group1"
        tableGroup13.ChildGroups.Add(tableGroup14)
        tableGroup13.Name = "group3"
        tableGroup13.ReportItem = Me.txtTitBonificacion
        tableGroup16.Name = "group5"
        tableGroup15.ChildGroups.Add(tableGroup16)
        tableGroup15.Name = "group4"
        tableGroup15.ReportItem = Me.txtTitSubtotal
        tableGroup8.ChildGroups.Add(tableGroup9)
        tableGroup8.ChildGroups.Add(tableGroup11)
        tableGroup8.ChildGroups.Add(tableGroup13)
        tableGroup8.ChildGroups.Add(tableGroup15)
        tableGroup8.Filters.Add(New Telerik.Reporting.Filter("= Parameters.parMostrarPrecios.Value", Telerik.Reporting.FilterOperator.Equal, "=True"))
        tableGroup8.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        tableGroup8.Name = "ColumnGroup"
        tableGroup1.ChildGroups.Add(tableGroup2)
        tableGroup1.ChildGroups.Add(tableGroup5)
        tableGroup1.ChildGroups.Add(tableGroup8)
        tableGroup1.Name = "Group6"
        Me.crtLineasPresup.ColumnGroups.Add(tableGroup1)
        Me.crtLineasPresup.Corner.SetCellContent(0, 0, Me.TextBox66)
        Me.crtLineasPresup.Corner.SetCellContent(0, 2, Me.TextBox67)
        Me.crtLineasPresup.Corner.SetCellContent(0, 1, Me.txtTitDescripcionFac)
        Me.crtLineasPresup.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox66, Me.txtTitDescripcionFac, Me.TextBox67, Me.TextBox20, Me.txtMagnitud, Me.txtPrecioFac, Me.TextBox7, Me.txtSubtotalLinea, Me.txtTitBultos, Me.TextBox16, Me.txtTitPrecioFact, Me.txtTitBonificacion, Me.txtTitSubtotal, Me.txtCodigoFac, Me.txtDescripcionFac, Me.txtCantidadFac, Me.txtTitIVA, Me.txtIva})
        Me.crtLineasPresup.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.crtLineasPresup.Name = "crtLineasPresup"
        tableGroup20.Name = "Group3"
        tableGroup19.ChildGroups.Add(tableGroup20)
        tableGroup19.Name = "Group1"
        tableGroup19.ReportItem = Me.txtCantidadFac
        tableGroup18.ChildGroups.Add(tableGroup19)
        tableGroup18.Name = "Group2"
        tableGroup18.ReportItem = Me.txtDescripcionFac
        tableGroup17.ChildGroups.Add(tableGroup18)
        tableGroup17.Groupings.Add(New Telerik.Reporting.Grouping("=id"))
        tableGroup17.Name = "RowGroup"
        tableGroup17.ReportItem = Me.txtCodigoFac
        Me.crtLineasPresup.RowGroups.Add(tableGroup17)
        Me.crtLineasPresup.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.989R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.crtLineasPresup.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtPrecioFac
        '
        Me.txtPrecioFac.Format = "{0:C2}"
        Me.txtPrecioFac.Multiline = True
        Me.txtPrecioFac.Name = "txtPrecioFac"
        Me.txtPrecioFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.444R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPrecioFac.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtPrecioFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrecioFac.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrecioFac.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrecioFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPrecioFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPrecioFac.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtPrecioFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecioFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecioFac.Value = "=precio"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.779R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "=descuento"
        '
        'txtSubtotalLinea
        '
        Me.txtSubtotalLinea.Format = "{0:C2}"
        Me.txtSubtotalLinea.Name = "txtSubtotalLinea"
        Me.txtSubtotalLinea.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.581R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtSubtotalLinea.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSubtotalLinea.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtSubtotalLinea.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSubtotalLinea.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtSubtotalLinea.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubtotalLinea.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotalLinea.StyleName = ""
        Me.txtSubtotalLinea.Value = "=vTotalLinea"
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.505R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = "=cant_bultos"
        '
        'txtMagnitud
        '
        Me.txtMagnitud.Name = "txtMagnitud"
        Me.txtMagnitud.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtMagnitud.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMagnitud.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtMagnitud.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMagnitud.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtMagnitud.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtMagnitud.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMagnitud.StyleName = ""
        Me.txtMagnitud.TextWrap = False
        Me.txtMagnitud.Value = "=vMagnitud"
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.628R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox66.Style.Font.Bold = True
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "Código"
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.505R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox67.Style.Font.Bold = True
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.StyleName = ""
        Me.TextBox67.Value = "Cantidad"
        '
        'txtTitDescripcionFac
        '
        Me.txtTitDescripcionFac.Name = "txtTitDescripcionFac"
        Me.txtTitDescripcionFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.63R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitDescripcionFac.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitDescripcionFac.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtTitDescripcionFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitDescripcionFac.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitDescripcionFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitDescripcionFac.Style.Font.Bold = True
        Me.txtTitDescripcionFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitDescripcionFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitDescripcionFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDescripcionFac.StyleName = ""
        Me.txtTitDescripcionFac.Value = "Producto / Servicio"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.5R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotal, Me.lblTotal, Me.TextBox10, Me.txtFormasPago, Me.txtPresupuestoValido, Me.txtBeneficios, Me.txtObsIVA, Me.txtPieDePagina, Me.txtObservaciones, Me.TextBox5, Me.TextBox9, Me.txtTotalNeto, Me.txtTotalIva, Me.lblTotalIva, Me.lblTotalNeto})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.ReportFooterSection1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtTotal
        '
        Me.txtTotal.Format = "{0:C2}"
        Me.txtTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.133R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.767R), Telerik.Reporting.Drawing.Unit.Cm(0.63R))
        Me.txtTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTotal.Style.Font.Bold = True
        Me.txtTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.txtTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtTotal.Value = "$999.999,99"
        '
        'lblTotal
        '
        Me.lblTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.8R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.63R))
        Me.lblTotal.Style.Font.Bold = True
        Me.lblTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lblTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lblTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.lblTotal.Value = "Total:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.352R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.43R))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox10.Value = "Formas de Pago:"
        '
        'txtFormasPago
        '
        Me.txtFormasPago.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(1.352R))
        Me.txtFormasPago.Name = "txtFormasPago"
        Me.txtFormasPago.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.09R), Telerik.Reporting.Drawing.Unit.Cm(0.748R))
        Me.txtFormasPago.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFormasPago.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFormasPago.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtFormasPago.Value = ""
        '
        'txtPresupuestoValido
        '
        Me.txtPresupuestoValido.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.0R), Telerik.Reporting.Drawing.Unit.Cm(3.848R))
        Me.txtPresupuestoValido.Name = "txtPresupuestoValido"
        Me.txtPresupuestoValido.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPresupuestoValido.Style.Font.Bold = True
        Me.txtPresupuestoValido.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPresupuestoValido.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtPresupuestoValido.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPresupuestoValido.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPresupuestoValido.Value = "Presupuesto valido por 7 dias"
        '
        'txtBeneficios
        '
        Me.txtBeneficios.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079R), Telerik.Reporting.Drawing.Unit.Cm(4.694R))
        Me.txtBeneficios.Name = "txtBeneficios"
        Me.txtBeneficios.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.888R), Telerik.Reporting.Drawing.Unit.Cm(0.748R))
        Me.txtBeneficios.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtBeneficios.Style.Font.Italic = False
        Me.txtBeneficios.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtBeneficios.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.txtBeneficios.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtBeneficios.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtBeneficios.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtBeneficios.Value = ""
        '
        'txtObsIVA
        '
        Me.txtObsIVA.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.0R), Telerik.Reporting.Drawing.Unit.Cm(3.448R))
        Me.txtObsIVA.Name = "txtObsIVA"
        Me.txtObsIVA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtObsIVA.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtObsIVA.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.3R)
        Me.txtObsIVA.Style.Font.Bold = True
        Me.txtObsIVA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtObsIVA.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtObsIVA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtObsIVA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtObsIVA.Value = "I.V.A. incluido"
        '
        'txtPieDePagina
        '
        Me.txtPieDePagina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079R), Telerik.Reporting.Drawing.Unit.Cm(5.611R))
        Me.txtPieDePagina.Name = "txtPieDePagina"
        Me.txtPieDePagina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.888R), Telerik.Reporting.Drawing.Unit.Cm(0.748R))
        Me.txtPieDePagina.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPieDePagina.Style.Font.Italic = False
        Me.txtPieDePagina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPieDePagina.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.txtPieDePagina.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPieDePagina.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtPieDePagina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtPieDePagina.Value = ""
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.128R))
        Me.TextBox5.Name = "TextBox7"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox5.Value = "Observaciones:"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079R), Telerik.Reporting.Drawing.Unit.Cm(4.394R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.888R), Telerik.Reporting.Drawing.Unit.Cm(0.186R))
        Me.TextBox9.Style.BorderColor.Top = System.Drawing.Color.DimGray
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.Font.Italic = False
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.TextBox9.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox9.Value = ""
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(7.1R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox3, Me.TextBox6, Me.TextBox1, Me.txtFechaCreacion, Me.txtNroPresupuesto, Me.txtFechaImpresion, Me.pnlCliente, Me.txtCuitEmpresa, Me.TextBox14, Me.tbxVendedor, Me.TextBox12, Me.TextBox13})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtFechaImpresion
        '
        Me.txtFechaImpresion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFechaImpresion.Name = "txtFechaImpresion"
        Me.txtFechaImpresion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFechaImpresion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFechaImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFechaImpresion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaImpresion.Value = "10/10/2015 20:30:50"
        '
        'pnlCliente
        '
        Me.pnlCliente.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11, Me.txtCliente, Me.txtCuiODni, Me.txtTitDni, Me.TextBox8, Me.txtDomicilio})
        Me.pnlCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.5R))
        Me.pnlCliente.Name = "pnlCliente"
        Me.pnlCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.pnlCliente.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlCliente.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.pnlCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtTitDni
        '
        Me.txtTitDni.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.402R), Telerik.Reporting.Drawing.Unit.Cm(0.239R))
        Me.txtTitDni.Name = "txtTitDni"
        Me.txtTitDni.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTitDni.Style.Font.Bold = True
        Me.txtTitDni.Style.Font.Underline = False
        Me.txtTitDni.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtTitDni.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDni.Value = "CUIT/CUIL:"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.839R))
        Me.TextBox8.Name = "TextBox11"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.021R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Underline = False
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "Domicilio:"
        '
        'txtCuitEmpresa
        '
        Me.txtCuitEmpresa.Format = "{0:d}"
        Me.txtCuitEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.txtCuitEmpresa.Name = "txtCuitEmpresa"
        Me.txtCuitEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.1R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.txtCuitEmpresa.Style.Font.Name = "Arial"
        Me.txtCuitEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCuitEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtCuitEmpresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCuitEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCuitEmpresa.Value = "Cuit:"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(4.967R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.795R), Telerik.Reporting.Drawing.Unit.Cm(0.402R))
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox14.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox14.Value = "Atendido por:"
        '
        'tbxVendedor
        '
        Me.tbxVendedor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.895R), Telerik.Reporting.Drawing.Unit.Cm(4.967R))
        Me.tbxVendedor.Name = "tbxVendedor"
        Me.tbxVendedor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.474R), Telerik.Reporting.Drawing.Unit.Cm(0.402R))
        Me.tbxVendedor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tbxVendedor.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.tbxVendedor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.tbxVendedor.Value = "vendedor"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026R), Telerik.Reporting.Drawing.Unit.Cm(3.8R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.851R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Value = ""
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.175R), Telerik.Reporting.Drawing.Unit.Cm(3.8R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.825R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Value = ""
        '
        'txtTitIVA
        '
        Me.txtTitIVA.Name = "txtTitIVA"
        Me.txtTitIVA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.127R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitIVA.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitIVA.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitIVA.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitIVA.Style.Font.Bold = True
        Me.txtTitIVA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitIVA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitIVA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitIVA.StyleName = ""
        Me.txtTitIVA.Value = "IVA"
        '
        'txtIva
        '
        Me.txtIva.Name = "txtIva"
        Me.txtIva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.127R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtIva.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtIva.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtIva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIva.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtIva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIva.StyleName = ""
        Me.txtIva.Value = "=vTipoIvaLinea"
        '
        'lblTotalNeto
        '
        Me.lblTotalNeto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.7R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.lblTotalNeto.Name = "lblTotalNeto"
        Me.lblTotalNeto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.41R), Telerik.Reporting.Drawing.Unit.Cm(0.63R))
        Me.lblTotalNeto.Style.Font.Bold = True
        Me.lblTotalNeto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lblTotalNeto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lblTotalNeto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.lblTotalNeto.Value = "Neto:"
        '
        'lblTotalIva
        '
        Me.lblTotalIva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.7R), Telerik.Reporting.Drawing.Unit.Cm(2.148R))
        Me.lblTotalIva.Name = "lblTotalIva"
        Me.lblTotalIva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.41R), Telerik.Reporting.Drawing.Unit.Cm(0.63R))
        Me.lblTotalIva.Style.Font.Bold = True
        Me.lblTotalIva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lblTotalIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lblTotalIva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.lblTotalIva.Value = "I.V.A:"
        '
        'txtTotalIva
        '
        Me.txtTotalIva.Format = "{0:C2}"
        Me.txtTotalIva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(2.048R))
        Me.txtTotalIva.Name = "txtTotalIva"
        Me.txtTotalIva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.678R), Telerik.Reporting.Drawing.Unit.Cm(0.73R))
        Me.txtTotalIva.Style.Font.Bold = True
        Me.txtTotalIva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.txtTotalIva.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtTotalIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalIva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalIva.StyleName = ""
        Me.txtTotalIva.Value = "$999.999,99"
        '
        'txtTotalNeto
        '
        Me.txtTotalNeto.Format = "{0:C2}"
        Me.txtTotalNeto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.txtTotalNeto.Name = "txtTotalNeto"
        Me.txtTotalNeto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.678R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.txtTotalNeto.Style.Font.Bold = True
        Me.txtTotalNeto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.txtTotalNeto.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtTotalNeto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalNeto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalNeto.StyleName = ""
        Me.txtTotalNeto.Value = "$999.999,99"
        '
        'rptPresupuestoTORVAVEL_Logos
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "subReportePresupuestoBrivilix"
        Me.PageSettings.ColumnCount = 1
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        reportParameter1.AutoRefresh = True
        reportParameter1.Name = "parMostrarDetalle"
        reportParameter1.Text = "Mostrar detalle de productos"
        reportParameter1.Type = Telerik.Reporting.ReportParameterType.[Boolean]
        reportParameter1.Value = "false"
        reportParameter1.Visible = True
        reportParameter2.AutoRefresh = True
        reportParameter2.Name = "parMostrarPrecios"
        reportParameter2.Text = "Mostrar Precios"
        reportParameter2.Type = Telerik.Reporting.ReportParameterType.[Boolean]
        reportParameter2.Value = "True"
        reportParameter2.Visible = True
        Me.ReportParameters.Add(reportParameter1)
        Me.ReportParameters.Add(reportParameter2)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaCreacion As Telerik.Reporting.TextBox
    Friend WithEvents txtNroPresupuesto As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtCuiODni As Telerik.Reporting.TextBox
    Friend WithEvents txtObservaciones As Telerik.Reporting.TextBox
    Friend WithEvents lblTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents txtFormasPago As Telerik.Reporting.TextBox
    Friend WithEvents txtDomicilio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtFechaImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtPresupuestoValido As Telerik.Reporting.TextBox
    Friend WithEvents txtBeneficios As Telerik.Reporting.TextBox
    Friend WithEvents crtLineasPresup As Telerik.Reporting.Crosstab
    Friend WithEvents txtPrecioFac As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitBultos As Telerik.Reporting.TextBox
    Friend WithEvents txtTitPrecioFact As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitDescripcionFac As Telerik.Reporting.TextBox
    Friend WithEvents txtCodigoFac As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcionFac As Telerik.Reporting.TextBox
    Friend WithEvents txtCantidadFac As Telerik.Reporting.TextBox
    Friend WithEvents txtObsIVA As Telerik.Reporting.TextBox
    Friend WithEvents txtPieDePagina As Telerik.Reporting.TextBox
    Friend WithEvents pnlCliente As Telerik.Reporting.Panel
    Friend WithEvents txtTitDni As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents txtCuitEmpresa As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents tbxVendedor As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents txtSubtotalLinea As Telerik.Reporting.TextBox
    Friend WithEvents txtTitBonificacion As Telerik.Reporting.TextBox
    Friend WithEvents txtTitSubtotal As Telerik.Reporting.TextBox
    Friend WithEvents txtMagnitud As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitIVA As Telerik.Reporting.TextBox
    Friend WithEvents txtIva As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalNeto As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalIva As Telerik.Reporting.TextBox
    Friend WithEvents lblTotalIva As Telerik.Reporting.TextBox
    Friend WithEvents lblTotalNeto As Telerik.Reporting.TextBox
End Class
