Imports System.Drawing
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Class rptComprobanteCaja
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart5()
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
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox34
        '
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "=v_Fecha_Cierre"
        '
        'TextBox35
        '
        Me.TextBox35.Format = "{0:d}"
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "=v_Posnet_Nro_Descripcion"
        '
        'TextBox36
        '
        Me.TextBox36.Format = "{0:N2}"
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.StyleName = ""
        Me.TextBox36.Value = "=v_Usuario_AyN"
        '
        'TextBox37
        '
        Me.TextBox37.Format = "{0:N2}"
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.StyleName = ""
        Me.TextBox37.Value = "=v_Total"
        '
        'ctbLoteFiscal
        '
        Me.ctbLoteFiscal.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.4R)))
        Me.ctbLoteFiscal.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.ctbLoteFiscal.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.ctbLoteFiscal.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.ctbLoteFiscal.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.7R)))
        Me.ctbLoteFiscal.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.ctbLoteFiscal.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.ctbLoteFiscal.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.ctbLoteFiscal.Body.SetCellContent(0, 1, Me.TextBox15)
        Me.ctbLoteFiscal.Body.SetCellContent(0, 2, Me.TextBox18)
        Me.ctbLoteFiscal.Body.SetCellContent(0, 4, Me.TextBox19)
        Me.ctbLoteFiscal.Body.SetCellContent(0, 5, Me.TextBox20)
        Me.ctbLoteFiscal.Body.SetCellContent(0, 0, Me.TextBox21)
        Me.ctbLoteFiscal.Body.SetCellContent(0, 6, Me.TextBox22)
        Me.ctbLoteFiscal.Body.SetCellContent(0, 3, Me.TextBox23)
        TableGroup2.Name = "Group5"
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.Name = "Group6"
        TableGroup1.ReportItem = Me.TextBox24
        TableGroup5.Name = "Group1"
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Name = "Group7"
        TableGroup4.ReportItem = Me.TextBox25
        TableGroup7.Name = "Group2"
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Name = "Group8"
        TableGroup6.ReportItem = Me.TextBox26
        TableGroup9.Name = "Group14"
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Name = "Group13"
        TableGroup8.ReportItem = Me.TextBox27
        TableGroup11.Name = "Group3"
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.Name = "Group9"
        TableGroup10.ReportItem = Me.TextBox28
        TableGroup13.Name = "Group4"
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup12.Name = "Group10"
        TableGroup12.ReportItem = Me.TextBox29
        TableGroup15.Name = "Group12"
        TableGroup14.ChildGroups.Add(TableGroup15)
        TableGroup14.Name = "Group11"
        TableGroup14.ReportItem = Me.TextBox30
        TableGroup3.ChildGroups.Add(TableGroup1)
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.ChildGroups.Add(TableGroup6)
        TableGroup3.ChildGroups.Add(TableGroup8)
        TableGroup3.ChildGroups.Add(TableGroup10)
        TableGroup3.ChildGroups.Add(TableGroup12)
        TableGroup3.ChildGroups.Add(TableGroup14)
        TableGroup3.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup3.Name = "ColumnGroup"
        Me.ctbLoteFiscal.ColumnGroups.Add(TableGroup3)
        Me.ctbLoteFiscal.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox21, Me.TextBox15, Me.TextBox18, Me.TextBox23, Me.TextBox19, Me.TextBox20, Me.TextBox22, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30})
        Me.ctbLoteFiscal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(2.9R))
        Me.ctbLoteFiscal.Name = "ctbLoteFiscal"
        TableGroup16.Groupings.Add(New Telerik.Reporting.Grouping("=v_fiscal"))
        TableGroup16.Name = "RowGroup"
        Me.ctbLoteFiscal.RowGroups.Add(TableGroup16)
        Me.ctbLoteFiscal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.6R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        '
        'TextBox15
        '
        Me.TextBox15.Format = "{0:N0}"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "=nro_lote"
        '
        'TextBox18
        '
        Me.TextBox18.Format = "{0:g}"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "=fecha_apertura"
        '
        'TextBox19
        '
        Me.TextBox19.Format = "{0:N2}"
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "=vDocumentosFiscales"
        '
        'TextBox20
        '
        Me.TextBox20.Format = "{0:g}"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "=v_Fecha_cierre"
        '
        'TextBox21
        '
        Me.TextBox21.Format = "{0:d}"
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "=v_fiscal"
        '
        'TextBox22
        '
        Me.TextBox22.Format = "{0:N2}"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.StyleName = ""
        Me.TextBox22.Value = "=v_Usuario_AyN"
        '
        'TextBox23
        '
        Me.TextBox23.Format = "{0:N2}"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.StyleName = ""
        Me.TextBox23.Value = "=v_Total"
        '
        'ctbRes
        '
        Me.ctbRes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.783R)))
        Me.ctbRes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbRes.Body.SetCellContent(0, 0, Me.TextBox143)
        TableGroup18.Groupings.Add(New Telerik.Reporting.Grouping("=tipo"))
        TableGroup18.Name = "ColumnGroup"
        TableGroup18.ReportItem = Me.TextBox145
        TableGroup18.Sortings.Add(New Telerik.Reporting.Sorting("=orden_tipo", Telerik.Reporting.SortDirection.Asc))
        Me.ctbRes.ColumnGroups.Add(TableGroup18)
        Me.ctbRes.Corner.SetCellContent(0, 0, Me.TextBox146)
        Me.ctbRes.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox146, Me.TextBox143, Me.TextBox145, Me.TextBox147})
        Me.ctbRes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.ctbRes.Name = "ctbRes"
        TableGroup31.Groupings.Add(New Telerik.Reporting.Grouping("=moneda_id"))
        TableGroup31.Name = "RowGroup"
        TableGroup31.ReportItem = Me.TextBox147
        TableGroup31.Sortings.Add(New Telerik.Reporting.Sorting("=orden_moneda", Telerik.Reporting.SortDirection.Asc))
        Me.ctbRes.RowGroups.Add(TableGroup31)
        Me.ctbRes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.603R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.ctbRes.Style.Visible = True
        '
        'TextBox143
        '
        Me.TextBox143.Format = "{0:N2}"
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.783R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox143.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox143.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox143.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox143.Value = "=sum(importe)"
        '
        'TextBox146
        '
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.82R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox146.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox146.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'ctbMercadoPagoQR
        '
        Me.ctbMercadoPagoQR.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.6R)))
        Me.ctbMercadoPagoQR.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.603R)))
        Me.ctbMercadoPagoQR.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.741R)))
        Me.ctbMercadoPagoQR.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.6R)))
        Me.ctbMercadoPagoQR.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.ctbMercadoPagoQR.Body.SetCellContent(0, 3, Me.TextBox169)
        Me.ctbMercadoPagoQR.Body.SetCellContent(0, 0, Me.TextBox176, 1, 2)
        Me.ctbMercadoPagoQR.Body.SetCellContent(0, 2, Me.TextBox163)
        TableGroup20.Name = "Group2"
        TableGroup21.Name = "Group3"
        TableGroup19.ChildGroups.Add(TableGroup20)
        TableGroup19.ChildGroups.Add(TableGroup21)
        TableGroup19.Name = "ColumnGroup"
        TableGroup19.ReportItem = Me.TextBox177
        TableGroup23.Name = "group1"
        TableGroup22.ChildGroups.Add(TableGroup23)
        TableGroup22.Name = "group"
        TableGroup22.ReportItem = Me.TextBox162
        TableGroup25.Name = "Group4"
        TableGroup24.ChildGroups.Add(TableGroup25)
        TableGroup24.Name = "columna"
        TableGroup24.ReportItem = Me.TextBox178
        Me.ctbMercadoPagoQR.ColumnGroups.Add(TableGroup19)
        Me.ctbMercadoPagoQR.ColumnGroups.Add(TableGroup22)
        Me.ctbMercadoPagoQR.ColumnGroups.Add(TableGroup24)
        Me.ctbMercadoPagoQR.Corner.SetCellContent(0, 1, Me.TextBox182)
        Me.ctbMercadoPagoQR.Corner.SetCellContent(0, 2, Me.TextBox183)
        Me.ctbMercadoPagoQR.Corner.SetCellContent(0, 0, Me.TextBox184)
        Me.ctbMercadoPagoQR.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox184, Me.TextBox182, Me.TextBox183, Me.TextBox176, Me.TextBox163, Me.TextBox169, Me.TextBox177, Me.TextBox162, Me.TextBox178, Me.TextBox185, Me.TextBox186, Me.TextBox187})
        Me.ctbMercadoPagoQR.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(11.3R))
        Me.ctbMercadoPagoQR.Name = "ctbMercadoPagoQR"
        TableGroup29.Name = "Group13"
        TableGroup29.ReportItem = Me.TextBox187
        TableGroup28.ChildGroups.Add(TableGroup29)
        TableGroup28.Name = "Group12"
        TableGroup28.ReportItem = Me.TextBox186
        TableGroup27.ChildGroups.Add(TableGroup28)
        TableGroup27.Groupings.Add(New Telerik.Reporting.Grouping("=ld_id"))
        TableGroup27.Name = "ld_id"
        TableGroup27.ReportItem = Me.TextBox185
        TableGroup27.Sortings.Add(New Telerik.Reporting.Sorting("=ld_id", Telerik.Reporting.SortDirection.Desc))
        Me.ctbMercadoPagoQR.RowGroups.Add(TableGroup27)
        Me.ctbMercadoPagoQR.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.844R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        '
        'TextBox169
        '
        Me.TextBox169.Format = "{0:C2}"
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox169.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox169.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox169.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox169.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox169.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.StyleName = ""
        Me.TextBox169.Value = "=vImporte"
        '
        'TextBox176
        '
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.203R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox176.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox176.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox176.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox176.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox176.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox176.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox176.Style.Font.Bold = True
        Me.TextBox176.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox176.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox176.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox176.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox176.StyleName = ""
        Me.TextBox176.Value = "=vNroComprobante"
        '
        'TextBox163
        '
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.741R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox163.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox163.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.StyleName = ""
        Me.TextBox163.Value = "=vNroReferencia"
        '
        'TextBox182
        '
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox182.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox183
        '
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.StyleName = ""
        Me.TextBox183.Value = ""
        '
        'TextBox184
        '
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox184.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox184.Style.Font.Bold = True
        Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox184.StyleName = ""
        Me.TextBox184.Value = ""
        '
        'ctbCtaCte
        '
        Me.ctbCtaCte.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.6R)))
        Me.ctbCtaCte.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.603R)))
        Me.ctbCtaCte.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.6R)))
        Me.ctbCtaCte.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.ctbCtaCte.Body.SetCellContent(0, 2, Me.TextBox82)
        Me.ctbCtaCte.Body.SetCellContent(0, 0, Me.TextBox153, 1, 2)
        TableGroup33.Name = "Group2"
        TableGroup34.Name = "Group3"
        TableGroup32.ChildGroups.Add(TableGroup33)
        TableGroup32.ChildGroups.Add(TableGroup34)
        TableGroup32.Name = "ColumnGroup"
        TableGroup32.ReportItem = Me.TextBox154
        TableGroup36.Name = "Group4"
        TableGroup35.ChildGroups.Add(TableGroup36)
        TableGroup35.Name = "columna"
        TableGroup35.ReportItem = Me.TextBox155
        Me.ctbCtaCte.ColumnGroups.Add(TableGroup32)
        Me.ctbCtaCte.ColumnGroups.Add(TableGroup35)
        Me.ctbCtaCte.Corner.SetCellContent(0, 1, Me.TextBox156)
        Me.ctbCtaCte.Corner.SetCellContent(0, 2, Me.TextBox157)
        Me.ctbCtaCte.Corner.SetCellContent(0, 0, Me.TextBox158)
        Me.ctbCtaCte.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox158, Me.TextBox156, Me.TextBox157, Me.TextBox153, Me.TextBox82, Me.TextBox154, Me.TextBox155, Me.TextBox159, Me.TextBox160, Me.TextBox161})
        Me.ctbCtaCte.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(12.6R))
        Me.ctbCtaCte.Name = "ctbCtaCte"
        TableGroup38.Name = "Group13"
        TableGroup38.ReportItem = Me.TextBox161
        TableGroup37.ChildGroups.Add(TableGroup38)
        TableGroup37.Name = "Group12"
        TableGroup37.ReportItem = Me.TextBox160
        TableGroup30.ChildGroups.Add(TableGroup37)
        TableGroup30.Groupings.Add(New Telerik.Reporting.Grouping("=ldid"))
        TableGroup30.Name = "ldid"
        TableGroup30.ReportItem = Me.TextBox159
        TableGroup30.Sortings.Add(New Telerik.Reporting.Sorting("=ldid", Telerik.Reporting.SortDirection.Desc))
        Me.ctbCtaCte.RowGroups.Add(TableGroup30)
        Me.ctbCtaCte.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.103R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        '
        'TextBox82
        '
        Me.TextBox82.Format = "{0:C2}"
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox82.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox82.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox82.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox82.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox82.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox82.StyleName = ""
        Me.TextBox82.Value = "=vImporte"
        '
        'TextBox153
        '
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.203R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox153.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox153.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox153.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.TextBox153.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox153.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox153.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
        Me.TextBox153.Style.Font.Bold = True
        Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox153.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox153.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.StyleName = ""
        Me.TextBox153.Value = "=vNroComprobante"
        '
        'TextBox156
        '
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox157
        '
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox157.StyleName = ""
        Me.TextBox157.Value = ""
        '
        'TextBox158
        '
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox158.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox158.Style.Font.Bold = True
        Me.TextBox158.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox158.StyleName = ""
        Me.TextBox158.Value = ""
        '
        'TextBox8
        '
        Me.TextBox8.Format = "{0:N2}"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "=Sum(apertura)"
        '
        'TextBox13
        '
        Me.TextBox13.Format = "{0:N2}"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "=ingreso"
        '
        'TextBox16
        '
        Me.TextBox16.Format = "{0:N2}"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "=Sum(transferencia)"
        '
        'TextBox17
        '
        Me.TextBox17.Format = "{0:N2}"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "=Sum(diferencia)"
        '
        'TextBox5
        '
        Me.TextBox5.Format = "{0:d}"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.508R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "=moneda"
        '
        'TextBox10
        '
        Me.TextBox10.Format = "{0:N2}"
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.StyleName = ""
        Me.TextBox10.Value = "=Sum(saldo)"
        '
        'TextBox14
        '
        Me.TextBox14.Format = "{0:N2}"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.StyleName = ""
        Me.TextBox14.Value = "=egreso"
        '
        'rptTransferenciaValores
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail})
        Me.Name = "rptTransferenciaValores"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.003R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


End Class
