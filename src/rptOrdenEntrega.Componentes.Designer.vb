Partial Class rptOrdenEntrega
    Inherits [Telerik].[Reporting].Report
    Private Sub InitializeComponent()
        Me.TextBox13 = New [Telerik].[Reporting].TextBox()
        Me.TextBox14 = New [Telerik].[Reporting].TextBox()
        Me.TextBox15 = New [Telerik].[Reporting].TextBox()
        Me.TextBox16 = New [Telerik].[Reporting].TextBox()
        Me.TextBox18 = New [Telerik].[Reporting].TextBox()
        Me.txtEntrega = New [Telerik].[Reporting].TextBox()
        Me.lblEntrega = New [Telerik].[Reporting].TextBox()
        Me.TextBox9 = New [Telerik].[Reporting].TextBox()
        Me.TextBox20 = New [Telerik].[Reporting].TextBox()
        Me.Panel1 = New [Telerik].[Reporting].Panel()
        Me.pblogo1 = New [Telerik].[Reporting].PictureBox()
        Me.TextBox21 = New [Telerik].[Reporting].TextBox()
        Me.txtFecha = New [Telerik].[Reporting].TextBox()
        Me.txtNroRecibo = New [Telerik].[Reporting].TextBox()
        Me.TextBox23 = New [Telerik].[Reporting].TextBox()
        Me.txtCUIT = New [Telerik].[Reporting].TextBox()
        Me.txtDatos = New [Telerik].[Reporting].TextBox()
        Me.TextBox39 = New [Telerik].[Reporting].TextBox()
        Me.txtSuc = New [Telerik].[Reporting].TextBox()
        Me.TextBox54 = New [Telerik].[Reporting].TextBox()
        Me.TextBox55 = New [Telerik].[Reporting].TextBox()
        Me.Panel2 = New [Telerik].[Reporting].Panel()
        Me.pblogo2 = New [Telerik].[Reporting].PictureBox()
        Me.TextBox7 = New [Telerik].[Reporting].TextBox()
        Me.TextBox8 = New [Telerik].[Reporting].TextBox()
        Me.TextBox11 = New [Telerik].[Reporting].TextBox()
        Me.txtDatos2 = New [Telerik].[Reporting].TextBox()
        Me.TextBox26 = New [Telerik].[Reporting].TextBox()
        Me.TextBox53 = New [Telerik].[Reporting].TextBox()
        Me.TextBox57 = New [Telerik].[Reporting].TextBox()
        Me.TextBox56 = New [Telerik].[Reporting].TextBox()
        Me.TextBox10 = New [Telerik].[Reporting].TextBox()
        Me.txtCuit2 = New [Telerik].[Reporting].TextBox()
        Me.TextBox1 = New [Telerik].[Reporting].TextBox()
        Me.TextBox2 = New [Telerik].[Reporting].TextBox()
        Me.TextBox3 = New [Telerik].[Reporting].TextBox()
        Me.detail = New [Telerik].[Reporting].DetailSection()
        Me.TextBox6 = New [Telerik].[Reporting].TextBox()
        Me.TextBox43 = New [Telerik].[Reporting].TextBox()
        Me.TextBox41 = New [Telerik].[Reporting].TextBox()
        Me.TextBox42 = New [Telerik].[Reporting].TextBox()
        Me.TextBox5 = New [Telerik].[Reporting].TextBox()
        Me.TextBox4 = New [Telerik].[Reporting].TextBox()
        Me.TextBox24 = New [Telerik].[Reporting].TextBox()
        Me.TextBox51 = New [Telerik].[Reporting].TextBox()
        Me.TextBox19 = New [Telerik].[Reporting].TextBox()
        Me.TextBox12 = New [Telerik].[Reporting].TextBox()
        Me.TextBox22 = New [Telerik].[Reporting].TextBox()
        Me.TextBox49 = New [Telerik].[Reporting].TextBox()
        Me.TextBox44 = New [Telerik].[Reporting].TextBox()
        Me.TextBox45 = New [Telerik].[Reporting].TextBox()
        Me.TextBox46 = New [Telerik].[Reporting].TextBox()
        Me.TextBox47 = New [Telerik].[Reporting].TextBox()
        Me.TextBox50 = New [Telerik].[Reporting].TextBox()
        Me.TextBox52 = New [Telerik].[Reporting].TextBox()
        Me.TextBox37 = New [Telerik].[Reporting].TextBox()
        Me.TextBox38 = New [Telerik].[Reporting].TextBox()
        Me.TextBox40 = New [Telerik].[Reporting].TextBox()
        Me.TextBox25 = New [Telerik].[Reporting].TextBox()
        Me.TextBox48 = New [Telerik].[Reporting].TextBox()
        Me.Group1 = New [Telerik].[Reporting].Group()
        Me.GroupFooterSection1 = New [Telerik].[Reporting].GroupFooterSection()
        Me.Panel5 = New [Telerik].[Reporting].Panel()
        Me.TextBox63 = New [Telerik].[Reporting].TextBox()
        Me.txtNroExpediente = New [Telerik].[Reporting].TextBox()
        Me.Panel6 = New [Telerik].[Reporting].Panel()
        Me.TextBox62 = New [Telerik].[Reporting].TextBox()
        Me.txtNroExpediente2 = New [Telerik].[Reporting].TextBox()
        Me.GroupHeaderSection1 = New [Telerik].[Reporting].GroupHeaderSection()
        Me.Panel4 = New [Telerik].[Reporting].Panel()
        Me.TextBox27 = New [Telerik].[Reporting].TextBox()
        Me.TextBox28 = New [Telerik].[Reporting].TextBox()
        Me.TextBox29 = New [Telerik].[Reporting].TextBox()
        Me.TextBox30 = New [Telerik].[Reporting].TextBox()
        Me.TextBox31 = New [Telerik].[Reporting].TextBox()
        Me.TextBox32 = New [Telerik].[Reporting].TextBox()
        Me.TextBox33 = New [Telerik].[Reporting].TextBox()
        Me.TextBox34 = New [Telerik].[Reporting].TextBox()
        Me.TextBox35 = New [Telerik].[Reporting].TextBox()
        Me.TextBox36 = New [Telerik].[Reporting].TextBox()
        Me.TextBox58 = New [Telerik].[Reporting].TextBox()
        Me.TextBox59 = New [Telerik].[Reporting].TextBox()
        Me.txtUsuario2 = New [Telerik].[Reporting].TextBox()
        Me.Panel3 = New [Telerik].[Reporting].Panel()
        Me.TextBox66 = New [Telerik].[Reporting].TextBox()
        Me.TextBox68 = New [Telerik].[Reporting].TextBox()
        Me.TextBox17 = New [Telerik].[Reporting].TextBox()
        Me.TextBox60 = New [Telerik].[Reporting].TextBox()
        Me.txtUsuario1 = New [Telerik].[Reporting].TextBox()
        Me.txtFechaHoraImpresion1 = New [Telerik].[Reporting].TextBox()
        Me.txtFechaHoraImpresion2 = New [Telerik].[Reporting].TextBox()
        Me.TextBox64 = New [Telerik].[Reporting].TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox13
        '
        Me.TextBox13.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.0012308484874666E-04R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.0433371476829052R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(1.1998001337051392R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.42510202527046204R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox13.Style.Font.Bold = False
        Me.TextBox13.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(9.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox13.Value = "Cliente:"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.2998998165130615R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(4.333755001425743E-02R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(4.700000286102295R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.4251018166542053R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(9.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox14.Value = "=cliente"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(6.000100135803223R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.0433371476829052R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(0.8995976448059082R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.42510202527046204R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox15.Style.Font.Bold = False
        Me.TextBox15.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(9.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox15.Value = "DNI:"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(6.999898910522461R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.0433371476829052R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(2.5998008251190186R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.4251018166542053R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox16.Style.Font.Bold = False
        Me.TextBox16.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(9.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox16.Value = "=dni"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.0012308484874666E-04R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.5013130307197571R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(8.700103759765625R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.14756441116333R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox18.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(9.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox18.Value = "=domicilioTelefono"
        '
        'txtEntrega
        '
        Me.txtEntrega.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(2.0743799209594727R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtEntrega.Name = "txtEntrega"
        Me.txtEntrega.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(13.999797821044922R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.5463789701461792R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtEntrega.Style.Font.Bold = True
        Me.txtEntrega.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(9.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.txtEntrega.Value = "=clientesuc"
        '
        'lblEntrega
        '
        Me.lblEntrega.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.0012308484874666E-04R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.6490776538848877R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.lblEntrega.Name = "lblEntrega"
        Me.lblEntrega.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(1.3999998569488525R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.42510202527046204R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.lblEntrega.Style.Font.Bold = False
        Me.lblEntrega.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(9.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.lblEntrega.Value = "Entrega:"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(11.899900436401367R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(4.333795607089996E-02R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(2.0998973846435547R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.42510202527046204R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox9.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Right
        Me.TextBox9.Value = "Vendedor"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(8.700404167175293R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.5013126730918884R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(5.299393653869629R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.42510244250297546R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox20.Style.Font.Bold = False
        Me.TextBox20.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox20.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Right
        Me.TextBox20.Value = "=vendedor"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New [Telerik].[Reporting].ReportItemBase() {Me.pblogo1, Me.TextBox21, Me.txtFecha, Me.txtNroRecibo, Me.TextBox23, Me.txtCUIT, Me.txtDatos, Me.TextBox39, Me.txtSuc, Me.TextBox54, Me.TextBox55})
        Me.Panel1.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(14.000000953674316R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(3.0435190200805664R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.Panel1.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        '
        'pblogo1
        '
        Me.pblogo1.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.0012308484874666E-04R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.9964059174526483E-04R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.pblogo1.Name = "pblogo1"
        Me.pblogo1.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(4.799900054931641R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.8485302925109863R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.pblogo1.Sizing = [Telerik].[Reporting].Drawing.ImageSizeMode.Stretch
        Me.pblogo1.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.pblogo1.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.pblogo1.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.pblogo1.Style.Padding.Left = New [Telerik].[Reporting].Drawing.Unit(0.20000000298023224R, [Telerik].[Reporting].Drawing.UnitType.Cm)
        '
        'TextBox21
        '
        Me.TextBox21.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(4.800000190734863R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.2529222965240479R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(0.8999999761581421R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.49990004301071167R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Left
        Me.TextBox21.Value = "Nro:"
        '
        'txtFecha
        '
        Me.txtFecha.Format = "{0:d}"
        Me.txtFecha.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(6.1167755126953125R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.8436189889907837R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(7.683222770690918R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.40615010261535645R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtFecha.Value = "=fecha"
        '
        'txtNroRecibo
        '
        Me.txtNroRecibo.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(5.700200080871582R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.2529222965240479R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtNroRecibo.Name = "txtNroRecibo"
        Me.txtNroRecibo.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(3.0998001098632812R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.49990004301071167R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtNroRecibo.Style.Font.Bold = True
        Me.txtNroRecibo.Value = "=orden"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(4.816575527191162R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.8436189889907837R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(1.299999713897705R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.40615010261535645R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox23.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Left
        Me.TextBox23.Value = "Fecha:"
        '
        'txtCUIT
        '
        Me.txtCUIT.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(4.816575050354004R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(2.343618631362915R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtCUIT.Name = "txtCUIT"
        Me.txtCUIT.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(8.999998092651367R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.699800431728363R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtCUIT.Style.Font.Bold = False
        Me.txtCUIT.Style.Font.Italic = False
        Me.txtCUIT.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(7.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.txtCUIT.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Left
        Me.txtCUIT.Value = "C.U.I.T.:  30-00000000-0 | D.G.R.:30-00000000-0 | Inicio Act: Octubre/2003"
        '
        'txtDatos
        '
        Me.txtDatos.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.0012308484874666E-04R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.8677085638046265R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtDatos.Name = "txtDatos"
        Me.txtDatos.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(4.799900054931641R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.1758102178573608R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtDatos.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.txtDatos.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.txtDatos.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.txtDatos.Style.Font.Bold = False
        Me.txtDatos.Style.Font.Italic = False
        Me.txtDatos.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(7.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.txtDatos.Style.Padding.Left = New [Telerik].[Reporting].Drawing.Unit(0.20000000298023224R, [Telerik].[Reporting].Drawing.UnitType.Cm)
        Me.txtDatos.Style.Padding.Top = New [Telerik].[Reporting].Drawing.Unit(0.20000000298023224R, [Telerik].[Reporting].Drawing.UnitType.Cm)
        Me.txtDatos.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Left
        Me.txtDatos.Value = "EMPRESA EJEMPLO S.A." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calle Falsa 123" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tel. (000)5550100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C0000XXX - Ciudad - Provincia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IVA RESPONSABLE INSCRIPTO"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(4.800200462341309R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(9.992122068069875E-05R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(4.799599647521973R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.0999001264572144R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox39.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox39.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox39.Style.Font.Bold = True
        Me.TextBox39.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(10.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox39.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Center
        Me.TextBox39.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "COMPROMISO DE ENTREGA"
        '
        'txtSuc
        '
        Me.txtSuc.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(9.600000381469727R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtSuc.Name = "txtSuc"
        Me.txtSuc.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(4.399998188018799R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.0999001264572144R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtSuc.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.txtSuc.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.txtSuc.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.None
        Me.txtSuc.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.txtSuc.Style.Font.Bold = True
        Me.txtSuc.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(11.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.txtSuc.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Center
        Me.txtSuc.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Middle
        Me.txtSuc.Value = "=Suc"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(10.799993515014648R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.2529222965240479R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(3.1999104022979736R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.49990004301071167R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.Value = "=factura"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(9.09999942779541R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.252922534942627R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(1.6997936964035034R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.49990004301071167R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox55.Style.Font.Bold = True
        Me.TextBox55.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Left
        Me.TextBox55.Value = "Factura:"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New [Telerik].[Reporting].ReportItemBase() {Me.pblogo2, Me.TextBox7, Me.TextBox8, Me.TextBox11, Me.txtDatos2, Me.TextBox26, Me.TextBox53, Me.TextBox57, Me.TextBox56, Me.TextBox10, Me.txtCuit2})
        Me.Panel2.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(14.599998474121094R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(14.099899291992188R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(3.0435190200805664R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.Panel2.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        '
        'pblogo2
        '
        Me.pblogo2.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.6148884469657787E-06R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(9.992122068069875E-05R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.pblogo2.Name = "pblogo2"
        Me.pblogo2.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(4.799900054931641R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.8485302925109863R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.pblogo2.Sizing = [Telerik].[Reporting].Drawing.ImageSizeMode.Stretch
        Me.pblogo2.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.pblogo2.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.pblogo2.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.pblogo2.Style.Padding.Left = New [Telerik].[Reporting].Drawing.Unit(0.20000000298023224R, [Telerik].[Reporting].Drawing.UnitType.Cm)
        '
        'TextBox7
        '
        Me.TextBox7.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(4.800002574920654R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.2529222965240479R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(0.8999999761581421R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.49990004301071167R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Left
        Me.TextBox7.Value = "Nro:"
        '
        'TextBox8
        '
        Me.TextBox8.Format = "{0:d}"
        Me.TextBox8.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(6.100002765655518R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.8436189889907837R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(7.899789810180664R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.40615010261535645R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox8.Value = "=fecha"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(4.816577911376953R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.8436189889907837R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(1.2834244966506958R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.40615010261535645R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox11.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Left
        Me.TextBox11.Value = "Fecha:"
        '
        'txtDatos2
        '
        Me.txtDatos2.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.6148884469657787E-06R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.8677085638046265R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtDatos2.Name = "txtDatos2"
        Me.txtDatos2.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(4.799900054931641R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.1758102178573608R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtDatos2.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.txtDatos2.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.txtDatos2.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.txtDatos2.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.txtDatos2.Style.Font.Bold = False
        Me.txtDatos2.Style.Font.Italic = False
        Me.txtDatos2.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(7.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.txtDatos2.Style.Padding.Left = New [Telerik].[Reporting].Drawing.Unit(0.20000000298023224R, [Telerik].[Reporting].Drawing.UnitType.Cm)
        Me.txtDatos2.Style.Padding.Top = New [Telerik].[Reporting].Drawing.Unit(0.20000000298023224R, [Telerik].[Reporting].Drawing.UnitType.Cm)
        Me.txtDatos2.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Left
        Me.txtDatos2.Value = "EMPRESA EJEMPLO S.A." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calle Falsa 123" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tel. (000)5550100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C0000XXX - Ciudad - Provincia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IVA RESPONSABLE INSCRIPTO"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(4.800199508666992R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(9.992122068069875E-05R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(4.799801349639893R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.0999001264572144R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox26.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox26.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(10.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox26.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "COMPROMISO DE ENTREGA"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(9.600200653076172R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(4.499804973602295R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.0999001264572144R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox53.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox53.Style.Font.Bold = True
        Me.TextBox53.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(11.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox53.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "=Suc"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(5.700202465057373R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.2529222965240479R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(3.0998001098632812R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.49990004301071167R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox57.Style.Font.Bold = True
        Me.TextBox57.Value = "=orden"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(10.999995231628418R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.267708420753479R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(3.0999042987823486R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.49990004301071167R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox56.Style.Font.Bold = True
        Me.TextBox56.Value = "=factura"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(9.300002098083496R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.267708420753479R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(1.6997936964035034R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.49990004301071167R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Left
        Me.TextBox10.Value = "Factura:"
        '
        'txtCuit2
        '
        Me.txtCuit2.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(4.816577434539795R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(2.343618154525757R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtCuit2.Name = "txtCuit2"
        Me.txtCuit2.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(9.18321704864502R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6999005079269409R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtCuit2.Style.Font.Bold = False
        Me.txtCuit2.Style.Font.Italic = False
        Me.txtCuit2.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(7.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.txtCuit2.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Left
        Me.txtCuit2.Value = "C.U.I.T.:  30-00000000-0 | D.G.R.:30-00000000-0 | Inicio Act: Octubre/2003"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.2999999523162842R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(6.600000858306885R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(2.799899101257324R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000008583068848R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox1.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox1.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox1.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Código"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(4.10029935836792R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(6.600000858306885R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(6.99970006942749R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000000834465027R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox2.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox2.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox2.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Descripción"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.0012308484874666E-04R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(6.600000858306885R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(1.2997000217437744R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000009179115295R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox3.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox3.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox3.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox3.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Cant."
        '
        'detail
        '
        Me.detail.Height = New [Telerik].[Reporting].Drawing.Unit(0.6314823627471924R, [Telerik].[Reporting].Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New [Telerik].[Reporting].ReportItemBase() {Me.TextBox6, Me.TextBox43, Me.TextBox41, Me.TextBox42, Me.TextBox5, Me.TextBox4, Me.TextBox24, Me.TextBox51})
        Me.detail.Name = "detail"
        Me.detail.PageBreak = [Telerik].[Reporting].PageBreak.None
        Me.detail.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.detail.Style.BorderStyle.Top = [Telerik].[Reporting].Drawing.BorderType.Solid
        '
        'TextBox6
        '
        Me.TextBox6.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.2999999523162842R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.9943872757721692E-04R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(2.799999952316284R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.5999007821083069R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox6.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox6.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox6.Style.BorderStyle.Top = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox6.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox6.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Center
        Me.TextBox6.Value = "=CodBarra"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(14.599998474121094R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(1.1998012065887451R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000000834465027R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox43.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox43.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox43.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox43.Style.BorderStyle.Top = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox43.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox43.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Center
        Me.TextBox43.Value = "=Cantidad"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(15.799999237060547R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(2.7995989322662354R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000000834465027R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox41.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox41.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox41.Style.BorderStyle.Top = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox41.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox41.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Center
        Me.TextBox41.Value = "=CodBarra"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(18.59980010986328R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(7.0R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000000834465027R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox42.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox42.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox42.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox42.Style.BorderStyle.Top = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox42.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox42.Value = "=Descripcion"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(4.099999904632568R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.0012308484874666E-04R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(6.99970006942749R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000000834465027R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox5.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox5.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox5.Style.BorderStyle.Top = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox5.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox5.Value = "=Descripcion"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox4.Name = "TextBox3"
        Me.TextBox4.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(1.299800157546997R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000000834465027R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox4.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox4.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox4.Style.BorderStyle.Top = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox4.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox4.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Center
        Me.TextBox4.Value = "=Cantidad"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(11.116575241088867R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(2.8833227157592773R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000000834465027R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox24.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox24.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox24.Style.BorderStyle.Top = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox24.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(7.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox24.Value = "=Entrega"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(25.59978675842285R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(3.0805063247680664R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000000834465027R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox51.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox51.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox51.Style.BorderStyle.Top = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox51.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(7.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox51.Value = "=Entrega"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.0012308484874666E-04R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6077237129211426R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(6.099799633026123R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000000834465027R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox19.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox19.Style.Font.Name = "Courier New"
        Me.TextBox19.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox19.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Bottom
        Me.TextBox19.Value = "Firma:"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.2079236507415771R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(6.099899768829346R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000000834465027R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox12.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox12.Style.Font.Name = "Courier New"
        Me.TextBox12.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox12.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Bottom
        Me.TextBox12.Value = "Aclaración:"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.8081235885620117R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(6.116476058959961R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.7848442792892456R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox22.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox22.Style.Font.Name = "Courier New"
        Me.TextBox22.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox22.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Bottom
        Me.TextBox22.Value = "Fecha:"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.10792461037635803R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(6.599999904632568R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.49959924817085266R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox49.Style.Font.Name = "Courier New"
        Me.TextBox49.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Bottom
        Me.TextBox49.Value = "Recibí conforme"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(6.599498271942139R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.49959924817085266R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox44.Style.Font.Name = "Courier New"
        Me.TextBox44.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Bottom
        Me.TextBox44.Value = "Recibí conforme"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.0012308484874666E-04R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(2.0315821170806885R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(6.599400520324707R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000000834465027R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox45.Style.Font.Name = "Courier New"
        Me.TextBox45.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox45.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Bottom
        Me.TextBox45.Value = "Fecha:"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.0012308484874666E-04R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.4313814640045166R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(6.599400520324707R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000000834465027R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox46.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox46.Style.Font.Name = "Courier New"
        Me.TextBox46.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox46.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Bottom
        Me.TextBox46.Value = "Aclaración:"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.6148884469657787E-06R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.8311814665794373R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(6.599497318267822R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000000834465027R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox47.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox47.Style.Font.Name = "Courier New"
        Me.TextBox47.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox47.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Bottom
        Me.TextBox47.Value = "Firma:"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(10.999797821044922R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.607924222946167R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(3.0R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000000834465027R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox50.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox50.Style.Font.Bold = True
        Me.TextBox50.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Center
        Me.TextBox50.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "ORIGINAL"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(10.99979019165039R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.6081253290176392R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(3.0000016689300537R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000000834465027R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox52.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox52.Style.Font.Bold = True
        Me.TextBox52.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "DUPLICADO"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(3.555675983428955R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(1.1997995376586914R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6005063652992249R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox37.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox37.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox37.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox37.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox37.Style.Font.Bold = True
        Me.TextBox37.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "Cant."
        '
        'TextBox38
        '
        Me.TextBox38.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.199999451637268R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(3.555675983428955R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(2.7995989322662354R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6005063652992249R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox38.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox38.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox38.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox38.Style.Font.Bold = True
        Me.TextBox38.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "Código"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(3.999796152114868R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(3.555675983428955R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(7.0R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000009179115295R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox40.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox40.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox40.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox40.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox40.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox40.Style.Font.Bold = True
        Me.TextBox40.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Center
        Me.TextBox40.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "Descripción"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(11.116475105285645R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(6.600000858306885R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(2.8833227157592773R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6000009179115295R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox25.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox25.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox25.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox25.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox25.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "Entrega"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(10.999995231628418R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(3.5551705360412598R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(3.099902868270874R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.6005063652992249R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox48.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox48.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox48.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox48.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.TextBox48.Style.Font.Bold = True
        Me.TextBox48.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = [Telerik].[Reporting].Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "Entrega"
        '
        'Group1
        '
        Me.Group1.GroupFooter = Me.GroupFooterSection1
        Me.Group1.GroupHeader = Me.GroupHeaderSection1
        Me.Group1.Groupings.AddRange(New [Telerik].[Reporting].Grouping() {New [Telerik].[Reporting].Grouping("=deposito_id")})
        Me.Group1.Name = "Group1"
        Me.Group1.Sortings.AddRange(New [Telerik].[Reporting].Sorting() {New [Telerik].[Reporting].Sorting("=deposito_id", [Telerik].[Reporting].SortDirection.Asc)})
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = New [Telerik].[Reporting].Drawing.Unit(2.6315829753875732R, [Telerik].[Reporting].Drawing.UnitType.Cm)
        Me.GroupFooterSection1.Items.AddRange(New [Telerik].[Reporting].ReportItemBase() {Me.Panel5, Me.Panel6})
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        Me.GroupFooterSection1.PageBreak = [Telerik].[Reporting].PageBreak.After
        Me.GroupFooterSection1.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.GroupFooterSection1.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.GroupFooterSection1.Style.BorderStyle.Top = [Telerik].[Reporting].Drawing.BorderType.Solid
        '
        'Panel5
        '
        Me.Panel5.Items.AddRange(New [Telerik].[Reporting].ReportItemBase() {Me.TextBox63, Me.txtNroExpediente, Me.TextBox49, Me.TextBox19, Me.TextBox22, Me.TextBox12, Me.TextBox50})
        Me.Panel5.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.0012308484874666E-04R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(2.010536118177697E-04R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(13.999898910522461R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(2.6313817501068115R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.Panel5.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.Panel5.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.Panel5.Style.BorderStyle.Top = [Telerik].[Reporting].Drawing.BorderType.Solid
        '
        'TextBox63
        '
        Me.TextBox63.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(7.599900245666504R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(2.231381893157959R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(6.400000095367432R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.4000000059604645R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox63.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(7.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox63.Style.Font.Underline = False
        Me.TextBox63.Value = "Esta orden no es vinculante para la entrega de productos"
        '
        'txtNroExpediente
        '
        Me.txtNroExpediente.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(8.199801445007324R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.0079245567321777R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtNroExpediente.Name = "txtNroExpediente"
        Me.txtNroExpediente.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(5.799996852874756R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.4251018166542053R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtNroExpediente.Style.Font.Bold = False
        Me.txtNroExpediente.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(9.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.txtNroExpediente.Style.Visible = True
        Me.txtNroExpediente.Value = "=NroExpediente"
        '
        'Panel6
        '
        Me.Panel6.Items.AddRange(New [Telerik].[Reporting].ReportItemBase() {Me.TextBox62, Me.txtNroExpediente2, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox44, Me.TextBox52})
        Me.Panel6.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(14.599998474121094R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(14.100004196166992R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(2.6315829753875732R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.Panel6.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.Panel6.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.Panel6.Style.BorderStyle.Top = [Telerik].[Reporting].Drawing.BorderType.Solid
        '
        'TextBox62
        '
        Me.TextBox62.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(7.700001239776611R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(2.2315828800201416R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(6.400000095367432R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.4000000059604645R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox62.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(7.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox62.Style.Font.Underline = False
        Me.TextBox62.Value = "Esta orden no es vinculante para la entrega de productos"
        '
        'txtNroExpediente2
        '
        Me.txtNroExpediente2.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(8.19979476928711R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.1828234195709229R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtNroExpediente2.Name = "txtNroExpediente2"
        Me.txtNroExpediente2.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(5.799996852874756R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.4251018166542053R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtNroExpediente2.Style.Font.Bold = False
        Me.txtNroExpediente2.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(9.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.txtNroExpediente2.Style.Visible = True
        Me.txtNroExpediente2.Value = "=NroExpediente"
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = New [Telerik].[Reporting].Drawing.Unit(7.231383323669434R, [Telerik].[Reporting].Drawing.UnitType.Cm)
        Me.GroupHeaderSection1.Items.AddRange(New [Telerik].[Reporting].ReportItemBase() {Me.Panel2, Me.Panel4, Me.Panel3, Me.Panel1, Me.TextBox3, Me.TextBox1, Me.TextBox2, Me.TextBox25})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.GroupHeaderSection1.PageBreak = [Telerik].[Reporting].PageBreak.None
        Me.GroupHeaderSection1.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.GroupHeaderSection1.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.GroupHeaderSection1.Style.BorderStyle.Top = [Telerik].[Reporting].Drawing.BorderType.Solid
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New [Telerik].[Reporting].ReportItemBase() {Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox58, Me.TextBox59, Me.TextBox37, Me.TextBox38, Me.TextBox40, Me.TextBox48, Me.txtUsuario2, Me.txtFechaHoraImpresion2, Me.TextBox64})
        Me.Panel4.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(14.599998474121094R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(3.0437190532684326R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(14.100004196166992R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(4.156282424926758R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.Panel4.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.Panel4.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.Panel4.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.None
        Me.Panel4.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.Panel4.Style.BorderStyle.Top = [Telerik].[Reporting].Drawing.BorderType.Solid
        '
        'TextBox27
        '
        Me.TextBox27.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(0.10031364113092422R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(2.6210591793060303R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(13.999691009521484R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.9029297828674316R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox27.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox27.Style.Padding.Left = New [Telerik].[Reporting].Drawing.Unit(0.30000001192092896R, [Telerik].[Reporting].Drawing.UnitType.Cm)
        Me.TextBox27.Value = "=observaciones"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(0.10021352022886276R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(2.0744800567626953R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(13.999794006347656R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.5463789701461792R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox28.Style.Font.Bold = True
        Me.TextBox28.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(9.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox28.Value = "=clientesuc"
        '
        'TextBox29
        '
        Me.TextBox29.Format = "{0:d}"
        Me.TextBox29.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.5004154443740845R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.6491777896881104R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(2.383023977279663R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.3931660056114197R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox29.Value = "=fecha_entrega"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(4.100009441375732R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.6491777896881104R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(9.999996185302734R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.3931660056114197R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox30.Value = "=horario"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(0.1002151370048523R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.6491777896881104R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(1.3999998569488525R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.42510202527046204R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox31.Style.Font.Bold = False
        Me.TextBox31.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(9.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox31.Value = "Entrega:"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.4686398208141327R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(8.698128700256348R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.14756441116333R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox32.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(9.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox32.Value = "=domicilioTelefono"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.0433371476829052R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(1.1998001337051392R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.42510202527046204R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox33.Style.Font.Bold = False
        Me.TextBox33.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(9.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox33.Value = "Cliente:"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.300414800643921R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(4.333876073360443E-02R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(4.700000286102295R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.4251018166542053R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox34.Style.Font.Bold = True
        Me.TextBox34.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(9.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox34.Value = "=cliente"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(6.100002288818359R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(4.333876073360443E-02R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(0.8995976448059082R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.42510202527046204R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox35.Style.Font.Bold = False
        Me.TextBox35.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(9.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox35.Value = "DNI:"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(7.000199317932129R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(2.5998008251190186R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.4684401750564575R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox36.Style.Font.Bold = False
        Me.TextBox36.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(9.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox36.Value = "=dni"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(12.480297088623047R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.0433371476829052R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(1.599998950958252R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.42510202527046204R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox58.Style.Font.Bold = False
        Me.TextBox58.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox58.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Right
        Me.TextBox58.Value = "Vendedor"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(8.698328971862793R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.4686398208141327R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(5.381968021392822R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.42510244250297546R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox59.Style.Font.Bold = False
        Me.TextBox59.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox59.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Right
        Me.TextBox59.Value = "=vendedor"
        '
        'txtUsuario2
        '
        Me.txtUsuario2.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(8.698328971862793R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.2562812566757202R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtUsuario2.Name = "txtUsuario2"
        Me.txtUsuario2.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(5.381967544555664R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.392696738243103R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtUsuario2.Style.Font.Bold = False
        Me.txtUsuario2.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(7.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.txtUsuario2.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Right
        Me.txtUsuario2.Value = ""
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New [Telerik].[Reporting].ReportItemBase() {Me.lblEntrega, Me.txtEntrega, Me.TextBox66, Me.TextBox68, Me.TextBox14, Me.TextBox18, Me.TextBox17, Me.TextBox13, Me.TextBox15, Me.TextBox20, Me.TextBox9, Me.TextBox16, Me.TextBox60, Me.txtUsuario1, Me.txtFechaHoraImpresion1})
        Me.Panel3.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.0012308484874666E-04R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(3.0437190532684326R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(13.999897956848145R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(3.523988962173462R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.Panel3.Style.BorderStyle.Bottom = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.Panel3.Style.BorderStyle.Default = [Telerik].[Reporting].Drawing.BorderType.None
        Me.Panel3.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.None
        Me.Panel3.Style.BorderStyle.Right = [Telerik].[Reporting].Drawing.BorderType.None
        Me.Panel3.Style.BorderStyle.Top = [Telerik].[Reporting].Drawing.BorderType.Solid
        '
        'TextBox66
        '
        Me.TextBox66.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(3.78352427482605R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.6490776538848877R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(10.216273307800293R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.3931660056114197R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox66.Style.Font.Bold = True
        Me.TextBox66.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox66.Value = "=horario"
        '
        'TextBox68
        '
        Me.TextBox68.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.0012308484874666E-04R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(2.6209590435028076R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(13.9996976852417R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.9029293656349182R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox68.Style.BorderStyle.Left = [Telerik].[Reporting].Drawing.BorderType.Solid
        Me.TextBox68.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox68.Style.Padding.Left = New [Telerik].[Reporting].Drawing.Unit(0.30000001192092896R, [Telerik].[Reporting].Drawing.UnitType.Cm)
        Me.TextBox68.Value = "=observaciones"
        '
        'TextBox17
        '
        Me.TextBox17.Format = "{0:d}"
        Me.TextBox17.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(1.4003000259399414R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.6490776538848877R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(2.383023977279663R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.3931660056114197R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(8.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox17.Value = "=fecha_entrega"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(8.700404167175293R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.9266153573989868R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(1.1994961500167847R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.32966601848602295R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox60.Style.Font.Bold = False
        Me.TextBox60.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(7.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox60.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Right
        Me.TextBox60.Value = "Impresión"
        '
        'txtUsuario1
        '
        Me.txtUsuario1.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(8.702466011047363R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(1.2562813758850098R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtUsuario1.Name = "txtUsuario1"
        Me.txtUsuario1.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(5.2973313331604R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.39269620180130005R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtUsuario1.Style.Font.Bold = False
        Me.txtUsuario1.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(7.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.txtUsuario1.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Right
        Me.txtUsuario1.Value = ""
        '
        'txtFechaHoraImpresion1
        '
        Me.txtFechaHoraImpresion1.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(9.900403022766113R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.9266153573989868R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtFechaHoraImpresion1.Name = "txtFechaHoraImpresion1"
        Me.txtFechaHoraImpresion1.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(4.099295139312744R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.32966601848602295R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtFechaHoraImpresion1.Style.Font.Bold = False
        Me.txtFechaHoraImpresion1.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(7.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.txtFechaHoraImpresion1.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Right
        Me.txtFechaHoraImpresion1.Value = "fecha y hora"
        '
        'txtFechaHoraImpresion2
        '
        Me.txtFechaHoraImpresion2.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(10.000710487365723R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.9266153573989868R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtFechaHoraImpresion2.Name = "txtFechaHoraImpresion2"
        Me.txtFechaHoraImpresion2.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(4.099295139312744R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.32966601848602295R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.txtFechaHoraImpresion2.Style.Font.Bold = False
        Me.txtFechaHoraImpresion2.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(7.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.txtFechaHoraImpresion2.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Right
        Me.txtFechaHoraImpresion2.Value = "fecha y hora"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New [Telerik].[Reporting].Drawing.PointU(New [Telerik].[Reporting].Drawing.Unit(8.7836275100708R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.9266153573989868R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New [Telerik].[Reporting].Drawing.SizeU(New [Telerik].[Reporting].Drawing.Unit(1.1994961500167847R, [Telerik].[Reporting].Drawing.UnitType.Cm), New [Telerik].[Reporting].Drawing.Unit(0.32966601848602295R, [Telerik].[Reporting].Drawing.UnitType.Cm))
        Me.TextBox64.Style.Font.Bold = False
        Me.TextBox64.Style.Font.Size = New [Telerik].[Reporting].Drawing.Unit(7.0R, [Telerik].[Reporting].Drawing.UnitType.Point)
        Me.TextBox64.Style.TextAlign = [Telerik].[Reporting].Drawing.HorizontalAlign.Right
        Me.TextBox64.Value = "Impresión"
        '
        'rptOrdenEntrega
        '
        Me.Groups.AddRange(New [Telerik].[Reporting].Group() {Me.Group1})
        Me.Items.AddRange(New [Telerik].[Reporting].ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.detail})
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins.Bottom = New [Telerik].[Reporting].Drawing.Unit(1.0R, [Telerik].[Reporting].Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Left = New [Telerik].[Reporting].Drawing.Unit(0.5R, [Telerik].[Reporting].Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Right = New [Telerik].[Reporting].Drawing.Unit(0.5R, [Telerik].[Reporting].Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Top = New [Telerik].[Reporting].Drawing.Unit(1.0R, [Telerik].[Reporting].Drawing.UnitType.Cm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New [Telerik].[Reporting].Drawing.Unit(28.70000457763672R, [Telerik].[Reporting].Drawing.UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
