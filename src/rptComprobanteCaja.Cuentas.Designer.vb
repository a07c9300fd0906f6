Partial Class rptComprobanteCaja
    Inherits Telerik.Reporting.Report

        Private Sub InitializeComponentPart3()
            Dim TableGroup88 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup89 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup90 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup91 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup92 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup93 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup94 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup95 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup96 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup97 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup98 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup99 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup100 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup101 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup102 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup103 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup104 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup105 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup106 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup107 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup108 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup109 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup110 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup111 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup112 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup113 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup114 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup115 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Me.TextBox139.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox139.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox139.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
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
            Me.TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox148.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox148.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox148.StyleName = ""
            '
            'TextBox149
            '
            Me.TextBox149.Name = "TextBox149"
            Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.TextBox149.Style.BackgroundColor = System.Drawing.Color.Empty
            Me.TextBox149.Style.BorderColor.Bottom = System.Drawing.Color.Black
            Me.TextBox149.Style.BorderColor.Left = System.Drawing.Color.Black
            Me.TextBox149.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox149.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox149.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox149.StyleName = ""
            '
            'TextBox150
            '
            Me.TextBox150.Name = "TextBox150"
            Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.TextBox150.Style.BackgroundColor = System.Drawing.Color.Empty
            Me.TextBox150.Style.BorderColor.Bottom = System.Drawing.Color.Black
            Me.TextBox150.Style.BorderColor.Left = System.Drawing.Color.Black
            Me.TextBox150.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox150.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox150.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox150.StyleName = ""
            '
            'TextBox151
            '
            Me.TextBox151.Name = "TextBox151"
            Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.TextBox151.Style.BackgroundColor = System.Drawing.Color.Empty
            Me.TextBox151.Style.BorderColor.Bottom = System.Drawing.Color.Black
            Me.TextBox151.Style.BorderColor.Left = System.Drawing.Color.Black
            Me.TextBox151.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox151.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox151.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox151.StyleName = ""
            '
            'TextBox152
            '
            Me.TextBox152.Name = "TextBox152"
            Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.TextBox152.Style.BackgroundColor = System.Drawing.Color.Empty
            Me.TextBox152.Style.BorderColor.Bottom = System.Drawing.Color.Black
            Me.TextBox152.Style.BorderColor.Left = System.Drawing.Color.Black
            Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox152.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox152.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox152.Style.Font.Bold = True
            Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox152.StyleName = ""
            '
            'TextBox81
            '
            Me.TextBox81.Name = "TextBox81"
            Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.203R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.TextBox81.Style.BackgroundColor = System.Drawing.Color.Empty
            Me.TextBox81.Style.BorderColor.Bottom = System.Drawing.Color.Black
            Me.TextBox81.Style.BorderColor.Left = System.Drawing.Color.Black
            Me.TextBox81.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox81.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox81.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox81.Style.Font.Bold = True
            Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
            Me.TextBox81.StyleName = ""
            Me.TextBox81.Value = "=textoTransf"
            '
            'TextBox46
            '
            Me.TextBox46.Name = "TextBox46"
            Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            '
            'TextBox51
            '
            Me.TextBox51.Name = "TextBox51"
            Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox51.StyleName = ""
            Me.TextBox51.Value = ""
            '
            'TextBox77
            '
            Me.TextBox77.Name = "TextBox77"
            Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox77.Style.BackgroundColor = System.Drawing.Color.Gainsboro
            Me.TextBox77.Style.Font.Bold = True
            Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox77.StyleName = ""
            Me.TextBox77.Value = ""
            '
            'ctbCuentas
            '
            Me.ctbCuentas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2R)))
            Me.ctbCuentas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0R)))
            Me.ctbCuentas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2R)))
            Me.ctbCuentas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0R)))
            Me.ctbCuentas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2R)))
            Me.ctbCuentas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0R)))
            Me.ctbCuentas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2R)))
            Me.ctbCuentas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0R)))
            Me.ctbCuentas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.79R)))
            Me.ctbCuentas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
            Me.ctbCuentas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.265R)))
            Me.ctbCuentas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
            Me.ctbCuentas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
            Me.ctbCuentas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
            Me.ctbCuentas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.541R)))
            Me.ctbCuentas.Body.SetCellContent(4, 0, Me.TextBox86)
            Me.ctbCuentas.Body.SetCellContent(4, 1, Me.TextBox87)
            Me.ctbCuentas.Body.SetCellContent(4, 2, Me.TextBox88)
            Me.ctbCuentas.Body.SetCellContent(4, 3, Me.TextBox89)
            Me.ctbCuentas.Body.SetCellContent(4, 4, Me.TextBox90)
            Me.ctbCuentas.Body.SetCellContent(4, 5, Me.TextBox91)
            Me.ctbCuentas.Body.SetCellContent(3, 2, Me.TextBox92)
            Me.ctbCuentas.Body.SetCellContent(3, 3, Me.TextBox93)
            Me.ctbCuentas.Body.SetCellContent(3, 4, Me.TextBox94)
            Me.ctbCuentas.Body.SetCellContent(3, 5, Me.TextBox95)
            Me.ctbCuentas.Body.SetCellContent(2, 2, Me.TextBox96)
            Me.ctbCuentas.Body.SetCellContent(2, 3, Me.TextBox97)
            Me.ctbCuentas.Body.SetCellContent(2, 4, Me.TextBox98)
            Me.ctbCuentas.Body.SetCellContent(2, 5, Me.TextBox99)
            Me.ctbCuentas.Body.SetCellContent(2, 0, Me.TextBox100, 1, 2)
            Me.ctbCuentas.Body.SetCellContent(3, 0, Me.TextBox101, 1, 2)
            Me.ctbCuentas.Body.SetCellContent(2, 6, Me.TextBox102)
            Me.ctbCuentas.Body.SetCellContent(3, 6, Me.TextBox103)
            Me.ctbCuentas.Body.SetCellContent(4, 6, Me.TextBox104)
            Me.ctbCuentas.Body.SetCellContent(2, 7, Me.TextBox105)
            Me.ctbCuentas.Body.SetCellContent(3, 7, Me.TextBox106)
            Me.ctbCuentas.Body.SetCellContent(4, 7, Me.TextBox107)
            Me.ctbCuentas.Body.SetCellContent(1, 0, Me.TextBox108)
            Me.ctbCuentas.Body.SetCellContent(1, 1, Me.TextBox109)
            Me.ctbCuentas.Body.SetCellContent(1, 2, Me.TextBox110)
            Me.ctbCuentas.Body.SetCellContent(1, 3, Me.TextBox111)
            Me.ctbCuentas.Body.SetCellContent(1, 4, Me.TextBox112)
            Me.ctbCuentas.Body.SetCellContent(1, 5, Me.TextBox113)
            Me.ctbCuentas.Body.SetCellContent(1, 6, Me.TextBox114)
            Me.ctbCuentas.Body.SetCellContent(1, 7, Me.TextBox115)
            Me.ctbCuentas.Body.SetCellContent(1, 8, Me.TextBox116)
            Me.ctbCuentas.Body.SetCellContent(2, 8, Me.TextBox117)
            Me.ctbCuentas.Body.SetCellContent(3, 8, Me.TextBox118)
            Me.ctbCuentas.Body.SetCellContent(4, 8, Me.TextBox119)
            Me.ctbCuentas.Body.SetCellContent(5, 8, Me.TextBox144)
            Me.ctbCuentas.Body.SetCellContent(5, 0, Me.TextBox136, 1, 2)
            Me.ctbCuentas.Body.SetCellContent(5, 2, Me.TextBox138, 1, 2)
            Me.ctbCuentas.Body.SetCellContent(5, 4, Me.TextBox140, 1, 2)
            Me.ctbCuentas.Body.SetCellContent(5, 6, Me.TextBox142, 1, 2)
            Me.ctbCuentas.Body.SetCellContent(0, 2, Me.TextBox11)
            Me.ctbCuentas.Body.SetCellContent(0, 3, Me.TextBox12)
            Me.ctbCuentas.Body.SetCellContent(0, 4, Me.TextBox45)
            Me.ctbCuentas.Body.SetCellContent(0, 5, Me.TextBox54)
            Me.ctbCuentas.Body.SetCellContent(0, 6, Me.TextBox71)
            Me.ctbCuentas.Body.SetCellContent(0, 7, Me.TextBox75)
            Me.ctbCuentas.Body.SetCellContent(0, 8, Me.TextBox76)
            Me.ctbCuentas.Body.SetCellContent(0, 0, Me.TextBox7, 1, 2)
            TableGroup89.Name = "Group1"
            TableGroup90.Name = "Group2"
            TableGroup88.ChildGroups.Add(TableGroup89)
            TableGroup88.ChildGroups.Add(TableGroup90)
            TableGroup88.Filters.Add(New Telerik.Reporting.Filter("=columna", Telerik.Reporting.FilterOperator.Equal, "=0"))
            TableGroup88.Groupings.Add(New Telerik.Reporting.Grouping("=columna"))
            TableGroup88.Name = "ColumnGroup"
            TableGroup88.ReportItem = Me.TextBox120
            TableGroup92.Name = "Group3"
            TableGroup93.Name = "Group4"
            TableGroup91.ChildGroups.Add(TableGroup92)
            TableGroup91.ChildGroups.Add(TableGroup93)
            TableGroup91.Filters.Add(New Telerik.Reporting.Filter("=columna", Telerik.Reporting.FilterOperator.Equal, "=1"))
            TableGroup91.Groupings.Add(New Telerik.Reporting.Grouping("=columna"))
            TableGroup91.Name = "columna"
            TableGroup91.ReportItem = Me.TextBox121
            TableGroup91.Sortings.Add(New Telerik.Reporting.Sorting("=columna", Telerik.Reporting.SortDirection.Asc))
            TableGroup95.Name = "Group5"
            TableGroup96.Name = "Group6"
            TableGroup94.ChildGroups.Add(TableGroup95)
            TableGroup94.ChildGroups.Add(TableGroup96)
            TableGroup94.Filters.Add(New Telerik.Reporting.Filter("=columna", Telerik.Reporting.FilterOperator.Equal, "=2"))
            TableGroup94.Groupings.Add(New Telerik.Reporting.Grouping("=columna"))
            TableGroup94.Name = "columna1"
            TableGroup94.ReportItem = Me.TextBox122
            TableGroup94.Sortings.Add(New Telerik.Reporting.Sorting("=columna", Telerik.Reporting.SortDirection.Asc))
            TableGroup98.Name = "Group10"
            TableGroup99.Name = "Group11"
            TableGroup97.ChildGroups.Add(TableGroup98)
            TableGroup97.ChildGroups.Add(TableGroup99)
            TableGroup97.Filters.Add(New Telerik.Reporting.Filter("=columna", Telerik.Reporting.FilterOperator.Equal, "=3"))
            TableGroup97.Groupings.Add(New Telerik.Reporting.Grouping("=columna"))
            TableGroup97.Name = "columna2"
            TableGroup97.ReportItem = Me.TextBox123
            TableGroup97.Sortings.Add(New Telerik.Reporting.Sorting("=columna", Telerik.Reporting.SortDirection.Asc))
            TableGroup101.Name = "Group15"
            TableGroup100.ChildGroups.Add(TableGroup101)
            TableGroup100.Name = "Group14"
            TableGroup100.ReportItem = Me.TextBox124
            Me.ctbCuentas.ColumnGroups.Add(TableGroup88)
            Me.ctbCuentas.ColumnGroups.Add(TableGroup91)
            Me.ctbCuentas.ColumnGroups.Add(TableGroup94)
            Me.ctbCuentas.ColumnGroups.Add(TableGroup97)
            Me.ctbCuentas.ColumnGroups.Add(TableGroup100)
            Me.ctbCuentas.Corner.SetCellContent(0, 1, Me.TextBox125)
            Me.ctbCuentas.Corner.SetCellContent(0, 2, Me.TextBox126)
            Me.ctbCuentas.Corner.SetCellContent(0, 3, Me.TextBox127)
            Me.ctbCuentas.Corner.SetCellContent(0, 0, Me.TextBox2)
            Me.ctbCuentas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox125, Me.TextBox126, Me.TextBox127, Me.TextBox7, Me.TextBox11, Me.TextBox12, Me.TextBox45, Me.TextBox54, Me.TextBox71, Me.TextBox75, Me.TextBox76, Me.TextBox108, Me.TextBox109, Me.TextBox110, Me.TextBox111, Me.TextBox112, Me.TextBox113, Me.TextBox114, Me.TextBox115, Me.TextBox116, Me.TextBox100, Me.TextBox96, Me.TextBox97, Me.TextBox98, Me.TextBox99, Me.TextBox102, Me.TextBox105, Me.TextBox117, Me.TextBox101, Me.TextBox92, Me.TextBox93, Me.TextBox94, Me.TextBox95, Me.TextBox103, Me.TextBox106, Me.TextBox118, Me.TextBox86, Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox90, Me.TextBox91, Me.TextBox104, Me.TextBox107, Me.TextBox119, Me.TextBox136, Me.TextBox138, Me.TextBox140, Me.TextBox142, Me.TextBox144, Me.TextBox120, Me.TextBox121, Me.TextBox122, Me.TextBox123, Me.TextBox124, Me.TextBox1, Me.TextBox3, Me.TextBox4, Me.TextBox6, Me.TextBox128, Me.TextBox129, Me.TextBox130, Me.TextBox131, Me.TextBox132, Me.TextBox133, Me.TextBox134, Me.TextBox135})
            Me.ctbCuentas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(5.7R))
            Me.ctbCuentas.Name = "ctbCuentas"
            TableGroup105.Name = "Group20"
            TableGroup105.ReportItem = Me.TextBox6
            TableGroup104.ChildGroups.Add(TableGroup105)
            TableGroup104.Name = "Group19"
            TableGroup104.ReportItem = Me.TextBox4
            TableGroup103.ChildGroups.Add(TableGroup104)
            TableGroup103.Name = "Group18"
            TableGroup103.ReportItem = Me.TextBox3
            TableGroup108.Name = "Group13"
            TableGroup108.ReportItem = Me.TextBox130
            TableGroup107.ChildGroups.Add(TableGroup108)
            TableGroup107.Name = "Group12"
            TableGroup107.ReportItem = Me.TextBox129
            TableGroup110.Name = "Group9"
            TableGroup110.ReportItem = Me.TextBox132
            TableGroup109.ChildGroups.Add(TableGroup110)
            TableGroup109.Name = "Group8"
            TableGroup109.ReportItem = Me.TextBox131
            TableGroup112.Name = "Group7"
            TableGroup112.ReportItem = Me.TextBox134
            TableGroup114.Name = "Group16"
            TableGroup115.Name = "Group17"
            TableGroup113.ChildGroups.Add(TableGroup114)
            TableGroup113.ChildGroups.Add(TableGroup115)
            TableGroup113.Groupings.Add(New Telerik.Reporting.Grouping("=fila"))
            TableGroup113.GroupKeepTogether = True
            TableGroup113.Name = "fila"
            TableGroup113.ReportItem = Me.TextBox135
            TableGroup113.Sortings.Add(New Telerik.Reporting.Sorting("=fila", Telerik.Reporting.SortDirection.Asc))
            TableGroup111.ChildGroups.Add(TableGroup112)
            TableGroup111.ChildGroups.Add(TableGroup113)
            TableGroup111.Groupings.Add(New Telerik.Reporting.Grouping("=cuenta_id"))
            TableGroup111.Name = "cuenta_id"
            TableGroup111.ReportItem = Me.TextBox133
            TableGroup111.Sortings.Add(New Telerik.Reporting.Sorting("=cuenta_id", Telerik.Reporting.SortDirection.Asc))
            TableGroup106.ChildGroups.Add(TableGroup107)
            TableGroup106.ChildGroups.Add(TableGroup109)
            TableGroup106.ChildGroups.Add(TableGroup111)
            TableGroup106.Groupings.Add(New Telerik.Reporting.Grouping("=tipo"))
            TableGroup106.Name = "RowGroup"
            TableGroup106.ReportItem = Me.TextBox128
            TableGroup102.ChildGroups.Add(TableGroup103)
            TableGroup102.ChildGroups.Add(TableGroup106)
            TableGroup102.Groupings.Add(New Telerik.Reporting.Grouping("=transferencia_id"))
            TableGroup102.Groupings.Add(New Telerik.Reporting.Grouping("=banco_id"))
            TableGroup102.Name = "transferencia_id"
            TableGroup102.ReportItem = Me.TextBox1
            TableGroup102.Sortings.Add(New Telerik.Reporting.Sorting("=transferencia_id", Telerik.Reporting.SortDirection.Desc))
            Me.ctbCuentas.RowGroups.Add(TableGroup102)
            Me.ctbCuentas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99R), Telerik.Reporting.Drawing.Unit.Cm(3.106R))
            '
            'TextBox86
            '
            Me.TextBox86.KeepTogether = True
            Me.TextBox86.Name = "TextBox86"
            Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox86.Style.BorderColor.Bottom = System.Drawing.Color.Black
            Me.TextBox86.Style.BorderColor.Default = System.Drawing.Color.Black
            Me.TextBox86.Style.BorderColor.Left = System.Drawing.Color.Black
            Me.TextBox86.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox86.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox86.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox86.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox86.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox86.Style.Color = System.Drawing.Color.Black
            Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox86.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
            Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox86.Value = "=v_comprobante"
            '
            'TextBox87
            '
            Me.TextBox87.Name = "TextBox87"
            Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox87.Style.BorderColor.Bottom = System.Drawing.Color.Black
            Me.TextBox87.Style.BorderColor.Default = System.Drawing.Color.Black
            Me.TextBox87.Style.BorderColor.Left = System.Drawing.Color.Black
            Me.TextBox87.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox87.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox87.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox87.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox87.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox87.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox87.Style.Color = System.Drawing.Color.Black
            Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox87.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
            Me.TextBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox87.Value = "=simbolo + Format(""{0:N2}"",importe)"
            '
            'TextBox88
            '
            Me.TextBox88.Name = "TextBox88"
            Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox88.Style.BorderColor.Bottom = System.Drawing.Color.Black
            Me.TextBox88.Style.BorderColor.Default = System.Drawing.Color.Black
            Me.TextBox88.Style.BorderColor.Left = System.Drawing.Color.Black
            Me.TextBox88.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox88.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox88.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox88.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox88.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox88.Style.Color = System.Drawing.Color.Black
            Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox88.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
            Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox88.Value = "=v_comprobante"
            '
            'TextBox89
            '
            Me.TextBox89.Name = "TextBox89"
            Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox89.Style.BorderColor.Bottom = System.Drawing.Color.Black
            Me.TextBox89.Style.BorderColor.Default = System.Drawing.Color.Black
            Me.TextBox89.Style.BorderColor.Left = System.Drawing.Color.Black
            Me.TextBox89.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox89.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox89.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox89.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox89.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox89.Style.Color = System.Drawing.Color.Black
            Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox89.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
            Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox89.Value = "=simbolo + Format(""{0:N2}"",importe)"
            '
            'TextBox90
            '
            Me.TextBox90.Name = "TextBox90"
            Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox90.Style.BorderColor.Bottom = System.Drawing.Color.Black
            Me.TextBox90.Style.BorderColor.Default = System.Drawing.Color.Black
            Me.TextBox90.Style.BorderColor.Left = System.Drawing.Color.Black
            Me.TextBox90.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox90.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox90.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox90.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox90.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox90.Style.Color = System.Drawing.Color.Black
            Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox90.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
            Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox90.Value = "=v_comprobante"
            '
            'TextBox91
            '
            Me.TextBox91.Name = "TextBox91"
            Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox91.Style.BorderColor.Bottom = System.Drawing.Color.Black
            Me.TextBox91.Style.BorderColor.Default = System.Drawing.Color.Black
            Me.TextBox91.Style.BorderColor.Left = System.Drawing.Color.Black
            Me.TextBox91.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox91.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox91.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox91.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox91.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox91.Style.Color = System.Drawing.Color.Black
            Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox91.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
            Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox91.Value = "=simbolo + Format(""{0:N2}"",importe)"
            '
            'TextBox92
            '
            Me.TextBox92.Format = "{0:C2}"
            Me.TextBox92.Name = "TextBox92"
            Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox92.Style.BackgroundColor = System.Drawing.Color.Empty
            Me.TextBox92.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox92.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox92.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox92.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox92.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox92.Style.Font.Bold = True
            Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox92.Value = ""
            '
            'TextBox93
            '
            Me.TextBox93.Name = "TextBox93"
            Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox93.Style.BackgroundColor = System.Drawing.Color.Empty
            Me.TextBox93.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox93.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox93.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox93.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox93.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox93.Style.Font.Bold = True
            Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            '
            'TextBox94
            '
            Me.TextBox94.Name = "TextBox94"
            Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox94.Style.BackgroundColor = System.Drawing.Color.Empty
            Me.TextBox94.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox94.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox94.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox94.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox94.Style.Font.Bold = True
            Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            '
            'TextBox95
            '
            Me.TextBox95.Name = "TextBox95"
            Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox95.Style.BackgroundColor = System.Drawing.Color.Empty
            Me.TextBox95.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox95.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox95.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox95.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox95.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox95.Style.Font.Bold = True
            Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            '
            'TextBox96
            '
            Me.TextBox96.Format = "{0:C2}"
            Me.TextBox96.Name = "TextBox96"
            Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.TextBox96.Style.BackgroundColor = System.Drawing.Color.Empty
            Me.TextBox96.Style.BorderColor.Top = System.Drawing.Color.Black
            Me.TextBox96.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox96.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox96.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox96.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox96.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox96.Style.Font.Bold = True
            Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox96.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
            Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox96.Value = ""
            '
            'TextBox97
            '
            Me.TextBox97.Name = "TextBox97"
            Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.TextBox97.Style.BackgroundColor = System.Drawing.Color.Empty
            Me.TextBox97.Style.BorderColor.Top = System.Drawing.Color.Black
            Me.TextBox97.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox97.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox97.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox97.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox97.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox97.Style.Font.Bold = True
            Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox97.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
            Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            '
            'TextBox98
            '
            Me.TextBox98.Name = "TextBox98"
            Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.TextBox98.Style.BackgroundColor = System.Drawing.Color.Empty
            Me.TextBox98.Style.BorderColor.Top = System.Drawing.Color.Black
            Me.TextBox98.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox98.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox98.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox98.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox98.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.7R)
            Me.TextBox98.Style.Font.Bold = True
            Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox98.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
            Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            '
            'TextBox99
            '
            Me.TextBox99.Name = "TextBox99"
            Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.TextBox99.Style.BackgroundColor = System.Drawing.Color.Empty
        End Sub

End Class
