Partial Class SubRptSolicitudBcoCtesDDyDA
    '''<summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SubRptSolicitudBcoCtesDDyDA))
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.txtImporeLetras = New Telerik.Reporting.TextBox()
        Me.tbxImporte = New Telerik.Reporting.TextBox()
        Me.tbxNumeroCuenta = New Telerik.Reporting.TextBox()
        Me.tbxCantidadRegistrosProcesados = New Telerik.Reporting.TextBox()
        Me.chkBoxDirecto = New Telerik.Reporting.CheckBox()
        Me.chkBoxAutomatico = New Telerik.Reporting.CheckBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.tbxCUIL = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.tbxFecha = New Telerik.Reporting.TextBox()
        Me.tbxFechaVencimiento = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(26.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.txtImporeLetras, Me.tbxImporte, Me.tbxNumeroCuenta, Me.tbxCantidadRegistrosProcesados, Me.chkBoxDirecto, Me.chkBoxAutomatico, Me.TextBox2, Me.tbxCUIL, Me.TextBox1, Me.TextBox3, Me.tbxFecha, Me.tbxFechaVencimiento})
        Me.detail.Name = "detail"
        Me.detail.PageBreak = Telerik.Reporting.PageBreak.After
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.00010002215276472271R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(9.9921220680698755E-05R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.PictureBox1.MimeType = "image/jpeg"
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.399900436401367R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(26.49989891052246R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox1.Value = CType(resources.GetObject("PictureBox1.Value"), Object)
        '
        'txtImporeLetras
        '
        Me.txtImporeLetras.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(7.8000001907348633R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.200000286102295R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImporeLetras.Name = "txtImporeLetras"
        Me.txtImporeLetras.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(10.099998474121094R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50000017881393433R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImporeLetras.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtImporeLetras.Style.Font.Bold = True
        Me.txtImporeLetras.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImporeLetras.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporeLetras.Value = "12345"
        '
        'tbxImporte
        '
        Me.tbxImporte.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.5999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.200000286102295R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxImporte.Name = "tbxImporte"
        Me.tbxImporte.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4999995231628418R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50000017881393433R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxImporte.Style.Font.Bold = True
        Me.tbxImporte.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.tbxImporte.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxImporte.Value = "1000.00"
        '
        'tbxNumeroCuenta
        '
        Me.tbxNumeroCuenta.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.8000001907348633R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.6999998092651367R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxNumeroCuenta.Name = "tbxNumeroCuenta"
        Me.tbxNumeroCuenta.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.7000014781951904R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59999972581863403R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxNumeroCuenta.Style.Font.Bold = True
        Me.tbxNumeroCuenta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxNumeroCuenta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxNumeroCuenta.Value = "123456/7"
        '
        'tbxCantidadRegistrosProcesados
        '
        Me.tbxCantidadRegistrosProcesados.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.8999996185302734R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.4000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxCantidadRegistrosProcesados.Name = "tbxCantidadRegistrosProcesados"
        Me.tbxCantidadRegistrosProcesados.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.7000002861022949R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000021457672119R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxCantidadRegistrosProcesados.Style.Font.Bold = True
        Me.tbxCantidadRegistrosProcesados.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxCantidadRegistrosProcesados.Value = "12345"
        '
        'chkBoxDirecto
        '
        Me.chkBoxDirecto.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.9000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.chkBoxDirecto.Name = "chkBoxDirecto"
        Me.chkBoxDirecto.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.4999997615814209R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999989926815033R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.chkBoxDirecto.Style.BorderColor.[Default] = System.Drawing.Color.Empty
        Me.chkBoxDirecto.Style.Color = System.Drawing.Color.Empty
        Me.chkBoxDirecto.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.chkBoxDirecto.Text = ""
        '
        'chkBoxAutomatico
        '
        Me.chkBoxAutomatico.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.8000001907348633R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.chkBoxAutomatico.Name = "chkBoxAutomatico"
        Me.chkBoxAutomatico.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.4999997615814209R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999989926815033R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.chkBoxAutomatico.Style.BorderColor.[Default] = System.Drawing.Color.Empty
        Me.chkBoxAutomatico.Style.Color = System.Drawing.Color.Empty
        Me.chkBoxAutomatico.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.chkBoxAutomatico.Text = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.8000001907348633R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.9000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.8999996185302734R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50000017881393433R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox2.Value = "DISTRIBUIDORA SUR"
        '
        'tbxCUIL
        '
        Me.tbxCUIL.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.7999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.4999997615814209R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxCUIL.Name = "tbxCUIL"
        Me.tbxCUIL.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.7000002861022949R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50000017881393433R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxCUIL.Style.Font.Bold = True
        Me.tbxCUIL.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxCUIL.Value = "20-12345678-9"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.2999997138977051R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4999997615814209R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "JUAN A. PEREZ"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.8999998569488525R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.7999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.6999993324279785R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.48086458444595337R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "099 - CASA MATRIZ"
        '
        'tbxFecha
        '
        Me.tbxFecha.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.200000762939453R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.7999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxFecha.Name = "tbxFecha"
        Me.tbxFecha.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.9000008106231689R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50000017881393433R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxFecha.Style.Font.Bold = True
        Me.tbxFecha.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxFecha.Value = "fecha"
        '
        'tbxFechaVencimiento
        '
        Me.tbxFechaVencimiento.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.1000003814697266R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.9000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxFechaVencimiento.Name = "tbxFechaVencimiento"
        Me.tbxFechaVencimiento.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.7000002861022949R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.50000017881393433R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxFechaVencimiento.Style.Font.Bold = True
        Me.tbxFechaVencimiento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.tbxFechaVencimiento.Value = "fecha"
        '
        'SubRptSolicitudBcoCtesDDyDA
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = New Telerik.Reporting.Drawing.Unit(18.399999618530273R, Telerik.Reporting.Drawing.UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents tbxFecha As Telerik.Reporting.TextBox
    Friend WithEvents tbxCUIL As Telerik.Reporting.TextBox
    Friend WithEvents tbxNumeroCuenta As Telerik.Reporting.TextBox
    Friend WithEvents tbxCantidadRegistrosProcesados As Telerik.Reporting.TextBox
    Friend WithEvents tbxImporte As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents chkBoxAutomatico As Telerik.Reporting.CheckBox
    Friend WithEvents chkBoxDirecto As Telerik.Reporting.CheckBox
    Friend WithEvents txtImporeLetras As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents tbxFechaVencimiento As Telerik.Reporting.TextBox
End Class
