Partial Class RptLibroIVAVentaCross
    Inherits Telerik.Reporting.Report


    ''' <summary>Creates the report's items: the header texts and logo in the page header, the data items in the detail.</summary>
    Private Sub InitializeComponent()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtTitulo = New Telerik.Reporting.TextBox()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.txtFechas = New Telerik.Reporting.TextBox()
        Me.txtRazonSocial = New Telerik.Reporting.TextBox()
        Me.Crosstab2 = New Telerik.Reporting.Crosstab()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtTotalNeto = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.srpPie = New Telerik.Reporting.SubReport()
        Me.txtHoja = New Telerik.Reporting.TextBox()
        Me.txtNroHoja = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.txtTotalNoGravado = New Telerik.Reporting.TextBox()
        Me.txtTotalExento = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtPaginadoPie = New Telerik.Reporting.TextBox()
        Me.detail.Name = "detail"
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtFechas.Name = "txtFechas"
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.Crosstab2.Name = "Crosstab2"
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox5.Name = "TextBox5"
        Me.txtTotalNeto.Name = "txtTotalNeto"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox10.Name = "TextBox10"
        Me.srpPie.Name = "srpPie"
        Me.txtHoja.Name = "txtHoja"
        Me.txtNroHoja.Name = "txtNroHoja"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox12.Name = "TextBox12"
        Me.txtTotalNoGravado.Name = "txtTotalNoGravado"
        Me.txtTotalExento.Name = "txtTotalExento"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.txtPaginadoPie.Name = "txtPaginadoPie"
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.txtTitulo, Me.txtImpresion, Me.txtFechas, Me.txtRazonSocial})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Crosstab2, Me.txtTotalNeto, Me.srpPie, Me.txtHoja, Me.txtNroHoja, Me.txtTotalNoGravado, Me.txtTotalExento, Me.txtPaginadoPie})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.PageHeaderSection1, Me.pageFooterSection1})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parAgrupar"})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parNroHoja"})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parProvincia", .MultiValue = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parPtoVta", .MultiValue = True})
    End Sub
End Class

