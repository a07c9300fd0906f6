Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Class rptArchivoConvenioConBancoMACRO
    ''' <summary>
    ''' Required method for telerik Reporting designer support - 
    ''' do not change using code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptArchivoConvenioConBancoMACRO))
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.txtFechas = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.tbxFechaPresentacion = New Telerik.Reporting.TextBox()
        Me.tbxFechaVencimiento = New Telerik.Reporting.TextBox()
        Me.tbxFirma = New Telerik.Reporting.TextBox()
        Me.tbxCantidadClientesProcesados = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.tbxMontoTotal = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(3.9000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox17, Me.TextBox11, Me.txtFechas})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(9.992122068069875E-05R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.5999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.8999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox17.Value = "MAYORISTA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       EJEMPLO"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.8999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.800000190734863R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.7999001741409302R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox11.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox11.Value = "De Juan Ejemplo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Calle Falsa  123" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Telefax (0000) 0000000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cel. (0000) 000000000 Corrientes " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtFechas
        '
        Me.txtFechas.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtFechas.Format = ""
        Me.txtFechas.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.774998664855957R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.7998995780944824R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFechas.Name = "txtFechas"
        Me.txtFechas.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(10.225000381469727R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.100000262260437R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFechas.Style.Font.Bold = True
        Me.txtFechas.Style.Font.Italic = True
        Me.txtFechas.Style.Font.Name = "Courier New"
        Me.txtFechas.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFechas.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtFechas.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtFechas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFechas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechas.Value = ""
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(12.499999046325684R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TextBox1, Me.TextBox3, Me.tbxFechaPresentacion, Me.tbxFechaVencimiento, Me.tbxFirma, Me.tbxCantidadClientesProcesados, Me.TextBox2, Me.TextBox5, Me.tbxMontoTotal})
        Me.detail.Name = "detail"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.22500228881836R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.699899196624756R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Value = resources.GetString("TextBox4.Value")
        '
        'TextBox1
        '
        Me.TextBox1.Format = ""
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.700200080871582R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.22500228881836R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.7997996807098389R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Value = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.799999713897705R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.22500228881836R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000005006790161R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Value = "                                          Sin otro particular, lo saludo atte."
        '
        'tbxFechaPresentacion
        '
        Me.tbxFechaPresentacion.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.tbxFechaPresentacion.Format = ""
        Me.tbxFechaPresentacion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(8.100000381469727R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxFechaPresentacion.Name = "tbxFechaPresentacion"
        Me.tbxFechaPresentacion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(10.225000381469727R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxFechaPresentacion.Style.Font.Bold = False
        Me.tbxFechaPresentacion.Style.Font.Italic = False
        Me.tbxFechaPresentacion.Style.Font.Name = "Arial"
        Me.tbxFechaPresentacion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxFechaPresentacion.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxFechaPresentacion.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxFechaPresentacion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxFechaPresentacion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.tbxFechaPresentacion.Value = ""
        '
        'tbxFechaVencimiento
        '
        Me.tbxFechaVencimiento.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.tbxFechaVencimiento.Format = ""
        Me.tbxFechaVencimiento.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(8.700201034545898R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxFechaVencimiento.Name = "tbxFechaVencimiento"
        Me.tbxFechaVencimiento.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(10.225000381469727R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxFechaVencimiento.Style.Font.Bold = False
        Me.tbxFechaVencimiento.Style.Font.Italic = False
        Me.tbxFechaVencimiento.Style.Font.Name = "Arial"
        Me.tbxFechaVencimiento.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxFechaVencimiento.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxFechaVencimiento.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.tbxFechaVencimiento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxFechaVencimiento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.tbxFechaVencimiento.Value = ""
        '
        'tbxFirma
        '
        Me.tbxFirma.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.625001907348633R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(10.999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxFirma.Name = "tbxFirma"
        Me.tbxFirma.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.000001430511475R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.299998164176941R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxFirma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tbxFirma.Value = "--------------------------------" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ejemplo Juan."
        '
        'tbxCantidadClientesProcesados
        '
        Me.tbxCantidadClientesProcesados.Format = "{0}"
        Me.tbxCantidadClientesProcesados.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.4001994132995605R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(9.400201797485352R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxCantidadClientesProcesados.Name = "tbxCantidadClientesProcesados"
        Me.tbxCantidadClientesProcesados.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.2250001430511475R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxCantidadClientesProcesados.Style.Font.Bold = False
        Me.tbxCantidadClientesProcesados.Style.Font.Italic = False
        Me.tbxCantidadClientesProcesados.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.tbxCantidadClientesProcesados.Value = "TextBox2"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(9.400201797485352R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Style.Font.Bold = False
        Me.TextBox2.Style.Font.Italic = False
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox2.Value = "Cantidad de registros:"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(9.900402069091797R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.200000047683716R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox5.Style.Font.Bold = False
        Me.TextBox5.Style.Font.Italic = False
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox5.Value = "Monto total:"
        '
        'tbxMontoTotal
        '
        Me.tbxMontoTotal.Format = "{0}"
        Me.tbxMontoTotal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.6002001762390137R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(9.900402069091797R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxMontoTotal.Name = "tbxMontoTotal"
        Me.tbxMontoTotal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.2250001430511475R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxMontoTotal.Style.Font.Bold = False
        Me.tbxMontoTotal.Style.Font.Italic = False
        Me.tbxMontoTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.tbxMontoTotal.Value = "TextBox2"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0.40000060200691223R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'rptArchivoConvenioConBancoMACRO
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(18.99989891052246R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.Name = "rptArchivoConvenioConBancoMACRO"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents tbxFechaPresentacion As Telerik.Reporting.TextBox
    Friend WithEvents tbxFechaVencimiento As Telerik.Reporting.TextBox
    Friend WithEvents tbxFirma As Telerik.Reporting.TextBox
    Friend WithEvents tbxCantidadClientesProcesados As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents tbxMontoTotal As Telerik.Reporting.TextBox
End Class
