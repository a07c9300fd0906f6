Partial Class rptGeneralVentas
    Inherits Telerik.Reporting.Report

    Friend WithEvents ctbCobranzas As Telerik.Reporting.Crosstab
    Friend WithEvents ctbRecCont As Telerik.Reporting.Crosstab
    Friend WithEvents ctbRecEntr As Telerik.Reporting.Crosstab
    Friend WithEvents ctbRecTotal As Telerik.Reporting.Crosstab
    Friend WithEvents pnlACobr As Telerik.Reporting.Panel
    Friend WithEvents pnlAjustes As Telerik.Reporting.Panel
    Friend WithEvents pnlCobr As Telerik.Reporting.Panel
    Friend WithEvents pnlCosto As Telerik.Reporting.Panel
    Friend WithEvents pnlRecCont As Telerik.Reporting.Panel
    Friend WithEvents pnlRecEntr As Telerik.Reporting.Panel
    Friend WithEvents pnlRecTotal As Telerik.Reporting.Panel
    Friend WithEvents pnlUtil As Telerik.Reporting.Panel
    Friend WithEvents txtCobr As Telerik.Reporting.TextBox
    Friend WithEvents txtFactContTeo As Telerik.Reporting.TextBox
    Friend WithEvents txtFactCredTeo As Telerik.Reporting.TextBox
    Friend WithEvents txtFactNCTeo As Telerik.Reporting.TextBox
    Friend WithEvents txtFactNDTeo As Telerik.Reporting.TextBox
    Friend WithEvents txtFactTotalTeo As Telerik.Reporting.TextBox
    Friend WithEvents txtRecargo As Telerik.Reporting.TextBox
    Friend WithEvents txtRecEntrega As Telerik.Reporting.TextBox
    Friend WithEvents txtUtilidad As Telerik.Reporting.TextBox
    Friend WithEvents txtUtilPorc As Telerik.Reporting.TextBox
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection

    Public Sub New(ByVal ClsVarSess As modEntities.ClsVariablesSesion)
        InitializeComponent()
        modEntities.ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    ''' <summary>Creates the report's items: the header texts and logo in the page header, the data items in the detail.</summary>
    Private Sub InitializeComponent()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.txtFechas = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.txtFactContado = New Telerik.Reporting.TextBox()
        Me.txtFactNC = New Telerik.Reporting.TextBox()
        Me.txtFactND = New Telerik.Reporting.TextBox()
        Me.txtFactCred = New Telerik.Reporting.TextBox()
        Me.txtFactTotal = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.txtCosto = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.txtACobr = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.txtRecContado = New Telerik.Reporting.TextBox()
        Me.txtRecACobrar = New Telerik.Reporting.TextBox()
        Me.txtBonificacion = New Telerik.Reporting.TextBox()
        Me.ctbFacTotal = New Telerik.Reporting.Crosstab()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.txtRecTotal = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.ctbFacCont = New Telerik.Reporting.Crosstab()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.pnlFacCont = New Telerik.Reporting.Panel()
        Me.pnlFacNC = New Telerik.Reporting.Panel()
        Me.ctbFacNC = New Telerik.Reporting.Crosstab()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.pnlFacND = New Telerik.Reporting.Panel()
        Me.pnlFacCred = New Telerik.Reporting.Panel()
        Me.pnlFacTotal = New Telerik.Reporting.Panel()
        Me.ctbFacND = New Telerik.Reporting.Crosstab()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.ctbFacCred = New Telerik.Reporting.Crosstab()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.ctbCobranzas = New Telerik.Reporting.Crosstab()
        Me.ctbRecCont = New Telerik.Reporting.Crosstab()
        Me.ctbRecEntr = New Telerik.Reporting.Crosstab()
        Me.ctbRecTotal = New Telerik.Reporting.Crosstab()
        Me.pnlACobr = New Telerik.Reporting.Panel()
        Me.pnlAjustes = New Telerik.Reporting.Panel()
        Me.pnlCobr = New Telerik.Reporting.Panel()
        Me.pnlCosto = New Telerik.Reporting.Panel()
        Me.pnlRecCont = New Telerik.Reporting.Panel()
        Me.pnlRecEntr = New Telerik.Reporting.Panel()
        Me.pnlRecTotal = New Telerik.Reporting.Panel()
        Me.pnlUtil = New Telerik.Reporting.Panel()
        Me.txtCobr = New Telerik.Reporting.TextBox()
        Me.txtFactContTeo = New Telerik.Reporting.TextBox()
        Me.txtFactCredTeo = New Telerik.Reporting.TextBox()
        Me.txtFactNCTeo = New Telerik.Reporting.TextBox()
        Me.txtFactNDTeo = New Telerik.Reporting.TextBox()
        Me.txtFactTotalTeo = New Telerik.Reporting.TextBox()
        Me.txtRecargo = New Telerik.Reporting.TextBox()
        Me.txtRecEntrega = New Telerik.Reporting.TextBox()
        Me.txtUtilidad = New Telerik.Reporting.TextBox()
        Me.txtUtilPorc = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtFechas.Name = "txtFechas"
        Me.TextBox1.Name = "TextBox1"
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox7.Name = "TextBox7"
        Me.txtFactContado.Name = "txtFactContado"
        Me.txtFactNC.Name = "txtFactNC"
        Me.txtFactND.Name = "txtFactND"
        Me.txtFactCred.Name = "txtFactCred"
        Me.txtFactTotal.Name = "txtFactTotal"
        Me.Shape1.Name = "Shape1"
        Me.TextBox9.Name = "TextBox9"
        Me.txtCosto.Name = "txtCosto"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox12.Name = "TextBox12"
        Me.txtACobr.Name = "txtACobr"
        Me.TextBox15.Name = "TextBox15"
        Me.txtRecContado.Name = "txtRecContado"
        Me.txtRecACobrar.Name = "txtRecACobrar"
        Me.txtBonificacion.Name = "txtBonificacion"
        Me.ctbFacTotal.Name = "ctbFacTotal"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox19.Name = "TextBox19"
        Me.txtRecTotal.Name = "txtRecTotal"
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox22.Name = "TextBox22"
        Me.ctbFacCont.Name = "ctbFacCont"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox32.Name = "TextBox32"
        Me.pnlFacCont.Name = "pnlFacCont"
        Me.pnlFacNC.Name = "pnlFacNC"
        Me.ctbFacNC.Name = "ctbFacNC"
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox41.Name = "TextBox41"
        Me.pnlFacND.Name = "pnlFacND"
        Me.pnlFacCred.Name = "pnlFacCred"
        Me.pnlFacTotal.Name = "pnlFacTotal"
        Me.ctbFacND.Name = "ctbFacND"
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox50.Name = "TextBox50"
        Me.ctbFacCred.Name = "ctbFacCred"
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox53.Name = "TextBox53"
        Me.ctbCobranzas.Name = "ctbCobranzas"
        Me.ctbRecCont.Name = "ctbRecCont"
        Me.ctbRecEntr.Name = "ctbRecEntr"
        Me.ctbRecTotal.Name = "ctbRecTotal"
        Me.pnlACobr.Name = "pnlACobr"
        Me.pnlAjustes.Name = "pnlAjustes"
        Me.pnlCobr.Name = "pnlCobr"
        Me.pnlCosto.Name = "pnlCosto"
        Me.pnlRecCont.Name = "pnlRecCont"
        Me.pnlRecEntr.Name = "pnlRecEntr"
        Me.pnlRecTotal.Name = "pnlRecTotal"
        Me.pnlUtil.Name = "pnlUtil"
        Me.txtCobr.Name = "txtCobr"
        Me.txtFactContTeo.Name = "txtFactContTeo"
        Me.txtFactCredTeo.Name = "txtFactCredTeo"
        Me.txtFactNCTeo.Name = "txtFactNCTeo"
        Me.txtFactNDTeo.Name = "txtFactNDTeo"
        Me.txtFactTotalTeo.Name = "txtFactTotalTeo"
        Me.txtRecargo.Name = "txtRecargo"
        Me.txtRecEntrega.Name = "txtRecEntrega"
        Me.txtUtilidad.Name = "txtUtilidad"
        Me.txtUtilPorc.Name = "txtUtilPorc"
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.detail.Name = "detail"
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion, Me.txtFechas, Me.picLogoEmpresa})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFactContado, Me.txtFactNC, Me.txtFactND, Me.txtFactCred, Me.txtFactTotal, Me.Shape1, Me.txtCosto, Me.txtACobr, Me.txtRecContado, Me.txtRecACobrar, Me.txtBonificacion, Me.ctbFacTotal, Me.txtRecTotal, Me.ctbFacCont, Me.pnlFacCont, Me.pnlFacNC, Me.ctbFacNC, Me.pnlFacND, Me.pnlFacCred, Me.pnlFacTotal, Me.ctbFacND, Me.ctbFacCred, Me.ctbCobranzas, Me.ctbRecCont, Me.ctbRecEntr, Me.ctbRecTotal, Me.pnlACobr, Me.pnlAjustes, Me.pnlCobr, Me.pnlCosto, Me.pnlRecCont, Me.pnlRecEntr, Me.pnlRecTotal, Me.pnlUtil, Me.txtCobr, Me.txtFactContTeo, Me.txtFactCredTeo, Me.txtFactNCTeo, Me.txtFactNDTeo, Me.txtFactTotalTeo, Me.txtRecargo, Me.txtRecEntrega, Me.txtUtilidad, Me.txtUtilPorc})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageFooterSection1, Me.pageHeaderSection1, Me.detail})
    End Sub
End Class

