Partial Class rptProductoServiciosTrabajos
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.TextBox2 = New Telerik.Reporting.TextBox With {.Name = "TextBox2", .Value = "Ventas Productos y Trabajos"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtPropiedades = New Telerik.Reporting.TextBox With {.Name = "txtPropiedades"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.ctbProductoVenta = New Telerik.Reporting.Crosstab With {.Name = "ctbProductoVenta"}
        Me.TextBox7 = New Telerik.Reporting.TextBox With {.Name = "TextBox7", .Value = "Tipo"}
        Me.TextBox15 = New Telerik.Reporting.TextBox With {.Name = "TextBox15", .Value = "Sucursal"}
        Me.TextBox9 = New Telerik.Reporting.TextBox With {.Name = "TextBox9", .Value = "Descripción"}
        Me.TextBox1 = New Telerik.Reporting.TextBox With {.Name = "TextBox1", .Value = "Cantidad"}
        Me.TextBox6 = New Telerik.Reporting.TextBox With {.Name = "TextBox6", .Value = "Precio"}
        Me.TextBox13 = New Telerik.Reporting.TextBox With {.Name = "TextBox13", .Value = "Total sin Promociones", .Visible = False}
        Me.TextBox19 = New Telerik.Reporting.TextBox With {.Name = "TextBox19", .Value = "Total"}
        Me.ctbProductoVenta.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.TextBox15, Me.TextBox9, Me.TextBox1, Me.TextBox6, Me.TextBox13, Me.TextBox19})
        Me.ctbProductoVenta.Filters.Add(New Telerik.Reporting.Filter("=rubro_id", Telerik.Reporting.FilterOperator.In, "=Parameters.parRubro.Value"))
        Me.ctbProductoVenta.Filters.Add(New Telerik.Reporting.Filter("=marca_id", Telerik.Reporting.FilterOperator.In, "=Parameters.parMarca.Value"))
        Me.ctbProductoVenta.Filters.Add(New Telerik.Reporting.Filter("=usuario_id", Telerik.Reporting.FilterOperator.In, "=Parameters.parVendedor.Value"))
        Me.ctbProductoVenta.Filters.Add(New Telerik.Reporting.Filter("=id", Telerik.Reporting.FilterOperator.In, "=Parameters.parConceptos.Value"))
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox2, Me.txtFechas, Me.txtPropiedades})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbProductoVenta})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion})
        For Each nombre In {"parImporte", "parRubro", "parMarca", "parVendedor", "parConceptos"}
            Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = nombre, .MultiValue = True, .Visible = True})
        Next
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptProductoServiciosTrabajos"
    End Sub
End Class
