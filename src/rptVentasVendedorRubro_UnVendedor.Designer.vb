Partial Class rptVentasVendedorRubro_UnVendedor
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents tbxTitulo As Telerik.Reporting.TextBox
    Friend WithEvents tbxImpreso As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents tbxSubtitulo As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents tbxImpresoPor As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents ctbVentas As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents txtVendedor As Telerik.Reporting.TextBox
    Friend WithEvents lblVend As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.tbxTitulo = New Telerik.Reporting.TextBox With {.Name = "tbxTitulo"}
        Me.tbxSubtitulo = New Telerik.Reporting.TextBox With {.Name = "tbxSubtitulo"}
        Me.lblVend = New Telerik.Reporting.TextBox With {.Name = "lblVend", .Value = "Vendedor:"}
        Me.txtVendedor = New Telerik.Reporting.TextBox With {.Name = "txtVendedor"}
        Me.ctbVentas = New Telerik.Reporting.Crosstab With {.Name = "ctbVentas"}
        Me.tbxImpreso = New Telerik.Reporting.TextBox With {.Name = "tbxImpreso"}
        Me.tbxImpresoPor = New Telerik.Reporting.TextBox With {.Name = "tbxImpresoPor"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.tbxTitulo, Me.tbxSubtitulo, Me.lblVend, Me.txtVendedor})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbVentas})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxImpreso, Me.tbxImpresoPor})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptVentasVendedorRubro_UnVendedor"
    End Sub
End Class
