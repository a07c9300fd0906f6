Partial Public Class rptFacturaElectronica
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Dim TableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim qrCodeEncoder1 As Telerik.Reporting.Barcodes.QRCodeEncoder = New Telerik.Reporting.Barcodes.QRCodeEncoder()
        '
        'PanelFooter
        '
        Me.PanelFooter.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.PanelFooter.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.PanelFooter.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'pnlTotales
        '
        Me.pnlTotales.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
            Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.pnlTotales.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.crtOtrosTributos, Me.crtTotalesFacA, Me.crtTotalesFac, Me.txtLeyendaArca, Me.crtTotalesFacADiscr, Me.txtLeyendaFacAMonotributo})
        Me.pnlTotales.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R),
                        Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.pnlTotales.Name = "pnlTotales"
        Me.pnlTotales.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.935R),
                        Telerik.Reporting.Drawing.Unit.Cm(7.098R))
        Me.pnlTotales.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlTotales.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pnlTotales.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'crtOtrosTributos
        '
        Me.crtOtrosTributos.Anchoring = Telerik.Reporting.AnchoringStyles.Left
        Me.crtOtrosTributos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.998R)))
        Me.crtOtrosTributos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.354R)))
        Me.crtOtrosTributos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5299999999999999R)))
        Me.crtOtrosTributos.Body.SetCellContent(0, 0, Me.TextBox36)
        Me.crtOtrosTributos.Body.SetCellContent(1, 0, Me.TextBox40)
        TableGroup25.Name = "Group8"
        TableGroup25.ReportItem = Me.TextBox41
        TableGroup24.ChildGroups.Add(TableGroup25)
        TableGroup24.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup24.Name = "ColumnGroup"
        TableGroup24.ReportItem = Me.TextBox54
        Me.crtOtrosTributos.ColumnGroups.Add(TableGroup24)
        Me.crtOtrosTributos.Corner.SetCellContent(1, 0, Me.TextBox46)
        Me.crtOtrosTributos.Corner.SetCellContent(1, 2, Me.TextBox47)
        Me.crtOtrosTributos.Corner.SetCellContent(1, 1, Me.TextBox48)
        Me.crtOtrosTributos.Corner.SetCellContent(0, 0, Me.TextBox59, 1, 3)
        Me.crtOtrosTributos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox59, Me.TextBox46, Me.TextBox48, Me.TextBox47, Me.TextBox36, Me.TextBox40, Me.TextBox54, Me.TextBox41, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox37})
        Me.crtOtrosTributos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.26499999999999996R),
                        Telerik.Reporting.Drawing.Unit.Cm(0.09799999999999999R))
        Me.crtOtrosTributos.Name = "crtOtrosTributos"
        TableGroup29.Name = "Group3"
        TableGroup28.ChildGroups.Add(TableGroup29)
        TableGroup28.Name = "Group1"
        TableGroup28.ReportItem = Me.TextBox52
        TableGroup27.ChildGroups.Add(TableGroup28)
        TableGroup27.Name = "Group2"
        TableGroup27.ReportItem = Me.TextBox51
        TableGroup26.ChildGroups.Add(TableGroup27)
        TableGroup26.Groupings.Add(New Telerik.Reporting.Grouping("='RowGroup'"))
        TableGroup26.Name = "RowGroup"
        TableGroup26.ReportItem = Me.TextBox50
        TableGroup31.Name = "Group7"
        TableGroup30.ChildGroups.Add(TableGroup31)
        TableGroup30.Name = "Group4"
        TableGroup30.ReportItem = Me.TextBox37
        Me.crtOtrosTributos.RowGroups.Add(TableGroup26)
        Me.crtOtrosTributos.RowGroups.Add(TableGroup30)
        Me.crtOtrosTributos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.319999999999999R),
                        Telerik.Reporting.Drawing.Unit.Cm(1.946R))
        Me.crtOtrosTributos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox36
        '
        Me.TextBox36.Format = "{0:C2}"
        Me.TextBox36.Name = "TextBox17"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.998R),
                        Telerik.Reporting.Drawing.Unit.Cm(0.354R))
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox36.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox36.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "=importeIIBB"
        '
        'TextBox40
        '
        Me.TextBox40.Format = "{0:C2}"
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.998R),
                        Telerik.Reporting.Drawing.Unit.Cm(0.5299999999999999R))
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox40.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox40.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.StyleName = ""
        '
        'TextBox46
        '
        Me.TextBox46.Name = "TextBox13"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.178R),
                        Telerik.Reporting.Drawing.Unit.Cm(0.5299999999999999R))
        Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox46.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox46.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox46.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "Descripción"
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox23"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.365R),
                        Telerik.Reporting.Drawing.Unit.Cm(0.5299999999999999R))
        Me.TextBox47.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox47.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox47.Style.Font.Bold = True
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox47.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox47.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.StyleName = ""
        Me.TextBox47.Value = "Alíc. %"
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox25"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.776R),
                        Telerik.Reporting.Drawing.Unit.Cm(0.5299999999999999R))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox48.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox48.Style.Font.Bold = True
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox48.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox48.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.StyleName = ""
        Me.TextBox48.Value = "Detalle"
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.321R),
                        Telerik.Reporting.Drawing.Unit.Cm(0.5299999999999999R))
        Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox59.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox59.Style.Font.Bold = True
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox59.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox59.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.StyleName = ""
        Me.TextBox59.Value = "Otros Tributos"
        '
        'crtTotalesFacA
        '
        Me.crtTotalesFacA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.138R)))
        Me.crtTotalesFacA.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.486R)))
        Me.crtTotalesFacA.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.486R)))
        Me.crtTotalesFacA.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.486R)))
        Me.crtTotalesFacA.Body.SetCellContent(0, 0, Me.txtImpuestosValFacA)
        Me.crtTotalesFacA.Body.SetCellContent(1, 0, Me.txtImporteOTFacA)
        Me.crtTotalesFacA.Body.SetCellContent(2, 0, Me.txtImporteTotalFacA)
        TableGroup33.Name = "Group8"
        TableGroup33.ReportItem = Me.txtImporteGravadoFacA
        TableGroup32.ChildGroups.Add(TableGroup33)
        TableGroup32.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup32.Name = "ColumnGroup"
        Me.crtTotalesFacA.ColumnGroups.Add(TableGroup32)
        Me.crtTotalesFacA.Corner.SetCellContent(0, 0, Me.TextBox45)
        Me.crtTotalesFacA.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox45, Me.txtImpuestosValFacA, Me.txtImporteOTFacA, Me.txtImporteTotalFacA, Me.txtImporteGravadoFacA, Me.TextBox55, Me.TextBox58, Me.TextBox72})
        Me.crtTotalesFacA.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.097999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.09799999999999999R))
        Me.crtTotalesFacA.Name = "crtTotalesFacA"
        TableGroup35.Name = "Group3"
        TableGroup34.ChildGroups.Add(TableGroup35)
        TableGroup34.Groupings.Add(New Telerik.Reporting.Grouping("='RowGroup'"))
        TableGroup34.Name = "RowGroup"
        TableGroup34.ReportItem = Me.TextBox55
        TableGroup37.Name = "Group7"
        TableGroup36.ChildGroups.Add(TableGroup37)
        TableGroup36.Name = "Group4"
        TableGroup36.ReportItem = Me.TextBox58
        TableGroup39.Name = "Group2"
        TableGroup38.ChildGroups.Add(TableGroup39)
        TableGroup38.Name = "Group1"
        TableGroup38.ReportItem = Me.TextBox72
        Me.crtTotalesFacA.RowGroups.Add(TableGroup34)
        Me.crtTotalesFacA.RowGroups.Add(TableGroup36)
        Me.crtTotalesFacA.RowGroups.Add(TableGroup38)
        Me.crtTotalesFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.8309999999999995R), Telerik.Reporting.Drawing.Unit.Cm(1.9469999999999998R))
        Me.crtTotalesFacA.Style.Font.Bold = True
        Me.crtTotalesFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.crtTotalesFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.crtTotalesFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.crtTotalesFacA.StyleName = ""
        '
        'txtImpuestosValFacA
        '
        Me.txtImpuestosValFacA.Format = "{0:C2}"
        Me.txtImpuestosValFacA.Name = "txtImpuestosValFacA"
        Me.txtImpuestosValFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.138R), Telerik.Reporting.Drawing.Unit.Cm(0.486R))
        Me.txtImpuestosValFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImpuestosValFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpuestosValFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImpuestosValFacA.Value = "=fe_TotalIva"
        '
        'txtImporteOTFacA
        '
        Me.txtImporteOTFacA.Format = "{0:C2}"
        Me.txtImporteOTFacA.Name = "txtImporteOTFacA"
        Me.txtImporteOTFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.138R), Telerik.Reporting.Drawing.Unit.Cm(0.486R))
        Me.txtImporteOTFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImporteOTFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteOTFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteOTFacA.StyleName = ""
        Me.txtImporteOTFacA.Value = "=fe_ImporteOtrosTributos"
        '
        'txtImporteTotalFacA
        '
        Me.txtImporteTotalFacA.Format = "{0:C2}"
        Me.txtImporteTotalFacA.Name = "txtImporteTotalFacA"
        Me.txtImporteTotalFacA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.138R), Telerik.Reporting.Drawing.Unit.Cm(0.486R))
        Me.txtImporteTotalFacA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtImporteTotalFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteTotalFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteTotalFacA.StyleName = ""
        Me.txtImporteTotalFacA.Value = "=fe_ImporteTotal"
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.691999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.486R))
        Me.TextBox45.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox45.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox45.Style.Font.Bold = True
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "Importe Neto Gravado: $"
        '
        'txtLeyendaVencimiento
        '
        Me.txtLeyendaVencimiento.CanGrow = True
        Me.txtLeyendaVencimiento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0019999999999999996R), Telerik.Reporting.Drawing.Unit.Cm(1.9009999999999998R))
        Me.txtLeyendaVencimiento.Name = "txtLeyendaVencimiento"
        Me.txtLeyendaVencimiento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.711R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtLeyendaVencimiento.Style.Font.Bold = False
        Me.txtLeyendaVencimiento.Style.Font.Italic = False
        Me.txtLeyendaVencimiento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtLeyendaVencimiento.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtLeyendaVencimiento.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtLeyendaVencimiento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtLeyendaVencimiento.Value = ""
        '
        'crtTotalesFac
        '
        Me.crtTotalesFac.Anchoring = Telerik.Reporting.AnchoringStyles.Right
        Me.crtTotalesFac.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1039999999999996R)))
        Me.crtTotalesFac.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.499R)))
        Me.crtTotalesFac.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5479999999999999R)))
        Me.crtTotalesFac.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.499R)))
        Me.crtTotalesFac.Body.SetCellContent(0, 0, Me.txtImporteSubtotalFac)
        Me.crtTotalesFac.Body.SetCellContent(2, 0, Me.txtImporteTotalFac)
        Me.crtTotalesFac.Body.SetCellContent(1, 0, Me.txtImporteOTFac)
        TableGroup41.Name = "Group8"
        TableGroup40.ChildGroups.Add(TableGroup41)
        TableGroup40.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup40.Name = "ColumnGroup"
        Me.crtTotalesFac.ColumnGroups.Add(TableGroup40)
        Me.crtTotalesFac.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImporteSubtotalFac, Me.txtImporteOTFac, Me.txtImporteTotalFac, Me.TextBox44, Me.TextBox57, Me.TextBox77})
        Me.crtTotalesFac.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.952R), Telerik.Reporting.Drawing.Unit.Cm(0.09799999999999999R))
        Me.crtTotalesFac.Name = "crtTotalesFac"
        TableGroup43.Name = "Group7"
        TableGroup42.ChildGroups.Add(TableGroup43)
        TableGroup42.Name = "Group4"
        TableGroup42.ReportItem = Me.TextBox44
        TableGroup45.Name = "Group5"
        TableGroup44.ChildGroups.Add(TableGroup45)
        TableGroup44.Name = "Group3"
        TableGroup44.ReportItem = Me.TextBox57
        TableGroup47.Name = "Group2"
        TableGroup46.ChildGroups.Add(TableGroup47)
        TableGroup46.Name = "Group1"
        TableGroup46.ReportItem = Me.TextBox77
        Me.crtTotalesFac.RowGroups.Add(TableGroup42)
        Me.crtTotalesFac.RowGroups.Add(TableGroup44)
        Me.crtTotalesFac.RowGroups.Add(TableGroup46)
        Me.crtTotalesFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.760999999999999R), Telerik.Reporting.Drawing.Unit.Cm(1.5459999999999998R))
        '
        'txtImporteSubtotalFac
        '
        Me.txtImporteSubtotalFac.Format = "{0:C2}"
        Me.txtImporteSubtotalFac.Name = "txtImporteSubtotalFac"
        Me.txtImporteSubtotalFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1039999999999996R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtImporteSubtotalFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImporteSubtotalFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteSubtotalFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteSubtotalFac.StyleName = ""
        Me.txtImporteSubtotalFac.Value = "=ImporteSubtotal"
        '
        'txtImporteTotalFac
        '
        Me.txtImporteTotalFac.Format = "{0:C2}"
        Me.txtImporteTotalFac.Name = "txtImporteTotalFac"
        Me.txtImporteTotalFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1039999999999996R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.txtImporteTotalFac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtImporteTotalFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteTotalFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteTotalFac.StyleName = ""
        Me.txtImporteTotalFac.Value = "=fe_ImporteTotal"
        '
        'txtImporteOTFac
        '
        Me.txtImporteOTFac.Name = "txtImporteOTFac"
        Me.txtImporteOTFac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1039999999999996R), Telerik.Reporting.Drawing.Unit.Cm(0.5479999999999999R))
        Me.txtImporteOTFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteOTFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteOTFac.StyleName = ""
        Me.txtImporteOTFac.Value = "=fe_ImporteOtrosTributos"
        '
        'txtLeyendaArca
        '
        Me.txtLeyendaArca.CanGrow = True
        Me.txtLeyendaArca.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.642R), Telerik.Reporting.Drawing.Unit.Cm(3.9019999999999997R))
        Me.txtLeyendaArca.Name = "txtLeyendaArca"
        Me.txtLeyendaArca.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.654R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtLeyendaArca.Style.Font.Bold = True
        Me.txtLeyendaArca.Style.Font.Italic = False
        Me.txtLeyendaArca.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtLeyendaArca.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtLeyendaArca.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtLeyendaArca.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtLeyendaArca.Style.Visible = False
        Me.txtLeyendaArca.Value = ""
        '
        'crtTotalesFacADiscr
        '
        Me.crtTotalesFacADiscr.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.122R)))
        Me.crtTotalesFacADiscr.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.498R)))
        Me.crtTotalesFacADiscr.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.498R)))
        Me.crtTotalesFacADiscr.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.498R)))
        Me.crtTotalesFacADiscr.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.498R)))
        Me.crtTotalesFacADiscr.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.498R)))
        Me.crtTotalesFacADiscr.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.498R)))
        Me.crtTotalesFacADiscr.Body.SetCellContent(0, 0, Me.TextBox85)
        Me.crtTotalesFacADiscr.Body.SetCellContent(1, 0, Me.TextBox95)
        Me.crtTotalesFacADiscr.Body.SetCellContent(2, 0, Me.TextBox105)
        Me.crtTotalesFacADiscr.Body.SetCellContent(3, 0, Me.TextBox110)
        Me.crtTotalesFacADiscr.Body.SetCellContent(4, 0, Me.TextBox116)
        Me.crtTotalesFacADiscr.Body.SetCellContent(5, 0, Me.TextBox118)
        TableGroup48.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup48.Name = "ColumnGroup"
        TableGroup48.ReportItem = Me.TextBox86
        Me.crtTotalesFacADiscr.ColumnGroups.Add(TableGroup48)
        Me.crtTotalesFacADiscr.Corner.SetCellContent(0, 0, Me.TextBox90)
        Me.crtTotalesFacADiscr.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox90, Me.TextBox85, Me.TextBox95, Me.TextBox105, Me.TextBox110, Me.TextBox116, Me.TextBox118, Me.TextBox86, Me.TextBox91, Me.TextBox94, Me.TextBox104, Me.TextBox109, Me.TextBox115, Me.TextBox117})
        Me.crtTotalesFacADiscr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.097999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.09799999999999999R))
        Me.crtTotalesFacADiscr.Name = "crtTotalesFacADiscr"
        TableGroup49.Filters.Add(New Telerik.Reporting.Filter("=fe_ImporteGravado", Telerik.Reporting.FilterOperator.NotEqual, "=0"))
        TableGroup49.Groupings.Add(New Telerik.Reporting.Grouping("=fe_ImporteGravado"))
        TableGroup49.Name = "RowGroup"
        TableGroup49.ReportItem = Me.TextBox91
        TableGroup50.Filters.Add(New Telerik.Reporting.Filter("=fe_ImporteExento", Telerik.Reporting.FilterOperator.NotEqual, "=0"))
        TableGroup50.Groupings.Add(New Telerik.Reporting.Grouping("=fe_ImporteExento"))
        TableGroup50.Name = "fe_ImporteExento"
        TableGroup50.ReportItem = Me.TextBox94
        TableGroup50.Sortings.Add(New Telerik.Reporting.Sorting("=fe_ImporteExento", Telerik.Reporting.SortDirection.Asc))
        TableGroup51.Filters.Add(New Telerik.Reporting.Filter("=fe_ImporteNoGravado", Telerik.Reporting.FilterOperator.NotEqual, "=0"))
        TableGroup51.Groupings.Add(New Telerik.Reporting.Grouping("=fe_ImporteNoGravado"))
        TableGroup51.Name = "fe_ImporteNoGravado"
        TableGroup51.ReportItem = Me.TextBox104
        TableGroup51.Sortings.Add(New Telerik.Reporting.Sorting("=fe_ImporteNoGravado", Telerik.Reporting.SortDirection.Asc))
        TableGroup52.Filters.Add(New Telerik.Reporting.Filter("=sum(monto_iva)", Telerik.Reporting.FilterOperator.NotEqual, "=0"))
        TableGroup52.Groupings.Add(New Telerik.Reporting.Grouping("=vIva"))
        TableGroup52.Name = "vIva"
        TableGroup52.ReportItem = Me.TextBox109
        TableGroup52.Sortings.Add(New Telerik.Reporting.Sorting("=vIva", Telerik.Reporting.SortDirection.Asc))
        TableGroup53.Name = "group32"
        TableGroup53.ReportItem = Me.TextBox115
        TableGroup54.Name = "group33"
        TableGroup54.ReportItem = Me.TextBox117
        Me.crtTotalesFacADiscr.RowGroups.Add(TableGroup49)
        Me.crtTotalesFacADiscr.RowGroups.Add(TableGroup50)
        Me.crtTotalesFacADiscr.RowGroups.Add(TableGroup51)
        Me.crtTotalesFacADiscr.RowGroups.Add(TableGroup52)
        Me.crtTotalesFacADiscr.RowGroups.Add(TableGroup53)
        Me.crtTotalesFacADiscr.RowGroups.Add(TableGroup54)
        Me.crtTotalesFacADiscr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.797999999999999R), Telerik.Reporting.Drawing.Unit.Cm(3.2569999999999997R))
        '
        'TextBox85
        '
        Me.TextBox85.Format = "{0:C2}"
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.122R), Telerik.Reporting.Drawing.Unit.Cm(0.498R))
        Me.TextBox85.Style.Font.Bold = True
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.Value = "=fe_ImporteGravado"
        '
        'TextBox95
        '
        Me.TextBox95.Format = "{0:C2}"
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.122R), Telerik.Reporting.Drawing.Unit.Cm(0.498R))
        Me.TextBox95.Style.Font.Bold = True
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.StyleName = ""
        Me.TextBox95.Value = "=fe_ImporteExento"
        '
        'TextBox105
        '
        Me.TextBox105.Format = "{0:C2}"
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.122R), Telerik.Reporting.Drawing.Unit.Cm(0.498R))
        Me.TextBox105.Style.Font.Bold = True
        Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox105.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox105.StyleName = ""
        Me.TextBox105.Value = "=fe_ImporteNoGravado"
        '
        'TextBox110
        '
        Me.TextBox110.Format = "{0:C2}"
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.122R), Telerik.Reporting.Drawing.Unit.Cm(0.498R))
        Me.TextBox110.Style.Font.Bold = True
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.StyleName = ""
        Me.TextBox110.Value = "=sum(monto_iva)"
        '
        'TextBox116
        '
        Me.TextBox116.Format = "{0:C2}"
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.122R), Telerik.Reporting.Drawing.Unit.Cm(0.498R))
        Me.TextBox116.Style.Font.Bold = True
        Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox116.StyleName = ""
        Me.TextBox116.Value = "=fe_ImporteOtrosTributos"
        '
        'TextBox118
        '
        Me.TextBox118.Format = "{0:C2}"
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.122R), Telerik.Reporting.Drawing.Unit.Cm(0.498R))
        Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox118.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox118.Style.Font.Bold = True
        Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox118.StyleName = ""
        Me.TextBox118.Value = "=fe_ImporteTotal"
        '
        'TextBox90
        '
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.675R), Telerik.Reporting.Drawing.Unit.Cm(0.26299999999999996R))
        '
        'txtPieFactura
        '
        Me.txtPieFactura.CanGrow = False
        Me.txtPieFactura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.401R))
        Me.txtPieFactura.Name = "txtPieFactura"
        Me.txtPieFactura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.714R), Telerik.Reporting.Drawing.Unit.Cm(0.364R))
        Me.txtPieFactura.Style.Font.Bold = False
        Me.txtPieFactura.Style.Font.Italic = False
        Me.txtPieFactura.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPieFactura.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtPieFactura.Value = ""
        '
        'codigoBarra
        '
        Me.codigoBarra.Encoder = qrCodeEncoder1
        Me.codigoBarra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.13899999999999998R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.codigoBarra.Name = "codigoBarra"
        Me.codigoBarra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(3.533R))
        Me.codigoBarra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.codigoBarra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        '
        'txtCuentaBancaria
        '
        Me.txtCuentaBancaria.CanGrow = False
        Me.txtCuentaBancaria.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.697999999999999R), Telerik.Reporting.Drawing.Unit.Cm(4.0R))
        Me.txtCuentaBancaria.Name = "txtCuentaBancaria"
        Me.txtCuentaBancaria.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.154R), Telerik.Reporting.Drawing.Unit.Cm(1.7329999999999999R))
        Me.txtCuentaBancaria.Style.Font.Bold = False
        Me.txtCuentaBancaria.Style.Font.Italic = False
        Me.txtCuentaBancaria.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCuentaBancaria.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCuentaBancaria.Value = ""
        '
        'imgFirma
        '
        Me.imgFirma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.297999999999998R), Telerik.Reporting.Drawing.Unit.Cm(4.233R))
        Me.imgFirma.Name = "imgFirma"
        Me.imgFirma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.413R), Telerik.Reporting.Drawing.Unit.Cm(1.125R))
        Me.imgFirma.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.imgFirma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.imgFirma.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.19799999999999998R)
        Me.imgFirma.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.19799999999999998R)
        Me.imgFirma.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.19799999999999998R)
        Me.imgFirma.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.19799999999999998R)
        '
        'txtNAclaracion
        '
        Me.txtNAclaracion.CanGrow = False
        Me.txtNAclaracion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.297999999999998R), Telerik.Reporting.Drawing.Unit.Cm(5.233R))
        Me.txtNAclaracion.Name = "txtNAclaracion"
        Me.txtNAclaracion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4339999999999997R), Telerik.Reporting.Drawing.Unit.Cm(0.625R))
        Me.txtNAclaracion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNAclaracion.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.09799999999999999R)
        Me.txtNAclaracion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNAclaracion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtNAclaracion.Value = ""
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(5.733R))
        Me.TextBox15.Name = "TextBox8"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.398R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Italic = False
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox15.Value = "CAE N°:"
        '
        'txtPieCAE
        '
        Me.txtPieCAE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.924R), Telerik.Reporting.Drawing.Unit.Cm(5.733R))
        Me.txtPieCAE.Name = "txtPieCAE"
        Me.txtPieCAE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPieCAE.Style.Font.Bold = False
        Me.txtPieCAE.Style.Font.Italic = False
        Me.txtPieCAE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtPieCAE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtPieCAE.Value = ""
    End Sub
End Class
