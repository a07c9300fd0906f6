Partial Public Class rptListadoRecibos
    Inherits Telerik.Reporting.Report

    ''' <summary>Creates the report's items: logo, title, print date and period in the report header, the receipts' crosstab in the detail, and the parameters cargarParametros fills.</summary>
    Private Sub InitializeComponent()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection With {.Name = "ReportHeaderSection1"}
        Me.DetailSection1 = New Telerik.Reporting.DetailSection With {.Name = "DetailSection1"}
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "PageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.txtReporte = New Telerik.Reporting.TextBox With {.Name = "txtReporte", .Value = "Listado de Recibos"}
        Me.txtFecha = New Telerik.Reporting.TextBox With {.Name = "txtFecha"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.ctbRecibos = New Telerik.Reporting.Crosstab With {.Name = "ctbRecibos"}
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.txtReporte, Me.txtFecha, Me.txtFechas})
        Me.DetailSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbRecibos})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.DetailSection1, Me.PageFooterSection1})
        For Each Nombre In {"parClientes", "parEmpresa", "parCobrador", "parVendedor"}
            Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = Nombre, .Visible = True, .MultiValue = True})
        Next
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parVerDetalles", .Type = Telerik.Reporting.ReportParameterType.Boolean, .Visible = True, .Value = False})
        Me.Name = "rptListadoRecibos"
    End Sub

End Class
