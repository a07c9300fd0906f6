Partial Class rptOE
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
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.txtUnidad = New Telerik.Reporting.TextBox()
        Me.txtCantidadFac = New Telerik.Reporting.TextBox()
        Me.txtDescripcionFac = New Telerik.Reporting.TextBox()
        Me.txtCodigoFac = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtFechaCreacion = New Telerik.Reporting.TextBox()
        Me.txtNroPresupuesto = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.tbxTelefono = New Telerik.Reporting.TextBox()
        Me.tbxCorreo = New Telerik.Reporting.TextBox()
        Me.tbxDireccion = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.txtCuiODni = New Telerik.Reporting.TextBox()
        Me.txtDomicilio = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.crtLineasPresup = New Telerik.Reporting.Crosstab()
        Me.txtPrecioFac = New Telerik.Reporting.TextBox()
        Me.txtSubtotalFac = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.txtTitDescripcionFac = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtTotal = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtFechaImpresion = New Telerik.Reporting.TextBox()
        Me.pnlCliente = New Telerik.Reporting.Panel()
        Me.txtTitDni = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txtLocalidad = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.72), Telerik.Reporting.Drawing.Unit.Cm(0.6))
        Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox61.Style.Font.Bold = True
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "Precio Unit."
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.312), Telerik.Reporting.Drawing.Unit.Cm(0.6))
        Me.TextBox63.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox63.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox63.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox63.Style.Font.Bold = True
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.StyleName = ""
        Me.TextBox63.Value = "Subtotal"
        '
        'txtUnidad
        '
        Me.txtUnidad.Name = "txtUnidad"
        Me.txtUnidad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.809), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtUnidad.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtUnidad.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.txtUnidad.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.txtUnidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtUnidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtUnidad.StyleName = ""
        Me.txtUnidad.Value = "=v_unidad"
        '
        'txtCantidadFac
        '
        Me.txtCantidadFac.Multiline = True
        Me.txtCantidadFac.Name = "txtCantidadFac"
        Me.txtCantidadFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.904), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtCantidadFac.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtCantidadFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCantidadFac.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCantidadFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.txtCantidadFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        Me.txtCantidadFac.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1)
        Me.txtCantidadFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCantidadFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCantidadFac.StyleName = ""
        Me.txtCantidadFac.Value = "=cantidad"
        '
        'txtDescripcionFac
        '
        Me.txtDescripcionFac.Multiline = True
        Me.txtDescripcionFac.Name = "txtDescripcionFac"
        Me.txtDescripcionFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.55), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtDescripcionFac.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtDescripcionFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDescripcionFac.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDescripcionFac.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDescripcionFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.txtDescripcionFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.txtDescripcionFac.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1)
        Me.txtDescripcionFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDescripcionFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcionFac.StyleName = ""
        Me.txtDescripcionFac.Value = "=descripcion"
        '
        'txtCodigoFac
        '
        Me.txtCodigoFac.Multiline = True
        Me.txtCodigoFac.Name = "txtCodigoFac"
        Me.txtCodigoFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.485), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtCodigoFac.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtCodigoFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodigoFac.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodigoFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.txtCodigoFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        Me.txtCodigoFac.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1)
        Me.txtCodigoFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCodigoFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodigoFac.Value = "=codigo"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0), Telerik.Reporting.Drawing.Unit.Cm(0.728))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.297), Telerik.Reporting.Drawing.Unit.Cm(1.572))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Italic = False
        Me.TextBox1.Style.Font.Name = "Calibri"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0)
        Me.TextBox1.Style.Font.Strikeout = False
        Me.TextBox1.Style.Font.Underline = True
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Value = "Comprobante" & vbCrLf & "Orden Entrega"
        '
        'txtFechaCreacion
        '
        Me.txtFechaCreacion.Format = "{0:d}"
        Me.txtFechaCreacion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.3), Telerik.Reporting.Drawing.Unit.Cm(1.9))
        Me.txtFechaCreacion.Name = "txtFechaCreacion"
        Me.txtFechaCreacion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7), Telerik.Reporting.Drawing.Unit.Cm(0.6))
        Me.txtFechaCreacion.Style.Font.Name = "Arial"
        Me.txtFechaCreacion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.txtFechaCreacion.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2)
        Me.txtFechaCreacion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFechaCreacion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaCreacion.Value = "99/99/9999 99:99"
        '
        'txtNroPresupuesto
        '
        Me.txtNroPresupuesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.3), Telerik.Reporting.Drawing.Unit.Cm(1.201))
        Me.txtNroPresupuesto.Name = "txtNroPresupuesto"
        Me.txtNroPresupuesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7), Telerik.Reporting.Drawing.Unit.Cm(0.6))
        Me.txtNroPresupuesto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNroPresupuesto.Style.Font.Bold = True
        Me.txtNroPresupuesto.Style.Font.Name = "Arial"
        Me.txtNroPresupuesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0)
        Me.txtNroPresupuesto.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0)
        Me.txtNroPresupuesto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtNroPresupuesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroPresupuesto.Value = "9999-99999999"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.6), Telerik.Reporting.Drawing.Unit.Cm(1.9))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.607), Telerik.Reporting.Drawing.Unit.Cm(0.6))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Arial"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Fecha:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.6), Telerik.Reporting.Drawing.Unit.Cm(1.201))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.607), Telerik.Reporting.Drawing.Unit.Cm(0.6))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "Arial"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Nro:"
        '
        'tbxTelefono
        '
        Me.tbxTelefono.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.089), Telerik.Reporting.Drawing.Unit.Cm(3.273))
        Me.tbxTelefono.Name = "tbxTelefono"
        Me.tbxTelefono.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.871), Telerik.Reporting.Drawing.Unit.Cm(0.3))
        Me.tbxTelefono.Style.Font.Name = "Arial"
        Me.tbxTelefono.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.tbxTelefono.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0)
        Me.tbxTelefono.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tbxTelefono.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxTelefono.Value = ""
        '
        'tbxCorreo
        '
        Me.tbxCorreo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.089), Telerik.Reporting.Drawing.Unit.Cm(3.572))
        Me.tbxCorreo.Name = "tbxCorreo"
        Me.tbxCorreo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.871), Telerik.Reporting.Drawing.Unit.Cm(0.3))
        Me.tbxCorreo.Style.Font.Name = "Arial"
        Me.tbxCorreo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.tbxCorreo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0)
        Me.tbxCorreo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tbxCorreo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxCorreo.Value = ""
        '
        'tbxDireccion
        '
        Me.tbxDireccion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.089), Telerik.Reporting.Drawing.Unit.Cm(2.973))
        Me.tbxDireccion.Name = "tbxDireccion"
        Me.tbxDireccion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.871), Telerik.Reporting.Drawing.Unit.Cm(0.3))
        Me.tbxDireccion.Style.Font.Name = "Arial"
        Me.tbxDireccion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.tbxDireccion.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0)
        Me.tbxDireccion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tbxDireccion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxDireccion.Value = ""
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.089), Telerik.Reporting.Drawing.Unit.Cm(0.0))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.871), Telerik.Reporting.Drawing.Unit.Cm(2.6))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.2)
        '
        'txtCliente
        '
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8), Telerik.Reporting.Drawing.Unit.Cm(0.239))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.2), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1)
        Me.txtCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCliente.Value = "cliente"
        '
        'txtCuiODni
        '
        Me.txtCuiODni.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.421), Telerik.Reporting.Drawing.Unit.Cm(0.239))
        Me.txtCuiODni.Name = "txtCuiODni"
        Me.txtCuiODni.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.298), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtCuiODni.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1)
        Me.txtCuiODni.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCuiODni.Value = "dni"
        '
        'txtDomicilio
        '
        Me.txtDomicilio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.221), Telerik.Reporting.Drawing.Unit.Cm(0.839))
        Me.txtDomicilio.Name = "txtDomicilio"
        Me.txtDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.498), Telerik.Reporting.Drawing.Unit.Cm(0.861))
        Me.txtDomicilio.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1)
        Me.txtDomicilio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDomicilio.Value = "domicilio"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.121), Telerik.Reporting.Drawing.Unit.Cm(0.239))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Underline = False
        Me.TextBox11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "Cliente:"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.crtLineasPresup})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        '
        'crtLineasPresup
        '
        Me.crtLineasPresup.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.72)))
        Me.crtLineasPresup.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.312)))
        Me.crtLineasPresup.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5)))
        Me.crtLineasPresup.Body.SetCellContent(0, 0, Me.txtPrecioFac)
        Me.crtLineasPresup.Body.SetCellContent(0, 1, Me.txtSubtotalFac)
        TableGroup2.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup2.Name = "ColumnGroup"
        TableGroup2.ReportItem = Me.TextBox61
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.Name = "Group6"
        TableGroup4.Name = "Group5"
        TableGroup4.ReportItem = Me.TextBox63
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.Name = "Group8"
        Me.crtLineasPresup.ColumnGroups.Add(TableGroup1)
        Me.crtLineasPresup.ColumnGroups.Add(TableGroup3)
        Me.crtLineasPresup.Corner.SetCellContent(0, 0, Me.TextBox66)
        Me.crtLineasPresup.Corner.SetCellContent(0, 1, Me.txtTitDescripcionFac)
        Me.crtLineasPresup.Corner.SetCellContent(0, 2, Me.TextBox67, 1, 2)
        Me.crtLineasPresup.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox66, Me.txtTitDescripcionFac, Me.TextBox67, Me.txtPrecioFac, Me.txtSubtotalFac, Me.TextBox61, Me.TextBox63, Me.txtCodigoFac, Me.txtDescripcionFac, Me.txtCantidadFac, Me.txtUnidad})
        Me.crtLineasPresup.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.089), Telerik.Reporting.Drawing.Unit.Cm(0.0))
        Me.crtLineasPresup.Name = "crtLineasPresup"
        TableGroup9.Name = "Group3"
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Name = "Group4"
        TableGroup8.ReportItem = Me.txtUnidad
        TableGroup7.ChildGroups.Add(TableGroup8)
        TableGroup7.Name = "Group1"
        TableGroup7.ReportItem = Me.txtCantidadFac
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Name = "Group2"
        TableGroup6.ReportItem = Me.txtDescripcionFac
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.Groupings.Add(New Telerik.Reporting.Grouping("=id"))
        TableGroup5.Name = "RowGroup"
        TableGroup5.ReportItem = Me.txtCodigoFac
        Me.crtLineasPresup.RowGroups.Add(TableGroup5)
        Me.crtLineasPresup.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.78), Telerik.Reporting.Drawing.Unit.Cm(1.1))
        Me.crtLineasPresup.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtPrecioFac
        '
        Me.txtPrecioFac.Format = "{0:C2}"
        Me.txtPrecioFac.Multiline = True
        Me.txtPrecioFac.Name = "txtPrecioFac"
        Me.txtPrecioFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.72), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtPrecioFac.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtPrecioFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPrecioFac.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrecioFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.txtPrecioFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        Me.txtPrecioFac.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1)
        Me.txtPrecioFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecioFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecioFac.Value = "=precio"
        '
        'txtSubtotalFac
        '
        Me.txtSubtotalFac.Format = "{0:C2}"
        Me.txtSubtotalFac.Multiline = True
        Me.txtSubtotalFac.Name = "txtSubtotalFac"
        Me.txtSubtotalFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.312), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtSubtotalFac.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtSubtotalFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSubtotalFac.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSubtotalFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.txtSubtotalFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        Me.txtSubtotalFac.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1)
        Me.txtSubtotalFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubtotalFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotalFac.StyleName = ""
        Me.txtSubtotalFac.Value = "=subTotalLinea"
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.485), Telerik.Reporting.Drawing.Unit.Cm(0.6))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox66.Style.Font.Bold = True
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "Código"
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.713), Telerik.Reporting.Drawing.Unit.Cm(0.6))
        Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox67.Style.Font.Bold = True
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.StyleName = ""
        Me.TextBox67.Value = "Cantidad"
        '
        'txtTitDescripcionFac
        '
        Me.txtTitDescripcionFac.Name = "txtTitDescripcionFac"
        Me.txtTitDescripcionFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.55), Telerik.Reporting.Drawing.Unit.Cm(0.6))
        Me.txtTitDescripcionFac.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitDescripcionFac.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtTitDescripcionFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitDescripcionFac.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitDescripcionFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.txtTitDescripcionFac.Style.Font.Bold = True
        Me.txtTitDescripcionFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.txtTitDescripcionFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitDescripcionFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDescripcionFac.StyleName = ""
        Me.txtTitDescripcionFac.Value = "Producto / Servicio"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.3)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotal, Me.TextBox4, Me.TextBox9})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.ReportFooterSection1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtTotal
        '
        Me.txtTotal.Format = "{0:C2}"
        Me.txtTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.3), Telerik.Reporting.Drawing.Unit.Cm(0.361))
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.676), Telerik.Reporting.Drawing.Unit.Cm(0.63))
        Me.txtTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTotal.Style.Font.Bold = True
        Me.txtTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0)
        Me.txtTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtTotal.Value = "$999.999,99"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.89), Telerik.Reporting.Drawing.Unit.Cm(0.361))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.41), Telerik.Reporting.Drawing.Unit.Cm(0.63))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox4.Value = "Total:"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079), Telerik.Reporting.Drawing.Unit.Cm(1.1))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.888), Telerik.Reporting.Drawing.Unit.Cm(0.186))
        Me.TextBox9.Style.BorderColor.Top = System.Drawing.Color.DimGray
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.Font.Italic = False
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        Me.TextBox9.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.TextBox9.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0)
        Me.TextBox9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0)
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox9.Value = ""
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.6)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox3, Me.TextBox6, Me.TextBox1, Me.txtFechaCreacion, Me.txtNroPresupuesto, Me.txtFechaImpresion, Me.pnlCliente, Me.tbxDireccion, Me.tbxTelefono, Me.txtLocalidad, Me.tbxCorreo})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtFechaImpresion
        '
        Me.txtFechaImpresion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.6), Telerik.Reporting.Drawing.Unit.Cm(0.0))
        Me.txtFechaImpresion.Name = "txtFechaImpresion"
        Me.txtFechaImpresion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.4), Telerik.Reporting.Drawing.Unit.Cm(0.4))
        Me.txtFechaImpresion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        Me.txtFechaImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFechaImpresion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaImpresion.Value = "10/10/2015 20:30:50"
        '
        'pnlCliente
        '
        Me.pnlCliente.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11, Me.txtCliente, Me.txtCuiODni, Me.txtTitDni, Me.TextBox8, Me.txtDomicilio})
        Me.pnlCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079), Telerik.Reporting.Drawing.Unit.Cm(4.3))
        Me.pnlCliente.Name = "pnlCliente"
        Me.pnlCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.897), Telerik.Reporting.Drawing.Unit.Cm(1.9))
        Me.pnlCliente.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlCliente.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1)
        Me.pnlCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtTitDni
        '
        Me.txtTitDni.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.32), Telerik.Reporting.Drawing.Unit.Cm(0.239))
        Me.txtTitDni.Name = "txtTitDni"
        Me.txtTitDni.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtTitDni.Style.Font.Bold = True
        Me.txtTitDni.Style.Font.Underline = False
        Me.txtTitDni.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1)
        Me.txtTitDni.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDni.Value = "CUIT/CUIL:"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1), Telerik.Reporting.Drawing.Unit.Cm(0.839))
        Me.TextBox8.Name = "TextBox11"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.021), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Underline = False
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "Domicilio:"
        '
        'txtLocalidad
        '
        Me.txtLocalidad.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.089), Telerik.Reporting.Drawing.Unit.Cm(2.673))
        Me.txtLocalidad.Name = "txtLocalidad"
        Me.txtLocalidad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.871), Telerik.Reporting.Drawing.Unit.Cm(0.3))
        Me.txtLocalidad.Style.Font.Bold = True
        Me.txtLocalidad.Style.Font.Name = "Arial"
        Me.txtLocalidad.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.txtLocalidad.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0)
        Me.txtLocalidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtLocalidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLocalidad.Value = ""
        '
        'rptOE
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "rptOE"
        Me.PageSettings.ColumnCount = 1
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1.0), Telerik.Reporting.Drawing.Unit.Cm(1.0), Telerik.Reporting.Drawing.Unit.Cm(1.0), Telerik.Reporting.Drawing.Unit.Cm(1.0))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaCreacion As Telerik.Reporting.TextBox
    Friend WithEvents txtNroPresupuesto As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents tbxDireccion As Telerik.Reporting.TextBox
    Friend WithEvents tbxTelefono As Telerik.Reporting.TextBox
    Friend WithEvents txtCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtCuiODni As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtDomicilio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtFechaImpresion As Telerik.Reporting.TextBox
    Friend WithEvents crtLineasPresup As Telerik.Reporting.Crosstab
    Friend WithEvents txtPrecioFac As Telerik.Reporting.TextBox
    Friend WithEvents txtSubtotalFac As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitDescripcionFac As Telerik.Reporting.TextBox
    Friend WithEvents txtCodigoFac As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcionFac As Telerik.Reporting.TextBox
    Friend WithEvents txtCantidadFac As Telerik.Reporting.TextBox
    Friend WithEvents tbxCorreo As Telerik.Reporting.TextBox
    Friend WithEvents txtLocalidad As Telerik.Reporting.TextBox
    Friend WithEvents pnlCliente As Telerik.Reporting.Panel
    Friend WithEvents txtTitDni As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents txtUnidad As Telerik.Reporting.TextBox
End Class
