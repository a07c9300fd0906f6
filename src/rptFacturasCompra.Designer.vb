Partial Public Class rptFacturasCompra
    Inherits Telerik.Reporting.Report

    ''' <summary>Creates the report's items: logo, period and print time in the page header, the invoices' and the taxes' crosstabs in the detail, and the branch, detail and type parameters.</summary>
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.TextBox1 = New Telerik.Reporting.TextBox With {.Name = "TextBox1", .Value = "Facturas de Compra"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.ctbFacturas = New Telerik.Reporting.Crosstab With {.Name = "ctbFacturas"}
        Me.ctbImpuestos = New Telerik.Reporting.Crosstab With {.Name = "ctbImpuestos"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox1, Me.txtFechas})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbFacturas, Me.ctbImpuestos})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        For Each Nombre In {"parSuc", "parDetalle", "parTipo"}
            Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = Nombre, .Visible = True, .MultiValue = Nombre <> "parDetalle"})
        Next
        Me.Name = "rptFacturasCompra"
    End Sub

End Class
