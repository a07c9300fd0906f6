Partial Class RptGastos
    Inherits Telerik.Reporting.Report

    ''' <summary>Creates the report's items: logo, title, print time and period in the page header, the expenses' and the taxes' crosstabs in the detail, and the parameters its code fills.</summary>
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "PageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.TextBox4 = New Telerik.Reporting.TextBox With {.Name = "TextBox4", .Value = "Gastos"}
        Me.txtFechaHora = New Telerik.Reporting.TextBox With {.Name = "txtFechaHora"}
        Me.txtDesde = New Telerik.Reporting.TextBox With {.Name = "txtDesde"}
        Me.txtHasta = New Telerik.Reporting.TextBox With {.Name = "txtHasta"}
        Me.ctbGastos = New Telerik.Reporting.Crosstab With {.Name = "ctbGastos"}
        Me.txtCuenta = New Telerik.Reporting.TextBox With {.Name = "txtCuenta"}
        Me.txtCentroCosto = New Telerik.Reporting.TextBox With {.Name = "txtCentroCosto"}
        Me.txtPorcCuenta = New Telerik.Reporting.TextBox With {.Name = "txtPorcCuenta"}
        Me.txtPorcCentroC = New Telerik.Reporting.TextBox With {.Name = "txtPorcCentroC"}
        Me.ctbImpuestos = New Telerik.Reporting.Crosstab With {.Name = "ctbImpuestos"}
        Me.Crosstab1 = New Telerik.Reporting.Crosstab With {.Name = "Crosstab1"}
        Me.ctbGastos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCuenta, Me.txtCentroCosto, Me.txtPorcCuenta, Me.txtPorcCentroC})
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox4, Me.txtFechaHora, Me.txtDesde, Me.txtHasta})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbGastos, Me.ctbImpuestos, Me.Crosstab1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.PageFooterSection1})
        For Each Nombre In {"total", "parDetalle", "parAgruparCuenta"}
            Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = Nombre, .Visible = Nombre <> "total"})
        Next
        Me.Name = "RptGastos"
    End Sub

End Class
