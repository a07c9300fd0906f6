Partial Class rptNuevoEstadoCuentaCliente
    Inherits Telerik.Reporting.Report

    ''' <summary>Creates the report's items: logo, title, period and print time in the page header; the invoiced crosstab, the breakdown by delivery address and the uninvoiced orders (both hidden until they have rows) and the balances (hidden until set) in the detail; the period's and balances' parameters.</summary>
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.TextBox16 = New Telerik.Reporting.TextBox With {.Name = "TextBox16", .Value = "Estado de Cuenta"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.Crosstab1 = New Telerik.Reporting.Crosstab With {.Name = "Crosstab1"}
        Me.tbxDiscriminacionPorDestinoOE = New Telerik.Reporting.TextBox With {.Name = "tbxDiscriminacionPorDestinoOE", .Value = "Discriminación por destino", .Visible = False}
        Me.Crosstab2 = New Telerik.Reporting.Crosstab With {.Name = "Crosstab2", .Visible = False}
        Me.tbxOESinFacturar = New Telerik.Reporting.TextBox With {.Name = "tbxOESinFacturar", .Value = "Órdenes de entrega sin facturar"}
        Me.CrossTabOrdenesDeEntregaSinFactuas = New Telerik.Reporting.Crosstab With {.Name = "CrossTabOrdenesDeEntregaSinFactuas"}
        Me.tbxSaldoFacturado = New Telerik.Reporting.TextBox With {.Name = "tbxSaldoFacturado", .Visible = False}
        Me.tbxSaldoFacturadoResultado = New Telerik.Reporting.TextBox With {.Name = "tbxSaldoFacturadoResultado", .Visible = False}
        Me.tbxSaldoSinFacturar = New Telerik.Reporting.TextBox With {.Name = "tbxSaldoSinFacturar", .Visible = False}
        Me.tbxSaldoSinFacturarResultado = New Telerik.Reporting.TextBox With {.Name = "tbxSaldoSinFacturarResultado", .Visible = False}
        Me.tbxAnticipo = New Telerik.Reporting.TextBox With {.Name = "tbxAnticipo", .Visible = False}
        Me.tbxAnticipoResultado = New Telerik.Reporting.TextBox With {.Name = "tbxAnticipoResultado", .Visible = False}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox16, Me.picLogoEmpresa, Me.txtFechas, Me.txtImpresion})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Crosstab1, Me.tbxDiscriminacionPorDestinoOE, Me.Crosstab2, Me.tbxOESinFacturar, Me.CrossTabOrdenesDeEntregaSinFactuas,
                                 Me.tbxSaldoFacturado, Me.tbxSaldoFacturadoResultado, Me.tbxSaldoSinFacturar, Me.tbxSaldoSinFacturarResultado, Me.tbxAnticipo, Me.tbxAnticipoResultado})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        For Each Nombre In {"desde", "hasta", "SaldoAnt", "SaldoAct"}
            Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = Nombre, .Text = Nombre})
        Next
        Me.Name = "rptNuevoEstadoCuentaCliente"
    End Sub

End Class
