Partial Class rptPresupuestoSimpleClimaNuevo
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptPresupuestoSimpleClimaNuevo))
        Dim ReportParameter4 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim ReportParameter3 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim ReportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim ReportParameter2 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim ReportParameter5 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim ReportParameter6 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim ReportParameter7 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.txtTitBultos = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.txtTitPrecioFact = New Telerik.Reporting.TextBox()
        Me.txtTitIVA = New Telerik.Reporting.TextBox()
        Me.txtTitBonificacion = New Telerik.Reporting.TextBox()
        Me.txtTitSubtotal = New Telerik.Reporting.TextBox()
        Me.txtCantidadFac = New Telerik.Reporting.TextBox()
        Me.txtDescripcionFac = New Telerik.Reporting.TextBox()
        Me.txtCodigoFac = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.crtLineasPresup = New Telerik.Reporting.Crosstab()
        Me.txtPrecioFac = New Telerik.Reporting.TextBox()
        Me.txtBonificacion = New Telerik.Reporting.TextBox()
        Me.txtSubtotalLinea = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.txtMagnitud = New Telerik.Reporting.TextBox()
        Me.txtIva = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.txtTitDescripcionFac = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtTotal = New Telerik.Reporting.TextBox()
        Me.lblTotal = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtFormasPago = New Telerik.Reporting.TextBox()
        Me.txtPresupuestoValido = New Telerik.Reporting.TextBox()
        Me.txtObsIVA = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.txtTotalNeto = New Telerik.Reporting.TextBox()
        Me.txtTotalIva = New Telerik.Reporting.TextBox()
        Me.lblTotalIva = New Telerik.Reporting.TextBox()
        Me.lblTotalNeto = New Telerik.Reporting.TextBox()
        Me.txtLeyendaPie = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox3 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox2 = New Telerik.Reporting.HtmlTextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.picTelefono = New Telerik.Reporting.PictureBox()
        Me.txtTelefono = New Telerik.Reporting.TextBox()
        Me.txtDocumento = New Telerik.Reporting.TextBox()
        Me.txtLuegarFecha = New Telerik.Reporting.TextBox()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.tbxAsunto = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtDomicilio = New Telerik.Reporting.HtmlTextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtDireccion = New Telerik.Reporting.TextBox()
        Me.txtLocalidad = New Telerik.Reporting.TextBox()
        Me.txtNroPresupuesto = New Telerik.Reporting.TextBox()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.txtCUITEmpresa = New Telerik.Reporting.TextBox()
        Me.txtUsuario = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'txtTitBultos
        '
        Me.txtTitBultos.Name = "txtTitBultos"
        Me.txtTitBultos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.347R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.txtTitBultos.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitBultos.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtTitBultos.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBultos.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBultos.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitBultos.Style.Font.Bold = False
        Me.txtTitBultos.Style.Font.Name = "Ebrima"
        Me.txtTitBultos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTitBultos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitBultos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitBultos.StyleName = ""
        Me.txtTitBultos.Value = "Bultos"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.707R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Name = "Ebrima"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.StyleName = ""
        '
        'txtTitPrecioFact
        '
        Me.txtTitPrecioFact.Name = "txtTitPrecioFact"
        Me.txtTitPrecioFact.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.259R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.txtTitPrecioFact.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitPrecioFact.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtTitPrecioFact.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitPrecioFact.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitPrecioFact.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitPrecioFact.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitPrecioFact.Style.Font.Bold = False
        Me.txtTitPrecioFact.Style.Font.Name = "Ebrima"
        Me.txtTitPrecioFact.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTitPrecioFact.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitPrecioFact.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitPrecioFact.Value = "Precio Unit."
        '
        'txtTitIVA
        '
        Me.txtTitIVA.Name = "txtTitIVA"
        Me.txtTitIVA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.065R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.txtTitIVA.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitIVA.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtTitIVA.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitIVA.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitIVA.Style.Font.Bold = False
        Me.txtTitIVA.Style.Font.Name = "Ebrima"
        Me.txtTitIVA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTitIVA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitIVA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitIVA.StyleName = ""
        Me.txtTitIVA.Value = "IVA"
        '
        'txtTitBonificacion
        '
        Me.txtTitBonificacion.Name = "txtTitBonificacion"
        Me.txtTitBonificacion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.592R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.txtTitBonificacion.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitBonificacion.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtTitBonificacion.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitBonificacion.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitBonificacion.Style.Font.Bold = False
        Me.txtTitBonificacion.Style.Font.Name = "Ebrima"
        Me.txtTitBonificacion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTitBonificacion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitBonificacion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitBonificacion.StyleName = ""
        Me.txtTitBonificacion.Value = "Bonif."
        '
        'txtTitSubtotal
        '
        Me.txtTitSubtotal.Name = "txtTitSubtotal"
        Me.txtTitSubtotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.311R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.txtTitSubtotal.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitSubtotal.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtTitSubtotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitSubtotal.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitSubtotal.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitSubtotal.Style.Font.Bold = False
        Me.txtTitSubtotal.Style.Font.Name = "Ebrima"
        Me.txtTitSubtotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTitSubtotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitSubtotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitSubtotal.StyleName = ""
        Me.txtTitSubtotal.Value = "Subtotal"
        '
        'txtCantidadFac
        '
        Me.txtCantidadFac.MultiLine = True
        Me.txtCantidadFac.Name = "txtCantidadFac"
        Me.txtCantidadFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.346R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.txtCantidadFac.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtCantidadFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCantidadFac.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCantidadFac.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCantidadFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCantidadFac.Style.Font.Name = "Ebrima"
        Me.txtCantidadFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCantidadFac.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCantidadFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCantidadFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCantidadFac.StyleName = ""
        Me.txtCantidadFac.Value = "=cantidad"
        '
        'txtDescripcionFac
        '
        Me.txtDescripcionFac.MultiLine = True
        Me.txtDescripcionFac.Name = "txtDescripcionFac"
        Me.txtDescripcionFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.065R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.txtDescripcionFac.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtDescripcionFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDescripcionFac.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDescripcionFac.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDescripcionFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDescripcionFac.Style.Font.Name = "Ebrima"
        Me.txtDescripcionFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDescripcionFac.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtDescripcionFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDescripcionFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcionFac.StyleName = ""
        Me.txtDescripcionFac.Value = "=descripcion"
        '
        'txtCodigoFac
        '
        Me.txtCodigoFac.MultiLine = True
        Me.txtCodigoFac.Name = "txtCodigoFac"
        Me.txtCodigoFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.352R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.txtCodigoFac.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtCodigoFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodigoFac.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodigoFac.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodigoFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCodigoFac.Style.Font.Name = "Ebrima"
        Me.txtCodigoFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodigoFac.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCodigoFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCodigoFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodigoFac.Value = "=v_Codigo"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(2.3R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.crtLineasPresup})
        Me.detail.KeepTogether = False
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        '
        'crtLineasPresup
        '
        Me.crtLineasPresup.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.347R)))
        Me.crtLineasPresup.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.707R)))
        Me.crtLineasPresup.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.259R)))
        Me.crtLineasPresup.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.065R)))
        Me.crtLineasPresup.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.592R)))
        Me.crtLineasPresup.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.311R)))
        Me.crtLineasPresup.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.55R)))
        Me.crtLineasPresup.Body.SetCellContent(0, 2, Me.txtPrecioFac)
        Me.crtLineasPresup.Body.SetCellContent(0, 4, Me.txtBonificacion)
        Me.crtLineasPresup.Body.SetCellContent(0, 5, Me.txtSubtotalLinea)
        Me.crtLineasPresup.Body.SetCellContent(0, 0, Me.TextBox20)
        Me.crtLineasPresup.Body.SetCellContent(0, 1, Me.txtMagnitud)
        Me.crtLineasPresup.Body.SetCellContent(0, 3, Me.txtIva)
        TableGroup4.Name = "group7"
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.Name = "group8"
        TableGroup3.ReportItem = Me.txtTitBultos
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.Filters.Add(New Telerik.Reporting.Filter("=mostrarCantBultos", Telerik.Reporting.FilterOperator.Equal, "=True"))
        TableGroup2.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarCantBultos"))
        TableGroup2.Name = "mostrarBultosCant"
        TableGroup7.Name = "group10"
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Name = "group9"
        TableGroup6.ReportItem = Me.TextBox16
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.Name = "group6"
        TableGroup10.Name = "group"
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.Name = "group2"
        TableGroup9.ReportItem = Me.txtTitPrecioFact
        TableGroup12.Name = "group12"
        TableGroup11.ChildGroups.Add(TableGroup12)
        TableGroup11.Name = "group11"
        TableGroup11.ReportItem = Me.txtTitIVA
        TableGroup14.Name = "group1"
        TableGroup13.ChildGroups.Add(TableGroup14)
        TableGroup13.Name = "group3"
        TableGroup13.ReportItem = Me.txtTitBonificacion
        TableGroup16.Name = "group5"
        TableGroup15.ChildGroups.Add(TableGroup16)
        TableGroup15.Name = "group4"
        TableGroup15.ReportItem = Me.txtTitSubtotal
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.ChildGroups.Add(TableGroup11)
        TableGroup8.ChildGroups.Add(TableGroup13)
        TableGroup8.ChildGroups.Add(TableGroup15)
        TableGroup8.Filters.Add(New Telerik.Reporting.Filter("= Parameters.parMostrarPrecios.Value", Telerik.Reporting.FilterOperator.Equal, "=True"))
        TableGroup8.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup8.Name = "ColumnGroup"
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup5)
        TableGroup1.ChildGroups.Add(TableGroup8)
        TableGroup1.Name = "Group6"
        Me.crtLineasPresup.ColumnGroups.Add(TableGroup1)
        Me.crtLineasPresup.Corner.SetCellContent(0, 0, Me.TextBox66)
        Me.crtLineasPresup.Corner.SetCellContent(0, 2, Me.TextBox67)
        Me.crtLineasPresup.Corner.SetCellContent(0, 1, Me.txtTitDescripcionFac)
        Me.crtLineasPresup.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox66, Me.txtTitDescripcionFac, Me.TextBox67, Me.TextBox20, Me.txtMagnitud, Me.txtPrecioFac, Me.txtIva, Me.txtBonificacion, Me.txtSubtotalLinea, Me.txtTitBultos, Me.TextBox16, Me.txtTitPrecioFact, Me.txtTitIVA, Me.txtTitBonificacion, Me.txtTitSubtotal, Me.txtCodigoFac, Me.txtDescripcionFac, Me.txtCantidadFac})
        Me.crtLineasPresup.KeepTogether = False
        Me.crtLineasPresup.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.crtLineasPresup.Name = "crtLineasPresup"
        TableGroup20.Name = "Group3"
        TableGroup19.ChildGroups.Add(TableGroup20)
        TableGroup19.Name = "Group1"
        TableGroup19.ReportItem = Me.txtCantidadFac
        TableGroup18.ChildGroups.Add(TableGroup19)
        TableGroup18.Name = "Group2"
        TableGroup18.ReportItem = Me.txtDescripcionFac
        TableGroup17.ChildGroups.Add(TableGroup18)
        TableGroup17.Groupings.Add(New Telerik.Reporting.Grouping("=id"))
        TableGroup17.Name = "RowGroup"
        TableGroup17.ReportItem = Me.txtCodigoFac
        Me.crtLineasPresup.RowGroups.Add(TableGroup17)
        Me.crtLineasPresup.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.044R), Telerik.Reporting.Drawing.Unit.Cm(1.55R))
        Me.crtLineasPresup.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.crtLineasPresup.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtPrecioFac
        '
        Me.txtPrecioFac.Format = ""
        Me.txtPrecioFac.MultiLine = True
        Me.txtPrecioFac.Name = "txtPrecioFac"
        Me.txtPrecioFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.259R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.txtPrecioFac.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtPrecioFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrecioFac.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrecioFac.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrecioFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPrecioFac.Style.Font.Name = "Ebrima"
        Me.txtPrecioFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPrecioFac.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtPrecioFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecioFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecioFac.Value = "=precio"
        '
        'txtBonificacion
        '
        Me.txtBonificacion.Name = "txtBonificacion"
        Me.txtBonificacion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.592R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.txtBonificacion.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtBonificacion.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtBonificacion.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtBonificacion.Style.Font.Name = "Ebrima"
        Me.txtBonificacion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtBonificacion.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtBonificacion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtBonificacion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtBonificacion.StyleName = ""
        Me.txtBonificacion.Value = "=descuento"
        '
        'txtSubtotalLinea
        '
        Me.txtSubtotalLinea.Format = ""
        Me.txtSubtotalLinea.Name = "txtSubtotalLinea"
        Me.txtSubtotalLinea.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.311R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.txtSubtotalLinea.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtSubtotalLinea.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSubtotalLinea.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtSubtotalLinea.Style.Font.Name = "Ebrima"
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
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.347R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox20.Style.Font.Name = "Ebrima"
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
        Me.txtMagnitud.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.707R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.txtMagnitud.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtMagnitud.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMagnitud.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtMagnitud.Style.Font.Name = "Ebrima"
        Me.txtMagnitud.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMagnitud.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtMagnitud.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtMagnitud.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMagnitud.StyleName = ""
        Me.txtMagnitud.TextWrap = False
        Me.txtMagnitud.Value = "=vMagnitud"
        '
        'txtIva
        '
        Me.txtIva.Name = "txtIva"
        Me.txtIva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.065R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.txtIva.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtIva.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtIva.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtIva.Style.Font.Name = "Ebrima"
        Me.txtIva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIva.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtIva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIva.StyleName = ""
        Me.txtIva.Value = "=vTipoIvaLinea"
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.352R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox66.Style.Font.Bold = False
        Me.TextBox66.Style.Font.Name = "Ebrima"
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "Código"
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.346R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox67.Style.Font.Bold = False
        Me.TextBox67.Style.Font.Name = "Ebrima"
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.StyleName = ""
        Me.TextBox67.Value = "Cant."
        '
        'txtTitDescripcionFac
        '
        Me.txtTitDescripcionFac.Name = "txtTitDescripcionFac"
        Me.txtTitDescripcionFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.065R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.txtTitDescripcionFac.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitDescripcionFac.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtTitDescripcionFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitDescripcionFac.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitDescripcionFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitDescripcionFac.Style.Color = System.Drawing.Color.Black
        Me.txtTitDescripcionFac.Style.Font.Bold = False
        Me.txtTitDescripcionFac.Style.Font.Name = "Ebrima"
        Me.txtTitDescripcionFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTitDescripcionFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitDescripcionFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDescripcionFac.StyleName = ""
        Me.txtTitDescripcionFac.Value = "Producto / Servicio"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.6R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotal, Me.lblTotal, Me.TextBox10, Me.txtFormasPago, Me.txtPresupuestoValido, Me.txtObsIVA, Me.TextBox9, Me.txtTotalNeto, Me.txtTotalIva, Me.lblTotalIva, Me.lblTotalNeto, Me.txtLeyendaPie, Me.HtmlTextBox3, Me.HtmlTextBox1, Me.HtmlTextBox2})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.ReportFooterSection1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtTotal
        '
        Me.txtTotal.Format = ""
        Me.txtTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0R), Telerik.Reporting.Drawing.Unit.Cm(1.78R))
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.044R), Telerik.Reporting.Drawing.Unit.Cm(0.63R))
        Me.txtTotal.Style.BackgroundColor = System.Drawing.Color.Black
        Me.txtTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTotal.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.3R)
        Me.txtTotal.Style.Color = System.Drawing.Color.White
        Me.txtTotal.Style.Font.Bold = True
        Me.txtTotal.Style.Font.Name = "Ebrima"
        Me.txtTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTotal.Style.LineColor = System.Drawing.Color.Black
        Me.txtTotal.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotal.Value = "$999.999,99"
        '
        'lblTotal
        '
        Me.lblTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.59R), Telerik.Reporting.Drawing.Unit.Cm(1.78R))
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.41R), Telerik.Reporting.Drawing.Unit.Cm(0.63R))
        Me.lblTotal.Style.BackgroundColor = System.Drawing.Color.Black
        Me.lblTotal.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.3R)
        Me.lblTotal.Style.Color = System.Drawing.Color.White
        Me.lblTotal.Style.Font.Bold = True
        Me.lblTotal.Style.Font.Name = "Ebrima"
        Me.lblTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.lblTotal.Style.LineColor = System.Drawing.Color.Black
        Me.lblTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lblTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblTotal.Value = "TOTAL:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.264R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.43R))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Name = "Ebrima"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox10.Value = "Formas de Pago:"
        '
        'txtFormasPago
        '
        Me.txtFormasPago.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.264R))
        Me.txtFormasPago.Name = "txtFormasPago"
        Me.txtFormasPago.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.6R), Telerik.Reporting.Drawing.Unit.Cm(0.748R))
        Me.txtFormasPago.Style.Font.Name = "Ebrima"
        Me.txtFormasPago.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtFormasPago.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFormasPago.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtFormasPago.Value = ""
        '
        'txtPresupuestoValido
        '
        Me.txtPresupuestoValido.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.59R), Telerik.Reporting.Drawing.Unit.Cm(2.81R))
        Me.txtPresupuestoValido.Name = "txtPresupuestoValido"
        Me.txtPresupuestoValido.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.454R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPresupuestoValido.Style.Font.Bold = True
        Me.txtPresupuestoValido.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPresupuestoValido.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtPresupuestoValido.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPresupuestoValido.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPresupuestoValido.Value = "Presupuesto valido por 7 dias"
        '
        'txtObsIVA
        '
        Me.txtObsIVA.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.59R), Telerik.Reporting.Drawing.Unit.Cm(2.41R))
        Me.txtObsIVA.Name = "txtObsIVA"
        Me.txtObsIVA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.454R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtObsIVA.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtObsIVA.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.3R)
        Me.txtObsIVA.Style.Font.Bold = True
        Me.txtObsIVA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtObsIVA.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtObsIVA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtObsIVA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtObsIVA.Value = "I.V.A. incluido"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079R), Telerik.Reporting.Drawing.Unit.Cm(3.6R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.888R), Telerik.Reporting.Drawing.Unit.Cm(0.186R))
        Me.TextBox9.Style.BorderColor.Top = System.Drawing.Color.DimGray
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.Font.Italic = False
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.TextBox9.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox9.Value = ""
        '
        'txtTotalNeto
        '
        Me.txtTotalNeto.Format = ""
        Me.txtTotalNeto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.txtTotalNeto.Name = "txtTotalNeto"
        Me.txtTotalNeto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.044R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.txtTotalNeto.Style.BackgroundColor = System.Drawing.Color.Black
        Me.txtTotalNeto.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.3R)
        Me.txtTotalNeto.Style.Color = System.Drawing.Color.White
        Me.txtTotalNeto.Style.Font.Bold = True
        Me.txtTotalNeto.Style.Font.Name = "Ebrima"
        Me.txtTotalNeto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTotalNeto.Style.LineColor = System.Drawing.Color.Black
        Me.txtTotalNeto.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtTotalNeto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalNeto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalNeto.StyleName = ""
        Me.txtTotalNeto.Value = "$999.999,99"
        '
        'txtTotalIva
        '
        Me.txtTotalIva.Format = ""
        Me.txtTotalIva.KeepTogether = True
        Me.txtTotalIva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0R), Telerik.Reporting.Drawing.Unit.Cm(1.05R))
        Me.txtTotalIva.Name = "txtTotalIva"
        Me.txtTotalIva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.044R), Telerik.Reporting.Drawing.Unit.Cm(0.73R))
        Me.txtTotalIva.Style.BackgroundColor = System.Drawing.Color.Black
        Me.txtTotalIva.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.3R)
        Me.txtTotalIva.Style.Color = System.Drawing.Color.White
        Me.txtTotalIva.Style.Font.Bold = True
        Me.txtTotalIva.Style.Font.Name = "Ebrima"
        Me.txtTotalIva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTotalIva.Style.LineColor = System.Drawing.Color.Black
        Me.txtTotalIva.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtTotalIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalIva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalIva.StyleName = ""
        Me.txtTotalIva.Value = "$999.999,99"
        '
        'lblTotalIva
        '
        Me.lblTotalIva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.59R), Telerik.Reporting.Drawing.Unit.Cm(1.05R))
        Me.lblTotalIva.Name = "lblTotalIva"
        Me.lblTotalIva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.41R), Telerik.Reporting.Drawing.Unit.Cm(0.73R))
        Me.lblTotalIva.Style.BackgroundColor = System.Drawing.Color.Black
        Me.lblTotalIva.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.3R)
        Me.lblTotalIva.Style.Color = System.Drawing.Color.White
        Me.lblTotalIva.Style.Font.Bold = True
        Me.lblTotalIva.Style.Font.Name = "Ebrima"
        Me.lblTotalIva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.lblTotalIva.Style.LineColor = System.Drawing.Color.Black
        Me.lblTotalIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lblTotalIva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblTotalIva.Value = "I.V.A:"
        '
        'lblTotalNeto
        '
        Me.lblTotalNeto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.59R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblTotalNeto.Name = "lblTotalNeto"
        Me.lblTotalNeto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.41R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lblTotalNeto.Style.BackgroundColor = System.Drawing.Color.Black
        Me.lblTotalNeto.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.3R)
        Me.lblTotalNeto.Style.Color = System.Drawing.Color.White
        Me.lblTotalNeto.Style.Font.Bold = True
        Me.lblTotalNeto.Style.Font.Name = "Ebrima"
        Me.lblTotalNeto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.lblTotalNeto.Style.LineColor = System.Drawing.Color.Black
        Me.lblTotalNeto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lblTotalNeto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblTotalNeto.Value = "NETO:"
        '
        'txtLeyendaPie
        '
        Me.txtLeyendaPie.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(5.956R))
        Me.txtLeyendaPie.Name = "txtLeyendaPie"
        Me.txtLeyendaPie.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtLeyendaPie.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.txtLeyendaPie.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtLeyendaPie.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.txtLeyendaPie.Style.Color = System.Drawing.Color.Black
        Me.txtLeyendaPie.Style.Font.Name = "Ebrima"
        Me.txtLeyendaPie.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtLeyendaPie.Value = resources.GetString("txtLeyendaPie.Value")
        '
        'HtmlTextBox3
        '
        Me.HtmlTextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.401R), Telerik.Reporting.Drawing.Unit.Cm(3.906R))
        Me.HtmlTextBox3.Name = "HtmlTextBox3"
        Me.HtmlTextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.HtmlTextBox3.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.HtmlTextBox3.Style.Font.Name = "Ebrima"
        Me.HtmlTextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.HtmlTextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox3.Value = "<span style=""font-family: ebrima""><span style=""font-size: 9pt""><span style=""f" &
    "ont-size: 9pt""><strong>Validez del presupuesto:</strong> {Parameters.ValidezPres" &
    "upuesto.Value}</span></span></span>"
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.399R), Telerik.Reporting.Drawing.Unit.Cm(4.856R))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.202R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.HtmlTextBox1.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.HtmlTextBox1.Style.Font.Bold = False
        Me.HtmlTextBox1.Style.Font.Name = "Ebrima"
        Me.HtmlTextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.HtmlTextBox1.Value = "<span style=""font-family: calibri""><strong>Obs:</strong> {Parameters.Observacion" &
    "es.Value}</span>"
        '
        'HtmlTextBox2
        '
        Me.HtmlTextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.001R), Telerik.Reporting.Drawing.Unit.Cm(3.906R))
        Me.HtmlTextBox2.Name = "HtmlTextBox2"
        Me.HtmlTextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.HtmlTextBox2.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.HtmlTextBox2.Style.Font.Name = "Ebrima"
        Me.HtmlTextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.HtmlTextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox2.Value = "<strong>- &nbsp;{Parameters.ObsIVA.Value}</strong>"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.6R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.picTelefono, Me.txtTelefono, Me.txtDocumento, Me.txtLuegarFecha, Me.txtCliente, Me.tbxAsunto, Me.picLogoEmpresa, Me.txtDomicilio, Me.TextBox1, Me.txtDireccion, Me.txtLocalidad, Me.txtNroPresupuesto, Me.PictureBox2, Me.txtCUITEmpresa, Me.txtUsuario})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.833R))
        Me.PictureBox1.MimeType = "image/png"
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.PictureBox1.Style.BackgroundImage.MimeType = "image/png"
        Me.PictureBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.PictureBox1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.PictureBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.05R)
        Me.PictureBox1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.PictureBox1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.PictureBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.PictureBox1.Value = resources.GetObject("PictureBox1.Value")
        '
        'picTelefono
        '
        Me.picTelefono.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.393R))
        Me.picTelefono.MimeType = "image/png"
        Me.picTelefono.Name = "picTelefono"
        Me.picTelefono.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.picTelefono.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.picTelefono.Style.BackgroundImage.MimeType = "image/png"
        Me.picTelefono.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.picTelefono.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.picTelefono.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.picTelefono.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.picTelefono.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.picTelefono.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.picTelefono.Value = resources.GetObject("picTelefono.Value")
        '
        'txtTelefono
        '
        Me.txtTelefono.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(1.363R))
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtTelefono.Style.Font.Name = "Calibri"
        Me.txtTelefono.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTelefono.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtTelefono.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTelefono.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelefono.Value = ""
        '
        'txtDocumento
        '
        Me.txtDocumento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtDocumento.Name = "txtDocumento"
        Me.txtDocumento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.938R), Telerik.Reporting.Drawing.Unit.Cm(0.85R))
        Me.txtDocumento.Style.BackgroundColor = System.Drawing.Color.Black
        Me.txtDocumento.Style.Color = System.Drawing.Color.White
        Me.txtDocumento.Style.Font.Bold = True
        Me.txtDocumento.Style.Font.Name = "Calibri"
        Me.txtDocumento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.txtDocumento.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtDocumento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDocumento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDocumento.Value = ""
        '
        'txtLuegarFecha
        '
        Me.txtLuegarFecha.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.521R), Telerik.Reporting.Drawing.Unit.Cm(3.163R))
        Me.txtLuegarFecha.Name = "txtLuegarFecha"
        Me.txtLuegarFecha.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.523R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtLuegarFecha.Style.Font.Name = "Calibri"
        Me.txtLuegarFecha.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtLuegarFecha.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtLuegarFecha.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLuegarFecha.Value = ""
        '
        'txtCliente
        '
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(4.005R))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtCliente.Style.Font.Bold = True
        Me.txtCliente.Style.Font.Name = "Ebrima"
        Me.txtCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCliente.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCliente.Value = "Sres. Colegio Horizonte Sur"
        '
        'tbxAsunto
        '
        Me.tbxAsunto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(4.405R))
        Me.tbxAsunto.Name = "tbxAsunto"
        Me.tbxAsunto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.tbxAsunto.Style.Font.Bold = False
        Me.tbxAsunto.Style.Font.Name = "Calibri"
        Me.tbxAsunto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tbxAsunto.Style.Font.Strikeout = False
        Me.tbxAsunto.Style.Font.Underline = False
        Me.tbxAsunto.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.tbxAsunto.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.tbxAsunto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxAsunto.Value = "Atento a lo solicitado adjunto presupuesto."
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.02R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Visible = True
        '
        'txtDomicilio
        '
        Me.txtDomicilio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(5.004R))
        Me.txtDomicilio.Name = "txtDomicilio"
        Me.txtDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.044R), Telerik.Reporting.Drawing.Unit.Cm(0.859R))
        Me.txtDomicilio.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtDomicilio.Style.Font.Name = "Ebrima"
        Me.txtDomicilio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtDomicilio.Value = "<span style=""font-family: calibri""><strong>Domicilio:</strong> {Parameters.Domic" &
    "ilioCli.Value}</span>"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(6.104R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.044R), Telerik.Reporting.Drawing.Unit.Cm(0.195R))
        Me.TextBox1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox1.Style.Color = System.Drawing.Color.DarkGray
        Me.TextBox1.Style.Font.Name = "Calibri"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = ""
        '
        'txtDireccion
        '
        Me.txtDireccion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(1.763R))
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtDireccion.Style.Font.Name = "Calibri"
        Me.txtDireccion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtDireccion.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtDireccion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDireccion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDireccion.Value = ""
        '
        'txtLocalidad
        '
        Me.txtLocalidad.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(2.063R))
        Me.txtLocalidad.Name = "txtLocalidad"
        Me.txtLocalidad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtLocalidad.Style.Font.Name = "Calibri"
        Me.txtLocalidad.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtLocalidad.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtLocalidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtLocalidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLocalidad.Value = ""
        '
        'txtNroPresupuesto
        '
        Me.txtNroPresupuesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.8R), Telerik.Reporting.Drawing.Unit.Cm(1.505R))
        Me.txtNroPresupuesto.Name = "txtNroPresupuesto"
        Me.txtNroPresupuesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.938R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtNroPresupuesto.Style.Font.Name = "Calibri"
        Me.txtNroPresupuesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNroPresupuesto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtNroPresupuesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtNroPresupuesto.Value = ""
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.013R))
        Me.PictureBox2.MimeType = "image/png"
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.PictureBox2.Style.BackgroundImage.MimeType = "image/png"
        Me.PictureBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.PictureBox2.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.PictureBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.PictureBox2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.PictureBox2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.PictureBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.PictureBox2.Value = resources.GetObject("PictureBox2.Value")
        '
        'txtCUITEmpresa
        '
        Me.txtCUITEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.963R))
        Me.txtCUITEmpresa.Name = "txtCUITEmpresa"
        Me.txtCUITEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtCUITEmpresa.Style.Font.Name = "Calibri"
        Me.txtCUITEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCUITEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtCUITEmpresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCUITEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCUITEmpresa.Value = ""
        '
        'txtUsuario
        '
        Me.txtUsuario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.644R), Telerik.Reporting.Drawing.Unit.Cm(3.663R))
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtUsuario.Style.Font.Name = "Calibri"
        Me.txtUsuario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtUsuario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtUsuario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtUsuario.Value = ""
        '
        'rptPresupuestoSimpleClimaNuevo
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "subReportePresupuestoBrivilix"
        Me.PageSettings.ColumnCount = 1
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        ReportParameter4.AutoRefresh = True
        ReportParameter4.Name = "parMostrarDetalle"
        ReportParameter4.Text = "Mostrar detalle de productos"
        ReportParameter4.Type = Telerik.Reporting.ReportParameterType.[String]
        ReportParameter4.Value = "false"
        ReportParameter4.Visible = True
        ReportParameter3.AutoRefresh = True
        ReportParameter3.Name = "parMostrarPrecios"
        ReportParameter3.Text = "Mostrar Precios"
        ReportParameter3.Type = Telerik.Reporting.ReportParameterType.[String]
        ReportParameter3.Value = "True"
        ReportParameter3.Visible = True
        ReportParameter1.Name = "DomicilioCli"
        ReportParameter2.Name = "ValidezPresupuesto"
        ReportParameter5.Name = "ObsIVA"
        ReportParameter6.Name = "Observaciones"
        ReportParameter7.Name = "Pie"
        Me.ReportParameters.Add(ReportParameter4)
        Me.ReportParameters.Add(ReportParameter3)
        Me.ReportParameters.Add(ReportParameter1)
        Me.ReportParameters.Add(ReportParameter2)
        Me.ReportParameters.Add(ReportParameter5)
        Me.ReportParameters.Add(ReportParameter6)
        Me.ReportParameters.Add(ReportParameter7)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents lblTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents txtFormasPago As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtPresupuestoValido As Telerik.Reporting.TextBox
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
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents txtBonificacion As Telerik.Reporting.TextBox
    Friend WithEvents txtSubtotalLinea As Telerik.Reporting.TextBox
    Friend WithEvents txtTitBonificacion As Telerik.Reporting.TextBox
    Friend WithEvents txtTitSubtotal As Telerik.Reporting.TextBox
    Friend WithEvents txtMagnitud As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents txtIva As Telerik.Reporting.TextBox
    Friend WithEvents txtTitIVA As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalNeto As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalIva As Telerik.Reporting.TextBox
    Friend WithEvents lblTotalIva As Telerik.Reporting.TextBox
    Friend WithEvents lblTotalNeto As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents picTelefono As Telerik.Reporting.PictureBox
    Friend WithEvents txtTelefono As Telerik.Reporting.TextBox
    Friend WithEvents txtDocumento As Telerik.Reporting.TextBox
    Friend WithEvents txtLuegarFecha As Telerik.Reporting.TextBox
    Friend WithEvents txtCliente As Telerik.Reporting.TextBox
    Friend WithEvents tbxAsunto As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtDomicilio As Telerik.Reporting.HtmlTextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtDireccion As Telerik.Reporting.TextBox
    Friend WithEvents txtLocalidad As Telerik.Reporting.TextBox
    Friend WithEvents txtNroPresupuesto As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    Friend WithEvents txtCUITEmpresa As Telerik.Reporting.TextBox
    Friend WithEvents txtUsuario As Telerik.Reporting.TextBox
    Friend WithEvents txtLeyendaPie As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox3 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox2 As Telerik.Reporting.HtmlTextBox

End Class
