Partial Class rptCuponesPendientesCobro
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents Crosstab2 As Telerik.Reporting.Crosstab
    Friend WithEvents txtImporte As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalGralFecha As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalColumna As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalGralColumna As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents txtMes As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtCuenta As Telerik.Reporting.TextBox
    Friend WithEvents txtCupon As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.TextBox5 = New Telerik.Reporting.TextBox With {.Name = "TextBox5", .Value = "Cupones A Cobrar"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.Crosstab2 = New Telerik.Reporting.Crosstab With {.Name = "Crosstab2"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox5, Me.txtFechas})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Crosstab2})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptCuponesPendientesCobro"
    End Sub
End Class
