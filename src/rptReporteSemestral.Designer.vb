Imports Telerik.Reporting
Partial Class rptReporteSemestral
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtFechas As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents picLogoEmpresa As PictureBox
    Friend WithEvents txtImpresion As TextBox
    Friend WithEvents TextBox24 As TextBox
    Friend WithEvents ctbER As Crosstab
    Friend WithEvents TextBox51 As TextBox
    Friend WithEvents TextBox60 As TextBox
    Friend WithEvents TextBox64 As TextBox
    Friend WithEvents TextBox53 As TextBox
    Friend WithEvents TextBox59 As TextBox
    Friend WithEvents TextBox65 As TextBox
    Friend WithEvents TextBox52 As TextBox
    Friend WithEvents TextBox48 As TextBox
    Friend WithEvents TextBox55 As TextBox
    Friend WithEvents TextBox58 As TextBox
    Friend WithEvents TextBox54 As TextBox
    Friend WithEvents TextBox56 As TextBox
    Friend WithEvents TextBox61 As TextBox
    Friend WithEvents TextBox67 As TextBox
    Friend WithEvents TextBox70 As TextBox
    Friend WithEvents TextBox72 As TextBox
    Friend WithEvents TextBox73 As TextBox
    Friend WithEvents TextBox76 As TextBox
    Friend WithEvents TextBox77 As TextBox
    Friend WithEvents TextBox82 As TextBox
    Friend WithEvents TextBox83 As TextBox
    Friend WithEvents TextBox85 As TextBox
    Friend WithEvents TextBox86 As TextBox
    Friend WithEvents TextBox93 As TextBox
    Friend WithEvents TextBox94 As TextBox
    Friend WithEvents TextBox99 As TextBox
    Friend WithEvents TextBox100 As TextBox
    Friend WithEvents TextBox87 As TextBox
    Friend WithEvents TextBox88 As TextBox
    Friend WithEvents TextBox95 As TextBox
    Friend WithEvents TextBox97 As TextBox
    Friend WithEvents TextBox101 As TextBox
    Friend WithEvents TextBox102 As TextBox
    Friend WithEvents TextBox57 As TextBox
    Friend WithEvents TextBox74 As TextBox
    Friend WithEvents TextBox71 As TextBox
    Friend WithEvents TextBox81 As TextBox
    Friend WithEvents TextBox92 As TextBox
    Friend WithEvents TextBox84 As TextBox
    Friend WithEvents TextBox96 As TextBox
    Friend WithEvents TextBox79 As TextBox
    Friend WithEvents TextBox78 As TextBox
    Friend WithEvents TextBox98 As TextBox
    Friend WithEvents TextBox91 As TextBox
    Friend WithEvents TextBox105 As TextBox
    Friend WithEvents TextBox106 As TextBox
    Friend WithEvents TextBox103 As TextBox
    Friend WithEvents TextBox139 As TextBox
    Friend WithEvents TextBox140 As TextBox
    Friend WithEvents TextBox148 As TextBox
    Friend WithEvents TextBox149 As TextBox
    Friend WithEvents TextBox138 As TextBox
    Friend WithEvents TextBox147 As TextBox
    Friend WithEvents TextBox157 As TextBox
    Friend WithEvents TextBox158 As TextBox
    Friend WithEvents TextBox156 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.TextBox1 = New Telerik.Reporting.TextBox With {.Name = "TextBox1", .Value = "Reporte Semestral"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.ctbER = New Telerik.Reporting.Crosstab With {.Name = "ctbER"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox1, Me.txtFechas})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbER})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "ProdServ", .Type = Telerik.Reporting.ReportParameterType.String, .MultiValue = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "EgrImp", .Type = Telerik.Reporting.ReportParameterType.String, .MultiValue = True})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptReporteSemestral"
    End Sub
End Class
