Partial Class rptClientesPorZona
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents tblClientes As Telerik.Reporting.Table
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents txtCodigo As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents txtZona As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtReporte As Telerik.Reporting.TextBox
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents txtOrden As Telerik.Reporting.TextBox
    Friend WithEvents txtTipoOrden As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Private Sub InitializeComponent()
        Dim tablegroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingrule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingrule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingrule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingrule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingrule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingrule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingrule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.tblClientes = New Telerik.Reporting.Table()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtCodigo = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtZona = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtReporte = New Telerik.Reporting.TextBox()
        Me.txtFecha = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txtOrden = New Telerik.Reporting.TextBox()
        Me.txtTipoOrden = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.7143751978874207R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tblClientes})
        Me.detail.Name = "detail"
        '
        'tblClientes
        '
        Me.tblClientes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(1.153334379196167R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.tblClientes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(1.6607004404067993R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.tblClientes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(5.683547496795654R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.tblClientes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(3.0621228218078613R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.tblClientes.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(8.887214660644531R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.tblClientes.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.518333375453949R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.tblClientes.Body.SetCellContent(0, 1, Me.TextBox7)
        Me.tblClientes.Body.SetCellContent(0, 2, Me.TextBox10)
        Me.tblClientes.Body.SetCellContent(0, 3, Me.TextBox5)
        Me.tblClientes.Body.SetCellContent(0, 4, Me.TextBox9)
        Me.tblClientes.Body.SetCellContent(0, 0, Me.TextBox11)
        tablegroup1.Name = "Group4"
        tablegroup2.Name = "Group1"
        tablegroup3.Name = "Group5"
        tablegroup4.Name = "Group2"
        tablegroup5.Name = "Group3"
        Me.tblClientes.ColumnGroups.Add(tablegroup1)
        Me.tblClientes.ColumnGroups.Add(tablegroup2)
        Me.tblClientes.ColumnGroups.Add(tablegroup3)
        Me.tblClientes.ColumnGroups.Add(tablegroup4)
        Me.tblClientes.ColumnGroups.Add(tablegroup5)
        Me.tblClientes.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.TextBox10, Me.TextBox5, Me.TextBox9, Me.TextBox11})
        Me.tblClientes.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.06708327680826187R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tblClientes.Name = "tblClientes"
        tablegroup6.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("")})
        tablegroup6.Name = "DetailGroup"
        Me.tblClientes.RowGroups.Add(tablegroup6)
        Me.tblClientes.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(20.446918487548828R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.518333375453949R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tblClientes.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.tblClientes.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.660699725151062R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.518333375453949R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "=vClienteCodigo"
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.683547019958496R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.518333375453949R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.StyleName = ""
        Me.TextBox10.Value = "=vClienteAyN"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.0621213912963867R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.518333375453949R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.StyleName = ""
        Me.TextBox5.Value = "=vTelefono"
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.887214660644531R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.518333375453949R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        Me.TextBox9.Value = "=vDireccion"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.1533335447311401R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.518333375453949R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "=v_orden"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(3.8265581130981445R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.txtCodigo, Me.TextBox4, Me.TextBox2, Me.txtZona, Me.TextBox1, Me.txtReporte, Me.txtFecha, Me.TextBox6, Me.TextBox8, Me.txtOrden, Me.txtTipoOrden})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'txtCodigo
        '
        formattingrule1.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingrule1.Style.BackgroundImage.MimeType = ""
        formattingrule1.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingrule1.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingrule1.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingrule1.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingrule1.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingrule1.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingrule1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule1.Style.BorderWidth.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule1.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule1.Style.BorderWidth.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule1.Style.BorderWidth.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule1.Style.BorderWidth.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule1.Style.Color = System.Drawing.Color.Black
        formattingrule1.Style.Font.Bold = True
        formattingrule1.Style.Font.Italic = False
        formattingrule1.Style.Font.Name = "Arial"
        formattingrule1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule1.Style.Font.Strikeout = False
        formattingrule1.Style.Font.Underline = False
        formattingrule1.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingrule1.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule1.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule1.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule1.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule1.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingrule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingrule1.Style.Visible = True
        Me.txtCodigo.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule1})
        Me.txtCodigo.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.1739585399627686R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.302708625793457R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.4001983404159546R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5000998973846436R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCodigo.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCodigo.Value = "Código"
        '
        'TextBox4
        '
        formattingrule2.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingrule2.Style.BackgroundImage.MimeType = ""
        formattingrule2.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingrule2.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingrule2.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingrule2.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingrule2.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingrule2.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingrule2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule2.Style.BorderWidth.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule2.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule2.Style.BorderWidth.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule2.Style.BorderWidth.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule2.Style.BorderWidth.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule2.Style.Color = System.Drawing.Color.Black
        formattingrule2.Style.Font.Bold = True
        formattingrule2.Style.Font.Italic = False
        formattingrule2.Style.Font.Name = "Arial"
        formattingrule2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule2.Style.Font.Strikeout = False
        formattingrule2.Style.Font.Underline = False
        formattingrule2.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingrule2.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule2.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule2.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule2.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule2.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingrule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingrule2.Style.Visible = True
        Me.TextBox4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule2})
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.799999952316284R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.299999952316284R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.4483232498168945R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5000998973846436R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox4.Value = "Apellido y Nombres"
        '
        'TextBox2
        '
        formattingrule3.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingrule3.Style.BackgroundImage.MimeType = ""
        formattingrule3.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingrule3.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingrule3.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingrule3.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingrule3.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingrule3.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingrule3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule3.Style.BorderWidth.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule3.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule3.Style.BorderWidth.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule3.Style.BorderWidth.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule3.Style.BorderWidth.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule3.Style.Color = System.Drawing.Color.Black
        formattingrule3.Style.Font.Bold = True
        formattingrule3.Style.Font.Italic = False
        formattingrule3.Style.Font.Name = "Arial"
        formattingrule3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule3.Style.Font.Strikeout = False
        formattingrule3.Style.Font.Underline = False
        formattingrule3.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingrule3.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule3.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule3.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule3.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule3.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingrule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingrule3.Style.Visible = True
        Me.TextBox2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule3})
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.599166393280029R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.6722915172576904R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.4001983404159546R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5000998973846436R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox2.Value = "Zona:"
        '
        'txtZona
        '
        formattingrule4.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingrule4.Style.BackgroundImage.MimeType = ""
        formattingrule4.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingrule4.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingrule4.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingrule4.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingrule4.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingrule4.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingrule4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule4.Style.BorderWidth.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule4.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule4.Style.BorderWidth.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule4.Style.BorderWidth.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule4.Style.BorderWidth.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule4.Style.Color = System.Drawing.Color.Black
        formattingrule4.Style.Font.Bold = True
        formattingrule4.Style.Font.Italic = False
        formattingrule4.Style.Font.Name = "Arial"
        formattingrule4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule4.Style.Font.Strikeout = False
        formattingrule4.Style.Font.Underline = False
        formattingrule4.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingrule4.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule4.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule4.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule4.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule4.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingrule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingrule4.Style.Visible = True
        Me.txtZona.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule4})
        Me.txtZona.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.111875057220459R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.0372915267944336R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtZona.Multiline = True
        Me.txtZona.Name = "txtZona"
        Me.txtZona.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(14.09437370300293R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.16135835647583R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtZona.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtZona.Value = ""
        '
        'TextBox1
        '
        Me.TextBox1.Format = "{0}"
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.943541526794434R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3968749940395355R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.092974901199341R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Value = "Fecha de Impresión:"
        '
        'txtReporte
        '
        Me.txtReporte.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.440208435058594R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.9260416626930237R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtReporte.Name = "txtReporte"
        Me.txtReporte.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.700000286102295R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.7234522700309753R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtReporte.Style.Font.Bold = True
        Me.txtReporte.Style.Font.Italic = True
        Me.txtReporte.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(12.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtReporte.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtReporte.Value = "Listado de Clientes"
        '
        'txtFecha
        '
        Me.txtFecha.Format = "{0}"
        Me.txtFecha.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(17.224374771118164R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.37041667103767395R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.092974901199341R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFecha.Style.Font.Bold = True
        Me.txtFecha.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFecha.Value = ""
        '
        'TextBox6
        '
        formattingrule5.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingrule5.Style.BackgroundImage.MimeType = ""
        formattingrule5.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingrule5.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingrule5.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingrule5.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingrule5.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingrule5.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingrule5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule5.Style.BorderWidth.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule5.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule5.Style.BorderWidth.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule5.Style.BorderWidth.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule5.Style.BorderWidth.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule5.Style.Color = System.Drawing.Color.Black
        formattingrule5.Style.Font.Bold = True
        formattingrule5.Style.Font.Italic = False
        formattingrule5.Style.Font.Name = "Arial"
        formattingrule5.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule5.Style.Font.Strikeout = False
        formattingrule5.Style.Font.Underline = False
        formattingrule5.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingrule5.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule5.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule5.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule5.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule5.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingrule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingrule5.Style.Visible = True
        Me.TextBox6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule5})
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.326458215713501R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.7231149673461914R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5000998973846436R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox6.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox6.Value = "Teléfono"
        '
        'TextBox8
        '
        formattingrule6.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingrule6.Style.BackgroundImage.MimeType = ""
        formattingrule6.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingrule6.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingrule6.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingrule6.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingrule6.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingrule6.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingrule6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule6.Style.BorderWidth.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule6.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule6.Style.BorderWidth.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule6.Style.BorderWidth.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule6.Style.BorderWidth.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule6.Style.Color = System.Drawing.Color.Black
        formattingrule6.Style.Font.Bold = True
        formattingrule6.Style.Font.Italic = False
        formattingrule6.Style.Font.Name = "Arial"
        formattingrule6.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule6.Style.Font.Strikeout = False
        formattingrule6.Style.Font.Underline = False
        formattingrule6.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingrule6.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule6.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule6.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule6.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule6.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingrule6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingrule6.Style.Visible = True
        Me.TextBox8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule6})
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(11.5600004196167R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.299999952316284R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.189156532287598R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5000998973846436R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox8.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox8.Value = "Dirección"
        '
        'txtOrden
        '
        formattingrule7.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingrule7.Style.BackgroundImage.MimeType = ""
        formattingrule7.Style.BackgroundImage.Repeat = Telerik.Reporting.Drawing.BackgroundRepeat.Repeat
        formattingrule7.Style.BorderColor.Bottom = System.Drawing.Color.Black
        formattingrule7.Style.BorderColor.Default = System.Drawing.Color.Black
        formattingrule7.Style.BorderColor.Left = System.Drawing.Color.Black
        formattingrule7.Style.BorderColor.Right = System.Drawing.Color.Black
        formattingrule7.Style.BorderColor.Top = System.Drawing.Color.Black
        formattingrule7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        formattingrule7.Style.BorderWidth.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule7.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule7.Style.BorderWidth.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule7.Style.BorderWidth.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule7.Style.BorderWidth.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule7.Style.Color = System.Drawing.Color.Black
        formattingrule7.Style.Font.Bold = True
        formattingrule7.Style.Font.Italic = False
        formattingrule7.Style.Font.Name = "Arial"
        formattingrule7.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule7.Style.Font.Strikeout = False
        formattingrule7.Style.Font.Underline = False
        formattingrule7.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        formattingrule7.Style.LineWidth = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        formattingrule7.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule7.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule7.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule7.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        formattingrule7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingrule7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        formattingrule7.Style.Visible = True
        Me.txtOrden.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule7})
        Me.txtOrden.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.299999952316284R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtOrden.Name = "txtOrden"
        Me.txtOrden.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.147499918937683R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5000998973846436R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtOrden.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtOrden.Value = "Ord."
        '
        'txtTipoOrden
        '
        Me.txtTipoOrden.Format = "{0}"
        Me.txtTipoOrden.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.075833320617676R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.4552083015441895R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTipoOrden.Name = "txtTipoOrden"
        Me.txtTipoOrden.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.135683059692383R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTipoOrden.Style.Font.Bold = True
        Me.txtTipoOrden.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTipoOrden.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTipoOrden.Value = ""
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.6000001430511475R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.picLogoEmpresa.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        '
        'rptClientesPorZona
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.PageHeaderSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(3.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(3.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(20.479402542114258R, Telerik.Reporting.Drawing.UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
