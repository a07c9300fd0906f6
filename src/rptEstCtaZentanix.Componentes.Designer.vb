Partial Class rptEstCtaZentanix
    Inherits Telerik.Reporting.Report

    ''' <summary>Creates the report's items: logo, title, print time and period in the page header, the pending instalments' and the whole account's crosstabs in the detail, and the branches' parameter (its value stays the list of ids that CargarDatos sets and MostrarDatos reads back).</summary>
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.TextBox16 = New Telerik.Reporting.TextBox With {.Name = "TextBox16", .Value = "Estado de Cuenta"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.ctbMeses = New Telerik.Reporting.Crosstab With {.Name = "ctbMeses"}
        Me.txtTitCtaCte = New Telerik.Reporting.TextBox With {.Name = "txtTitCtaCte", .Value = "CTA CREDITO Y CTA CTE PENDIENTES"}
        Me.ctbTodo = New Telerik.Reporting.Crosstab With {.Name = "ctbTodo"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox16, Me.picLogoEmpresa, Me.txtImpresion, Me.txtFechas})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbMeses, Me.txtTitCtaCte, Me.ctbTodo})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parSucursales", .Text = "Sucursales", .Visible = True})
        Me.Name = "rptEstCtaZentanix"
    End Sub

End Class
