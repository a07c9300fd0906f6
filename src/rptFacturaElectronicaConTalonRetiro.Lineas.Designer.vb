Partial Class rptFacturaElectronicaConTalonRetiro
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart3()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'txtTitCondicionVenta
        '
        Me.txtTitCondicionVenta.Name = "txtTitCondicionVenta"
        Me.txtTitCondicionVenta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtTitCondicionVenta.Style.Font.Bold = True
        Me.txtTitCondicionVenta.Style.Font.Italic = False
        Me.txtTitCondicionVenta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitCondicionVenta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTitCondicionVenta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtTitCondicionVenta.Value = "Cond. Vta:"
        '
        'txtCondicionVenta
        '
        Me.txtCondicionVenta.CanGrow = False
        Me.txtCondicionVenta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(1.311R))
        Me.txtCondicionVenta.Name = "txtCondicionVenta"
        Me.txtCondicionVenta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.675R))
        Me.txtCondicionVenta.Style.Font.Bold = False
        Me.txtCondicionVenta.Style.Font.Italic = False
        Me.txtCondicionVenta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCondicionVenta.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.029R)
        Me.txtCondicionVenta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCondicionVenta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCondicionVenta.Value = "(Cond. Venta)"
        '
        'lblVendedor
        '
        Me.lblVendedor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.16R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.lblVendedor.Name = "lblVendedor"
        Me.lblVendedor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.438R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.lblVendedor.Style.Font.Bold = True
        Me.lblVendedor.Style.Font.Italic = False
        Me.lblVendedor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.lblVendedor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblVendedor.Value = "Vendedor:"
        '
        'txtNombreVendedor
        '
        Me.txtNombreVendedor.CanGrow = False
        Me.txtNombreVendedor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.599R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.txtNombreVendedor.Name = "txtNombreVendedor"
        Me.txtNombreVendedor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtNombreVendedor.Style.Font.Bold = False
        Me.txtNombreVendedor.Style.Font.Italic = False
        Me.txtNombreVendedor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNombreVendedor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNombreVendedor.Value = "Nombre Vendedor"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(3.9R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.crtLineasFacA, Me.crtLineasFac, Me.crtLineasNueva})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'crtLineasFacA
        '
        Me.crtLineasFacA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.029R)))
        Me.crtLineasFacA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.787R)))
        Me.crtLineasFacA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.11R)))
        Me.crtLineasFacA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.999R)))
        Me.crtLineasFacA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.976R)))
        Me.crtLineasFacA.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.499R)))
        Me.crtLineasFacA.Body.SetCellContent(0, 1, Me.txtPrecioFacA)
        Me.crtLineasFacA.Body.SetCellContent(0, 2, Me.txtBonificacionFacA)
        Me.crtLineasFacA.Body.SetCellContent(0, 0, Me.TextBox11)
        Me.crtLineasFacA.Body.SetCellContent(0, 4, Me.TextBox74)
        Me.crtLineasFacA.Body.SetCellContent(0, 3, Me.TextBox76)
        tableGroup2.Filters.Add(New Telerik.Reporting.Filter("=mostrarCantBultos", Telerik.Reporting.FilterOperator.Equal, "=True"))
        tableGroup2.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarCantBultos"))
        tableGroup2.Name = "MostrarCantBultos"
        tableGroup2.ReportItem = Me.txtTitBultosA
        tableGroup3.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        tableGroup3.Name = "ColumnGroup"
        tableGroup3.ReportItem = Me.TextBox18
        tableGroup1.ChildGroups.Add(tableGroup2)
        tableGroup1.ChildGroups.Add(tableGroup3)
        tableGroup1.Name = "Group8"
        tableGroup5.Name = "Group5"
        tableGroup5.ReportItem = Me.txtTitBonificacionFacA
        tableGroup6.Name = "group16"
        tableGroup6.ReportItem = Me.TextBox75
        tableGroup7.Name = "group5"
        tableGroup7.ReportItem = Me.TextBox73
        tableGroup4.ChildGroups.Add(tableGroup5)
        tableGroup4.Filters.Add(New Telerik.Reporting.Filter("=mostrarBonificacion", Telerik.Reporting.FilterOperator.Equal, "=True"))
        tableGroup4.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarBonificacion"))
        tableGroup4.Name = "mostrarBonificacion"
        tableGroup4.Sortings.Add(New Telerik.Reporting.Sorting("=mostrarBonificacion", Telerik.Reporting.SortDirection.Asc))
        Me.crtLineasFacA.ColumnGroups.Add(tableGroup1)
        Me.crtLineasFacA.ColumnGroups.Add(tableGroup4)
        Me.crtLineasFacA.ColumnGroups.Add(tableGroup6)
        Me.crtLineasFacA.ColumnGroups.Add(tableGroup7)
        Me.crtLineasFacA.Corner.SetCellContent(0, 0, Me.TextBox13)
        Me.crtLineasFacA.Corner.SetCellContent(0, 2, Me.TextBox23)
        Me.crtLineasFacA.Corner.SetCellContent(0, 1, Me.txtTitDescripcionFacA)
        Me.crtLineasFacA.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox13, Me.txtTitDescripcionFacA, Me.TextBox23, Me.TextBox11, Me.txtPrecioFacA, Me.txtBonificacionFacA, Me.TextBox76, Me.TextBox74, Me.txtTitBultosA, Me.TextBox18, Me.txtTitBonificacionFacA, Me.TextBox75, Me.TextBox73, Me.txtCodigoFacA, Me.txtDescripcionFacA, Me.txtCantidadFacA})
        Me.crtLineasFacA.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.199R))
        Me.crtLineasFacA.Name = "crtLineasFacA"
        tableGroup9.Name = "Group3"
        tableGroup8.ChildGroups.Add(tableGroup9)
        tableGroup8.Name = "Group1"
        tableGroup8.ReportItem = Me.txtCantidadFacA
        tableGroup10.ChildGroups.Add(tableGroup8)
        tableGroup10.Name = "Group2"
        tableGroup10.ReportItem = Me.txtDescripcionFacA
        tableGroup11.ChildGroups.Add(tableGroup10)
        tableGroup11.Groupings.Add(New Telerik.Reporting.Grouping("=ix"))
        tableGroup11.Name = "RowGroup"
        tableGroup11.ReportItem = Me.txtCodigoFacA
        Me.crtLineasFacA.RowGroups.Add(tableGroup11)
        Me.crtLineasFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.888R), Telerik.Reporting.Drawing.Unit.Cm(1.098R))
        '
        'txtPrecioFacA
        '
        Me.txtPrecioFacA.Format = "{0:C2}"
        Me.txtPrecioFacA.Multiline = True
        Me.txtPrecioFacA.Name = "txtPrecioFacA"
        Me.txtPrecioFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.787R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtPrecioFacA.Style.Font.Name = "Arial Narrow"
        Me.txtPrecioFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPrecioFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecioFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecioFacA.Value = "=cdbl(precio) + interes"
        '
        'txtBonificacionFacA
        '
        Me.txtBonificacionFacA.Format = "{0:C2}"
        Me.txtBonificacionFacA.Multiline = True
        Me.txtBonificacionFacA.Name = "txtBonificacionFacA"
        Me.txtBonificacionFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.11R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtBonificacionFacA.Style.Font.Name = "Arial Narrow"
        Me.txtBonificacionFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtBonificacionFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtBonificacionFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtBonificacionFacA.StyleName = ""
        Me.txtBonificacionFacA.Value = "=bonificacion"
        '
        'TextBox11
        '
        Me.TextBox11.Format = "{0:N2}"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.029R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox11.Style.Font.Name = "Arial Narrow"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "=cant_bultos"
        '
        'TextBox74
        '
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.976R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox74.Style.Font.Name = "Arial Narrow"
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox74.StyleName = ""
        Me.TextBox74.Value = "=vIva"
        '
        'TextBox76
        '
        Me.TextBox76.Format = "{0:C2}"
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.999R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox76.Style.Font.Name = "Arial Narrow"
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox76.StyleName = ""
        Me.TextBox76.Value = "=cdbl(subtotal)"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.285R), Telerik.Reporting.Drawing.Unit.Cm(0.599R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Name = "Arial Narrow"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "Código"
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.029R), Telerik.Reporting.Drawing.Unit.Cm(0.599R))
        Me.TextBox23.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox23.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Name = "Arial Narrow"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.StyleName = ""
        Me.TextBox23.Value = "Cant."
        '
        'txtTitDescripcionFacA
        '
        Me.txtTitDescripcionFacA.Name = "txtTitDescripcionFacA"
        Me.txtTitDescripcionFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.673R), Telerik.Reporting.Drawing.Unit.Cm(0.599R))
        Me.txtTitDescripcionFacA.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitDescripcionFacA.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTitDescripcionFacA.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTitDescripcionFacA.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitDescripcionFacA.Style.Font.Bold = True
        Me.txtTitDescripcionFacA.Style.Font.Name = "Arial Narrow"
        Me.txtTitDescripcionFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitDescripcionFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitDescripcionFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDescripcionFacA.StyleName = ""
        Me.txtTitDescripcionFacA.Value = "Producto / Servicio"
        '
        'crtLineasFac
        '
        Me.crtLineasFac.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.029R)))
        Me.crtLineasFac.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.474R)))
        Me.crtLineasFac.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.093R)))
        Me.crtLineasFac.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.525R)))
        Me.crtLineasFac.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.499R)))
        Me.crtLineasFac.Body.SetCellContent(0, 1, Me.txtPrecioFac)
        Me.crtLineasFac.Body.SetCellContent(0, 2, Me.txtBonificacionFac)
        Me.crtLineasFac.Body.SetCellContent(0, 3, Me.txtSubtotalFac)
        Me.crtLineasFac.Body.SetCellContent(0, 0, Me.TextBox20)
        tableGroup15.Filters.Add(New Telerik.Reporting.Filter("=mostrarCantBultos", Telerik.Reporting.FilterOperator.Equal, "=True"))
        tableGroup15.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarCantBultos"))
        tableGroup15.Name = "mostrarBultosCant"
        tableGroup15.ReportItem = Me.txtTitBultos
        tableGroup16.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        tableGroup16.Name = "ColumnGroup"
        tableGroup16.ReportItem = Me.TextBox61
        tableGroup14.ChildGroups.Add(tableGroup15)
        tableGroup14.ChildGroups.Add(tableGroup16)
        tableGroup14.Name = "Group6"
        tableGroup18.Name = "Group4"
        tableGroup18.ReportItem = Me.txtTitBonificacionFac
        tableGroup17.ChildGroups.Add(tableGroup18)
        tableGroup17.Filters.Add(New Telerik.Reporting.Filter("=mostrarBonificacion", Telerik.Reporting.FilterOperator.Equal, "=True"))
        tableGroup17.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarBonificacion"))
        tableGroup17.Name = "mostrarBonificacionA"
        tableGroup17.Sortings.Add(New Telerik.Reporting.Sorting("=mostrarBonificacion", Telerik.Reporting.SortDirection.Asc))
        tableGroup20.Name = "Group5"
        tableGroup20.ReportItem = Me.TextBox63
        tableGroup19.ChildGroups.Add(tableGroup20)
        tableGroup19.Name = "Group8"
        Me.crtLineasFac.ColumnGroups.Add(tableGroup14)
        Me.crtLineasFac.ColumnGroups.Add(tableGroup17)
        Me.crtLineasFac.ColumnGroups.Add(tableGroup19)
        Me.crtLineasFac.Corner.SetCellContent(0, 0, Me.TextBox66)
        Me.crtLineasFac.Corner.SetCellContent(0, 2, Me.TextBox67)
        Me.crtLineasFac.Corner.SetCellContent(0, 1, Me.txtTitDescripcionFac)
        Me.crtLineasFac.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox66, Me.txtTitDescripcionFac, Me.TextBox67, Me.TextBox20, Me.txtPrecioFac, Me.txtBonificacionFac, Me.txtSubtotalFac, Me.txtTitBultos, Me.TextBox61, Me.txtTitBonificacionFac, Me.TextBox63, Me.txtCodigoFac, Me.txtDescripcionFac, Me.txtCantidadFac})
        Me.crtLineasFac.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.crtLineasFac.Name = "crtLineasFac"
        tableGroup22.Name = "Group3"
        tableGroup21.ChildGroups.Add(tableGroup22)
        tableGroup21.Name = "Group1"
        tableGroup21.ReportItem = Me.txtCantidadFac
        tableGroup23.ChildGroups.Add(tableGroup21)
        tableGroup23.Name = "Group2"
        tableGroup23.ReportItem = Me.txtDescripcionFac
        tableGroup24.ChildGroups.Add(tableGroup23)
        tableGroup24.Groupings.Add(New Telerik.Reporting.Grouping("=ix"))
        tableGroup24.Name = "RowGroup"
        tableGroup24.ReportItem = Me.txtCodigoFac
        Me.crtLineasFac.RowGroups.Add(tableGroup24)
        Me.crtLineasFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.88R), Telerik.Reporting.Drawing.Unit.Cm(1.098R))
        Me.crtLineasFac.Style.Font.Name = "Arial Narrow"
        '
        'txtPrecioFac
        '
        Me.txtPrecioFac.Format = "{0:C2}"
        Me.txtPrecioFac.Multiline = True
        Me.txtPrecioFac.Name = "txtPrecioFac"
        Me.txtPrecioFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.474R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtPrecioFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPrecioFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecioFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecioFac.Value = "=Cdbl(precio) + interes"
        '
        'txtBonificacionFac
        '
        Me.txtBonificacionFac.Format = "{0:C2}"
        Me.txtBonificacionFac.Multiline = True
        Me.txtBonificacionFac.Name = "txtBonificacionFac"
        Me.txtBonificacionFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.093R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtBonificacionFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtBonificacionFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtBonificacionFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtBonificacionFac.StyleName = ""
        Me.txtBonificacionFac.Value = "=bonificacion"
        '
        'txtSubtotalFac
        '
        Me.txtSubtotalFac.Format = "{0:C2}"
        Me.txtSubtotalFac.Multiline = True
        Me.txtSubtotalFac.Name = "txtSubtotalFac"
        Me.txtSubtotalFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.525R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtSubtotalFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSubtotalFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubtotalFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotalFac.StyleName = ""
        Me.txtSubtotalFac.Value = "=cdbl(subtotal)"
        '
        'TextBox20
        '
        Me.TextBox20.Format = "{0:N2}"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.029R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = "=cant_bultos"
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.896R), Telerik.Reporting.Drawing.Unit.Cm(0.599R))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox66.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox66.Style.Font.Bold = True
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "Código"
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.277R), Telerik.Reporting.Drawing.Unit.Cm(0.599R))
        Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox67.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox67.Style.Font.Bold = True
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.StyleName = ""
        Me.TextBox67.Value = "Cantidad"
        '
        'txtTitDescripcionFac
        '
        Me.txtTitDescripcionFac.Name = "txtTitDescripcionFac"
        Me.txtTitDescripcionFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.586R), Telerik.Reporting.Drawing.Unit.Cm(0.599R))
        Me.txtTitDescripcionFac.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitDescripcionFac.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTitDescripcionFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTitDescripcionFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitDescripcionFac.Style.Font.Bold = True
        Me.txtTitDescripcionFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitDescripcionFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitDescripcionFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDescripcionFac.StyleName = ""
        Me.txtTitDescripcionFac.Value = "Producto / Servicio"
        '
        'crtLineasNueva
        '
        Me.crtLineasNueva.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.029R)))
        Me.crtLineasNueva.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.787R)))
        Me.crtLineasNueva.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.761R)))
        Me.crtLineasNueva.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.999R)))
        Me.crtLineasNueva.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.976R)))
        Me.crtLineasNueva.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.999R)))
        Me.crtLineasNueva.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.499R)))
        Me.crtLineasNueva.Body.SetCellContent(0, 5, Me.txtSubtotIvaNueva)
        Me.crtLineasNueva.Body.SetCellContent(0, 0, Me.TextBox62)
        Me.crtLineasNueva.Body.SetCellContent(0, 1, Me.TextBox25)
        Me.crtLineasNueva.Body.SetCellContent(0, 4, Me.TextBox42)
        Me.crtLineasNueva.Body.SetCellContent(0, 3, Me.TextBox65)
        Me.crtLineasNueva.Body.SetCellContent(0, 2, Me.TextBox33)
        tableGroup27.Filters.Add(New Telerik.Reporting.Filter("=mostrarCantBultos", Telerik.Reporting.FilterOperator.Equal, "=True"))
        tableGroup27.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarCantBultos"))
        tableGroup27.Name = "mostrarColBultos"
        tableGroup27.ReportItem = Me.TextBox60
        tableGroup28.Name = "group2"
        tableGroup28.ReportItem = Me.TextBox3
        tableGroup30.Filters.Add(New Telerik.Reporting.Filter("=mostrarBonificacion", Telerik.Reporting.FilterOperator.Equal, "=True"))
        tableGroup30.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarBonificacion"))
        tableGroup30.Name = "mostrarBonificacion"
        tableGroup30.ReportItem = Me.txtTitBonifFac
        tableGroup30.Sortings.Add(New Telerik.Reporting.Sorting("=mostrarBonificacion", Telerik.Reporting.SortDirection.Asc))
        tableGroup31.Name = "group8"
        tableGroup31.ReportItem = Me.TextBox64
        tableGroup29.Name = "group3"
        tableGroup29.ReportItem = Me.TextBox34
        tableGroup32.Filters.Add(New Telerik.Reporting.Filter("=soloIvaGravado", Telerik.Reporting.FilterOperator.Equal, "=True"))
        tableGroup32.Groupings.Add(New Telerik.Reporting.Grouping("=soloIvaGravado"))
        tableGroup32.Name = "soloIvaGravado"
        tableGroup32.ReportItem = Me.txtSubtotIvaFacANueva
        tableGroup32.Sortings.Add(New Telerik.Reporting.Sorting("=soloIvaGravado", Telerik.Reporting.SortDirection.Asc))
        Me.crtLineasNueva.ColumnGroups.Add(tableGroup27)
        Me.crtLineasNueva.ColumnGroups.Add(tableGroup28)
        Me.crtLineasNueva.ColumnGroups.Add(tableGroup30)
        Me.crtLineasNueva.ColumnGroups.Add(tableGroup31)
        Me.crtLineasNueva.ColumnGroups.Add(tableGroup29)
        Me.crtLineasNueva.ColumnGroups.Add(tableGroup32)
        Me.crtLineasNueva.Corner.SetCellContent(0, 0, Me.TextBox26)
        Me.crtLineasNueva.Corner.SetCellContent(0, 1, Me.txtTitDescripcionFacANueva)
        Me.crtLineasNueva.Corner.SetCellContent(0, 2, Me.TextBox31)
        Me.crtLineasNueva.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox26, Me.txtTitDescripcionFacANueva, Me.TextBox31, Me.TextBox62, Me.TextBox25, Me.TextBox33, Me.TextBox65, Me.TextBox42, Me.txtSubtotIvaNueva, Me.TextBox60, Me.TextBox3, Me.txtTitBonifFac, Me.TextBox64, Me.TextBox34, Me.txtSubtotIvaFacANueva, Me.TextBox27, Me.txtDescripcionFacANueva, Me.TextBox30})
        Me.crtLineasNueva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.052R), Telerik.Reporting.Drawing.Unit.Cm(2.799R))
        Me.crtLineasNueva.Name = "crtLineasNueva"
        tableGroup34.Name = "group1"
        tableGroup34.ReportItem = Me.TextBox30
        tableGroup33.ChildGroups.Add(tableGroup34)
        tableGroup33.Name = "group"
        tableGroup33.ReportItem = Me.txtDescripcionFacANueva
        tableGroup35.ChildGroups.Add(tableGroup33)
        tableGroup35.Groupings.Add(New Telerik.Reporting.Grouping("=ix"))
        tableGroup35.Name = "RowGroup"
        tableGroup35.ReportItem = Me.TextBox27
        Me.crtLineasNueva.RowGroups.Add(tableGroup35)
        Me.crtLineasNueva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.854R), Telerik.Reporting.Drawing.Unit.Cm(1.098R))
        Me.crtLineasNueva.Style.Font.Name = "Arial Narrow"
        '
        'txtSubtotIvaNueva
        '
        Me.txtSubtotIvaNueva.Format = "{0:C2}"
        Me.txtSubtotIvaNueva.Name = "txtSubtotIvaNueva"
        Me.txtSubtotIvaNueva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.999R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtSubtotIvaNueva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSubtotIvaNueva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubtotIvaNueva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotIvaNueva.StyleName = ""
        Me.txtSubtotIvaNueva.Value = "=cdbl(vSubtotalIvaGravado)"
        '
        'TextBox62
        '
        Me.TextBox62.Format = "{0:N2}"
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.029R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.StyleName = ""
        Me.TextBox62.Value = "=cant_bultos"
        '
        'TextBox25
        '
        Me.TextBox25.Format = "{0:C2}"
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.787R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox25.Value = "=cdbl(precio) + interes"
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.976R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.StyleName = ""
        Me.TextBox42.Value = "=vIva"
        '
        'TextBox65
        '
        Me.TextBox65.Format = "{0:C2}"
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.999R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.StyleName = ""
        Me.TextBox65.Value = "=cdbl(subtotal)"
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.761R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.StyleName = ""
        Me.TextBox33.Value = "=bonificacion"
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.285R), Telerik.Reporting.Drawing.Unit.Cm(0.599R))
        Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "Código"
        '
        'txtTitDescripcionFacANueva
        '
        Me.txtTitDescripcionFacANueva.Name = "txtTitDescripcionFacANueva"
        Me.txtTitDescripcionFacANueva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.839R), Telerik.Reporting.Drawing.Unit.Cm(0.599R))
        Me.txtTitDescripcionFacANueva.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitDescripcionFacANueva.Style.Font.Bold = True
        Me.txtTitDescripcionFacANueva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitDescripcionFacANueva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitDescripcionFacANueva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDescripcionFacANueva.StyleName = ""
        Me.txtTitDescripcionFacANueva.Value = "Producto / Servicio"
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.179R), Telerik.Reporting.Drawing.Unit.Cm(0.599R))
        Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox31.Style.Font.Bold = True
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.StyleName = ""
        Me.TextBox31.Value = "Cant."
        '
        'txtLeyendaVencimiento
        '
        Me.txtLeyendaVencimiento.CanGrow = True
        Me.txtLeyendaVencimiento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.14R), Telerik.Reporting.Drawing.Unit.Cm(0.05R))
        Me.txtLeyendaVencimiento.Name = "txtLeyendaVencimiento"
        Me.txtLeyendaVencimiento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.557R), Telerik.Reporting.Drawing.Unit.Cm(0.399R))
        Me.txtLeyendaVencimiento.Style.Font.Bold = False
        Me.txtLeyendaVencimiento.Style.Font.Italic = False
        Me.txtLeyendaVencimiento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtLeyendaVencimiento.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtLeyendaVencimiento.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtLeyendaVencimiento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtLeyendaVencimiento.Value = ""
        '
        'txtPieFactura
        '
        Me.txtPieFactura.CanGrow = False
        Me.txtPieFactura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.182R), Telerik.Reporting.Drawing.Unit.Cm(0.449R))
        Me.txtPieFactura.Name = "txtPieFactura"
        Me.txtPieFactura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.515R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtPieFactura.Style.Font.Bold = False
        Me.txtPieFactura.Style.Font.Italic = False
    End Sub
End Class
