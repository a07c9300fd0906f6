Partial Class rptPresupuestoSimpleClimaA4
    Inherits Telerik.Reporting.Report
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptPresupuestoSimpleClimaA4))
        Dim reportParameter9 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter19 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter20 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter21 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter22 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctPresupuesto = New Telerik.Reporting.Crosstab()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtUnitario = New Telerik.Reporting.TextBox()
        Me.txtTipoIVA = New Telerik.Reporting.TextBox()
        Me.txtSubTotal = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.txtLineaFalsa = New Telerik.Reporting.TextBox()
        Me.txtTotalNETO = New Telerik.Reporting.TextBox()
        Me.txtTotal = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtlblTotal2 = New Telerik.Reporting.TextBox()
        Me.txtlblTotal = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.ctSinIVA = New Telerik.Reporting.Crosstab()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.txtUnitario2 = New Telerik.Reporting.TextBox()
        Me.txtSubTotal2 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.txtTotal2 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.picTelefono = New Telerik.Reporting.PictureBox()
        Me.tbxTelefono = New Telerik.Reporting.TextBox()
        Me.txtDocumento = New Telerik.Reporting.TextBox()
        Me.txtLuegarFecha = New Telerik.Reporting.TextBox()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.tbxAsunto = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtDomicilio = New Telerik.Reporting.HtmlTextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.tbxDireccion = New Telerik.Reporting.TextBox()
        Me.tbxLocalidad = New Telerik.Reporting.TextBox()
        Me.txtNroPresupuesto = New Telerik.Reporting.TextBox()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.txtCUITEmpresa = New Telerik.Reporting.TextBox()
        Me.txtUsuario = New Telerik.Reporting.TextBox()
        Me.txtObservaciones = New Telerik.Reporting.HtmlTextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtLeyendaPie = New Telerik.Reporting.HtmlTextBox()
        Me.txtPresupuestoValido = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox2 = New Telerik.Reporting.HtmlTextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.695R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox4.StyleName = ""
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.11R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox21.StyleName = ""
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.805R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox10.StyleName = ""
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox26.StyleName = ""
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox1.StyleName = ""
        '
        'TextBox32
        '
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox32.StyleName = ""
        Me.TextBox32.Value = ""
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox15.StyleName = ""
        '
        'TextBox39
        '
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox39.StyleName = ""
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox18.StyleName = ""
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.StyleName = ""
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox12.StyleName = ""
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox17.StyleName = ""
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox16.StyleName = ""
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.TextBox19.StyleName = ""
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.TextBox20.StyleName = ""
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.TextBox27.StyleName = ""
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox40.StyleName = ""
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox33.StyleName = ""
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.695R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox69.StyleName = ""
        '
        'TextBox70
        '
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.33R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox70.StyleName = ""
        '
        'TextBox71
        '
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.025R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox71.StyleName = ""
        '
        'TextBox72
        '
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox72.StyleName = ""
        '
        'TextBox73
        '
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox73.StyleName = ""
        '
        'TextBox76
        '
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox76.StyleName = ""
        '
        'TextBox77
        '
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox77.StyleName = ""
        '
        'TextBox83
        '
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox83.StyleName = ""
        '
        'TextBox82
        '
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox82.StyleName = ""
        '
        'TextBox85
        '
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox85.StyleName = ""
        '
        'TextBox84
        '
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox84.StyleName = ""
        '
        'TextBox87
        '
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.TextBox87.StyleName = ""
        '
        'TextBox86
        '
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        '
        'TextBox91
        '
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox91.StyleName = ""
        '
        'TextBox90
        '
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox90.StyleName = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(5.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctPresupuesto, Me.ctSinIVA})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        '
        'ctPresupuesto
        '
        Me.ctPresupuesto.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.695R)))
        Me.ctPresupuesto.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(9.11R)))
        Me.ctPresupuesto.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2R)))
        Me.ctPresupuesto.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2R)))
        Me.ctPresupuesto.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.ctPresupuesto.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctPresupuesto.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctPresupuesto.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.55R)))
        Me.ctPresupuesto.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctPresupuesto.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctPresupuesto.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctPresupuesto.Body.SetCellContent(2, 0, Me.TextBox2)
        Me.ctPresupuesto.Body.SetCellContent(2, 1, Me.TextBox3)
        Me.ctPresupuesto.Body.SetCellContent(2, 2, Me.txtUnitario)
        Me.ctPresupuesto.Body.SetCellContent(2, 3, Me.txtTipoIVA)
        Me.ctPresupuesto.Body.SetCellContent(2, 4, Me.txtSubTotal)
        Me.ctPresupuesto.Body.SetCellContent(0, 2, Me.TextBox7, 1, 3)
        Me.ctPresupuesto.Body.SetCellContent(1, 2, Me.TextBox22)
        Me.ctPresupuesto.Body.SetCellContent(1, 3, Me.TextBox23)
        Me.ctPresupuesto.Body.SetCellContent(1, 4, Me.TextBox24)
        Me.ctPresupuesto.Body.SetCellContent(0, 0, Me.TextBox13, 2, 1)
        Me.ctPresupuesto.Body.SetCellContent(0, 1, Me.TextBox14, 2, 1)
        Me.ctPresupuesto.Body.SetCellContent(3, 0, Me.TextBox28)
        Me.ctPresupuesto.Body.SetCellContent(3, 1, Me.TextBox29)
        Me.ctPresupuesto.Body.SetCellContent(5, 0, Me.TextBox34)
        Me.ctPresupuesto.Body.SetCellContent(5, 1, Me.txtLineaFalsa)
        Me.ctPresupuesto.Body.SetCellContent(3, 4, Me.txtTotalNETO)
        Me.ctPresupuesto.Body.SetCellContent(5, 4, Me.txtTotal)
        Me.ctPresupuesto.Body.SetCellContent(4, 0, Me.TextBox44)
        Me.ctPresupuesto.Body.SetCellContent(4, 1, Me.TextBox45)
        Me.ctPresupuesto.Body.SetCellContent(4, 2, Me.TextBox46)
        Me.ctPresupuesto.Body.SetCellContent(4, 3, Me.TextBox47)
        Me.ctPresupuesto.Body.SetCellContent(4, 4, Me.TextBox48)
        Me.ctPresupuesto.Body.SetCellContent(3, 2, Me.TextBox30)
        Me.ctPresupuesto.Body.SetCellContent(3, 3, Me.TextBox6)
        Me.ctPresupuesto.Body.SetCellContent(5, 2, Me.txtlblTotal2)
        Me.ctPresupuesto.Body.SetCellContent(5, 3, Me.txtlblTotal)
        tableGroup3.Name = "Group1"
        tableGroup2.ChildGroups.Add(tableGroup3)
        tableGroup2.Name = "Group20"
        tableGroup2.ReportItem = Me.TextBox4
        tableGroup5.Name = "Group6"
        tableGroup4.ChildGroups.Add(tableGroup5)
        tableGroup4.Name = "Group21"
        tableGroup4.ReportItem = Me.TextBox21
        tableGroup1.ChildGroups.Add(tableGroup2)
        tableGroup1.ChildGroups.Add(tableGroup4)
        tableGroup1.Name = "ColumnGroup"
        tableGroup1.ReportItem = Me.TextBox10
        tableGroup8.Name = "Group4"
        tableGroup7.ChildGroups.Add(tableGroup8)
        tableGroup7.Name = "Group22"
        tableGroup7.ReportItem = Me.TextBox26
        tableGroup6.ChildGroups.Add(tableGroup7)
        tableGroup6.Name = "Group3"
        tableGroup6.ReportItem = Me.TextBox1
        tableGroup11.Name = "Group9"
        tableGroup10.ChildGroups.Add(tableGroup11)
        tableGroup10.Filters.Add(New Telerik.Reporting.Filter("=mostrarIVA", Telerik.Reporting.FilterOperator.Equal, "=True"))
        tableGroup10.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarIVA"))
        tableGroup10.Name = "mostrarIVA"
        tableGroup10.ReportItem = Me.TextBox32
        tableGroup10.Sortings.Add(New Telerik.Reporting.Sorting("=mostrarIVA", Telerik.Reporting.SortDirection.Asc))
        tableGroup9.ChildGroups.Add(tableGroup10)
        tableGroup9.Name = "Group5"
        tableGroup9.ReportItem = Me.TextBox15
        tableGroup14.Name = "Group11"
        tableGroup13.ChildGroups.Add(tableGroup14)
        tableGroup13.Name = "Group24"
        tableGroup13.ReportItem = Me.TextBox39
        tableGroup12.ChildGroups.Add(tableGroup13)
        tableGroup12.Name = "Group10"
        tableGroup12.ReportItem = Me.TextBox18
        Me.ctPresupuesto.ColumnGroups.Add(tableGroup1)
        Me.ctPresupuesto.ColumnGroups.Add(tableGroup6)
        Me.ctPresupuesto.ColumnGroups.Add(tableGroup9)
        Me.ctPresupuesto.ColumnGroups.Add(tableGroup12)
        Me.ctPresupuesto.Corner.SetCellContent(0, 0, Me.TextBox11)
        Me.ctPresupuesto.Corner.SetCellContent(1, 0, Me.TextBox41)
        Me.ctPresupuesto.Corner.SetCellContent(0, 1, Me.TextBox42)
        Me.ctPresupuesto.Corner.SetCellContent(1, 1, Me.TextBox43)
        Me.ctPresupuesto.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11, Me.TextBox42, Me.TextBox41, Me.TextBox43, Me.TextBox13, Me.TextBox14, Me.TextBox7, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox2, Me.TextBox3, Me.txtUnitario, Me.txtTipoIVA, Me.txtSubTotal, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox6, Me.txtTotalNETO, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox34, Me.txtLineaFalsa, Me.txtlblTotal2, Me.txtlblTotal, Me.txtTotal, Me.TextBox10, Me.TextBox4, Me.TextBox21, Me.TextBox1, Me.TextBox26, Me.TextBox15, Me.TextBox32, Me.TextBox18, Me.TextBox39, Me.TextBox12, Me.TextBox8, Me.TextBox16, Me.TextBox17, Me.TextBox5, Me.TextBox19, Me.TextBox27, Me.TextBox20, Me.TextBox33, Me.TextBox40})
        Me.ctPresupuesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.898R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.ctPresupuesto.Name = "ctPresupuesto"
        tableGroup17.Name = "Group8"
        tableGroup16.ChildGroups.Add(tableGroup17)
        tableGroup16.Name = "Group23"
        tableGroup16.ReportItem = Me.TextBox8
        tableGroup15.ChildGroups.Add(tableGroup16)
        tableGroup15.Name = "Group7"
        tableGroup15.ReportItem = Me.TextBox12
        tableGroup20.Name = "Group13"
        tableGroup19.ChildGroups.Add(tableGroup20)
        tableGroup19.Name = "Group25"
        tableGroup19.ReportItem = Me.TextBox17
        tableGroup18.ChildGroups.Add(tableGroup19)
        tableGroup18.Name = "Group12"
        tableGroup18.ReportItem = Me.TextBox16
        tableGroup23.Name = "Group2"
        tableGroup22.ChildGroups.Add(tableGroup23)
        tableGroup22.Name = "Group26"
        tableGroup22.ReportItem = Me.TextBox19
        tableGroup21.ChildGroups.Add(tableGroup22)
        tableGroup21.Groupings.Add(New Telerik.Reporting.Grouping("=pl_id"))
        tableGroup21.Name = "RowGroup"
        tableGroup21.ReportItem = Me.TextBox5
        tableGroup26.Name = "Group17"
        tableGroup27.Name = "Group27"
        tableGroup25.ChildGroups.Add(tableGroup26)
        tableGroup25.ChildGroups.Add(tableGroup27)
        tableGroup25.Filters.Add(New Telerik.Reporting.Filter("=mostrarIVA", Telerik.Reporting.FilterOperator.Equal, "=True"))
        tableGroup25.Groupings.Add(New Telerik.Reporting.Grouping("=mostrarIVA"))
        tableGroup25.Name = "mostrarIVA1"
        tableGroup25.ReportItem = Me.TextBox20
        tableGroup25.Sortings.Add(New Telerik.Reporting.Sorting("=mostrarIVA", Telerik.Reporting.SortDirection.Asc))
        tableGroup24.ChildGroups.Add(tableGroup25)
        tableGroup24.Name = "Group16"
        tableGroup24.ReportItem = Me.TextBox27
        tableGroup30.Name = "Group19"
        tableGroup29.ChildGroups.Add(tableGroup30)
        tableGroup29.Name = "Group29"
        tableGroup29.ReportItem = Me.TextBox40
        tableGroup28.ChildGroups.Add(tableGroup29)
        tableGroup28.Name = "Group18"
        tableGroup28.ReportItem = Me.TextBox33
        Me.ctPresupuesto.RowGroups.Add(tableGroup15)
        Me.ctPresupuesto.RowGroups.Add(tableGroup18)
        Me.ctPresupuesto.RowGroups.Add(tableGroup21)
        Me.ctPresupuesto.RowGroups.Add(tableGroup24)
        Me.ctPresupuesto.RowGroups.Add(tableGroup28)
        Me.ctPresupuesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.705R), Telerik.Reporting.Drawing.Unit.Cm(3.25R))
        '
        'TextBox2
        '
        Me.TextBox2.Format = "{0:#.00}"
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.695R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.Font.Name = "Ebrima"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "=cantidad"
        '
        'TextBox3
        '
        Me.TextBox3.Format = "{0}"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.11R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Font.Name = "Ebrima"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.StyleName = ""
        Me.TextBox3.Value = "=descripcion"
        '
        'txtUnitario
        '
        Me.txtUnitario.Format = "{0:C2}"
        Me.txtUnitario.Name = "txtUnitario"
        Me.txtUnitario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.txtUnitario.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtUnitario.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtUnitario.Style.Font.Name = "Ebrima"
        Me.txtUnitario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtUnitario.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtUnitario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtUnitario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtUnitario.StyleName = ""
        Me.txtUnitario.Value = "=precioNeto"
        '
        'txtTipoIVA
        '
        Me.txtTipoIVA.Format = "{0:#.00}"
        Me.txtTipoIVA.Name = "txtTipoIVA"
        Me.txtTipoIVA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.txtTipoIVA.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtTipoIVA.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTipoIVA.Style.Font.Name = "Ebrima"
        Me.txtTipoIVA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTipoIVA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTipoIVA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTipoIVA.StyleName = ""
        Me.txtTipoIVA.Value = "=ivaTipo"
        '
        'txtSubTotal
        '
        Me.txtSubTotal.Format = "{0:C2}"
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.txtSubTotal.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtSubTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSubTotal.Style.Font.Name = "Ebrima"
        Me.txtSubTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtSubTotal.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtSubTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubTotal.StyleName = ""
        Me.txtSubTotal.Value = "=TotalLineaNeto"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Font.Name = "Ebrima"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "Precio"
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox22.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.Font.Name = "Ebrima"
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.StyleName = ""
        Me.TextBox22.Value = "Unitario"
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox23.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.Font.Name = "Ebrima"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.StyleName = ""
        Me.TextBox23.Value = "IVA"
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.Font.Name = "Ebrima"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.StyleName = ""
        Me.TextBox24.Value = "Sub Total"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.695R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.Font.Name = "Ebrima"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = "Cant."
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.11R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.TextBox14.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.Font.Name = "Ebrima"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.StyleName = ""
        Me.TextBox14.Value = "Descripción"
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.695R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.Empty
        Me.TextBox28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.StyleName = ""
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.11R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox29.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Empty
        Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.StyleName = ""
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.695R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Empty
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.StyleName = ""
        '
        'txtLineaFalsa
        '
        Me.txtLineaFalsa.CanGrow = False
        Me.txtLineaFalsa.Name = "txtLineaFalsa"
        Me.txtLineaFalsa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.11R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtLineaFalsa.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtLineaFalsa.Style.BorderColor.Default = System.Drawing.Color.Empty
        Me.txtLineaFalsa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtLineaFalsa.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtLineaFalsa.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtLineaFalsa.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtLineaFalsa.StyleName = ""
        '
        'txtTotalNETO
        '
        Me.txtTotalNETO.Format = "{0:C2}"
        Me.txtTotalNETO.Name = "txtTotalNETO"
        Me.txtTotalNETO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTotalNETO.Style.BackgroundColor = System.Drawing.Color.Black
        Me.txtTotalNETO.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtTotalNETO.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalNETO.Style.Color = System.Drawing.Color.White
        Me.txtTotalNETO.Style.Font.Bold = True
        Me.txtTotalNETO.Style.Font.Name = "Ebrima"
        Me.txtTotalNETO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtTotalNETO.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtTotalNETO.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalNETO.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalNETO.StyleName = ""
        Me.txtTotalNETO.Value = "=TotalNeto"
        '
        'txtTotal
        '
        Me.txtTotal.Format = "{0:C2}"
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTotal.Style.BackgroundColor = System.Drawing.Color.Black
        Me.txtTotal.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotal.Style.Color = System.Drawing.Color.White
        Me.txtTotal.Style.Font.Bold = True
        Me.txtTotal.Style.Font.Name = "Ebrima"
        Me.txtTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtTotal.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotal.StyleName = ""
        Me.txtTotal.Value = "=TotalPresupuesto"
        '
        'TextBox44
        '
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.695R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox44.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox44.Style.BorderColor.Default = System.Drawing.Color.Empty
        Me.TextBox44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.StyleName = ""
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.11R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox45.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.Empty
        Me.TextBox45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.StyleName = ""
        '
        'TextBox46
        '
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.Empty
        Me.TextBox46.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.Color = System.Drawing.Color.White
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.Font.Name = "Ebrima"
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.StyleName = ""
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox47.Style.BackgroundColor = System.Drawing.Color.Black
        Me.TextBox47.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.Color = System.Drawing.Color.White
        Me.TextBox47.Style.Font.Bold = True
        Me.TextBox47.Style.Font.Name = "Ebrima"
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox47.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.StyleName = ""
        Me.TextBox47.Value = "IVA"
        '
        'TextBox48
        '
        Me.TextBox48.Format = "{0:C2}"
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.Black
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.Color = System.Drawing.Color.White
        Me.TextBox48.Style.Font.Bold = True
        Me.TextBox48.Style.Font.Name = "Ebrima"
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox48.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.StyleName = ""
        Me.TextBox48.Value = "=TotalIVA"
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Empty
        Me.TextBox30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.Color = System.Drawing.Color.White
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.Font.Name = "Ebrima"
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.StyleName = ""
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Black
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Color = System.Drawing.Color.White
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "Ebrima"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.StyleName = ""
        Me.TextBox6.Value = "NETO"
        '
        'txtlblTotal2
        '
        Me.txtlblTotal2.Name = "txtlblTotal2"
        Me.txtlblTotal2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtlblTotal2.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtlblTotal2.Style.BorderColor.Default = System.Drawing.Color.Empty
        Me.txtlblTotal2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtlblTotal2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtlblTotal2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtlblTotal2.Style.Color = System.Drawing.Color.White
        Me.txtlblTotal2.Style.Font.Bold = True
        Me.txtlblTotal2.Style.Font.Name = "Ebrima"
        Me.txtlblTotal2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtlblTotal2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtlblTotal2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtlblTotal2.StyleName = ""
        '
        'txtlblTotal
        '
        Me.txtlblTotal.Name = "txtlblTotal"
        Me.txtlblTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtlblTotal.Style.BackgroundColor = System.Drawing.Color.Black
        Me.txtlblTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtlblTotal.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtlblTotal.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtlblTotal.Style.Color = System.Drawing.Color.White
        Me.txtlblTotal.Style.Font.Bold = True
        Me.txtlblTotal.Style.Font.Name = "Ebrima"
        Me.txtlblTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtlblTotal.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtlblTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtlblTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtlblTotal.StyleName = ""
        Me.txtlblTotal.Value = "TOTAL"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox11.StyleName = ""
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox41.StyleName = ""
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox42.StyleName = ""
        '
        'TextBox43
        '
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox43.StyleName = ""
        '
        'ctSinIVA
        '
        Me.ctSinIVA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.695R)))
        Me.ctSinIVA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(11.33R)))
        Me.ctSinIVA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2R)))
        Me.ctSinIVA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.ctSinIVA.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctSinIVA.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctSinIVA.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.55R)))
        Me.ctSinIVA.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctSinIVA.Body.SetCellContent(2, 0, Me.TextBox25)
        Me.ctSinIVA.Body.SetCellContent(2, 1, Me.TextBox31)
        Me.ctSinIVA.Body.SetCellContent(2, 2, Me.txtUnitario2)
        Me.ctSinIVA.Body.SetCellContent(2, 3, Me.txtSubTotal2)
        Me.ctSinIVA.Body.SetCellContent(0, 2, Me.TextBox38, 1, 2)
        Me.ctSinIVA.Body.SetCellContent(1, 2, Me.TextBox49)
        Me.ctSinIVA.Body.SetCellContent(1, 3, Me.TextBox51)
        Me.ctSinIVA.Body.SetCellContent(0, 0, Me.TextBox52, 2, 1)
        Me.ctSinIVA.Body.SetCellContent(0, 1, Me.TextBox53, 2, 1)
        Me.ctSinIVA.Body.SetCellContent(3, 0, Me.TextBox56)
        Me.ctSinIVA.Body.SetCellContent(3, 1, Me.TextBox57)
        Me.ctSinIVA.Body.SetCellContent(3, 3, Me.txtTotal2)
        Me.ctSinIVA.Body.SetCellContent(3, 2, Me.TextBox92)
        tableGroup33.Name = "Group1"
        tableGroup32.ChildGroups.Add(tableGroup33)
        tableGroup32.Name = "Group20"
        tableGroup32.ReportItem = Me.TextBox69
        tableGroup35.Name = "Group6"
        tableGroup34.ChildGroups.Add(tableGroup35)
        tableGroup34.Name = "Group21"
        tableGroup34.ReportItem = Me.TextBox70
        tableGroup31.ChildGroups.Add(tableGroup32)
        tableGroup31.ChildGroups.Add(tableGroup34)
        tableGroup31.Name = "ColumnGroup"
        tableGroup31.ReportItem = Me.TextBox71
        tableGroup38.Name = "Group4"
        tableGroup37.ChildGroups.Add(tableGroup38)
        tableGroup37.Name = "Group22"
        tableGroup37.ReportItem = Me.TextBox72
        tableGroup36.ChildGroups.Add(tableGroup37)
        tableGroup36.Name = "Group3"
        tableGroup36.ReportItem = Me.TextBox73
        tableGroup41.Name = "Group11"
        tableGroup40.ChildGroups.Add(tableGroup41)
        tableGroup40.Name = "Group24"
        tableGroup40.ReportItem = Me.TextBox76
        tableGroup39.ChildGroups.Add(tableGroup40)
        tableGroup39.Name = "Group10"
        tableGroup39.ReportItem = Me.TextBox77
        Me.ctSinIVA.ColumnGroups.Add(tableGroup31)
        Me.ctSinIVA.ColumnGroups.Add(tableGroup36)
        Me.ctSinIVA.ColumnGroups.Add(tableGroup39)
        Me.ctSinIVA.Corner.SetCellContent(0, 0, Me.TextBox78)
        Me.ctSinIVA.Corner.SetCellContent(1, 0, Me.TextBox79)
        Me.ctSinIVA.Corner.SetCellContent(0, 1, Me.TextBox80)
        Me.ctSinIVA.Corner.SetCellContent(1, 1, Me.TextBox81)
        Me.ctSinIVA.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox78, Me.TextBox80, Me.TextBox79, Me.TextBox81, Me.TextBox52, Me.TextBox53, Me.TextBox38, Me.TextBox49, Me.TextBox51, Me.TextBox25, Me.TextBox31, Me.txtUnitario2, Me.txtSubTotal2, Me.TextBox56, Me.TextBox57, Me.TextBox92, Me.txtTotal2, Me.TextBox71, Me.TextBox69, Me.TextBox70, Me.TextBox73, Me.TextBox72, Me.TextBox77, Me.TextBox76, Me.TextBox82, Me.TextBox83, Me.TextBox84, Me.TextBox85, Me.TextBox86, Me.TextBox87, Me.TextBox90, Me.TextBox91})
        Me.ctSinIVA.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.898R), Telerik.Reporting.Drawing.Unit.Cm(3.45R))
        Me.ctSinIVA.Name = "ctSinIVA"
        tableGroup44.Name = "Group8"
        tableGroup43.ChildGroups.Add(tableGroup44)
        tableGroup43.Name = "Group23"
        tableGroup43.ReportItem = Me.TextBox83
        tableGroup42.ChildGroups.Add(tableGroup43)
        tableGroup42.Name = "Group7"
        tableGroup42.ReportItem = Me.TextBox82
        tableGroup47.Name = "Group13"
        tableGroup46.ChildGroups.Add(tableGroup47)
        tableGroup46.Name = "Group25"
        tableGroup46.ReportItem = Me.TextBox85
        tableGroup45.ChildGroups.Add(tableGroup46)
        tableGroup45.Name = "Group12"
        tableGroup45.ReportItem = Me.TextBox84
        tableGroup50.Name = "Group2"
        tableGroup49.ChildGroups.Add(tableGroup50)
        tableGroup49.Name = "Group26"
        tableGroup49.ReportItem = Me.TextBox87
        tableGroup48.ChildGroups.Add(tableGroup49)
        tableGroup48.Groupings.Add(New Telerik.Reporting.Grouping("=pl_id"))
        tableGroup48.Name = "RowGroup"
        tableGroup48.ReportItem = Me.TextBox86
        tableGroup53.Name = "Group19"
        tableGroup52.ChildGroups.Add(tableGroup53)
        tableGroup52.Name = "Group29"
        tableGroup52.ReportItem = Me.TextBox91
        tableGroup51.ChildGroups.Add(tableGroup52)
        tableGroup51.Name = "Group18"
        tableGroup51.ReportItem = Me.TextBox90
        Me.ctSinIVA.RowGroups.Add(tableGroup42)
        Me.ctSinIVA.RowGroups.Add(tableGroup45)
        Me.ctSinIVA.RowGroups.Add(tableGroup48)
        Me.ctSinIVA.RowGroups.Add(tableGroup51)
        Me.ctSinIVA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.725R), Telerik.Reporting.Drawing.Unit.Cm(2.25R))
        Me.ctSinIVA.Style.Visible = False
        '
        'TextBox25
        '
        Me.TextBox25.Format = "{0:#.00}"
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.695R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.Font.Name = "Ebrima"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "=cantidad"
        '
        'TextBox31
        '
        Me.TextBox31.Format = "{0}"
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.33R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.Font.Name = "Ebrima"
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox31.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.StyleName = ""
        Me.TextBox31.Value = "=descripcion"
        '
        'txtUnitario2
        '
        Me.txtUnitario2.Format = "{0:C2}"
        Me.txtUnitario2.Name = "txtUnitario2"
        Me.txtUnitario2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.txtUnitario2.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtUnitario2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtUnitario2.Style.Font.Name = "Ebrima"
        Me.txtUnitario2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtUnitario2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtUnitario2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtUnitario2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtUnitario2.StyleName = ""
        Me.txtUnitario2.Value = "=precioNeto"
        '
        'txtSubTotal2
        '
        Me.txtSubTotal2.Format = "{0:C2}"
        Me.txtSubTotal2.Name = "txtSubTotal2"
        Me.txtSubTotal2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.txtSubTotal2.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtSubTotal2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSubTotal2.Style.Font.Name = "Ebrima"
        Me.txtSubTotal2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtSubTotal2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtSubTotal2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubTotal2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubTotal2.StyleName = ""
        Me.txtSubTotal2.Value = "=TotalLineaNeto"
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.Font.Name = "Ebrima"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.StyleName = ""
        Me.TextBox38.Value = "Precio"
        '
        'TextBox49
        '
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox49.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.Font.Name = "Ebrima"
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.StyleName = ""
        Me.TextBox49.Value = "Unitario"
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox51.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.Font.Name = "Ebrima"
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.StyleName = ""
        Me.TextBox51.Value = "Sub Total"
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.695R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.Font.Name = "Ebrima"
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.StyleName = ""
        Me.TextBox52.Value = "Cant."
        '
        'TextBox53
        '
        Me.TextBox53.CanGrow = False
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.33R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.TextBox53.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.Font.Name = "Ebrima"
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.StyleName = ""
        Me.TextBox53.Value = "Descripción"
        '
        'TextBox56
        '
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.695R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox56.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox56.Style.BorderColor.Default = System.Drawing.Color.Empty
        Me.TextBox56.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.StyleName = ""
        '
        'TextBox57
        '
        Me.TextBox57.CanGrow = False
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.33R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Empty
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.StyleName = ""
        '
        'txtTotal2
        '
        Me.txtTotal2.Format = "{0:C2}"
        Me.txtTotal2.Name = "txtTotal2"
        Me.txtTotal2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTotal2.Style.BackgroundColor = System.Drawing.Color.Black
        Me.txtTotal2.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.txtTotal2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotal2.Style.Color = System.Drawing.Color.White
        Me.txtTotal2.Style.Font.Bold = True
        Me.txtTotal2.Style.Font.Name = "Ebrima"
        Me.txtTotal2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtTotal2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtTotal2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotal2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotal2.StyleName = ""
        Me.txtTotal2.Value = "=TotalPresupuesto"
        '
        'TextBox92
        '
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox92.Style.BackgroundColor = System.Drawing.Color.Black
        Me.TextBox92.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.Color = System.Drawing.Color.White
        Me.TextBox92.Style.Font.Bold = True
        Me.TextBox92.Style.Font.Name = "Ebrima"
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox92.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.StyleName = ""
        Me.TextBox92.Value = "TOTAL"
        '
        'TextBox78
        '
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox78.StyleName = ""
        '
        'TextBox79
        '
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox79.StyleName = ""
        '
        'TextBox80
        '
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox80.StyleName = ""
        '
        'TextBox81
        '
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox81.StyleName = ""
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.picTelefono, Me.tbxTelefono, Me.txtDocumento, Me.txtLuegarFecha, Me.txtCliente, Me.tbxAsunto, Me.picLogoEmpresa, Me.txtDomicilio, Me.TextBox9, Me.tbxDireccion, Me.tbxLocalidad, Me.txtNroPresupuesto, Me.PictureBox2, Me.txtCUITEmpresa, Me.txtUsuario})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BackgroundImage.MimeType = "image/png"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(1.47R))
        Me.PictureBox1.MimeType = "image/png"
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.PictureBox1.Style.BackgroundImage.MimeType = "image/png"
        Me.PictureBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.PictureBox1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.PictureBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.05R)
        Me.PictureBox1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.PictureBox1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.PictureBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.PictureBox1.Value = CType(resources.GetObject("PictureBox1.Value"), Object)
        '
        'picTelefono
        '
        Me.picTelefono.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(1.03R))
        Me.picTelefono.MimeType = "image/png"
        Me.picTelefono.Name = "picTelefono"
        Me.picTelefono.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.picTelefono.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.picTelefono.Style.BackgroundImage.MimeType = "image/png"
        Me.picTelefono.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.picTelefono.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.picTelefono.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.picTelefono.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.picTelefono.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.picTelefono.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.picTelefono.Value = CType(resources.GetObject("picTelefono.Value"), Object)
        '
        'tbxTelefono
        '
        Me.tbxTelefono.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.tbxTelefono.Name = "tbxTelefono"
        Me.tbxTelefono.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.tbxTelefono.Style.Font.Name = "Calibri"
        Me.tbxTelefono.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.tbxTelefono.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.tbxTelefono.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxTelefono.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxTelefono.Value = ""
        '
        'txtDocumento
        '
        Me.txtDocumento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.821R), Telerik.Reporting.Drawing.Unit.Cm(0.292R))
        Me.txtDocumento.Name = "txtDocumento"
        Me.txtDocumento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.938R), Telerik.Reporting.Drawing.Unit.Cm(0.85R))
        Me.txtDocumento.Style.BackgroundColor = System.Drawing.Color.Black
        Me.txtDocumento.Style.Color = System.Drawing.Color.White
        Me.txtDocumento.Style.Font.Bold = True
        Me.txtDocumento.Style.Font.Name = "Calibri"
        Me.txtDocumento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13R)
        Me.txtDocumento.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtDocumento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDocumento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDocumento.Value = ""
        '
        'txtLuegarFecha
        '
        Me.txtLuegarFecha.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.523R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.txtLuegarFecha.Name = "txtLuegarFecha"
        Me.txtLuegarFecha.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtLuegarFecha.Style.Font.Name = "Calibri"
        Me.txtLuegarFecha.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtLuegarFecha.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtLuegarFecha.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLuegarFecha.Value = ""
        '
        'txtCliente
        '
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(3.641R))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtCliente.Style.Font.Bold = True
        Me.txtCliente.Style.Font.Name = "Ebrima"
        Me.txtCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtCliente.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.txtCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCliente.Value = "Sres. Colegio Ejemplo Norte"
        '
        'tbxAsunto
        '
        Me.tbxAsunto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(4.041R))
        Me.tbxAsunto.Name = "tbxAsunto"
        Me.tbxAsunto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.tbxAsunto.Style.Font.Bold = False
        Me.tbxAsunto.Style.Font.Name = "Calibri"
        Me.tbxAsunto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.tbxAsunto.Style.Font.Strikeout = False
        Me.tbxAsunto.Style.Font.Underline = False
        Me.tbxAsunto.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.tbxAsunto.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.tbxAsunto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxAsunto.Value = "Atento a lo solicitado adjunto presupuesto."
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.6R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.02R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.picLogoEmpresa.Style.Visible = True
        '
        'txtDomicilio
        '
        Me.txtDomicilio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(4.641R))
        Me.txtDomicilio.Name = "txtDomicilio"
        Me.txtDomicilio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.2R), Telerik.Reporting.Drawing.Unit.Cm(0.859R))
        Me.txtDomicilio.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtDomicilio.Style.Font.Name = "Ebrima"
        Me.txtDomicilio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtDomicilio.Value = "<span style=""font-family: calibri""><strong>Domicilio:</strong> {Parameters.Domicili" & _
    "oCli.Value}</span>"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.398R), Telerik.Reporting.Drawing.Unit.Cm(5.741R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.234R), Telerik.Reporting.Drawing.Unit.Cm(0.132R))
        Me.TextBox9.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox9.Style.Color = System.Drawing.Color.DarkGray
        Me.TextBox9.Style.Font.Name = "Calibri"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = ""
        '
        'tbxDireccion
        '
        Me.tbxDireccion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.tbxDireccion.Name = "tbxDireccion"
        Me.tbxDireccion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.tbxDireccion.Style.Font.Name = "Calibri"
        Me.tbxDireccion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.tbxDireccion.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.tbxDireccion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxDireccion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxDireccion.Value = ""
        '
        'tbxLocalidad
        '
        Me.tbxLocalidad.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.tbxLocalidad.Name = "tbxLocalidad"
        Me.tbxLocalidad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.tbxLocalidad.Style.Font.Name = "Calibri"
        Me.tbxLocalidad.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.tbxLocalidad.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.tbxLocalidad.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxLocalidad.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxLocalidad.Value = ""
        '
        'txtNroPresupuesto
        '
        Me.txtNroPresupuesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.8R), Telerik.Reporting.Drawing.Unit.Cm(1.142R))
        Me.txtNroPresupuesto.Name = "txtNroPresupuesto"
        Me.txtNroPresupuesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.959R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtNroPresupuesto.Style.Font.Name = "Calibri"
        Me.txtNroPresupuesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtNroPresupuesto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtNroPresupuesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtNroPresupuesto.Value = ""
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.65R))
        Me.PictureBox2.MimeType = "image/png"
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.PictureBox2.Style.BackgroundImage.MimeType = "image/png"
        Me.PictureBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.PictureBox2.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.PictureBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.PictureBox2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.PictureBox2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.PictureBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.PictureBox2.Value = CType(resources.GetObject("PictureBox2.Value"), Object)
        '
        'txtCUITEmpresa
        '
        Me.txtCUITEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCUITEmpresa.Name = "txtCUITEmpresa"
        Me.txtCUITEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtCUITEmpresa.Style.Font.Name = "Calibri"
        Me.txtCUITEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtCUITEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtCUITEmpresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCUITEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCUITEmpresa.Value = ""
        '
        'txtUsuario
        '
        Me.txtUsuario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(3.3R))
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtUsuario.Style.Font.Name = "Calibri"
        Me.txtUsuario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtUsuario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtUsuario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtUsuario.Value = ""
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.398R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.202R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.txtObservaciones.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtObservaciones.Style.Font.Bold = False
        Me.txtObservaciones.Style.Font.Name = "Ebrima"
        Me.txtObservaciones.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtObservaciones.Value = "<span style=""font-family: calibri""><strong>Obs:</strong> {Parameters.Observacione" & _
    "s.Value}</span>"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtLeyendaPie, Me.txtPresupuestoValido, Me.txtObservaciones, Me.HtmlTextBox2})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtLeyendaPie
        '
        Me.txtLeyendaPie.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.899R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.txtLeyendaPie.Name = "txtLeyendaPie"
        Me.txtLeyendaPie.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtLeyendaPie.Style.BorderColor.Default = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.txtLeyendaPie.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtLeyendaPie.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.txtLeyendaPie.Style.Color = System.Drawing.Color.Black
        Me.txtLeyendaPie.Style.Font.Name = "Ebrima"
        Me.txtLeyendaPie.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtLeyendaPie.Value = resources.GetString("txtLeyendaPie.Value")
        '
        'txtPresupuestoValido
        '
        Me.txtPresupuestoValido.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.txtPresupuestoValido.Name = "txtPresupuestoValido"
        Me.txtPresupuestoValido.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.txtPresupuestoValido.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.txtPresupuestoValido.Style.Font.Name = "Ebrima"
        Me.txtPresupuestoValido.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtPresupuestoValido.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPresupuestoValido.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPresupuestoValido.Value = "<span style=""font-family: ebrima""><span style=""font-size: 9pt""><span style=""fon" & _
    "t-size: 9pt""><strong>Validez del presupuesto:</strong> {Parameters.ValidezPresupue" & _
    "sto.Value}</span></span></span>"
        '
        'HtmlTextBox2
        '
        Me.HtmlTextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.HtmlTextBox2.Name = "HtmlTextBox2"
        Me.HtmlTextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.HtmlTextBox2.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.HtmlTextBox2.Style.Font.Name = "Ebrima"
        Me.HtmlTextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.HtmlTextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox2.Value = "<strong>- &nbsp;{Parameters.ObsIVA.Value}</strong>"
        '
        'rptPresupuestoSimpleClimaA4
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "rptPresupuestoSimpleClimaA4"
        Me.PageNumberingStyle = Telerik.Reporting.PageNumberingStyle.Continue
        Me.PageSettings.ColumnCount = 1
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        reportParameter9.Name = "DomicilioCli"
        reportParameter19.Name = "ValidezPresupuesto"
        reportParameter20.Name = "ObsIVA"
        reportParameter21.Name = "Observaciones"
        reportParameter22.Name = "Pie"
        Me.ReportParameters.Add(reportParameter9)
        Me.ReportParameters.Add(reportParameter19)
        Me.ReportParameters.Add(reportParameter20)
        Me.ReportParameters.Add(reportParameter21)
        Me.ReportParameters.Add(reportParameter22)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(21R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
