Partial Public Class rptMorososDistribuidoraBelvitix

    ''' <summary>The sections, the items the code fills (the two groups' texts, the pivots and the crosstab whose binding sets them) and the parameters its NeedDataSource and CargarParametros read.</summary>
    Private Sub InitializeComponent()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection With {.Name = "ReportHeaderSection1"}
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection With {.Name = "groupHeaderSection1"}
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection With {.Name = "groupHeaderSection2"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection With {.Name = "groupFooterSection2"}
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection With {.Name = "groupFooterSection1"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.TextBox1 = New Telerik.Reporting.TextBox With {.Name = "TextBox1", .Value = "Morosos"}
        Me.txtBloque = New Telerik.Reporting.TextBox With {.Name = "txtBloque", .Value = "=Fields.bloqueTexto"}
        Me.txtTituloPivot1 = New Telerik.Reporting.TextBox With {.Name = "txtTituloPivot1", .Value = "=Fields.tituloPivot1"}
        Me.txtTituloPivot2 = New Telerik.Reporting.TextBox With {.Name = "txtTituloPivot2", .Value = "=Fields.tituloPivot2"}
        Me.txtPivot1Fila = New Telerik.Reporting.TextBox With {.Name = "txtPivot1Fila", .Value = "=Fields.grupo1Texto"}
        Me.txtPivotFila2 = New Telerik.Reporting.TextBox With {.Name = "txtPivotFila2", .Value = "=Fields.grupo2Texto"}
        Me.Crosstab1 = New Telerik.Reporting.Crosstab With {.Name = "Crosstab1"}
        Me.txtPivot1 = New Telerik.Reporting.TextBox With {.Name = "txtPivot1", .Value = "=Fields.pivot1"}
        Me.txtPivot2 = New Telerik.Reporting.TextBox With {.Name = "txtPivot2", .Value = "=Fields.pivot2"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox1, Me.txtBloque, Me.txtTituloPivot1, Me.txtTituloPivot2})
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtPivot1Fila})
        Me.groupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtPivotFila2})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Crosstab1, Me.txtPivot1, Me.txtPivot2})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion})
        For Each Nombre In {"Vendedor", "Convenio", "Localidad", "parPtoVta"}
            Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = Nombre, .Text = Nombre, .MultiValue = True, .Visible = True})
        Next
        For Each Nombre In {"Agrupacion1", "Agrupacion2", "SortColumn", "Criterio", "parBloque", "fechaTope"}
            Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = Nombre, .Text = Nombre, .Visible = True})
        Next
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.groupHeaderSection1, Me.groupHeaderSection2,
                                                                Me.detail, Me.groupFooterSection2, Me.groupFooterSection1, Me.pageFooterSection1})
        Me.Name = "rptMorososDistribuidoraBelvitix"
    End Sub

End Class
