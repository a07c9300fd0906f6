Partial Class rptFacturadoRecaudado
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents txtFactContado As Telerik.Reporting.TextBox
    Friend WithEvents txtFactNC As Telerik.Reporting.TextBox
    Friend WithEvents txtFactND As Telerik.Reporting.TextBox
    Friend WithEvents txtFactCred As Telerik.Reporting.TextBox
    Friend WithEvents txtFactTotal As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents txtCosto As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents txtRecContado As Telerik.Reporting.TextBox
    Friend WithEvents txtRecEntrega As Telerik.Reporting.TextBox
    Friend WithEvents txtRecACobrar As Telerik.Reporting.TextBox
    Friend WithEvents txtAjuste As Telerik.Reporting.TextBox
    Friend WithEvents ctbFacTotal As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents txtRecTotal As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents ctbFacCont As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents pnlFacCont As Telerik.Reporting.Panel
    Friend WithEvents pnlFacNC As Telerik.Reporting.Panel
    Friend WithEvents ctbFacNC As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents pnlFacND As Telerik.Reporting.Panel
    Friend WithEvents pnlFacCred As Telerik.Reporting.Panel
    Friend WithEvents pnlFacTotal As Telerik.Reporting.Panel
    Friend WithEvents ctbFacND As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents ctbFacCred As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents pnlCosto As Telerik.Reporting.Panel
    Friend WithEvents pnlRecTotal As Telerik.Reporting.Panel
    Friend WithEvents pnlRecCont As Telerik.Reporting.Panel
    Friend WithEvents pnlRecEntr As Telerik.Reporting.Panel
    Friend WithEvents pnlACobrAjus As Telerik.Reporting.Panel
    Friend WithEvents ctbRecTotal As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents ctbRecCont As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents ctbRecEntr As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents pnlSenas As Telerik.Reporting.Panel
    Friend WithEvents txtSenas As Telerik.Reporting.TextBox
    Friend WithEvents ctbSenas As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    Friend WithEvents ctbCosto As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox101 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox105 As Telerik.Reporting.TextBox
    Friend WithEvents pnlUtil As Telerik.Reporting.Panel
    Friend WithEvents txtUtilidad As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox100 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox107 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox108 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox106 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox109 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox110 As Telerik.Reporting.TextBox
    Friend WithEvents Shape2 As Telerik.Reporting.Shape

    ''' <summary>The sections, and in the detail one panel a figure: its crosstab of payments and its total.</summary>
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.txtAjuste = New Telerik.Reporting.TextBox With {.Name = "txtAjuste"}
        Me.pnlFacCont = New Telerik.Reporting.Panel With {.Name = "pnlFacCont"}
        Me.ctbFacCont = New Telerik.Reporting.Crosstab With {.Name = "ctbFacCont"}
        Me.txtFactContado = New Telerik.Reporting.TextBox With {.Name = "txtFactContado"}
        Me.pnlFacCont.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbFacCont, Me.txtFactContado})
        Me.pnlFacNC = New Telerik.Reporting.Panel With {.Name = "pnlFacNC"}
        Me.ctbFacNC = New Telerik.Reporting.Crosstab With {.Name = "ctbFacNC"}
        Me.txtFactNC = New Telerik.Reporting.TextBox With {.Name = "txtFactNC"}
        Me.pnlFacNC.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbFacNC, Me.txtFactNC})
        Me.pnlFacND = New Telerik.Reporting.Panel With {.Name = "pnlFacND"}
        Me.ctbFacND = New Telerik.Reporting.Crosstab With {.Name = "ctbFacND"}
        Me.txtFactND = New Telerik.Reporting.TextBox With {.Name = "txtFactND"}
        Me.pnlFacND.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbFacND, Me.txtFactND})
        Me.pnlFacCred = New Telerik.Reporting.Panel With {.Name = "pnlFacCred"}
        Me.ctbFacCred = New Telerik.Reporting.Crosstab With {.Name = "ctbFacCred"}
        Me.txtFactCred = New Telerik.Reporting.TextBox With {.Name = "txtFactCred"}
        Me.pnlFacCred.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbFacCred, Me.txtFactCred})
        Me.pnlFacTotal = New Telerik.Reporting.Panel With {.Name = "pnlFacTotal"}
        Me.ctbFacTotal = New Telerik.Reporting.Crosstab With {.Name = "ctbFacTotal"}
        Me.txtFactTotal = New Telerik.Reporting.TextBox With {.Name = "txtFactTotal"}
        Me.pnlFacTotal.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbFacTotal, Me.txtFactTotal})
        Me.pnlCosto = New Telerik.Reporting.Panel With {.Name = "pnlCosto"}
        Me.ctbCosto = New Telerik.Reporting.Crosstab With {.Name = "ctbCosto"}
        Me.txtCosto = New Telerik.Reporting.TextBox With {.Name = "txtCosto"}
        Me.pnlCosto.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbCosto, Me.txtCosto})
        Me.pnlUtil = New Telerik.Reporting.Panel With {.Name = "pnlUtil"}
        Me.txtUtilidad = New Telerik.Reporting.TextBox With {.Name = "txtUtilidad"}
        Me.pnlUtil.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtUtilidad})
        Me.pnlRecTotal = New Telerik.Reporting.Panel With {.Name = "pnlRecTotal"}
        Me.ctbRecTotal = New Telerik.Reporting.Crosstab With {.Name = "ctbRecTotal"}
        Me.txtRecTotal = New Telerik.Reporting.TextBox With {.Name = "txtRecTotal"}
        Me.pnlRecTotal.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbRecTotal, Me.txtRecTotal})
        Me.pnlRecCont = New Telerik.Reporting.Panel With {.Name = "pnlRecCont"}
        Me.ctbRecCont = New Telerik.Reporting.Crosstab With {.Name = "ctbRecCont"}
        Me.txtRecContado = New Telerik.Reporting.TextBox With {.Name = "txtRecContado"}
        Me.pnlRecCont.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbRecCont, Me.txtRecContado})
        Me.pnlRecEntr = New Telerik.Reporting.Panel With {.Name = "pnlRecEntr"}
        Me.ctbRecEntr = New Telerik.Reporting.Crosstab With {.Name = "ctbRecEntr"}
        Me.txtRecEntrega = New Telerik.Reporting.TextBox With {.Name = "txtRecEntrega"}
        Me.pnlRecEntr.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbRecEntr, Me.txtRecEntrega})
        Me.pnlACobrAjus = New Telerik.Reporting.Panel With {.Name = "pnlACobrAjus"}
        Me.txtRecACobrar = New Telerik.Reporting.TextBox With {.Name = "txtRecACobrar"}
        Me.pnlACobrAjus.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtRecACobrar, Me.txtAjuste})
        Me.pnlSenas = New Telerik.Reporting.Panel With {.Name = "pnlSenas"}
        Me.ctbSenas = New Telerik.Reporting.Crosstab With {.Name = "ctbSenas"}
        Me.txtSenas = New Telerik.Reporting.TextBox With {.Name = "txtSenas"}
        Me.pnlSenas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbSenas, Me.txtSenas})
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.txtFechas})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlFacCont, Me.pnlFacNC, Me.pnlFacND, Me.pnlFacCred, Me.pnlFacTotal, Me.pnlCosto, Me.pnlUtil, Me.pnlRecTotal, Me.pnlRecCont, Me.pnlRecEntr, Me.pnlACobrAjus, Me.pnlSenas})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptFacturadoRecaudado"
    End Sub

End Class
