Imports Telerik.Reporting.Drawing

Partial Class rptSolicitudInscripcion
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSolicitudInscripcion))
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = New Unit(19.5R, UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(3.0903022289276123R, UnitType.Cm)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(6.399997711181641R, UnitType.Cm)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(2.106778860092163R, UnitType.Cm)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(2.6085402965545654R, UnitType.Cm)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(1.6639573574066162R, UnitType.Cm)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Unit(2.105833053588867R, UnitType.Cm)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.5999996066093445R, UnitType.Cm)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.399999737739563R, UnitType.Cm)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(13.382491111755371R, UnitType.Cm)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.4499998092651367R, UnitType.Cm)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.4972915053367615R, UnitType.Cm)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.44999995827674866R, UnitType.Cm)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.44999995827674866R, UnitType.Cm)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.4499998092651367R, UnitType.Cm)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.44999995827674866R, UnitType.Cm)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.44999995827674866R, UnitType.Cm)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.44999995827674866R, UnitType.Cm)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.44999995827674866R, UnitType.Cm)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.44999995827674866R, UnitType.Cm)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.44999995827674866R, UnitType.Cm)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Unit(0.7089579105377197R, UnitType.Cm)))
        Me.Table1.Body.SetCellContent(3, 0, Me.TextBox40)
        Me.Table1.Body.SetCellContent(4, 0, Me.TextBox53)
        Me.Table1.Body.SetCellContent(4, 1, Me.TextBox54)
        Me.Table1.Body.SetCellContent(4, 2, Me.TextBox55)
        Me.Table1.Body.SetCellContent(5, 0, Me.TextBox57)
        Me.Table1.Body.SetCellContent(5, 1, Me.TextBox58)
        Me.Table1.Body.SetCellContent(5, 2, Me.TextBox59)
        Me.Table1.Body.SetCellContent(13, 0, Me.TextBox45)
        Me.Table1.Body.SetCellContent(11, 0, Me.TextBox63)
        Me.Table1.Body.SetCellContent(11, 1, Me.TextBox64)
        Me.Table1.Body.SetCellContent(11, 2, Me.TextBox65)
        Me.Table1.Body.SetCellContent(9, 0, Me.TextBox67)
        Me.Table1.Body.SetCellContent(9, 1, Me.TextBox68)
        Me.Table1.Body.SetCellContent(9, 2, Me.TextBox69)
        Me.Table1.Body.SetCellContent(9, 4, Me.TextBox70)
        Me.Table1.Body.SetCellContent(8, 0, Me.TextBox71)
        Me.Table1.Body.SetCellContent(8, 1, Me.TextBox72)
        Me.Table1.Body.SetCellContent(8, 2, Me.TextBox73)
        Me.Table1.Body.SetCellContent(6, 0, Me.TextBox75)
        Me.Table1.Body.SetCellContent(6, 1, Me.TextBox76)
        Me.Table1.Body.SetCellContent(6, 2, Me.TextBox77)
        Me.Table1.Body.SetCellContent(7, 0, Me.TextBox79)
        Me.Table1.Body.SetCellContent(7, 1, Me.TextBox80)
        Me.Table1.Body.SetCellContent(7, 2, Me.TextBox81)
        Me.Table1.Body.SetCellContent(7, 4, Me.TextBox82)
        Me.Table1.Body.SetCellContent(7, 5, Me.TextBox87)
        Me.Table1.Body.SetCellContent(9, 5, Me.TextBox89)
        Me.Table1.Body.SetCellContent(7, 3, Me.TextBox96)
        Me.Table1.Body.SetCellContent(9, 3, Me.TextBox98)
        Me.Table1.Body.SetCellContent(4, 3, Me.TextBox93, 1, 3)
        Me.Table1.Body.SetCellContent(5, 3, Me.TextBox94, 1, 3)
        Me.Table1.Body.SetCellContent(6, 3, Me.TextBox95, 1, 3)
        Me.Table1.Body.SetCellContent(8, 3, Me.TextBox97, 1, 3)
        Me.Table1.Body.SetCellContent(11, 3, Me.TextBox99, 1, 3)
        Me.Table1.Body.SetCellContent(13, 1, Me.TextBox46, 1, 5)
        Me.Table1.Body.SetCellContent(3, 1, Me.TextBox41, 1, 5)
        Me.Table1.Body.SetCellContent(2, 0, Me.HtmlTextBox1, 1, 6)
        Me.Table1.Body.SetCellContent(1, 0, Me.TextBox3, 1, 6)
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox4, 1, 6)
        Me.Table1.Body.SetCellContent(14, 0, Me.TextBox1, 1, 6)
        Me.Table1.Body.SetCellContent(10, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(10, 1, Me.TextBox5)
        Me.Table1.Body.SetCellContent(10, 2, Me.TextBox6)
        Me.Table1.Body.SetCellContent(10, 3, Me.TextBox7, 1, 3)
        Me.Table1.Body.SetCellContent(12, 0, Me.TextBox8)
        Me.Table1.Body.SetCellContent(12, 1, Me.TextBox9)
        Me.Table1.Body.SetCellContent(12, 2, Me.TextBox10)
        Me.Table1.Body.SetCellContent(12, 3, Me.TextBox11)
        Me.Table1.Body.SetCellContent(12, 4, Me.TextBox12)
        Me.Table1.Body.SetCellContent(12, 5, Me.TextBox13)
        TableGroup3.Name = "Group1"
        TableGroup4.Name = "Group13"
        TableGroup6.Name = "Group12"
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup3)
        Me.Table1.ColumnGroups.Add(TableGroup4)
        Me.Table1.ColumnGroups.Add(TableGroup5)
        Me.Table1.ColumnGroups.Add(TableGroup6)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox40, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox45, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox73, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.TextBox87, Me.TextBox89, Me.TextBox96, Me.TextBox98, Me.TextBox93, Me.TextBox94, Me.TextBox95, Me.TextBox97, Me.TextBox99, Me.TextBox46, Me.TextBox41, Me.HtmlTextBox1, Me.TextBox3, Me.TextBox4, Me.TextBox1, Me.TextBox2, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13})
        Me.Table1.Location = New PointU(New Unit(0.00010012308484874666R, UnitType.Cm), New Unit(0R, UnitType.Cm))
        Me.Table1.Name = "Table1"
        TableGroup8.Name = "Group15"
        TableGroup9.Name = "Group14"
        TableGroup10.Name = "Group5"
        TableGroup11.Name = "Group2"
        TableGroup12.Name = "Group3"
        TableGroup13.Name = "Group4"
        TableGroup14.Name = "Group10"
        TableGroup15.Name = "Group11"
        TableGroup16.Name = "Group9"
        TableGroup17.Name = "Group8"
        TableGroup18.Name = "Group17"
        TableGroup19.Name = "Group7"
        TableGroup20.Name = "Group18"
        TableGroup21.Name = "Group6"
        TableGroup22.Name = "Group16"
        TableGroup7.ChildGroups.Add(TableGroup8)
        TableGroup7.ChildGroups.Add(TableGroup9)
        TableGroup7.ChildGroups.Add(TableGroup10)
        TableGroup7.ChildGroups.Add(TableGroup11)
        TableGroup7.ChildGroups.Add(TableGroup12)
        TableGroup7.ChildGroups.Add(TableGroup13)
        TableGroup7.ChildGroups.Add(TableGroup14)
        TableGroup7.ChildGroups.Add(TableGroup15)
        TableGroup7.ChildGroups.Add(TableGroup16)
        TableGroup7.ChildGroups.Add(TableGroup17)
        TableGroup7.ChildGroups.Add(TableGroup18)
        TableGroup7.ChildGroups.Add(TableGroup19)
        TableGroup7.ChildGroups.Add(TableGroup20)
        TableGroup7.ChildGroups.Add(TableGroup21)
        TableGroup7.ChildGroups.Add(TableGroup22)
        TableGroup7.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("")})
        TableGroup7.Name = "DetailGroup"
        Me.Table1.RowGroups.Add(TableGroup7)
        Me.Table1.Size = New SizeU(New Unit(17.97541046142578R, UnitType.Cm), New Unit(20.0887393951416R, UnitType.Cm))
        Me.Table1.Style.Font.Size = New Unit(8.0R, UnitType.Point)
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New SizeU(New Unit(3.0903024673461914R, UnitType.Cm), New Unit(0.44999992847442627R, UnitType.Cm))
        Me.TextBox40.Style.Font.Bold = False
        Me.TextBox40.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox40.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox40.Value = "Apellido y Nombre"
        '
        'TextBox53
        '
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New SizeU(New Unit(3.0903024673461914R, UnitType.Cm), New Unit(0.4972916841506958R, UnitType.Cm))
        Me.TextBox53.Style.Font.Bold = False
        Me.TextBox53.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox53.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox53.StyleName = ""
        Me.TextBox53.Value = "Tipo y Nro Doc:"
        '
        'TextBox54
        '
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New SizeU(New Unit(6.400000095367432R, UnitType.Cm), New Unit(0.4972916841506958R, UnitType.Cm))
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.StyleName = ""
        Me.TextBox54.Value = "=TipoNroDoc"
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New SizeU(New Unit(2.106776714324951R, UnitType.Cm), New Unit(0.4972916841506958R, UnitType.Cm))
        Me.TextBox55.Style.Font.Bold = False
        Me.TextBox55.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox55.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox55.StyleName = ""
        Me.TextBox55.Value = "Jurisdicción:"
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New SizeU(New Unit(3.0903024673461914R, UnitType.Cm), New Unit(0.44999998807907104R, UnitType.Cm))
        Me.TextBox57.Style.Font.Bold = False
        Me.TextBox57.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox57.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox57.StyleName = ""
        Me.TextBox57.Value = "Dom. Particular:"
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New SizeU(New Unit(6.400000095367432R, UnitType.Cm), New Unit(0.44999998807907104R, UnitType.Cm))
        Me.TextBox58.Style.Font.Bold = True
        Me.TextBox58.StyleName = ""
        Me.TextBox58.Value = "=Domicilio"
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New SizeU(New Unit(2.106776714324951R, UnitType.Cm), New Unit(0.44999998807907104R, UnitType.Cm))
        Me.TextBox59.Style.Font.Bold = False
        Me.TextBox59.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox59.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox59.StyleName = ""
        Me.TextBox59.Value = "Te:"
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New SizeU(New Unit(3.0903024673461914R, UnitType.Cm), New Unit(0.44999998807907104R, UnitType.Cm))
        Me.TextBox45.Style.Font.Bold = False
        Me.TextBox45.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox45.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox45.StyleName = ""
        Me.TextBox45.Value = "Observaciones:"
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New SizeU(New Unit(3.0903024673461914R, UnitType.Cm), New Unit(0.44999998807907104R, UnitType.Cm))
        Me.TextBox63.Style.Font.Bold = False
        Me.TextBox63.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox63.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox63.StyleName = ""
        Me.TextBox63.Value = "Dom. Laboral:"
        '
        'TextBox64
        '
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New SizeU(New Unit(6.400000095367432R, UnitType.Cm), New Unit(0.44999998807907104R, UnitType.Cm))
        Me.TextBox64.Style.Font.Bold = True
        Me.TextBox64.StyleName = ""
        Me.TextBox64.Value = "=DomicilioLaboral"
        '
        'TextBox65
        '
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New SizeU(New Unit(2.106776714324951R, UnitType.Cm), New Unit(0.44999998807907104R, UnitType.Cm))
        Me.TextBox65.Style.Font.Bold = False
        Me.TextBox65.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox65.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox65.StyleName = ""
        Me.TextBox65.Value = "Te:"
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New SizeU(New Unit(3.0903024673461914R, UnitType.Cm), New Unit(0.44999998807907104R, UnitType.Cm))
        Me.TextBox67.Style.Font.Bold = False
        Me.TextBox67.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox67.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox67.StyleName = ""
        Me.TextBox67.Value = "Repart/Empleador:"
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New SizeU(New Unit(6.400000095367432R, UnitType.Cm), New Unit(0.44999998807907104R, UnitType.Cm))
        Me.TextBox68.Style.Font.Bold = True
        Me.TextBox68.StyleName = ""
        Me.TextBox68.Value = "=Empleador"
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New SizeU(New Unit(2.106776714324951R, UnitType.Cm), New Unit(0.44999998807907104R, UnitType.Cm))
        Me.TextBox69.Style.Font.Bold = False
        Me.TextBox69.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox69.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox69.StyleName = ""
        Me.TextBox69.Value = "Antigüedad:"
        '
        'TextBox70
        '
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New SizeU(New Unit(1.6639578342437744R, UnitType.Cm), New Unit(0.44999998807907104R, UnitType.Cm))
        Me.TextBox70.Style.Font.Bold = False
        Me.TextBox70.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox70.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox70.StyleName = ""
        Me.TextBox70.Value = "Sdo. Bruto:"
        '
        'TextBox71
        '
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New SizeU(New Unit(3.0903024673461914R, UnitType.Cm), New Unit(0.44999998807907104R, UnitType.Cm))
        Me.TextBox71.Style.Font.Bold = False
        Me.TextBox71.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox71.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox71.StyleName = ""
        Me.TextBox71.Value = "DNI Cónyuge:"
        '
        'TextBox72
        '
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New SizeU(New Unit(6.400000095367432R, UnitType.Cm), New Unit(0.44999998807907104R, UnitType.Cm))
        Me.TextBox72.Style.Font.Bold = True
        Me.TextBox72.StyleName = ""
        Me.TextBox72.Value = "=DNIConyuge"
        '
        'TextBox73
        '
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New SizeU(New Unit(2.106776714324951R, UnitType.Cm), New Unit(0.44999998807907104R, UnitType.Cm))
        Me.TextBox73.Style.Font.Bold = False
        Me.TextBox73.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox73.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox73.StyleName = ""
        Me.TextBox73.Value = "Ap y Nom:"
        '
        'TextBox75
        '
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New SizeU(New Unit(3.0903024673461914R, UnitType.Cm), New Unit(0.44999998807907104R, UnitType.Cm))
        Me.TextBox75.Style.Font.Bold = False
        Me.TextBox75.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox75.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox75.StyleName = ""
        Me.TextBox75.Value = "Localidad"
        '
        'TextBox76
        '
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New SizeU(New Unit(6.400000095367432R, UnitType.Cm), New Unit(0.44999998807907104R, UnitType.Cm))
        Me.TextBox76.Style.Font.Bold = True
        Me.TextBox76.StyleName = ""
        Me.TextBox76.Value = "=Localidad"
        '
        'TextBox77
        '
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New SizeU(New Unit(2.106776714324951R, UnitType.Cm), New Unit(0.44999998807907104R, UnitType.Cm))
        Me.TextBox77.Style.Font.Bold = False
        Me.TextBox77.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox77.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox77.StyleName = ""
        Me.TextBox77.Value = "Provincia:"
        '
        'TextBox79
        '
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New SizeU(New Unit(3.0903024673461914R, UnitType.Cm), New Unit(0.44999992847442627R, UnitType.Cm))
        Me.TextBox79.Style.Font.Bold = False
        Me.TextBox79.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox79.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox79.StyleName = ""
        Me.TextBox79.Value = "Fecha Nac:"
        '
        'TextBox80
        '
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New SizeU(New Unit(6.400000095367432R, UnitType.Cm), New Unit(0.44999992847442627R, UnitType.Cm))
        Me.TextBox80.Style.Font.Bold = True
        Me.TextBox80.StyleName = ""
        Me.TextBox80.Value = "=FechaNac"
        '
        'TextBox81
        '
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New SizeU(New Unit(2.106776714324951R, UnitType.Cm), New Unit(0.44999992847442627R, UnitType.Cm))
        Me.TextBox81.Style.Font.Bold = False
        Me.TextBox81.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox81.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox81.StyleName = ""
        Me.TextBox81.Value = "Est. Civil:"
        '
        'TextBox82
        '
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New SizeU(New Unit(1.6639578342437744R, UnitType.Cm), New Unit(0.44999992847442627R, UnitType.Cm))
        Me.TextBox82.Style.Font.Bold = False
        Me.TextBox82.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox82.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox82.StyleName = ""
        Me.TextBox82.Value = "Cant Hijos:"
        '
        'TextBox87
        '
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New SizeU(New Unit(2.105833053588867R, UnitType.Cm), New Unit(0.4499998092651367R, UnitType.Cm))
        Me.TextBox87.Style.Font.Bold = True
        Me.TextBox87.StyleName = ""
        Me.TextBox87.Value = "=CantHijos"
        '
        'TextBox89
        '
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New SizeU(New Unit(2.105833053588867R, UnitType.Cm), New Unit(0.44999995827674866R, UnitType.Cm))
        Me.TextBox89.Style.Font.Bold = True
        Me.TextBox89.StyleName = ""
        Me.TextBox89.Value = "=SueldoBruto"
        '
        'TextBox96
        '
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New SizeU(New Unit(2.6085405349731445R, UnitType.Cm), New Unit(0.4499998092651367R, UnitType.Cm))
        Me.TextBox96.Style.Font.Bold = True
        Me.TextBox96.StyleName = ""
        Me.TextBox96.Value = "=EstadoCivil"
        '
        'TextBox98
        '
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New SizeU(New Unit(2.6085405349731445R, UnitType.Cm), New Unit(0.44999995827674866R, UnitType.Cm))
        Me.TextBox98.Style.Font.Bold = True
        Me.TextBox98.StyleName = ""
        Me.TextBox98.Value = "=Antiguedad"
        '
        'TextBox93
        '
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New SizeU(New Unit(6.378330707550049R, UnitType.Cm), New Unit(0.4972915053367615R, UnitType.Cm))
        Me.TextBox93.Style.Font.Bold = True
        Me.TextBox93.StyleName = ""
        Me.TextBox93.Value = "=Jurisdiccion"
        '
        'TextBox94
        '
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New SizeU(New Unit(6.378330707550049R, UnitType.Cm), New Unit(0.44999995827674866R, UnitType.Cm))
        Me.TextBox94.Style.Font.Bold = True
        Me.TextBox94.StyleName = ""
        Me.TextBox94.Value = "=Telefono"
        '
        'TextBox95
        '
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New SizeU(New Unit(6.378330707550049R, UnitType.Cm), New Unit(0.44999995827674866R, UnitType.Cm))
        Me.TextBox95.Style.Font.Bold = True
        Me.TextBox95.StyleName = ""
        Me.TextBox95.Value = "=Provincia"
        '
        'TextBox97
        '
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New SizeU(New Unit(6.378330707550049R, UnitType.Cm), New Unit(0.44999995827674866R, UnitType.Cm))
        Me.TextBox97.Style.Font.Bold = True
        Me.TextBox97.StyleName = ""
        Me.TextBox97.Value = "=AyNConyuge"
        '
        'TextBox99
        '
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New SizeU(New Unit(6.378330707550049R, UnitType.Cm), New Unit(0.44999995827674866R, UnitType.Cm))
        Me.TextBox99.Style.Font.Bold = True
        Me.TextBox99.StyleName = ""
        Me.TextBox99.Value = "=TelefonoLaboral"
        '
        'TextBox46
        '
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New SizeU(New Unit(14.885106086730957R, UnitType.Cm), New Unit(0.44999995827674866R, UnitType.Cm))
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.StyleName = ""
        Me.TextBox46.Value = "=observaciones"
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New SizeU(New Unit(14.885106086730957R, UnitType.Cm), New Unit(0.4499998092651367R, UnitType.Cm))
        Me.TextBox41.Style.Font.Bold = True
        Me.TextBox41.Value = "=ClienteAyN"
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.Location = New PointU(New Unit(9.992122068069875E-05R, UnitType.Cm), New Unit(0.00010012308484874666R, UnitType.Cm))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New SizeU(New Unit(17.97540855407715R, UnitType.Cm), New Unit(13.382491111755371R, UnitType.Cm))
        Me.HtmlTextBox1.Value = resources.GetString("HtmlTextBox1.Value")
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New SizeU(New Unit(17.97540855407715R, UnitType.Cm), New Unit(0.399999737739563R, UnitType.Cm))
        Me.TextBox3.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox3.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox3.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox3.StyleName = ""
        Me.TextBox3.Value = "=ciudadFecha"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(New Unit(17.97540855407715R, UnitType.Cm), New Unit(0.5999996066093445R, UnitType.Cm))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Italic = True
        Me.TextBox4.Style.Font.Size = New Unit(10.0R, UnitType.Point)
        Me.TextBox4.Style.Font.Underline = True
        Me.TextBox4.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox4.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox4.StyleName = ""
        Me.TextBox4.Value = "SOLICITUD DE INSCRIPCIÓN"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(New Unit(17.97540855407715R, UnitType.Cm), New Unit(0.7089579105377197R, UnitType.Cm))
        Me.TextBox1.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox1.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox1.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox1.StyleName = ""
        Me.TextBox1.Value = "El presente formulario reviste el carácter de declaración jurada."
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = New Unit(1.8121681213378906R, UnitType.Cm)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape3, Me.Shape2, Me.Shape1, Me.TextBox51, Me.TextBox50, Me.TextBox49})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'Shape3
        '
        Me.Shape3.Location = New PointU(New Unit(12.200000762939453R, UnitType.Cm), New Unit(1.3003017902374268R, UnitType.Cm))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Shapes.LineShape(Shapes.LineDirection.EW)
        Me.Shape3.Size = New SizeU(New Unit(4.5R, UnitType.Cm), New Unit(0.20000070333480835R, UnitType.Cm))
        Me.Shape3.Style.LineStyle = LineStyle.Dashed
        '
        'Shape2
        '
        Me.Shape2.Location = New PointU(New Unit(6.379167079925537R, UnitType.Cm), New Unit(1.3003017902374268R, UnitType.Cm))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Shapes.LineShape(Shapes.LineDirection.EW)
        Me.Shape2.Size = New SizeU(New Unit(5.500000476837158R, UnitType.Cm), New Unit(0.20000070333480835R, UnitType.Cm))
        Me.Shape2.Style.LineStyle = LineStyle.Dashed
        '
        'Shape1
        '
        Me.Shape1.Location = New PointU(New Unit(2.0929172039031982R, UnitType.Cm), New Unit(1.3003017902374268R, UnitType.Cm))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Shapes.LineShape(Shapes.LineDirection.EW)
        Me.Shape1.Size = New SizeU(New Unit(3.9997997283935547R, UnitType.Cm), New Unit(0.20000070333480835R, UnitType.Cm))
        Me.Shape1.Style.LineStyle = LineStyle.Dashed
        '
        'TextBox51
        '
        Me.TextBox51.Location = New PointU(New Unit(12.279375076293945R, UnitType.Cm), New Unit(1.5119683742523193R, UnitType.Cm))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New SizeU(New Unit(4.420625686645508R, UnitType.Cm), New Unit(0.3001996874809265R, UnitType.Cm))
        Me.TextBox51.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox51.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox51.Value = "Firma del Responsable por Mutual Ejemplo"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New PointU(New Unit(6.987708568572998R, UnitType.Cm), New Unit(1.5119683742523193R, UnitType.Cm))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New SizeU(New Unit(4.1999993324279785R, UnitType.Cm), New Unit(0.3001997470855713R, UnitType.Cm))
        Me.TextBox50.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox50.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox50.Value = "Aclaración del Interesado"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New PointU(New Unit(2.8072922229766846R, UnitType.Cm), New Unit(1.5119683742523193R, UnitType.Cm))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New SizeU(New Unit(2.4997997283935547R, UnitType.Cm), New Unit(0.3001997470855713R, UnitType.Cm))
        Me.TextBox49.Style.Font.Size = New Unit(7.0R, UnitType.Point)
        Me.TextBox49.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox49.Value = "Firma del Interesado"
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(New Unit(3.0903022289276123R, UnitType.Cm), New Unit(0.44999995827674866R, UnitType.Cm))
        Me.TextBox2.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox2.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox2.StyleName = ""
        Me.TextBox2.Value = "Sector:"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(New Unit(6.399997711181641R, UnitType.Cm), New Unit(0.44999995827674866R, UnitType.Cm))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.StyleName = ""
        Me.TextBox5.Value = "=Sector"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(New Unit(2.106778860092163R, UnitType.Cm), New Unit(0.44999995827674866R, UnitType.Cm))
        Me.TextBox6.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox6.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox6.StyleName = ""
        Me.TextBox6.Value = "Oficina:"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(New Unit(6.378330707550049R, UnitType.Cm), New Unit(0.44999995827674866R, UnitType.Cm))
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "=Oficina"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(New Unit(3.0903024673461914R, UnitType.Cm), New Unit(0.44999995827674866R, UnitType.Cm))
        Me.TextBox8.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox8.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox8.StyleName = ""
        Me.TextBox8.Value = "Localidad:"
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New SizeU(New Unit(6.399998188018799R, UnitType.Cm), New Unit(0.44999995827674866R, UnitType.Cm))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.StyleName = ""
        Me.TextBox9.Value = "=LocalidadTrab"
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New SizeU(New Unit(2.106778860092163R, UnitType.Cm), New Unit(0.44999995827674866R, UnitType.Cm))
        Me.TextBox10.Style.Padding.Right = New Unit(0.10000000149011612R, UnitType.Cm)
        Me.TextBox10.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox10.StyleName = ""
        Me.TextBox10.Value = "CP:"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New SizeU(New Unit(2.6085405349731445R, UnitType.Cm), New Unit(0.44999995827674866R, UnitType.Cm))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "=CPLocTrab"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New SizeU(New Unit(1.6639572381973267R, UnitType.Cm), New Unit(0.44999995827674866R, UnitType.Cm))
        Me.TextBox12.Style.Font.Bold = False
        Me.TextBox12.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = "Provincia:"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New SizeU(New Unit(2.105833053588867R, UnitType.Cm), New Unit(0.44999995827674866R, UnitType.Cm))
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = "=ProvinciaTrab"
        '
        'rptSolicitudInscripcion
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.pageFooterSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Unit(10.0R, UnitType.Mm)
        Me.PageSettings.Margins.Left = New Unit(20.0R, UnitType.Mm)
        Me.PageSettings.Margins.Right = New Unit(10.0R, UnitType.Mm)
        Me.PageSettings.Margins.Top = New Unit(20.0R, UnitType.Mm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Unit(17.999900817871094R, UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
