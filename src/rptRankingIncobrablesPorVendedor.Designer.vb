Partial Public Class rptRankingIncobrablesPorVendedor

    ''' <summary>The crosstab of debts grouped by the first grouping with its "convenio" child group that the check expands, and the parameters CargarParametros fills.</summary>
    Private Sub InitializeComponent()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection With {.Name = "ReportHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.Crosstab1 = New Telerik.Reporting.Crosstab With {.Name = "Crosstab1"}
        Dim grupo As New Telerik.Reporting.TableGroup With {.Name = "grupo1"}
        Dim convenio As New Telerik.Reporting.TableGroup With {.Name = "convenio"}
        grupo.ChildGroups.Add(convenio)
        Me.Crosstab1.RowGroups.Add(grupo)
        Me.txtCheck = New Telerik.Reporting.TextBox With {.Name = "txtCheck", .Action = New Telerik.Reporting.ToggleVisibilityAction(convenio, False)}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Crosstab1, Me.txtCheck})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion})
        For Each Nombre In {"Agrupacion1", "Agrupacion2", "SortColumn", "Criterio"}
            Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = Nombre, .Text = Nombre, .Visible = True})
        Next
        For Each Nombre In {"Vendedor", "Convenio", "Localidad"}
            Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = Nombre, .Text = Nombre, .MultiValue = True, .Visible = True})
        Next
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parExpandir", .Text = "Expandir", .Type = Telerik.Reporting.ReportParameterType.Boolean, .Visible = True})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptRankingIncobrablesPorVendedor"
    End Sub

End Class
