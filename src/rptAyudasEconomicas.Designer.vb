Partial Public Class rptAyudasEconomicas
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection

    ''' <summary>Creates the report's items: logo, title, print time and period in the page header, the loans' crosstab in the detail, and the paid and seller parameters.</summary>
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.txtTitulo = New Telerik.Reporting.TextBox With {.Name = "txtTitulo"}
        Me.txtFechaHora = New Telerik.Reporting.TextBox With {.Name = "txtFechaHora"}
        Me.txtDesde = New Telerik.Reporting.TextBox With {.Name = "txtDesde"}
        Me.txtHasta = New Telerik.Reporting.TextBox With {.Name = "txtHasta"}
        Me.ctbAyudas = New Telerik.Reporting.Crosstab With {.Name = "ctbAyudas"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.txtTitulo, Me.txtFechaHora, Me.txtDesde, Me.txtHasta})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbAyudas})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail})
        For Each Nombre In {"parPagado", "parVendedor"}
            Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = Nombre, .Visible = True, .MultiValue = True})
        Next
        Me.Name = "rptAyudasEconomicas"
    End Sub

End Class
