Partial Class rptComanda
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
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtTitulo = New Telerik.Reporting.TextBox()
        Me.tbxImpresion = New Telerik.Reporting.TextBox()
        Me.tbxTitNro = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbLineas = New Telerik.Reporting.Crosstab()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtPie = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtNro = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtObservaciones = New Telerik.Reporting.TextBox()
        Me.txtFecha = New Telerik.Reporting.TextBox()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.txtUsu = New Telerik.Reporting.TextBox()
        Me.txtHora = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.9029769897460937R), Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Lucida Fax"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Pedido:"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.097022883594036102R), Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R))
        Me.TextBox5.Style.Font.Name = "Lucida Fax"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Value = ""
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R), Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071045R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.69989991188049316R))
        Me.txtTitulo.Style.Font.Bold = True
        Me.txtTitulo.Style.Font.Italic = False
        Me.txtTitulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.txtTitulo.Style.Font.Underline = False
        Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo.Style.Visible = True
        Me.txtTitulo.Value = "Comanda LOCAL"
        '
        'tbxImpresion
        '
        Me.tbxImpresion.Format = "{0:g}"
        Me.tbxImpresion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.29999986290931702R), Telerik.Reporting.Drawing.Unit.Cm(2.5000007152557373R))
        Me.tbxImpresion.Name = "tbxImpresion"
        Me.tbxImpresion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.917325973510742R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.tbxImpresion.Style.Font.Bold = False
        Me.tbxImpresion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.tbxImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tbxImpresion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxImpresion.Value = "Impreso: (Usuario + fechahora)"
        '
        'tbxTitNro
        '
        Me.tbxTitNro.Format = ""
        Me.tbxTitNro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3997998237609863R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.tbxTitNro.Name = "tbxTitNro"
        Me.tbxTitNro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.79216134548187256R))
        Me.tbxTitNro.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.tbxTitNro.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.tbxTitNro.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.tbxTitNro.Style.Font.Bold = True
        Me.tbxTitNro.Style.Font.Italic = False
        Me.tbxTitNro.Style.Font.Name = "Courier New"
        Me.tbxTitNro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tbxTitNro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tbxTitNro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxTitNro.Value = "Pedido Nro:"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.1999998092651367R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbLineas})
        Me.detail.Name = "detail"
        Me.detail.Style.Font.Name = "Courier New"
        Me.detail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        '
        'ctbLineas
        '
        Me.ctbLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5821378231048584R)))
        Me.ctbLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.4660854339599609R)))
        Me.ctbLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8547543287277222R)))
        Me.ctbLineas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R)))
        Me.ctbLineas.Body.SetCellContent(0, 1, Me.TextBox2)
        Me.ctbLineas.Body.SetCellContent(0, 0, Me.TextBox13)
        Me.ctbLineas.Body.SetCellContent(0, 2, Me.TextBox12)
        TableGroup2.Name = "Group3"
        TableGroup3.Name = "Group2"
        TableGroup4.Name = "Group4"
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup3)
        TableGroup1.ChildGroups.Add(TableGroup4)
        TableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup1.Name = "ColumnGroup"
        TableGroup1.ReportItem = Me.TextBox3
        Me.ctbLineas.ColumnGroups.Add(TableGroup1)
        Me.ctbLineas.Corner.SetCellContent(0, 0, Me.TextBox1)
        Me.ctbLineas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox13, Me.TextBox12, Me.TextBox3, Me.TextBox1, Me.TextBox5})
        Me.ctbLineas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
        Me.ctbLineas.Name = "ctbLineas"
        TableGroup5.Groupings.Add(New Telerik.Reporting.Grouping("=producto_id"))
        TableGroup5.Groupings.Add(New Telerik.Reporting.Grouping("=servicio_id"))
        TableGroup5.Groupings.Add(New Telerik.Reporting.Grouping("=promocion_linea_id"))
        TableGroup5.Groupings.Add(New Telerik.Reporting.Grouping("=descripcion"))
        TableGroup5.Groupings.Add(New Telerik.Reporting.Grouping("=precio"))
        TableGroup5.Groupings.Add(New Telerik.Reporting.Grouping("=bonificacion"))
        TableGroup5.Name = "RowGroup"
        TableGroup5.ReportItem = Me.TextBox5
        Me.ctbLineas.RowGroups.Add(TableGroup5)
        Me.ctbLineas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.79999995231628418R))
        Me.ctbLineas.Style.Font.Name = "Arial"
        Me.ctbLineas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4660854339599609R), Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R))
        Me.TextBox2.Style.Font.Name = "Lucida Fax"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox2.Value = "=descripcion" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5821378231048584R), Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R))
        Me.TextBox13.Style.Font.Name = "Lucida Fax"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = "=cant"
        '
        'TextBox12
        '
        Me.TextBox12.Format = "{0:N2}"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8547543287277222R), Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Name = "Lucida Fax"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = "=v_SubTotal"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.097022883594036102R), Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R))
        Me.TextBox1.Style.Font.Name = "Lucida Fax"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.5000009536743164R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxImpresion, Me.txtPie, Me.TextBox4, Me.TextBox6})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtPie
        '
        Me.txtPie.Format = ""
        Me.txtPie.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R), Telerik.Reporting.Drawing.Unit.Cm(0.70030003786087036R))
        Me.txtPie.Name = "txtPie"
        Me.txtPie.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.90000057220459R), Telerik.Reporting.Drawing.Unit.Cm(1.5997002124786377R))
        Me.txtPie.Style.Font.Bold = False
        Me.txtPie.Style.Font.Italic = False
        Me.txtPie.Style.Font.Name = "Arial"
        Me.txtPie.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPie.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPie.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPie.Style.Visible = True
        Me.txtPie.Value = "(Texto de Pie de Comanda)"
        '
        'TextBox4
        '
        Me.TextBox4.Format = ""
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R), Telerik.Reporting.Drawing.Unit.Cm(0.18123307824134827R))
        Me.TextBox4.Name = "txtFechaUsu"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.39980015158653259R))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Italic = False
        Me.TextBox4.Style.Font.Name = "Lucida Fax"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Monto a Pagar:"
        '
        'TextBox6
        '
        Me.TextBox6.Format = "{0:C2}"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9025330543518066R), Telerik.Reporting.Drawing.Unit.Cm(0.18123328685760498R))
        Me.TextBox6.Name = "txtNro"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2974665164947509R), Telerik.Reporting.Drawing.Unit.Cm(0.39980015158653259R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Italic = False
        Me.TextBox6.Style.Font.Name = "Lucida Fax"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "=v_TotalFactura"
        '
        'txtNro
        '
        Me.txtNro.Format = ""
        Me.txtNro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNro.Name = "txtNro"
        Me.txtNro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.79216134548187256R))
        Me.txtNro.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtNro.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtNro.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtNro.Style.Font.Bold = True
        Me.txtNro.Style.Font.Italic = False
        Me.txtNro.Style.Font.Name = "Courier New"
        Me.txtNro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtNro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNro.Value = "00000001"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.6151776313781738R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.tbxTitNro, Me.txtObservaciones, Me.txtFecha, Me.txtNro, Me.txtCliente, Me.txtUsu, Me.txtHora})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Format = ""
        Me.txtObservaciones.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R), Telerik.Reporting.Drawing.Unit.Cm(3.2999999523162842R))
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.8999991416931152R), Telerik.Reporting.Drawing.Unit.Cm(1.3151774406433105R))
        Me.txtObservaciones.Style.Font.Bold = True
        Me.txtObservaciones.Style.Font.Italic = False
        Me.txtObservaciones.Style.Font.Name = "Lucida Fax"
        Me.txtObservaciones.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtObservaciones.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtObservaciones.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtObservaciones.Style.Visible = True
        Me.txtObservaciones.Value = "=observacion"
        '
        'txtFecha
        '
        Me.txtFecha.Format = ""
        Me.txtFecha.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.29999992251396179R), Telerik.Reporting.Drawing.Unit.Cm(1.9180555343627929R))
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.39980015158653259R))
        Me.txtFecha.Style.Font.Bold = False
        Me.txtFecha.Style.Font.Italic = False
        Me.txtFecha.Style.Font.Name = "Lucida Fax"
        Me.txtFecha.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFecha.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFecha.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFecha.Value = "Tomado: 99/99/9999"
        '
        'txtCliente
        '
        Me.txtCliente.Format = ""
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.29746648669242859R), Telerik.Reporting.Drawing.Unit.Cm(2.4180557727813721R))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.78194451332092285R))
        Me.txtCliente.Style.Font.Bold = True
        Me.txtCliente.Style.Font.Italic = False
        Me.txtCliente.Style.Font.Name = "Lucida Fax"
        Me.txtCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCliente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCliente.Value = "(Tel - Cliente)"
        '
        'txtUsu
        '
        Me.txtUsu.Format = ""
        Me.txtUsu.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.6002001762390137R), Telerik.Reporting.Drawing.Unit.Cm(1.9180555343627929R))
        Me.txtUsu.Name = "txtUsu"
        Me.txtUsu.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2996993064880371R), Telerik.Reporting.Drawing.Unit.Cm(0.39980015158653259R))
        Me.txtUsu.Style.Font.Bold = False
        Me.txtUsu.Style.Font.Italic = False
        Me.txtUsu.Style.Font.Name = "Lucida Fax"
        Me.txtUsu.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtUsu.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtUsu.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtUsu.Value = "Fulanito"
        '
        'txtHora
        '
        Me.txtHora.Format = ""
        Me.txtHora.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5002002716064453R), Telerik.Reporting.Drawing.Unit.Cm(1.9180555343627929R))
        Me.txtHora.Name = "txtHora"
        Me.txtHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998001098632812R), Telerik.Reporting.Drawing.Unit.Cm(0.39980015158653259R))
        Me.txtHora.Style.Font.Bold = True
        Me.txtHora.Style.Font.Italic = False
        Me.txtHora.Style.Font.Name = "Lucida Fax"
        Me.txtHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHora.Value = "99:99"
        '
        'rptComanda
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "rptGenerico"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.PageSettings.Margins.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.PageSettings.Margins.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.PageSettings.Margins.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(79.0R), Telerik.Reporting.Drawing.Unit.Mm(297.0R))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(7.8999991416931152R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents tbxImpresion As Telerik.Reporting.TextBox
    Friend WithEvents tbxTitNro As Telerik.Reporting.TextBox
    Friend WithEvents ctbLineas As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtNro As Telerik.Reporting.TextBox
    Friend WithEvents txtPie As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtObservaciones As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents txtCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtUsu As Telerik.Reporting.TextBox
    Friend WithEvents txtHora As Telerik.Reporting.TextBox
End Class
