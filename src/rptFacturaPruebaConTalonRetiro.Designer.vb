Partial Class rptFacturaPruebaConTalonRetiro
    Inherits Telerik.Reporting.Report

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
        Me.txtTitBultos = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.txtTitBonificacionFac = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.txtUnidad = New Telerik.Reporting.TextBox()
        Me.txtCantidad = New Telerik.Reporting.TextBox()
        Me.txtDescripcion = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.txtAux = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.txtTituloProforma = New Telerik.Reporting.TextBox()
        Me.txtFechaCreacion = New Telerik.Reporting.TextBox()
        Me.txtNroPresupuesto = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtDatosEmpresa = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtObservaciones = New Telerik.Reporting.TextBox()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.txtCuiODni = New Telerik.Reporting.TextBox()
        Me.txtDomicilio = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbLineasPresup = New Telerik.Reporting.Crosstab()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.txtBonificacionFac = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.txtTitDescripcion = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.ctbContratos = New Telerik.Reporting.Crosstab()
        Me.txtContrServ = New Telerik.Reporting.TextBox()
        Me.txtContrTitServ = New Telerik.Reporting.TextBox()
        Me.txtContrTitAdh = New Telerik.Reporting.TextBox()
        Me.txtContrAdh = New Telerik.Reporting.TextBox()
        Me.txtContrTitNumero = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtTotal = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtFormasPago = New Telerik.Reporting.TextBox()
        Me.txtBeneficios = New Telerik.Reporting.TextBox()
        Me.tbxListaPrecios = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.txtPieDePagina = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.txtPieFactura = New Telerik.Reporting.TextBox()
        Me.pnlTalonRetiro = New Telerik.Reporting.Panel()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtNroComprobante = New Telerik.Reporting.TextBox()
        Me.txtClienteTalon = New Telerik.Reporting.TextBox()
        Me.txtNombreClienteTalon = New Telerik.Reporting.TextBox()
        Me.lblFechaTalon = New Telerik.Reporting.TextBox()
        Me.txtFechaTalon = New Telerik.Reporting.TextBox()
        Me.lblDniTalon = New Telerik.Reporting.TextBox()
        Me.txtNroDniTalon = New Telerik.Reporting.TextBox()
        Me.txtFirmaTalon = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtFechaImpresion = New Telerik.Reporting.TextBox()
        Me.pnlCliente = New Telerik.Reporting.Panel()
        Me.txtTitDni = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'txtTitBultos
        '
        Me.txtTitBultos.Name = "txtTitBultos"
        Me.txtTitBultos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.03R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitBultos.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitBultos.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtTitBultos.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.txtTitBultos.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBultos.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBultos.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBultos.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBultos.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBultos.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitBultos.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitBultos.Style.Font.Bold = True
        Me.txtTitBultos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitBultos.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitBultos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitBultos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitBultos.StyleName = ""
        Me.txtTitBultos.Value = "Bultos"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.475R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox16.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox16.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "Precio Unit."
        '
        'txtTitBonificacionFac
        '
        Me.txtTitBonificacionFac.Name = "txtTitBonificacionFac"
        Me.txtTitBonificacionFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.094R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitBonificacionFac.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitBonificacionFac.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtTitBonificacionFac.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.txtTitBonificacionFac.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBonificacionFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBonificacionFac.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBonificacionFac.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBonificacionFac.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBonificacionFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitBonificacionFac.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitBonificacionFac.Style.Font.Bold = True
        Me.txtTitBonificacionFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitBonificacionFac.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitBonificacionFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitBonificacionFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitBonificacionFac.StyleName = ""
        Me.txtTitBonificacionFac.Value = "Bonif"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.526R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox17.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.StyleName = ""
        Me.TextBox17.Value = "Subtotal"
        '
        'txtUnidad
        '
        Me.txtUnidad.Name = "txtUnidad"
        Me.txtUnidad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.642R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtUnidad.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtUnidad.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.txtUnidad.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtUnidad.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtUnidad.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtUnidad.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtUnidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtUnidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtUnidad.StyleName = ""
        Me.txtUnidad.Value = "=v_unidad"
        '
        'txtCantidad
        '
        Me.txtCantidad.Multiline = True
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.278R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCantidad.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtCantidad.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.txtCantidad.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCantidad.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCantidad.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCantidad.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCantidad.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCantidad.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCantidad.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCantidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCantidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCantidad.StyleName = ""
        Me.txtCantidad.Value = "=cantidad"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Multiline = True
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.023R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDescripcion.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtDescripcion.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.txtDescripcion.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDescripcion.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDescripcion.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDescripcion.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDescripcion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDescripcion.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDescripcion.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDescripcion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDescripcion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcion.StyleName = ""
        Me.txtDescripcion.Value = "=descripcion"
        '
        'TextBox22
        '
        Me.TextBox22.Multiline = True
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.897R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox22.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox22.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox22.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox22.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox22.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "=codigo"
        '
        'txtAux
        '
        Me.txtAux.Name = "txtAux"
        Me.txtAux.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.464R), Telerik.Reporting.Drawing.Unit.Cm(0.265R))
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
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.811R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox85.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox85.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox85.Style.Font.Bold = True
        Me.TextBox85.Style.Font.Italic = False
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox85.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.06R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.StyleName = ""
        Me.TextBox85.Value = "Contrato"
        '
        'TextBox91
        '
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.811R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox91.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox91.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox91.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.06R)
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.StyleName = ""
        Me.TextBox91.Value = "=numero"
        '
        'txtTituloProforma
        '
        Me.txtTituloProforma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(1.201R))
        Me.txtTituloProforma.Name = "txtTituloProforma"
        Me.txtTituloProforma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.297R), Telerik.Reporting.Drawing.Unit.Cm(1.299R))
        Me.txtTituloProforma.Style.Font.Bold = True
        Me.txtTituloProforma.Style.Font.Italic = False
        Me.txtTituloProforma.Style.Font.Name = "Calibri"
        Me.txtTituloProforma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(26.0R)
        Me.txtTituloProforma.Style.Font.Strikeout = False
        Me.txtTituloProforma.Style.Font.Underline = False
        Me.txtTituloProforma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloProforma.Value = "Proforma"
        '
        'txtFechaCreacion
        '
        Me.txtFechaCreacion.Format = "{0:d}"
        Me.txtFechaCreacion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.907R), Telerik.Reporting.Drawing.Unit.Cm(1.9R))
        Me.txtFechaCreacion.Name = "txtFechaCreacion"
        Me.txtFechaCreacion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.093R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtFechaCreacion.Style.Font.Name = "Arial"
        Me.txtFechaCreacion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFechaCreacion.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtFechaCreacion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFechaCreacion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaCreacion.Value = "99/99/9999"
        '
        'txtNroPresupuesto
        '
        Me.txtNroPresupuesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.907R), Telerik.Reporting.Drawing.Unit.Cm(1.201R))
        Me.txtNroPresupuesto.Name = "txtNroPresupuesto"
        Me.txtNroPresupuesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.093R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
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
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.3R), Telerik.Reporting.Drawing.Unit.Cm(1.9R))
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
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.3R), Telerik.Reporting.Drawing.Unit.Cm(1.201R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.607R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "Arial"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Nro:"
        '
        'txtDatosEmpresa
        '
        Me.txtDatosEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.089R), Telerik.Reporting.Drawing.Unit.Cm(2.7R))
        Me.txtDatosEmpresa.Name = "txtDatosEmpresa"
        Me.txtDatosEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(1.792R))
        Me.txtDatosEmpresa.Style.Font.Name = "Arial"
        Me.txtDatosEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDatosEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtDatosEmpresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDatosEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDatosEmpresa.Value = ""
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.089R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(1.248R))
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.39R), Telerik.Reporting.Drawing.Unit.Cm(0.748R))
        Me.txtObservaciones.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtObservaciones.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtObservaciones.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtObservaciones.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtObservaciones.Value = "observaciones"
        '
        'txtCliente
        '
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.239R))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCliente.Value = "cliente"
        '
        'txtCuiODni
        '
        Me.txtCuiODni.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.421R), Telerik.Reporting.Drawing.Unit.Cm(0.239R))
        Me.txtCuiODni.Name = "txtCuiODni"
        Me.txtCuiODni.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.298R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCuiODni.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCuiODni.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCuiODni.Value = "dni"
        '
        'txtDomicilio
        '
        Me.txtDomicilio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.221R), Telerik.Reporting.Drawing.Unit.Cm(0.839R))
        Me.txtDomicilio.Name = "txtDomicilio"
        Me.txtDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.498R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDomicilio.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDomicilio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDomicilio.Value = "domicilio"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.121R), Telerik.Reporting.Drawing.Unit.Cm(0.239R))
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
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(8.4R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbLineasPresup, Me.ctbContratos})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        '
        'ctbLineasPresup
        '
        Me.ctbLineasPresup.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.03R)))
        Me.ctbLineasPresup.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.475R)))
        Me.ctbLineasPresup.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.094R)))
        Me.ctbLineasPresup.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.526R)))
        Me.ctbLineasPresup.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbLineasPresup.Body.SetCellContent(0, 1, Me.TextBox12)
        Me.ctbLineasPresup.Body.SetCellContent(0, 2, Me.txtBonificacionFac)
        Me.ctbLineasPresup.Body.SetCellContent(0, 3, Me.TextBox13)
        Me.ctbLineasPresup.Body.SetCellContent(0, 0, Me.TextBox14)
        TableGroup2.Filters.Add(New Telerik.Reporting.Filter("=mostrarCantBultos", Telerik.Reporting.FilterOperator.Equal, "=True"))
        TableGroup2.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarCantBultos"))
        TableGroup2.Name = "mostrarBultosCant"
        TableGroup2.ReportItem = Me.txtTitBultos
        TableGroup3.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup3.Name = "ColumnGroup"
        TableGroup3.ReportItem = Me.TextBox16
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup3)
        TableGroup1.Name = "Group6"
        TableGroup5.Name = "Group4"
        TableGroup5.ReportItem = Me.txtTitBonificacionFac
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Filters.Add(New Telerik.Reporting.Filter("=mostrarBonificacion", Telerik.Reporting.FilterOperator.Equal, "=True"))
        TableGroup4.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarBonificacion"))
        TableGroup4.Name = "mostrarBonificacionA"
        TableGroup4.Sortings.Add(New Telerik.Reporting.Sorting("=mostrarBonificacion", Telerik.Reporting.SortDirection.Asc))
        TableGroup7.Name = "Group5"
        TableGroup7.ReportItem = Me.TextBox17
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Name = "Group8"
        Me.ctbLineasPresup.ColumnGroups.Add(TableGroup1)
        Me.ctbLineasPresup.ColumnGroups.Add(TableGroup4)
        Me.ctbLineasPresup.ColumnGroups.Add(TableGroup6)
        Me.ctbLineasPresup.Corner.SetCellContent(0, 0, Me.TextBox18)
        Me.ctbLineasPresup.Corner.SetCellContent(0, 2, Me.TextBox19)
        Me.ctbLineasPresup.Corner.SetCellContent(0, 1, Me.txtTitDescripcion)
        Me.ctbLineasPresup.Corner.SetCellContent(0, 3, Me.TextBox20)
        Me.ctbLineasPresup.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox18, Me.txtTitDescripcion, Me.TextBox19, Me.TextBox20, Me.TextBox14, Me.TextBox12, Me.txtBonificacionFac, Me.TextBox13, Me.txtTitBultos, Me.TextBox16, Me.txtTitBonificacionFac, Me.TextBox17, Me.TextBox22, Me.txtDescripcion, Me.txtCantidad, Me.txtUnidad})
        Me.ctbLineasPresup.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.ctbLineasPresup.Name = "ctbLineasPresup"
        TableGroup12.Name = "Group3"
        TableGroup11.ChildGroups.Add(TableGroup12)
        TableGroup11.Name = "Group7"
        TableGroup11.ReportItem = Me.txtUnidad
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.Name = "Group1"
        TableGroup10.ReportItem = Me.txtCantidad
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.Name = "Group2"
        TableGroup9.ReportItem = Me.txtDescripcion
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Groupings.Add(New Telerik.Reporting.Grouping("=id"))
        TableGroup8.Name = "RowGroup"
        TableGroup8.ReportItem = Me.TextBox22
        Me.ctbLineasPresup.RowGroups.Add(TableGroup8)
        Me.ctbLineasPresup.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.965R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.ctbLineasPresup.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.ctbLineasPresup.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox12
        '
        Me.TextBox12.Format = "{0:C2}"
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox12.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox12.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox12.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "=precio"
        '
        'txtBonificacionFac
        '
        Me.txtBonificacionFac.Format = "{0:C2}"
        Me.txtBonificacionFac.Multiline = True
        Me.txtBonificacionFac.Name = "txtBonificacionFac"
        Me.txtBonificacionFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.094R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtBonificacionFac.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtBonificacionFac.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.txtBonificacionFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtBonificacionFac.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtBonificacionFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtBonificacionFac.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtBonificacionFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtBonificacionFac.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtBonificacionFac.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtBonificacionFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtBonificacionFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtBonificacionFac.StyleName = ""
        Me.txtBonificacionFac.Value = "=bonificacion"
        '
        'TextBox13
        '
        Me.TextBox13.Format = "{0:C2}"
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.526R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox13.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = "=v_Subtotal"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.03R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox14.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox14.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox14.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.StyleName = ""
        Me.TextBox14.Value = "=cant_bultos"
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.897R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox18.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "Código"
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.278R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox19.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox19.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.StyleName = ""
        Me.TextBox19.Value = "Cantidad"
        '
        'txtTitDescripcion
        '
        Me.txtTitDescripcion.Name = "txtTitDescripcion"
        Me.txtTitDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.023R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitDescripcion.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitDescripcion.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtTitDescripcion.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.txtTitDescripcion.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitDescripcion.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitDescripcion.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitDescripcion.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitDescripcion.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitDescripcion.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitDescripcion.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitDescripcion.Style.Font.Bold = True
        Me.txtTitDescripcion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitDescripcion.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitDescripcion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitDescripcion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDescripcion.StyleName = ""
        Me.txtTitDescripcion.Value = "Producto / Servicio"
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.642R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox20.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox20.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox20.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        '
        'ctbContratos
        '
        Me.ctbContratos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.058R)))
        Me.ctbContratos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.406R)))
        Me.ctbContratos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbContratos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.45R)))
        Me.ctbContratos.Body.SetCellContent(1, 0, Me.txtContrServ)
        Me.ctbContratos.Body.SetCellContent(0, 0, Me.txtContrTitServ)
        Me.ctbContratos.Body.SetCellContent(0, 1, Me.txtContrTitAdh)
        Me.ctbContratos.Body.SetCellContent(1, 1, Me.txtContrAdh)
        TableGroup16.Name = "Group8"
        TableGroup17.Filters.Add(New Telerik.Reporting.Filter("=tieneEntidades", Telerik.Reporting.FilterOperator.Equal, "=True"))
        TableGroup17.Groupings.Add(New Telerik.Reporting.Grouping("=tieneEntidades"))
        TableGroup17.Name = "tieneEntidades"
        TableGroup17.Sortings.Add(New Telerik.Reporting.Sorting("=tieneEntidades", Telerik.Reporting.SortDirection.Asc))
        TableGroup15.ChildGroups.Add(TableGroup16)
        TableGroup15.ChildGroups.Add(TableGroup17)
        TableGroup15.Name = "group1"
        TableGroup14.ChildGroups.Add(TableGroup15)
        TableGroup14.Name = "Group7"
        TableGroup14.ReportItem = Me.txtAux
        TableGroup13.ChildGroups.Add(TableGroup14)
        TableGroup13.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup13.Name = "ColumnGroup"
        Me.ctbContratos.ColumnGroups.Add(TableGroup13)
        Me.ctbContratos.Corner.SetCellContent(0, 0, Me.txtContrTitNumero)
        Me.ctbContratos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtContrTitNumero, Me.txtContrTitServ, Me.txtContrTitAdh, Me.txtContrServ, Me.txtContrAdh, Me.txtAux, Me.TextBox85, Me.TextBox91})
        Me.ctbContratos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.ctbContratos.Name = "ctbContratos"
        TableGroup21.Name = "group4"
        TableGroup20.ChildGroups.Add(TableGroup21)
        TableGroup20.Name = "group3"
        TableGroup19.ChildGroups.Add(TableGroup20)
        TableGroup19.Name = "group5"
        TableGroup19.ReportItem = Me.TextBox85
        TableGroup24.Name = "Group4"
        TableGroup23.ChildGroups.Add(TableGroup24)
        TableGroup23.Name = "grpFacturaLinea2"
        TableGroup22.ChildGroups.Add(TableGroup23)
        TableGroup22.Name = "group6"
        TableGroup22.ReportItem = Me.TextBox91
        TableGroup18.ChildGroups.Add(TableGroup19)
        TableGroup18.ChildGroups.Add(TableGroup22)
        TableGroup18.Groupings.Add(New Telerik.Reporting.Grouping("=id"))
        TableGroup18.Name = "grpContratos"
        TableGroup18.Sortings.Add(New Telerik.Reporting.Sorting("=fecha_inicio", Telerik.Reporting.SortDirection.Asc))
        Me.ctbContratos.RowGroups.Add(TableGroup18)
        Me.ctbContratos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.275R), Telerik.Reporting.Drawing.Unit.Cm(1.215R))
        Me.ctbContratos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        '
        'txtContrServ
        '
        Me.txtContrServ.Name = "txtContrServ"
        Me.txtContrServ.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.058R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtContrServ.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtContrServ.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtContrServ.Style.Font.Italic = False
        Me.txtContrServ.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtContrServ.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtContrServ.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtContrServ.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtContrServ.StyleName = ""
        Me.txtContrServ.Value = "=vServiciosStr"
        '
        'txtContrTitServ
        '
        Me.txtContrTitServ.Name = "txtContrTitServ"
        Me.txtContrTitServ.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.058R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtContrTitServ.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtContrTitServ.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtContrTitServ.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtContrTitServ.Style.Font.Bold = True
        Me.txtContrTitServ.Style.Font.Italic = False
        Me.txtContrTitServ.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtContrTitServ.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtContrTitServ.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtContrTitServ.StyleName = ""
        Me.txtContrTitServ.Value = "Servicios"
        '
        'txtContrTitAdh
        '
        Me.txtContrTitAdh.Name = "txtContrTitAdh"
        Me.txtContrTitAdh.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.406R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtContrTitAdh.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtContrTitAdh.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtContrTitAdh.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtContrTitAdh.Style.Font.Bold = True
        Me.txtContrTitAdh.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtContrTitAdh.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtContrTitAdh.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtContrTitAdh.StyleName = ""
        Me.txtContrTitAdh.Value = "Adherentes"
        '
        'txtContrAdh
        '
        Me.txtContrAdh.Name = "txtContrAdh"
        Me.txtContrAdh.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.406R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtContrAdh.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtContrAdh.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtContrAdh.Style.Font.Italic = False
        Me.txtContrAdh.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtContrAdh.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtContrAdh.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtContrAdh.StyleName = ""
        Me.txtContrAdh.Value = "=vEntidadesSinTitularStr"
        '
        'txtContrTitNumero
        '
        Me.txtContrTitNumero.Name = "txtContrTitNumero"
        Me.txtContrTitNumero.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.811R), Telerik.Reporting.Drawing.Unit.Cm(0.265R))
        Me.txtContrTitNumero.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtContrTitNumero.Style.Font.Bold = True
        Me.txtContrTitNumero.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtContrTitNumero.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtContrTitNumero.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtContrTitNumero.StyleName = ""
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(12.8R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotal, Me.TextBox4, Me.TextBox10, Me.txtFormasPago, Me.txtBeneficios, Me.tbxListaPrecios, Me.TextBox7, Me.txtPieDePagina, Me.txtObservaciones, Me.TextBox5, Me.TextBox9, Me.txtPieFactura, Me.pnlTalonRetiro})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.ReportFooterSection1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtTotal
        '
        Me.txtTotal.Format = "{0:C2}"
        Me.txtTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.676R), Telerik.Reporting.Drawing.Unit.Cm(0.63R))
        Me.txtTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTotal.Style.Font.Bold = True
        Me.txtTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.txtTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtTotal.Value = "$999.999,99"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.89R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.41R), Telerik.Reporting.Drawing.Unit.Cm(0.63R))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox4.Value = "Total:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.959R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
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
        Me.txtFormasPago.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.492R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFormasPago.Name = "txtFormasPago"
        Me.txtFormasPago.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.398R), Telerik.Reporting.Drawing.Unit.Cm(0.748R))
        Me.txtFormasPago.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFormasPago.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFormasPago.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtFormasPago.Value = ""
        '
        'txtBeneficios
        '
        Me.txtBeneficios.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079R), Telerik.Reporting.Drawing.Unit.Cm(5.1R))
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
        'tbxListaPrecios
        '
        Me.tbxListaPrecios.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.tbxListaPrecios.Name = "tbxListaPrecios"
        Me.tbxListaPrecios.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.459R), Telerik.Reporting.Drawing.Unit.Cm(0.748R))
        Me.tbxListaPrecios.Style.Font.Bold = False
        Me.tbxListaPrecios.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tbxListaPrecios.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.tbxListaPrecios.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxListaPrecios.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.tbxListaPrecios.Value = "=vListaPrecio"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox7.Value = "Lista de Precios:"
        '
        'txtPieDePagina
        '
        Me.txtPieDePagina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079R), Telerik.Reporting.Drawing.Unit.Cm(6.9R))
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
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.248R))
        Me.TextBox5.Name = "TextBox7"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox5.Value = "Observaciones:"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079R), Telerik.Reporting.Drawing.Unit.Cm(4.7R))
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
        'txtPieFactura
        '
        Me.txtPieFactura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079R), Telerik.Reporting.Drawing.Unit.Cm(6.0R))
        Me.txtPieFactura.Name = "txtPieFactura"
        Me.txtPieFactura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.888R), Telerik.Reporting.Drawing.Unit.Cm(0.748R))
        Me.txtPieFactura.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPieFactura.Style.Font.Italic = False
        Me.txtPieFactura.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPieFactura.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.txtPieFactura.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPieFactura.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtPieFactura.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtPieFactura.Value = ""
        '
        'pnlTalonRetiro
        '
        Me.pnlTalonRetiro.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.txtNroComprobante, Me.txtClienteTalon, Me.txtNombreClienteTalon, Me.lblFechaTalon, Me.txtFechaTalon, Me.lblDniTalon, Me.txtNroDniTalon, Me.txtFirmaTalon, Me.TextBox21, Me.TextBox15, Me.TextBox2})
        Me.pnlTalonRetiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.051R), Telerik.Reporting.Drawing.Unit.Cm(7.9R))
        Me.pnlTalonRetiro.Name = "pnlTalonRetiro"
        Me.pnlTalonRetiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.897R), Telerik.Reporting.Drawing.Unit.Cm(4.8R))
        Me.pnlTalonRetiro.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.pnlTalonRetiro.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlTalonRetiro.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.pnlTalonRetiro.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.pnlTalonRetiro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.749R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox1.Style.Font.Underline = False
        Me.TextBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Nro.:"
        '
        'txtNroComprobante
        '
        Me.txtNroComprobante.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.749R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txtNroComprobante.Name = "txtNroComprobante"
        Me.txtNroComprobante.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNroComprobante.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNroComprobante.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtNroComprobante.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroComprobante.Value = "0001-00000001"
        '
        'txtClienteTalon
        '
        Me.txtClienteTalon.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.txtClienteTalon.Name = "txtClienteTalon"
        Me.txtClienteTalon.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.649R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtClienteTalon.Style.Font.Bold = True
        Me.txtClienteTalon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtClienteTalon.Style.Font.Underline = False
        Me.txtClienteTalon.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtClienteTalon.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtClienteTalon.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtClienteTalon.Value = "Cliente:"
        '
        'txtNombreClienteTalon
        '
        Me.txtNombreClienteTalon.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.749R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.txtNombreClienteTalon.Name = "txtNombreClienteTalon"
        Me.txtNombreClienteTalon.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.828R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNombreClienteTalon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNombreClienteTalon.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtNombreClienteTalon.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNombreClienteTalon.Value = ""
        '
        'lblFechaTalon
        '
        Me.lblFechaTalon.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.196R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.lblFechaTalon.Name = "lblFechaTalon"
        Me.lblFechaTalon.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.253R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.lblFechaTalon.Style.Font.Bold = True
        Me.lblFechaTalon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.lblFechaTalon.Style.Font.Underline = False
        Me.lblFechaTalon.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.lblFechaTalon.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblFechaTalon.Value = "Fecha:"
        '
        'txtFechaTalon
        '
        Me.txtFechaTalon.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.449R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txtFechaTalon.Name = "txtFechaTalon"
        Me.txtFechaTalon.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFechaTalon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtFechaTalon.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFechaTalon.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaTalon.Value = "01/01/2020"
        '
        'lblDniTalon
        '
        Me.lblDniTalon.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.049R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.lblDniTalon.Name = "lblDniTalon"
        Me.lblDniTalon.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.lblDniTalon.Style.Font.Bold = True
        Me.lblDniTalon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.lblDniTalon.Style.Font.Underline = False
        Me.lblDniTalon.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.lblDniTalon.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lblDniTalon.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblDniTalon.Value = "DNI:"
        '
        'txtNroDniTalon
        '
        Me.txtNroDniTalon.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.749R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.txtNroDniTalon.Name = "txtNroDniTalon"
        Me.txtNroDniTalon.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNroDniTalon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNroDniTalon.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtNroDniTalon.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroDniTalon.Value = ""
        '
        'txtFirmaTalon
        '
        Me.txtFirmaTalon.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.248R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.txtFirmaTalon.Name = "txtFirmaTalon"
        Me.txtFirmaTalon.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.2R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.txtFirmaTalon.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtFirmaTalon.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFirmaTalon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtFirmaTalon.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFirmaTalon.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFirmaTalon.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFirmaTalon.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtFirmaTalon.Value = "Firma"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.249R), Telerik.Reporting.Drawing.Unit.Cm(3.561R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.2R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.TextBox21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox21.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox21.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox21.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox21.Value = "DNI"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.249R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.2R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox15.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox15.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox15.Value = "Aclaración"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.6R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox3, Me.TextBox6, Me.txtTituloProforma, Me.txtFechaCreacion, Me.txtNroPresupuesto, Me.txtFechaImpresion, Me.pnlCliente, Me.txtDatosEmpresa})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtFechaImpresion
        '
        Me.txtFechaImpresion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.6R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFechaImpresion.Name = "txtFechaImpresion"
        Me.txtFechaImpresion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.4R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFechaImpresion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFechaImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFechaImpresion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaImpresion.Value = "10/10/2015 20:30:50"
        '
        'pnlCliente
        '
        Me.pnlCliente.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11, Me.txtCliente, Me.txtCuiODni, Me.txtTitDni, Me.TextBox8, Me.txtDomicilio})
        Me.pnlCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079R), Telerik.Reporting.Drawing.Unit.Cm(4.492R))
        Me.pnlCliente.Name = "pnlCliente"
        Me.pnlCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.897R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.pnlCliente.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlCliente.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.pnlCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtTitDni
        '
        Me.txtTitDni.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.32R), Telerik.Reporting.Drawing.Unit.Cm(0.239R))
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
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.839R))
        Me.TextBox8.Name = "TextBox11"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.021R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Underline = False
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "Domicilio:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.049R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.718R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox2.Style.Font.Underline = False
        Me.TextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "RECIBI / RETIRE CONFORME"
        '
        'rptFacturaPruebaConTalonRetiro
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "rtpFacturaPrueba"
        Me.PageSettings.ColumnCount = 1
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtTituloProforma As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaCreacion As Telerik.Reporting.TextBox
    Friend WithEvents txtNroPresupuesto As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtDatosEmpresa As Telerik.Reporting.TextBox
    Friend WithEvents txtCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtCuiODni As Telerik.Reporting.TextBox
    Friend WithEvents txtObservaciones As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents txtFormasPago As Telerik.Reporting.TextBox
    Friend WithEvents txtDomicilio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtFechaImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtBeneficios As Telerik.Reporting.TextBox
    Friend WithEvents tbxListaPrecios As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents txtPieDePagina As Telerik.Reporting.TextBox
    Friend WithEvents pnlCliente As Telerik.Reporting.Panel
    Friend WithEvents txtTitDni As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents txtPieFactura As Telerik.Reporting.TextBox
    Friend WithEvents ctbLineasPresup As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents txtBonificacionFac As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitBultos As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitBonificacionFac As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents txtCantidad As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents txtUnidad As Telerik.Reporting.TextBox
    Friend WithEvents ctbContratos As Telerik.Reporting.Crosstab
    Friend WithEvents txtContrServ As Telerik.Reporting.TextBox
    Friend WithEvents txtContrTitServ As Telerik.Reporting.TextBox
    Friend WithEvents txtContrTitAdh As Telerik.Reporting.TextBox
    Friend WithEvents txtContrAdh As Telerik.Reporting.TextBox
    Friend WithEvents txtAux As Telerik.Reporting.TextBox
    Friend WithEvents txtContrTitNumero As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents pnlTalonRetiro As Telerik.Reporting.Panel
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtNroComprobante As Telerik.Reporting.TextBox
    Friend WithEvents txtClienteTalon As Telerik.Reporting.TextBox
    Friend WithEvents txtNombreClienteTalon As Telerik.Reporting.TextBox
    Friend WithEvents lblFechaTalon As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaTalon As Telerik.Reporting.TextBox
    Friend WithEvents lblDniTalon As Telerik.Reporting.TextBox
    Friend WithEvents txtNroDniTalon As Telerik.Reporting.TextBox
    Friend WithEvents txtFirmaTalon As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
End Class
