Partial Class rptOrdenBeneficio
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptOrdenBeneficio))
        Dim reportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter2 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter3 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter4 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter5 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txtLocalidadProv = New Telerik.Reporting.TextBox()
        Me.txtDomicilio = New Telerik.Reporting.TextBox()
        Me.txtJurisdiccion = New Telerik.Reporting.TextBox()
        Me.txtLugarTrabajo = New Telerik.Reporting.TextBox()
        Me.txtEmail = New Telerik.Reporting.TextBox()
        Me.txtDomicilioLaboral = New Telerik.Reporting.TextBox()
        Me.txtTelLaboral = New Telerik.Reporting.TextBox()
        Me.txtTelefono = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtDatosCabecera = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtTitulo1 = New Telerik.Reporting.TextBox()
        Me.Crosstab1 = New Telerik.Reporting.Crosstab()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.txtFechaNacimiento = New Telerik.Reporting.TextBox()
        Me.txtApeyNom = New Telerik.Reporting.TextBox()
        Me.txtCuil = New Telerik.Reporting.TextBox()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.txtTitImporteNeto = New Telerik.Reporting.TextBox()
        Me.txtImporteSolicitado = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtPlanElegido = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.txtDestinoDelDinero = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.txtFecha = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.HtmlAutorizacionDescuento = New Telerik.Reporting.HtmlTextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.273R), Telerik.Reporting.Drawing.Unit.Cm(0.942R))
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Style.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.273R), Telerik.Reporting.Drawing.Unit.Cm(0.976R))
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Style.Visible = False
        Me.TextBox4.StyleName = ""
        '
        'txtLocalidadProv
        '
        Me.txtLocalidadProv.Name = "txtLocalidadProv"
        Me.txtLocalidadProv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.83R), Telerik.Reporting.Drawing.Unit.Cm(1.293R))
        Me.txtLocalidadProv.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtLocalidadProv.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtLocalidadProv.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtLocalidadProv.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtLocalidadProv.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtLocalidadProv.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLocalidadProv.StyleName = ""
        Me.txtLocalidadProv.Value = "Localidad:......................   Prov.:"
        '
        'txtDomicilio
        '
        Me.txtDomicilio.Name = "txtDomicilio"
        Me.txtDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.382R), Telerik.Reporting.Drawing.Unit.Cm(1.293R))
        Me.txtDomicilio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDomicilio.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDomicilio.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtDomicilio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDomicilio.StyleName = ""
        Me.txtDomicilio.Value = "Domicilio:"
        '
        'txtJurisdiccion
        '
        Me.txtJurisdiccion.Name = "txtJurisdiccion"
        Me.txtJurisdiccion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.83R), Telerik.Reporting.Drawing.Unit.Cm(0.836R))
        Me.txtJurisdiccion.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtJurisdiccion.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtJurisdiccion.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtJurisdiccion.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtJurisdiccion.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtJurisdiccion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtJurisdiccion.StyleName = ""
        Me.txtJurisdiccion.Value = "Jurisdicción:"
        '
        'txtLugarTrabajo
        '
        Me.txtLugarTrabajo.Name = "txtLugarTrabajo"
        Me.txtLugarTrabajo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.382R), Telerik.Reporting.Drawing.Unit.Cm(0.836R))
        Me.txtLugarTrabajo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtLugarTrabajo.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtLugarTrabajo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtLugarTrabajo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLugarTrabajo.StyleName = ""
        Me.txtLugarTrabajo.Value = "Lugar Trabajo:"
        '
        'txtEmail
        '
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.83R), Telerik.Reporting.Drawing.Unit.Cm(0.87R))
        Me.txtEmail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEmail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmail.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmail.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtEmail.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtEmail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmail.StyleName = ""
        Me.txtEmail.Value = "Email:"
        '
        'txtDomicilioLaboral
        '
        Me.txtDomicilioLaboral.Name = "txtDomicilioLaboral"
        Me.txtDomicilioLaboral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.382R), Telerik.Reporting.Drawing.Unit.Cm(0.87R))
        Me.txtDomicilioLaboral.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDomicilioLaboral.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDomicilioLaboral.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDomicilioLaboral.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDomicilioLaboral.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtDomicilioLaboral.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDomicilioLaboral.StyleName = ""
        Me.txtDomicilioLaboral.Value = "Dom. Laboral:"
        '
        'txtTelLaboral
        '
        Me.txtTelLaboral.Name = "txtTelLaboral"
        Me.txtTelLaboral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.83R), Telerik.Reporting.Drawing.Unit.Cm(0.923R))
        Me.txtTelLaboral.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelLaboral.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTelLaboral.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelLaboral.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelLaboral.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTelLaboral.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTelLaboral.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtTelLaboral.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelLaboral.StyleName = ""
        Me.txtTelLaboral.Value = "Tel. Laboral:"
        '
        'txtTelefono
        '
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.382R), Telerik.Reporting.Drawing.Unit.Cm(0.923R))
        Me.txtTelefono.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTelefono.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTelefono.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtTelefono.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelefono.StyleName = ""
        Me.txtTelefono.Value = "Tel.:"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.txtDatosCabecera})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.9R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(2.7R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        '
        'txtDatosCabecera
        '
        Me.txtDatosCabecera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.txtDatosCabecera.Name = "txtDatosCabecera"
        Me.txtDatosCabecera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDatosCabecera.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDatosCabecera.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDatosCabecera.Style.Font.Name = "Times New Roman"
        Me.txtDatosCabecera.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDatosCabecera.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDatosCabecera.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDatosCabecera.Value = "Direccion......... Tel. .......... Matrícula INAES N° .... CUIT N° ..........."
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(23.3R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo1, Me.Crosstab1, Me.HtmlTextBox1, Me.txtTitImporteNeto, Me.txtImporteSolicitado, Me.TextBox5, Me.txtPlanElegido, Me.TextBox7, Me.txtDestinoDelDinero, Me.TextBox8, Me.Panel1, Me.Panel2, Me.TextBox13, Me.HtmlAutorizacionDescuento, Me.TextBox15})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtTitulo1
        '
        Me.txtTitulo1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtTitulo1.Name = "txtTitulo1"
        Me.txtTitulo1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.491R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitulo1.Style.Font.Bold = True
        Me.txtTitulo1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtTitulo1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitulo1.Value = "SOLICITUD DE ASISTENCIA FINANCIERA MUTUAL"
        '
        'Crosstab1
        '
        Me.Crosstab1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.273R)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1.293R)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.836R)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.87R)))
        Me.Crosstab1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.923R)))
        Me.Crosstab1.Body.SetCellContent(1, 0, Me.TextBox2)
        Me.Crosstab1.Body.SetCellContent(0, 0, Me.TextBox11)
        Me.Crosstab1.Body.SetCellContent(3, 0, Me.TextBox14)
        Me.Crosstab1.Body.SetCellContent(2, 0, Me.TextBox17)
        TableGroup2.Name = "group"
        TableGroup2.ReportItem = Me.TextBox3
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup1.Name = "ColumnGroup"
        TableGroup1.ReportItem = Me.TextBox4
        Me.Crosstab1.ColumnGroups.Add(TableGroup1)
        Me.Crosstab1.Corner.SetCellContent(1, 0, Me.txtFechaNacimiento)
        Me.Crosstab1.Corner.SetCellContent(0, 0, Me.txtApeyNom, 1, 2)
        Me.Crosstab1.Corner.SetCellContent(1, 1, Me.txtCuil)
        Me.Crosstab1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtApeyNom, Me.txtFechaNacimiento, Me.txtCuil, Me.TextBox11, Me.TextBox2, Me.TextBox17, Me.TextBox14, Me.TextBox4, Me.TextBox3, Me.txtDomicilio, Me.txtLocalidadProv, Me.txtLugarTrabajo, Me.txtJurisdiccion, Me.txtDomicilioLaboral, Me.txtEmail, Me.txtTelefono, Me.txtTelLaboral})
        Me.Crosstab1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.Crosstab1.Name = "Crosstab1"
        TableGroup4.Name = "group3"
        TableGroup4.ReportItem = Me.txtLocalidadProv
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.Name = "group2"
        TableGroup3.ReportItem = Me.txtDomicilio
        TableGroup6.Name = "group1"
        TableGroup6.ReportItem = Me.txtJurisdiccion
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.Groupings.Add(New Telerik.Reporting.Grouping("='RowGroup'"))
        TableGroup5.Name = "RowGroup"
        TableGroup5.ReportItem = Me.txtLugarTrabajo
        TableGroup8.Name = "group7"
        TableGroup8.ReportItem = Me.txtEmail
        TableGroup7.ChildGroups.Add(TableGroup8)
        TableGroup7.Name = "group6"
        TableGroup7.ReportItem = Me.txtDomicilioLaboral
        TableGroup10.Name = "group5"
        TableGroup10.ReportItem = Me.txtTelLaboral
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.Name = "group4"
        TableGroup9.ReportItem = Me.txtTelefono
        Me.Crosstab1.RowGroups.Add(TableGroup3)
        Me.Crosstab1.RowGroups.Add(TableGroup5)
        Me.Crosstab1.RowGroups.Add(TableGroup7)
        Me.Crosstab1.RowGroups.Add(TableGroup9)
        Me.Crosstab1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.485R), Telerik.Reporting.Drawing.Unit.Cm(5.841R))
        Me.Crosstab1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Crosstab1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Crosstab1.Style.Font.Name = "Times New Roman"
        Me.Crosstab1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.273R), Telerik.Reporting.Drawing.Unit.Cm(0.836R))
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox2.Style.Visible = False
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.273R), Telerik.Reporting.Drawing.Unit.Cm(1.293R))
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox11.Style.Visible = False
        Me.TextBox11.StyleName = ""
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.273R), Telerik.Reporting.Drawing.Unit.Cm(0.923R))
        Me.TextBox14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox14.Style.Visible = False
        Me.TextBox14.StyleName = ""
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.273R), Telerik.Reporting.Drawing.Unit.Cm(0.87R))
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox17.Style.Visible = False
        Me.TextBox17.StyleName = ""
        '
        'txtFechaNacimiento
        '
        Me.txtFechaNacimiento.Name = "txtFechaNacimiento"
        Me.txtFechaNacimiento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.382R), Telerik.Reporting.Drawing.Unit.Cm(0.942R))
        Me.txtFechaNacimiento.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFechaNacimiento.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFechaNacimiento.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtFechaNacimiento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaNacimiento.StyleName = ""
        Me.txtFechaNacimiento.Value = "Fecha Nacimiento:"
        '
        'txtApeyNom
        '
        Me.txtApeyNom.Name = "txtApeyNom"
        Me.txtApeyNom.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.212R), Telerik.Reporting.Drawing.Unit.Cm(0.976R))
        Me.txtApeyNom.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtApeyNom.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtApeyNom.StyleName = ""
        Me.txtApeyNom.Value = "Apellido y Nombres:"
        '
        'txtCuil
        '
        Me.txtCuil.Name = "txtCuil"
        Me.txtCuil.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.83R), Telerik.Reporting.Drawing.Unit.Cm(0.942R))
        Me.txtCuil.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCuil.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCuil.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCuil.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCuil.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtCuil.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCuil.StyleName = ""
        Me.txtCuil.Value = "CUIT/CUIL:"
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(7.0R))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.485R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.HtmlTextBox1.Value = resources.GetString("HtmlTextBox1.Value")
        '
        'txtTitImporteNeto
        '
        Me.txtTitImporteNeto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(8.3R))
        Me.txtTitImporteNeto.Name = "txtTitImporteNeto"
        Me.txtTitImporteNeto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.txtTitImporteNeto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitImporteNeto.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitImporteNeto.Style.Font.Name = "Times New Roman"
        Me.txtTitImporteNeto.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtTitImporteNeto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitImporteNeto.Value = "IMPORTE NETO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SOLICITADO"
        '
        'txtImporteSolicitado
        '
        Me.txtImporteSolicitado.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(8.3R))
        Me.txtImporteSolicitado.Name = "txtImporteSolicitado"
        Me.txtImporteSolicitado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.1R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.txtImporteSolicitado.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtImporteSolicitado.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtImporteSolicitado.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtImporteSolicitado.Style.Font.Name = "Times New Roman"
        Me.txtImporteSolicitado.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtImporteSolicitado.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteSolicitado.Value = "$ …………………………………" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Pesos………………….………………………………………………………………)." & Global.Microsoft.VisualBasic.ChrW(13)
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(9.9R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox5.Style.Font.Name = "Times New Roman"
        Me.TextBox5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "PLAN ELEGIDO"
        '
        'txtPlanElegido
        '
        Me.txtPlanElegido.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(9.9R))
        Me.txtPlanElegido.Name = "txtPlanElegido"
        Me.txtPlanElegido.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.1R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.txtPlanElegido.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPlanElegido.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPlanElegido.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPlanElegido.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPlanElegido.Style.Font.Name = "Times New Roman"
        Me.txtPlanElegido.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtPlanElegido.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPlanElegido.Value = "Pagadero en …………(…...…....……………………………………………) cuotas, cada una" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "de $ …..……............... (Pesos ………….…….….…………….……..……………….............)"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(11.501R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.699R))
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox7.Style.Font.Name = "Times New Roman"
        Me.TextBox7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Destino del Dinero"
        '
        'txtDestinoDelDinero
        '
        Me.txtDestinoDelDinero.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(11.501R))
        Me.txtDestinoDelDinero.Name = "txtDestinoDelDinero"
        Me.txtDestinoDelDinero.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.1R), Telerik.Reporting.Drawing.Unit.Cm(0.699R))
        Me.txtDestinoDelDinero.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDestinoDelDinero.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDestinoDelDinero.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDestinoDelDinero.Style.Font.Name = "Times New Roman"
        Me.txtDestinoDelDinero.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtDestinoDelDinero.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDestinoDelDinero.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDestinoDelDinero.Value = "REFACCIÓN/AMPLIACIÓN DE VIVIENDA PERSONAL"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(12.2R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(1.9R))
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox8.Style.Font.Name = "Times New Roman"
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "TNA: ……….%." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sistema Francés de Amortización"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox9, Me.txtFecha})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(12.2R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.1R), Telerik.Reporting.Drawing.Unit.Cm(1.9R))
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Panel1.Style.Font.Name = "Times New Roman"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox9.Value = "Firma Conforme"
        '
        'txtFecha
        '
        Me.txtFecha.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.891R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtFecha.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFecha.Value = "Fecha:...../....../........."
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10, Me.TextBox12})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(14.5R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.6R), Telerik.Reporting.Drawing.Unit.Cm(1.9R))
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.1R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.TextBox10.Style.Font.Name = "Times New Roman"
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Value = "Asistencia Financiera aprobada" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " por Comisión Directiva."
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.1R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.891R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox12.Style.Font.Name = "Times New Roman"
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox12.Value = "Firma y Sello"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.309R), Telerik.Reporting.Drawing.Unit.Cm(16.7R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.491R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Name = "Times New Roman"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "AUTORIZACIÓN DE DESCUENTO DE HABERES"
        '
        'HtmlAutorizacionDescuento
        '
        Me.HtmlAutorizacionDescuento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.315R), Telerik.Reporting.Drawing.Unit.Cm(17.3R))
        Me.HtmlAutorizacionDescuento.Name = "HtmlAutorizacionDescuento"
        Me.HtmlAutorizacionDescuento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.485R), Telerik.Reporting.Drawing.Unit.Cm(4.6R))
        Me.HtmlAutorizacionDescuento.Style.Font.Name = "Times New Roman"
        Me.HtmlAutorizacionDescuento.Value = resources.GetString("HtmlAutorizacionDescuento.Value")
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.2R), Telerik.Reporting.Drawing.Unit.Cm(22.6R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.212R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox15.Style.Font.Name = "Times New Roman"
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "Firma y Sello."
        '
        'rptOrdenBeneficio
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail})
        Me.Name = "rptGenerico"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        reportParameter1.AllowNull = True
        reportParameter1.Name = "LEGAJO_CLIENTE"
        reportParameter2.AllowNull = True
        reportParameter2.Name = "VENCIMIENTO_CUOTA"
        reportParameter3.AllowNull = True
        reportParameter3.Name = "CANT_CUOTAS"
        reportParameter4.AllowNull = True
        reportParameter4.Name = "IMPORTE_CUOTA"
        reportParameter5.AllowNull = True
        reportParameter5.Name = "RAZON_SOCIAL_EMPRESA"
        Me.ReportParameters.Add(reportParameter1)
        Me.ReportParameters.Add(reportParameter2)
        Me.ReportParameters.Add(reportParameter3)
        Me.ReportParameters.Add(reportParameter4)
        Me.ReportParameters.Add(reportParameter5)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtDatosCabecera As Telerik.Reporting.TextBox
    Friend WithEvents txtTitulo1 As Telerik.Reporting.TextBox
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaNacimiento As Telerik.Reporting.TextBox
    Friend WithEvents txtApeyNom As Telerik.Reporting.TextBox
    Friend WithEvents txtCuil As Telerik.Reporting.TextBox
    Friend WithEvents txtDomicilio As Telerik.Reporting.TextBox
    Friend WithEvents txtLocalidadProv As Telerik.Reporting.TextBox
    Friend WithEvents txtLugarTrabajo As Telerik.Reporting.TextBox
    Friend WithEvents txtJurisdiccion As Telerik.Reporting.TextBox
    Friend WithEvents txtDomicilioLaboral As Telerik.Reporting.TextBox
    Friend WithEvents txtEmail As Telerik.Reporting.TextBox
    Friend WithEvents txtTelefono As Telerik.Reporting.TextBox
    Friend WithEvents txtTelLaboral As Telerik.Reporting.TextBox
    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents txtTitImporteNeto As Telerik.Reporting.TextBox
    Friend WithEvents txtImporteSolicitado As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents txtPlanElegido As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents txtDestinoDelDinero As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents HtmlAutorizacionDescuento As Telerik.Reporting.HtmlTextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
End Class
