Partial Public Class rptClientesSinDeuda

    ''' <summary>The sections, the items the code fills and the parameters its NeedDataSource reads.</summary>
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.reportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection With {.Name = "reportHeaderSection1"}
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection With {.Name = "groupHeaderSection1"}
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection With {.Name = "groupHeaderSection2"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection With {.Name = "groupFooterSection2"}
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection With {.Name = "groupFooterSection1"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.TextBox1 = New Telerik.Reporting.TextBox With {.Name = "TextBox1", .Value = "Clientes Sin Deuda"}
        Me.txtBloque = New Telerik.Reporting.TextBox With {.Name = "txtBloque", .Value = "=Fields.bloqueTexto"}
        Me.txtTituloPivot1 = New Telerik.Reporting.TextBox With {.Name = "txtTituloPivot1", .Value = "=Fields.tituloPivot1"}
        Me.txtTituloPivot2 = New Telerik.Reporting.TextBox With {.Name = "txtTituloPivot2", .Value = "=Fields.tituloPivot2"}
        Me.TextBox61 = New Telerik.Reporting.TextBox With {.Name = "TextBox61", .Value = "=Fields.grupo1Texto"}
        Me.TextBox62 = New Telerik.Reporting.TextBox With {.Name = "TextBox62", .Value = "=Fields.grupo2Texto"}
        Me.txtPivot1 = New Telerik.Reporting.TextBox With {.Name = "txtPivot1", .Value = "=Fields.pivot1"}
        Me.txtPivot2 = New Telerik.Reporting.TextBox With {.Name = "txtPivot2", .Value = "=Fields.pivot2"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox1})
        Me.reportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtBloque, Me.txtTituloPivot1, Me.txtTituloPivot2})
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox61})
        Me.groupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox62})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtPivot1, Me.txtPivot2})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion})
        For Each Nombre In {"Vendedor", "Convenio", "Localidad", "parPtoVta"}
            Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = Nombre, .Text = Nombre, .MultiValue = True, .Visible = True})
        Next
        For Each Nombre In {"Agrupacion1", "Agrupacion2", "SortColumn", "Criterio", "parBloque"}
            Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = Nombre, .Text = Nombre, .Visible = True})
        Next
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.reportHeaderSection1, Me.groupHeaderSection1, Me.groupHeaderSection2,
                                                                Me.detail, Me.groupFooterSection2, Me.groupFooterSection1, Me.pageFooterSection1})
        Me.Name = "rptClientesSinDeuda"
    End Sub

End Class
