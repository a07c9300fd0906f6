Partial Class rptComprobanteCaja

    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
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
        '
        'TextBox72
        '
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox72.Value = "Impresión:"
        '
        'txtDatos
        '
        Me.txtDatos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(1.879R))
        Me.txtDatos.Name = "txtDatos"
        Me.txtDatos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.2R), Telerik.Reporting.Drawing.Unit.Cm(0.983R))
        Me.txtDatos.Style.Font.Bold = False
        Me.txtDatos.Style.Font.Italic = False
        Me.txtDatos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtDatos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDatos.Value = "EMPRESA EJEMPLO S.A." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calle Ejemplo 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tel. (000)0000000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "X0000XXX - Ciudad - Provinci" &
    "a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IVA RESPONSABLE INSCRIPTO"
        '
        'TextBox73
        '
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.9R), Telerik.Reporting.Drawing.Unit.Cm(1.879R))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.TextBox73.Style.Font.Bold = False
        Me.TextBox73.Style.Font.Italic = False
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox73.Value = "DOCUMENTO NO VALIDO COMO FACTURA"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.TextBox74.Style.Font.Bold = False
        Me.TextBox74.Style.Font.Italic = False
        Me.TextBox74.Style.Font.Name = "Times New Roman"
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(50R)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox74.Value = "X"
        '
        'pblogo1
        '
        Me.pblogo1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pblogo1.Name = "pblogo1"
        Me.pblogo1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.pblogo1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtApertura
        '
        Me.txtApertura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.txtApertura.Name = "txtApertura"
        Me.txtApertura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtApertura.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtApertura.Value = "Fecha Apertura:"
        '
        'txtFechaApertura
        '
        Me.txtFechaApertura.Format = "{0:g}"
        Me.txtFechaApertura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.459R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.txtFechaApertura.Name = "txtFechaApertura"
        Me.txtFechaApertura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.444R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFechaApertura.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtFechaApertura.Value = "=apertura"
        '
        'txtCierre
        '
        Me.txtCierre.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.txtCierre.Name = "txtCierre"
        Me.txtCierre.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtCierre.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCierre.Value = "Fecha Cierre:"
        '
        'txtFechaCierre
        '
        Me.txtFechaCierre.Format = "{0:g}"
        Me.txtFechaCierre.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.459R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.txtFechaCierre.Name = "txtFechaCierre"
        Me.txtFechaCierre.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.444R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFechaCierre.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtFechaCierre.Value = "=cierre"
        '
        'TextBox72
        '
        Me.TextBox141.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.TextBox141.Name = "TextBox72"
        Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox141.Value = "Turno Nro:"
        '
        'txtTransf
        '
        Me.txtTransf.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.txtTransf.Name = "txtTransf"
        Me.txtTransf.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtTransf.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTransf.Value = "Transf. Nro:"
        '
        'txtTransfNro
        '
        Me.txtTransfNro.Format = "{0:g}"
        Me.txtTransfNro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.459R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.txtTransfNro.Name = "txtTransfNro"
        Me.txtTransfNro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.444R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtTransfNro.Style.Font.Bold = True
        Me.txtTransfNro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtTransfNro.Value = ""
        '
        'txtDeclaracion
        '
        Me.txtDeclaracion.CanGrow = False
        Me.txtDeclaracion.CanShrink = False
        Me.txtDeclaracion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4R), Telerik.Reporting.Drawing.Unit.Cm(0.301R))
        Me.txtDeclaracion.Name = "txtDeclaracion"
        Me.txtDeclaracion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.603R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.txtDeclaracion.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDeclaracion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtDeclaracion.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.txtDeclaracion.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.txtDeclaracion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDeclaracion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDeclaracion.TextWrap = True
        Me.txtDeclaracion.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(16.4R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbBilletes, Me.ctbCuentas, Me.ctbPosnet, Me.ctbLoteFiscal, Me.ctbRes, Me.txtDeclaracion, Me.ctbMercadoPagoQR, Me.ctbCtaCte})
        Me.detail.Name = "detail"
        '
        'ctbBilletes
        '
        Me.ctbBilletes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.6R)))
        Me.ctbBilletes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.603R)))
        Me.ctbBilletes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.6R)))
        Me.ctbBilletes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.6R)))
        Me.ctbBilletes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.6R)))
        Me.ctbBilletes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.6R)))
        Me.ctbBilletes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.6R)))
        Me.ctbBilletes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.6R)))
        Me.ctbBilletes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8R)))
        Me.ctbBilletes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.ctbBilletes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbBilletes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbBilletes.Body.SetCellContent(2, 0, Me.TextBox47)
        Me.ctbBilletes.Body.SetCellContent(2, 1, Me.TextBox55)
        Me.ctbBilletes.Body.SetCellContent(1, 2, Me.TextBox57)
        Me.ctbBilletes.Body.SetCellContent(2, 2, Me.TextBox58)
        Me.ctbBilletes.Body.SetCellContent(1, 3, Me.TextBox59)
        Me.ctbBilletes.Body.SetCellContent(2, 3, Me.TextBox60)
        Me.ctbBilletes.Body.SetCellContent(1, 4, Me.TextBox62)
        Me.ctbBilletes.Body.SetCellContent(2, 4, Me.TextBox63)
        Me.ctbBilletes.Body.SetCellContent(1, 5, Me.TextBox64)
        Me.ctbBilletes.Body.SetCellContent(2, 5, Me.TextBox65)
        Me.ctbBilletes.Body.SetCellContent(1, 6, Me.TextBox67)
        Me.ctbBilletes.Body.SetCellContent(2, 6, Me.TextBox68)
        Me.ctbBilletes.Body.SetCellContent(1, 7, Me.TextBox69)
        Me.ctbBilletes.Body.SetCellContent(2, 7, Me.TextBox70)
        Me.ctbBilletes.Body.SetCellContent(1, 0, Me.TextBox53, 1, 2)
        Me.ctbBilletes.Body.SetCellContent(1, 8, Me.TextBox84)
        Me.ctbBilletes.Body.SetCellContent(2, 8, Me.TextBox85)
        Me.ctbBilletes.Body.SetCellContent(0, 2, Me.TextBox137)
        Me.ctbBilletes.Body.SetCellContent(0, 3, Me.TextBox139)
        Me.ctbBilletes.Body.SetCellContent(0, 4, Me.TextBox148)
        Me.ctbBilletes.Body.SetCellContent(0, 5, Me.TextBox149)
        Me.ctbBilletes.Body.SetCellContent(0, 6, Me.TextBox150)
        Me.ctbBilletes.Body.SetCellContent(0, 7, Me.TextBox151)
        Me.ctbBilletes.Body.SetCellContent(0, 8, Me.TextBox152)
        Me.ctbBilletes.Body.SetCellContent(0, 0, Me.TextBox81, 1, 2)
        tableGroup2.Name = "Group2"
        tableGroup3.Name = "Group3"
        tableGroup1.ChildGroups.Add(tableGroup2)
        tableGroup1.ChildGroups.Add(tableGroup3)
        tableGroup1.Filters.Add(New Telerik.Reporting.Filter("=columna", Telerik.Reporting.FilterOperator.Equal, "=0"))
        tableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("=columna"))
        tableGroup1.Name = "ColumnGroup"
        tableGroup1.ReportItem = Me.TextBox48
        tableGroup5.Name = "Group4"
        tableGroup6.Name = "Group5"
        tableGroup4.ChildGroups.Add(tableGroup5)
        tableGroup4.ChildGroups.Add(tableGroup6)
        tableGroup4.Filters.Add(New Telerik.Reporting.Filter("=columna", Telerik.Reporting.FilterOperator.Equal, "=1"))
        tableGroup4.Groupings.Add(New Telerik.Reporting.Grouping("=columna"))
        tableGroup4.Name = "columna"
        tableGroup4.ReportItem = Me.TextBox56
        tableGroup4.Sortings.Add(New Telerik.Reporting.Sorting("=columna", Telerik.Reporting.SortDirection.Asc))
        tableGroup8.Name = "Group6"
        tableGroup9.Name = "Group7"
        tableGroup7.ChildGroups.Add(tableGroup8)
        tableGroup7.ChildGroups.Add(tableGroup9)
        tableGroup7.Filters.Add(New Telerik.Reporting.Filter("=columna", Telerik.Reporting.FilterOperator.Equal, "=2"))
        tableGroup7.Groupings.Add(New Telerik.Reporting.Grouping("=columna"))
        tableGroup7.Name = "columna1"
        tableGroup7.ReportItem = Me.TextBox61
        tableGroup7.Sortings.Add(New Telerik.Reporting.Sorting("=columna", Telerik.Reporting.SortDirection.Asc))
        tableGroup11.Name = "Group8"
        tableGroup12.Name = "Group9"
        tableGroup10.ChildGroups.Add(tableGroup11)
        tableGroup10.ChildGroups.Add(tableGroup12)
        tableGroup10.Filters.Add(New Telerik.Reporting.Filter("=columna", Telerik.Reporting.FilterOperator.Equal, "=3"))
        tableGroup10.Groupings.Add(New Telerik.Reporting.Grouping("=columna"))
        tableGroup10.Name = "columna2"
        tableGroup10.ReportItem = Me.TextBox66
        tableGroup10.Sortings.Add(New Telerik.Reporting.Sorting("=columna", Telerik.Reporting.SortDirection.Asc))
        tableGroup14.Name = "Group11"
        tableGroup13.ChildGroups.Add(tableGroup14)
        tableGroup13.Name = "Group10"
        tableGroup13.ReportItem = Me.TextBox83
        Me.ctbBilletes.ColumnGroups.Add(tableGroup1)
        Me.ctbBilletes.ColumnGroups.Add(tableGroup4)
        Me.ctbBilletes.ColumnGroups.Add(tableGroup7)
        Me.ctbBilletes.ColumnGroups.Add(tableGroup10)
        Me.ctbBilletes.ColumnGroups.Add(tableGroup13)
        Me.ctbBilletes.Corner.SetCellContent(0, 1, Me.TextBox46)
        Me.ctbBilletes.Corner.SetCellContent(0, 2, Me.TextBox51)
        Me.ctbBilletes.Corner.SetCellContent(0, 0, Me.TextBox77)
        Me.ctbBilletes.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox77, Me.TextBox46, Me.TextBox51, Me.TextBox81, Me.TextBox137, Me.TextBox139, Me.TextBox148, Me.TextBox149, Me.TextBox150, Me.TextBox151, Me.TextBox152, Me.TextBox53, Me.TextBox57, Me.TextBox59, Me.TextBox62, Me.TextBox64, Me.TextBox67, Me.TextBox69, Me.TextBox84, Me.TextBox47, Me.TextBox55, Me.TextBox58, Me.TextBox60, Me.TextBox63, Me.TextBox65, Me.TextBox68, Me.TextBox70, Me.TextBox85, Me.TextBox48, Me.TextBox56, Me.TextBox61, Me.TextBox66, Me.TextBox83, Me.TextBox9, Me.TextBox79, Me.TextBox80, Me.TextBox49, Me.TextBox52, Me.TextBox50})
        Me.ctbBilletes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(11.1R))
        Me.ctbBilletes.Name = "ctbBilletes"
        tableGroup17.Name = "Group13"
        tableGroup17.ReportItem = Me.TextBox80
        tableGroup16.ChildGroups.Add(tableGroup17)
        tableGroup16.Name = "Group12"
        tableGroup16.ReportItem = Me.TextBox79
        tableGroup19.Name = "Group1"
        tableGroup19.ReportItem = Me.TextBox52
        tableGroup20.Groupings.Add(New Telerik.Reporting.Grouping("=fila"))
        tableGroup20.Name = "id"
        tableGroup20.ReportItem = Me.TextBox50
        tableGroup20.Sortings.Add(New Telerik.Reporting.Sorting("=fila", Telerik.Reporting.SortDirection.Asc))
        tableGroup18.ChildGroups.Add(tableGroup19)
        tableGroup18.ChildGroups.Add(tableGroup20)
        tableGroup18.Groupings.Add(New Telerik.Reporting.Grouping("=v_BaseOmonedaId"))
        tableGroup18.Name = "RowGroup"
        tableGroup18.ReportItem = Me.TextBox49
        tableGroup15.ChildGroups.Add(tableGroup16)
        tableGroup15.ChildGroups.Add(tableGroup18)
        tableGroup15.Groupings.Add(New Telerik.Reporting.Grouping("=transferencia_id"))
        tableGroup15.Name = "transferencia_id"
        tableGroup15.ReportItem = Me.TextBox9
        tableGroup15.Sortings.Add(New Telerik.Reporting.Sorting("=transferencia_id", Telerik.Reporting.SortDirection.Desc))
        Me.ctbBilletes.RowGroups.Add(tableGroup15)
        Me.ctbBilletes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.903R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox47.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox47.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox47.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox47.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "=nro_serie"
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.603R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox55.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox55.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox55.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.StyleName = ""
        Me.TextBox55.Value = "=denominacion"
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox57.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox57.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.StyleName = ""
        Me.TextBox57.Value = ""
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox58.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox58.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox58.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox58.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.StyleName = ""
        Me.TextBox58.Value = "=nro_serie"
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox59.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox59.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.StyleName = ""
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox60.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox60.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox60.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox60.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.StyleName = ""
        Me.TextBox60.Value = "=denominacion"
        '
        'TextBox62
        '
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox62.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox62.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox62.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.StyleName = ""
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox63.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox63.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox63.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox63.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.StyleName = ""
        Me.TextBox63.Value = "=nro_serie"
        '
        'TextBox64
        '
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox64.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox64.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.StyleName = ""
        '
        'TextBox65
        '
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox65.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox65.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox65.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox65.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.StyleName = ""
        Me.TextBox65.Value = "=denominacion"
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox67.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox67.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.StyleName = ""
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox68.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox68.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox68.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox68.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.StyleName = ""
        Me.TextBox68.Value = "=nro_serie"
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox69.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox69.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.StyleName = ""
        '
        'TextBox70
        '
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox70.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox70.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox70.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox70.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.StyleName = ""
        Me.TextBox70.Value = "=denominacion"
        '
        'TextBox53
        '
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.203R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox53.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox53.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox53.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox53.Style.Font.Bold = True
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.StyleName = ""
        Me.TextBox53.Value = "=v_monedaBaseNombre + "" "" + v_monedaBaseSimbolo"
        '
        'TextBox84
        '
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox84.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox84.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox84.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox84.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox84.Style.Font.Bold = True
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.StyleName = ""
        Me.TextBox84.Value = "=v_monedaBaseSimbolo + Format(""{0:N2}"", sum(denominacion))"
        '
        'TextBox85
        '
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox85.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox85.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox85.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox85.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.StyleName = ""
        '
        'TextBox137
        '
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox137.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox137.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox137.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox137.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox137.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox137.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox137.StyleName = ""
        '
        'TextBox139
        '
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox139.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox139.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox139.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox139.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox139.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox139.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox139.StyleName = ""
        '
        'TextBox148
        '
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox148.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox148.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox148.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox148.StyleName = ""
        '
        'TextBox149
        '
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox149.Style.BackgroundColor = System.Drawing.Color.Empty
    End Sub
End Class
