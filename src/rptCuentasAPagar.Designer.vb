Partial Public Class rptCuentasAPagar
    Inherits Telerik.Reporting.Report

    ''' <summary>Creates the report's items: logo, title and period in the page header, the debts' crosstab in the detail (its monthly debt cell carries the rules' colours), the print time in the page footer, and the parameters CargarDatos fills.</summary>
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.TextBox5 = New Telerik.Reporting.TextBox With {.Name = "TextBox5", .Value = "Cuentas a Pagar"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.ctbPresupuesto = New Telerik.Reporting.Crosstab With {.Name = "ctbPresupuesto"}
        Me.txtDeudaMes = New Telerik.Reporting.TextBox With {.Name = "txtDeudaMes", .Value = "=importe_original"}
        Me.ctbPresupuesto.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDeudaMes})
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox5, Me.txtFechas})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbPresupuesto})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "desde", .Type = Telerik.Reporting.ReportParameterType.DateTime})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "hasta", .Type = Telerik.Reporting.ReportParameterType.DateTime})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parCategoriaProv", .Text = "Categorías", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "importeMinimo", .Type = Telerik.Reporting.ReportParameterType.Float})
        Me.Name = "rptCuentasAPagar"
    End Sub

End Class
