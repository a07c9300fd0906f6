Partial Class rptFacturaElectronica
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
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
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'txtCliTel
        '
        Me.txtCliTel.Name = "txtCliTel"
        Me.txtCliTel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8979999999999997R), Telerik.Reporting.Drawing.Unit.Cm(0.698R))
        Me.txtCliTel.Style.Font.Bold = False
        Me.txtCliTel.Style.Font.Italic = False
        Me.txtCliTel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCliTel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCliTel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtCliTel.Value = "00000000000"
        '
        'txtTitCondicionVenta
        '
        Me.txtTitCondicionVenta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(1.3099999999999998R))
        Me.txtTitCondicionVenta.Name = "txtTitCondicionVenta"
        Me.txtTitCondicionVenta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.298R))
        Me.txtTitCondicionVenta.Style.Font.Bold = True
        Me.txtTitCondicionVenta.Style.Font.Italic = False
        Me.txtTitCondicionVenta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitCondicionVenta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTitCondicionVenta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitCondicionVenta.Value = "Cond. Vta:"
        '
        'txtCondicionVenta
        '
        Me.txtCondicionVenta.CanGrow = False
        Me.txtCondicionVenta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(1.3099999999999998R))
        Me.txtCondicionVenta.Name = "txtCondicionVenta"
        Me.txtCondicionVenta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.199R), Telerik.Reporting.Drawing.Unit.Cm(0.6739999999999999R))
        Me.txtCondicionVenta.Style.Font.Bold = False
        Me.txtCondicionVenta.Style.Font.Italic = False
        Me.txtCondicionVenta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCondicionVenta.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.027999999999999997R)
        Me.txtCondicionVenta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCondicionVenta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtCondicionVenta.Value = "(Cond. Venta)"
        '
        'lblVendedor
        '
        Me.lblVendedor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.15899999999999997R), Telerik.Reporting.Drawing.Unit.Cm(0.8979999999999999R))
        Me.lblVendedor.Name = "lblVendedor"
        Me.lblVendedor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4369999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.298R))
        Me.lblVendedor.Style.Font.Bold = True
        Me.lblVendedor.Style.Font.Italic = False
        Me.lblVendedor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.lblVendedor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblVendedor.Value = "Vendedor:"
        '
        'txtNombreVendedor
        '
        Me.txtNombreVendedor.CanGrow = False
        Me.txtNombreVendedor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5979999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.8979999999999999R))
        Me.txtNombreVendedor.Name = "txtNombreVendedor"
        Me.txtNombreVendedor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0.298R))
        Me.txtNombreVendedor.Style.Font.Bold = False
        Me.txtNombreVendedor.Style.Font.Italic = False
        Me.txtNombreVendedor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNombreVendedor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNombreVendedor.Value = "Nombre Vendedor"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(8.197999999999999R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.crtLineasFacA, Me.crtLineasFac, Me.crtLineasNueva})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'crtLineasFacA
        '
        Me.crtLineasFacA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0279999999999998R)))
        Me.crtLineasFacA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.7859999999999998R)))
        Me.crtLineasFacA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1099999999999999R)))
        Me.crtLineasFacA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.998R)))
        Me.crtLineasFacA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.975R)))
        Me.crtLineasFacA.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.499R)))
        Me.crtLineasFacA.Body.SetCellContent(0, 1, Me.txtPrecioFacA)
        Me.crtLineasFacA.Body.SetCellContent(0, 2, Me.txtBonificacionFacA)
        Me.crtLineasFacA.Body.SetCellContent(0, 0, Me.TextBox11)
        Me.crtLineasFacA.Body.SetCellContent(0, 4, Me.TextBox74)
        Me.crtLineasFacA.Body.SetCellContent(0, 3, Me.TextBox76)
        TableGroup2.Filters.Add(New Telerik.Reporting.Filter("=mostrarCantBultos", Telerik.Reporting.FilterOperator.Equal, "=True"))
        TableGroup2.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarCantBultos"))
        TableGroup2.Name = "MostrarCantBultos"
        TableGroup2.ReportItem = Me.txtTitBultosA
        TableGroup3.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup3.Name = "ColumnGroup"
        TableGroup3.ReportItem = Me.TextBox18
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup3)
        TableGroup1.Name = "Group8"
        TableGroup5.Name = "Group5"
        TableGroup5.ReportItem = Me.txtTitBonificacionFacA
        TableGroup6.Name = "group16"
        TableGroup6.ReportItem = Me.TextBox75
        TableGroup7.Name = "group5"
        TableGroup7.ReportItem = Me.TextBox73
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Filters.Add(New Telerik.Reporting.Filter("=mostrarBonificacion", Telerik.Reporting.FilterOperator.Equal, "=True"))
        TableGroup4.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarBonificacion"))
        TableGroup4.Name = "mostrarBonificacion"
        TableGroup4.Sortings.Add(New Telerik.Reporting.Sorting("=mostrarBonificacion", Telerik.Reporting.SortDirection.Asc))
        Me.crtLineasFacA.ColumnGroups.Add(TableGroup1)
        Me.crtLineasFacA.ColumnGroups.Add(TableGroup4)
        Me.crtLineasFacA.ColumnGroups.Add(TableGroup6)
        Me.crtLineasFacA.ColumnGroups.Add(TableGroup7)
        Me.crtLineasFacA.Corner.SetCellContent(0, 0, Me.TextBox13)
        Me.crtLineasFacA.Corner.SetCellContent(0, 2, Me.TextBox23)
        Me.crtLineasFacA.Corner.SetCellContent(0, 1, Me.txtTitDescripcionFacA)
        Me.crtLineasFacA.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox13, Me.txtTitDescripcionFacA, Me.TextBox23, Me.TextBox11, Me.txtPrecioFacA, Me.txtBonificacionFacA, Me.TextBox76, Me.TextBox74, Me.txtTitBultosA, Me.TextBox18, Me.txtTitBonificacionFacA, Me.TextBox75, Me.TextBox73, Me.txtCodigoFacA, Me.txtDescripcionFacA, Me.txtCantidadFacA})
        Me.crtLineasFacA.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.19799999999999998R))
        Me.crtLineasFacA.Name = "crtLineasFacA"
        TableGroup11.Name = "Group3"
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.Name = "Group1"
        TableGroup10.ReportItem = Me.txtCantidadFacA
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.Name = "Group2"
        TableGroup9.ReportItem = Me.txtDescripcionFacA
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Groupings.Add(New Telerik.Reporting.Grouping("=ix"))
        TableGroup8.Name = "RowGroup"
        TableGroup8.ReportItem = Me.txtCodigoFacA
        Me.crtLineasFacA.RowGroups.Add(TableGroup8)
        Me.crtLineasFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.886999999999997R), Telerik.Reporting.Drawing.Unit.Cm(1.097R))
        '
        'txtPrecioFacA
        '
        Me.txtPrecioFacA.Format = "{0:C2}"
        Me.txtPrecioFacA.Multiline = True
        Me.txtPrecioFacA.Name = "txtPrecioFacA"
        Me.txtPrecioFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7859999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtPrecioFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPrecioFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecioFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecioFacA.Value = "=cdbl(precio) + interes"
        '
        'txtBonificacionFacA
        '
        Me.txtBonificacionFacA.Format = "{0:C2}"
        Me.txtBonificacionFacA.Multiline = True
        Me.txtBonificacionFacA.Name = "txtBonificacionFacA"
        Me.txtBonificacionFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1099999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtBonificacionFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtBonificacionFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtBonificacionFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtBonificacionFacA.StyleName = ""
        Me.txtBonificacionFacA.Value = "=bonificacion"
        '
        'TextBox11
        '
        Me.TextBox11.Format = "{0:N2}"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0279999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "=cant_bultos"
        '
        'TextBox74
        '
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.975R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox74.StyleName = ""
        Me.TextBox74.Value = "=vIva"
        '
        'TextBox76
        '
        Me.TextBox76.Format = "{0:C2}"
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.998R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox76.StyleName = ""
        Me.TextBox76.Value = "=cdbl(subtotal)"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.284R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "Código"
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0279999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.TextBox23.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox23.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.StyleName = ""
        Me.TextBox23.Value = "Cant."
        '
        'txtTitDescripcionFacA
        '
        Me.txtTitDescripcionFacA.Name = "txtTitDescripcionFacA"
        Me.txtTitDescripcionFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.672R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.txtTitDescripcionFacA.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitDescripcionFacA.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTitDescripcionFacA.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTitDescripcionFacA.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitDescripcionFacA.Style.Font.Bold = True
        Me.txtTitDescripcionFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitDescripcionFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitDescripcionFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDescripcionFacA.StyleName = ""
        Me.txtTitDescripcionFacA.Value = "Producto / Servicio"
        '
        'crtLineasFac
        '
        Me.crtLineasFac.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0279999999999998R)))
        Me.crtLineasFac.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.473R)))
        Me.crtLineasFac.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0919999999999996R)))
        Me.crtLineasFac.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5239999999999996R)))
        Me.crtLineasFac.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.499R)))
        Me.crtLineasFac.Body.SetCellContent(0, 1, Me.txtPrecioFac)
        Me.crtLineasFac.Body.SetCellContent(0, 2, Me.txtBonificacionFac)
        Me.crtLineasFac.Body.SetCellContent(0, 3, Me.txtSubtotalFac)
        Me.crtLineasFac.Body.SetCellContent(0, 0, Me.TextBox20)
        TableGroup13.Filters.Add(New Telerik.Reporting.Filter("=mostrarCantBultos", Telerik.Reporting.FilterOperator.Equal, "=True"))
        TableGroup13.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarCantBultos"))
        TableGroup13.Name = "mostrarBultosCant"
        TableGroup13.ReportItem = Me.txtTitBultos
        TableGroup14.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup14.Name = "ColumnGroup"
        TableGroup14.ReportItem = Me.TextBox61
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup12.ChildGroups.Add(TableGroup14)
        TableGroup12.Name = "Group6"
        TableGroup16.Name = "Group4"
        TableGroup16.ReportItem = Me.txtTitBonificacionFac
        TableGroup15.ChildGroups.Add(TableGroup16)
        TableGroup15.Filters.Add(New Telerik.Reporting.Filter("=mostrarBonificacion", Telerik.Reporting.FilterOperator.Equal, "=True"))
        TableGroup15.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarBonificacion"))
        TableGroup15.Name = "mostrarBonificacionA"
        TableGroup15.Sortings.Add(New Telerik.Reporting.Sorting("=mostrarBonificacion", Telerik.Reporting.SortDirection.Asc))
        TableGroup18.Name = "Group5"
        TableGroup18.ReportItem = Me.TextBox63
        TableGroup17.ChildGroups.Add(TableGroup18)
        TableGroup17.Name = "Group8"
        Me.crtLineasFac.ColumnGroups.Add(TableGroup12)
        Me.crtLineasFac.ColumnGroups.Add(TableGroup15)
        Me.crtLineasFac.ColumnGroups.Add(TableGroup17)
        Me.crtLineasFac.Corner.SetCellContent(0, 0, Me.TextBox66)
        Me.crtLineasFac.Corner.SetCellContent(0, 2, Me.TextBox67)
        Me.crtLineasFac.Corner.SetCellContent(0, 1, Me.txtTitDescripcionFac)
        Me.crtLineasFac.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox66, Me.txtTitDescripcionFac, Me.TextBox67, Me.TextBox20, Me.txtPrecioFac, Me.txtBonificacionFac, Me.txtSubtotalFac, Me.txtTitBultos, Me.TextBox61, Me.txtTitBonificacionFac, Me.TextBox63, Me.txtCodigoFac, Me.txtDescripcionFac, Me.txtCantidadFac})
        Me.crtLineasFac.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.crtLineasFac.Name = "crtLineasFac"
        TableGroup22.Name = "Group3"
        TableGroup21.ChildGroups.Add(TableGroup22)
        TableGroup21.Name = "Group1"
        TableGroup21.ReportItem = Me.txtCantidadFac
        TableGroup20.ChildGroups.Add(TableGroup21)
        TableGroup20.Name = "Group2"
        TableGroup20.ReportItem = Me.txtDescripcionFac
        TableGroup19.ChildGroups.Add(TableGroup20)
        TableGroup19.Groupings.Add(New Telerik.Reporting.Grouping("=ix"))
        TableGroup19.Name = "RowGroup"
        TableGroup19.ReportItem = Me.txtCodigoFac
        Me.crtLineasFac.RowGroups.Add(TableGroup19)
        Me.crtLineasFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.878999999999998R), Telerik.Reporting.Drawing.Unit.Cm(1.097R))
        '
        'txtPrecioFac
        '
        Me.txtPrecioFac.Format = "{0:C2}"
        Me.txtPrecioFac.Multiline = True
        Me.txtPrecioFac.Name = "txtPrecioFac"
        Me.txtPrecioFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.473R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtPrecioFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPrecioFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecioFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecioFac.Value = "=Cdbl(precio) + interes"
        '
        'txtBonificacionFac
        '
        Me.txtBonificacionFac.Format = "{0:C2}"
        Me.txtBonificacionFac.Multiline = True
        Me.txtBonificacionFac.Name = "txtBonificacionFac"
        Me.txtBonificacionFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0919999999999996R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtBonificacionFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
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
        Me.txtSubtotalFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5239999999999996R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtSubtotalFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtSubtotalFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubtotalFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotalFac.StyleName = ""
        Me.txtSubtotalFac.Value = "=cdbl(subtotal)"
        '
        'TextBox20
        '
        Me.TextBox20.Format = "{0:N2}"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0279999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = "=cant_bultos"
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8949999999999996R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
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
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2759999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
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
        Me.txtTitDescripcionFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.585R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.txtTitDescripcionFac.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitDescripcionFac.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTitDescripcionFac.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTitDescripcionFac.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitDescripcionFac.Style.Font.Bold = True
        Me.txtTitDescripcionFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitDescripcionFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitDescripcionFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDescripcionFac.StyleName = ""
        Me.txtTitDescripcionFac.Value = "Producto / Servicio"
        '
        'crtLineasNueva
        '
        Me.crtLineasNueva.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0279999999999998R)))
        Me.crtLineasNueva.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.7859999999999998R)))
        Me.crtLineasNueva.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.7599999999999998R)))
        Me.crtLineasNueva.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.998R)))
        Me.crtLineasNueva.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.975R)))
        Me.crtLineasNueva.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.998R)))
        Me.crtLineasNueva.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.499R)))
        Me.crtLineasNueva.Body.SetCellContent(0, 5, Me.txtSubtotIvaNueva)
        Me.crtLineasNueva.Body.SetCellContent(0, 0, Me.TextBox62)
        Me.crtLineasNueva.Body.SetCellContent(0, 1, Me.TextBox25)
        Me.crtLineasNueva.Body.SetCellContent(0, 4, Me.TextBox42)
        Me.crtLineasNueva.Body.SetCellContent(0, 3, Me.TextBox65)
        Me.crtLineasNueva.Body.SetCellContent(0, 2, Me.TextBox33)
        TableGroup23.Filters.Add(New Telerik.Reporting.Filter("=mostrarCantBultos", Telerik.Reporting.FilterOperator.Equal, "=True"))
        TableGroup23.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarCantBultos"))
        TableGroup23.Name = "mostrarColBultos"
        TableGroup23.ReportItem = Me.TextBox60
        TableGroup24.Name = "group2"
        TableGroup24.ReportItem = Me.TextBox3
        TableGroup25.Filters.Add(New Telerik.Reporting.Filter("=mostrarBonificacion", Telerik.Reporting.FilterOperator.Equal, "=True"))
        TableGroup25.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarBonificacion"))
        TableGroup25.Name = "mostrarBonificacion"
        TableGroup25.ReportItem = Me.txtTitBonifFac
        TableGroup25.Sortings.Add(New Telerik.Reporting.Sorting("=mostrarBonificacion", Telerik.Reporting.SortDirection.Asc))
        TableGroup26.Name = "group8"
        TableGroup26.ReportItem = Me.TextBox64
        TableGroup27.Name = "group3"
        TableGroup27.ReportItem = Me.TextBox34
        TableGroup28.Filters.Add(New Telerik.Reporting.Filter("=soloIvaGravado", Telerik.Reporting.FilterOperator.Equal, "=True"))
        TableGroup28.Groupings.Add(New Telerik.Reporting.Grouping("=soloIvaGravado"))
        TableGroup28.Name = "soloIvaGravado"
        TableGroup28.ReportItem = Me.txtSubtotIvaFacANueva
        TableGroup28.Sortings.Add(New Telerik.Reporting.Sorting("=soloIvaGravado", Telerik.Reporting.SortDirection.Asc))
        Me.crtLineasNueva.ColumnGroups.Add(TableGroup23)
        Me.crtLineasNueva.ColumnGroups.Add(TableGroup24)
        Me.crtLineasNueva.ColumnGroups.Add(TableGroup25)
        Me.crtLineasNueva.ColumnGroups.Add(TableGroup26)
        Me.crtLineasNueva.ColumnGroups.Add(TableGroup27)
        Me.crtLineasNueva.ColumnGroups.Add(TableGroup28)
        Me.crtLineasNueva.Corner.SetCellContent(0, 0, Me.TextBox26)
        Me.crtLineasNueva.Corner.SetCellContent(0, 1, Me.txtTitDescripcionFacANueva)
        Me.crtLineasNueva.Corner.SetCellContent(0, 2, Me.TextBox31)
        Me.crtLineasNueva.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox26, Me.txtTitDescripcionFacANueva, Me.TextBox31, Me.TextBox62, Me.TextBox25, Me.TextBox33, Me.TextBox65, Me.TextBox42, Me.txtSubtotIvaNueva, Me.TextBox60, Me.TextBox3, Me.txtTitBonifFac, Me.TextBox64, Me.TextBox34, Me.txtSubtotIvaFacANueva, Me.TextBox27, Me.txtDescripcionFacANueva, Me.TextBox30})
        Me.crtLineasNueva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.051R), Telerik.Reporting.Drawing.Unit.Cm(2.7979999999999996R))
        Me.crtLineasNueva.Name = "crtLineasNueva"
        TableGroup31.Name = "group1"
        TableGroup31.ReportItem = Me.TextBox30
        TableGroup30.ChildGroups.Add(TableGroup31)
        TableGroup30.Name = "group"
        TableGroup30.ReportItem = Me.txtDescripcionFacANueva
        TableGroup29.ChildGroups.Add(TableGroup30)
        TableGroup29.Groupings.Add(New Telerik.Reporting.Grouping("=ix"))
        TableGroup29.Name = "RowGroup"
        TableGroup29.ReportItem = Me.TextBox27
        Me.crtLineasNueva.RowGroups.Add(TableGroup29)
        Me.crtLineasNueva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.852999999999998R), Telerik.Reporting.Drawing.Unit.Cm(1.097R))
        '
        'txtSubtotIvaNueva
        '
        Me.txtSubtotIvaNueva.Format = "{0:C2}"
        Me.txtSubtotIvaNueva.Name = "txtSubtotIvaNueva"
        Me.txtSubtotIvaNueva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.998R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtSubtotIvaNueva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtSubtotIvaNueva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubtotIvaNueva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotIvaNueva.StyleName = ""
        Me.txtSubtotIvaNueva.Value = "=cdbl(vSubtotalIvaGravado)"
        '
        'TextBox62
        '
        Me.TextBox62.Format = "{0:N2}"
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0279999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.StyleName = ""
        Me.TextBox62.Value = "=cant_bultos"
        '
        'TextBox25
        '
        Me.TextBox25.Format = "{0:C2}"
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7859999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox25.Value = "=cdbl(precio) + interes"
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.975R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.StyleName = ""
        Me.TextBox42.Value = "=vIva"
        '
        'TextBox65
        '
        Me.TextBox65.Format = "{0:C2}"
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.998R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.StyleName = ""
        Me.TextBox65.Value = "=cdbl(subtotal)"
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7599999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.StyleName = ""
        Me.TextBox33.Value = "=bonificacion"
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.284R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "Código"
        '
        'txtTitDescripcionFacANueva
        '
        Me.txtTitDescripcionFacANueva.Name = "txtTitDescripcionFacANueva"
        Me.txtTitDescripcionFacANueva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.837999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.txtTitDescripcionFacANueva.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtTitDescripcionFacANueva.Style.Font.Bold = True
        Me.txtTitDescripcionFacANueva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTitDescripcionFacANueva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitDescripcionFacANueva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitDescripcionFacANueva.StyleName = ""
        Me.txtTitDescripcionFacANueva.Value = "Producto / Servicio"
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.178R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox31.Style.Font.Bold = True
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.StyleName = ""
        Me.TextBox31.Value = "Cant."
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(10.697999999999999R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PanelFooter, Me.pnlLeyendaCtaCte, Me.txtLeyendaVencimiento, Me.txtPieFactura})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.ReportFooterSection1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.ReportFooterSection1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        '
        'PanelFooter
        '
        Me.PanelFooter.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right
        Me.PanelFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlTotales, Me.codigoBarra, Me.txtCuentaBancaria, Me.imgFirma, Me.txtNAclaracion, Me.TextBox15, Me.txtPieCAE, Me.txtPieVtoCAE, Me.TextBox43, Me.TextBox4, Me.TextBox22, Me.TextBox24, Me.PictureBox1, Me.txtLineaPie, Me.txtPieDePagina, Me.txtPagos})
        Me.PanelFooter.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.7979999999999996R))
        Me.PanelFooter.Name = "PanelFooter"
        Me.PanelFooter.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.002R), Telerik.Reporting.Drawing.Unit.Cm(7.898R))
    End Sub
End Class
