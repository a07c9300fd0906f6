Partial Public Class rptClienteAFIP
    Inherits Telerik.Reporting.Report

    ''' <summary>Creates the report's items: logo, title and rates in the report header, the debts' crosstab in the detail, the print time in the page footer, and the parameters its code fills.</summary>
    Private Sub InitializeComponent()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection With {.Name = "ReportHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.TextBox64 = New Telerik.Reporting.TextBox With {.Name = "TextBox64", .Value = "Listado de Clientes para AFIP"}
        Me.TextBox66 = New Telerik.Reporting.TextBox With {.Name = "TextBox66"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.Crosstab1 = New Telerik.Reporting.Crosstab With {.Name = "Crosstab1"}
        Me.txtPivot1Fila = New Telerik.Reporting.TextBox With {.Name = "txtPivot1Fila"}
        Me.txtPivotFila2 = New Telerik.Reporting.TextBox With {.Name = "txtPivotFila2"}
        Me.txtTituloPivot1 = New Telerik.Reporting.TextBox With {.Name = "txtTituloPivot1"}
        Me.txtPivot1 = New Telerik.Reporting.TextBox With {.Name = "txtPivot1"}
        Me.txtTituloPivot2 = New Telerik.Reporting.TextBox With {.Name = "txtTituloPivot2"}
        Me.txtPivot2 = New Telerik.Reporting.TextBox With {.Name = "txtPivot2"}
        Me.Crosstab1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtPivot1Fila, Me.txtPivotFila2, Me.txtTituloPivot1, Me.txtPivot1, Me.txtTituloPivot2, Me.txtPivot2})
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox64, Me.TextBox66})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Crosstab1})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.detail, Me.pageFooterSection1})
        For Each Nombre In {"Agrupacion1", "Agrupacion2", "SortColumn", "Criterio"}
            Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = Nombre, .Visible = True})
        Next
        For Each Nombre In {"parPtoVta", "Vendedor", "Convenio", "Localidad"}
            Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = Nombre, .Visible = True, .MultiValue = True})
        Next
        Me.Name = "rptClienteAFIP"
        AddHandler Me.ItemDataBinding, AddressOf Me.rptClientesQueNoCompran_ItemDataBinding
    End Sub

End Class
