Partial Public Class rptCoberturaDeVendedoresPorMes

    ''' <summary>The header, the four crosstabs of the months in the detail, and the print stamp.</summary>
    Private Sub InitializeComponent()
        Dim pageHeaderSection1 As New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Dim detail As New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Dim pageFooterSection1 As New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.tbxTitulo = New Telerik.Reporting.TextBox With {.Name = "tbxTitulo"}
        Me.tbxSubtitulo = New Telerik.Reporting.TextBox With {.Name = "tbxSubtitulo"}
        Me.ctbFacturacion = New Telerik.Reporting.Crosstab With {.Name = "ctbFacturacion"}
        Me.ctbCompradores = New Telerik.Reporting.Crosstab With {.Name = "ctbCompradores"}
        Me.ctbPedidosXDia = New Telerik.Reporting.Crosstab With {.Name = "ctbPedidosXDia"}
        Me.ctbTickeds = New Telerik.Reporting.Crosstab With {.Name = "ctbTickeds"}
        Me.tbxImpreso = New Telerik.Reporting.TextBox With {.Name = "tbxImpreso"}
        Me.tbxImpresoPor = New Telerik.Reporting.TextBox With {.Name = "tbxImpresoPor"}
        pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.tbxTitulo, Me.tbxSubtitulo})
        detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbFacturacion, Me.ctbCompradores, Me.ctbPedidosXDia, Me.ctbTickeds})
        pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxImpreso, Me.tbxImpresoPor})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {pageHeaderSection1, detail, pageFooterSection1})
        Me.Name = "rptCoberturaDeVendedoresPorMes"
    End Sub

End Class
