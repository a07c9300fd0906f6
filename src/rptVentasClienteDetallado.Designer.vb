Partial Public Class rptVentasClienteDetallado

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.tbxTitulo = New Telerik.Reporting.TextBox With {.Name = "tbxTitulo"}
        Me.tbxSubtitulo = New Telerik.Reporting.TextBox With {.Name = "tbxSubtitulo"}
        Me.ctbVentasVendedorRubro = New Telerik.Reporting.Crosstab With {.Name = "ctbVentasVendedorRubro"}
        Me.tbxImpreso = New Telerik.Reporting.TextBox With {.Name = "tbxImpreso"}
        Me.tbxImpresoPor = New Telerik.Reporting.TextBox With {.Name = "tbxImpresoPor"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.tbxTitulo, Me.tbxSubtitulo})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbVentasVendedorRubro})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxImpreso, Me.tbxImpresoPor})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptVentasClienteDetallado"
    End Sub

End Class
