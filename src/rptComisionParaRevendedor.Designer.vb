Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptComisionParaRevendedor
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As PageHeaderSection
    Friend WithEvents detail As DetailSection
    Friend WithEvents pageFooterSection1 As PageFooterSection
    Friend WithEvents tbxRangoFecha As TextBox
    Friend WithEvents picLogoEmpresa As PictureBox
    Friend WithEvents tbxFechaImpresion As TextBox
    Friend WithEvents txtReporte As TextBox
    Friend WithEvents tbxUsuarioImpresion As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Crosstab1 As Crosstab
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents TextBox18 As TextBox
    Friend WithEvents TextBox23 As TextBox
    Friend WithEvents toggleVUsuarioId As TextBox
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents TextBox20 As TextBox
    Friend WithEvents toggleVEntidadId As TextBox
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents toggleVFacturaId As TextBox
    Friend WithEvents TextBox22 As TextBox
    Friend WithEvents TextBox24 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox25 As TextBox
    Friend WithEvents TextBox41 As TextBox
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents TextBox42 As TextBox
    Friend WithEvents TextBox32 As TextBox
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents TextBox33 As TextBox
    Friend WithEvents TextBox34 As TextBox
    Friend WithEvents TextBox52 As TextBox
    Friend WithEvents TextBox46 As TextBox
    Friend WithEvents TextBox47 As TextBox
    Friend WithEvents TextBox49 As TextBox
    Friend WithEvents TextBox50 As TextBox
    Friend WithEvents TextBox55 As TextBox
    Friend WithEvents TextBox30 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox59 As TextBox
    Friend WithEvents TextBox35 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox60 As TextBox
    Friend WithEvents TextBox36 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox61 As TextBox
    Friend WithEvents TextBox37 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox62 As TextBox
    Friend WithEvents TextBox40 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox64 As TextBox
    Friend WithEvents TextBox65 As TextBox
    Friend WithEvents TextBox66 As TextBox
    Friend WithEvents TextBox67 As TextBox
    Friend WithEvents TextBox68 As TextBox
    Friend WithEvents TextBox82 As TextBox
    Friend WithEvents TextBox95 As TextBox
    Friend WithEvents TextBox70 As TextBox
    Friend WithEvents TextBox71 As TextBox
    Friend WithEvents TextBox72 As TextBox
    Friend WithEvents TextBox73 As TextBox
    Friend WithEvents TextBox74 As TextBox
    Friend WithEvents TextBox75 As TextBox
    Friend WithEvents TextBox76 As TextBox
    Friend WithEvents TextBox77 As TextBox
    Friend WithEvents TextBox78 As TextBox
    Friend WithEvents TextBox79 As TextBox
    Friend WithEvents TextBox80 As TextBox
    Friend WithEvents TextBox83 As TextBox

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New PictureBox With {.Name = "picLogoEmpresa"}
        Me.tbxRangoFecha = New TextBox With {.Name = "tbxRangoFecha"}
        Me.Crosstab1 = New Crosstab With {.Name = "Crosstab1"}
        Me.toggleVUsuarioId = New TextBox With {.Name = "toggleVUsuarioId", .Value = "=Fields.usuario_id"}
        Me.toggleVEntidadId = New TextBox With {.Name = "toggleVEntidadId", .Value = "=Fields.entidad_id"}
        Me.toggleVFacturaId = New TextBox With {.Name = "toggleVFacturaId", .Value = "=Fields.factura_id"}
        Dim revendedor As New TableGroup With {.Name = "revendedor"}
        Dim cliente As New TableGroup With {.Name = "cliente"}
        Dim factura As New TableGroup With {.Name = "factura"}
        cliente.ChildGroups.AddRange({New TableGroup, New TableGroup, New TableGroup, factura})
        revendedor.ChildGroups.AddRange({New TableGroup, cliente})
        Dim raiz As New TableGroup
        raiz.ChildGroups.AddRange({New TableGroup, revendedor})
        Me.Crosstab1.RowGroups.AddRange({New TableGroup, New TableGroup, raiz})
        Me.tbxFechaImpresion = New TextBox With {.Name = "tbxFechaImpresion"}
        Me.tbxUsuarioImpresion = New TextBox With {.Name = "tbxUsuarioImpresion"}
        Me.pageHeaderSection1.Items.AddRange(New ReportItemBase() {Me.picLogoEmpresa, Me.tbxRangoFecha})
        Me.detail.Items.AddRange(New ReportItemBase() {Me.Crosstab1, Me.toggleVUsuarioId, Me.toggleVEntidadId, Me.toggleVFacturaId})
        Me.pageFooterSection1.Items.AddRange(New ReportItemBase() {Me.tbxFechaImpresion, Me.tbxUsuarioImpresion})
        Me.ReportParameters.Add(New ReportParameter With {.Name = "Revendedores", .Text = "Revendedores", .Type = ReportParameterType.Integer, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New ReportParameter With {.Name = "ComisionMinima", .Text = "Comisión mínima", .Type = ReportParameterType.Float})
        Me.ReportParameters.Add(New ReportParameter With {.Name = "ToggleVisibility", .Text = "Ver detalle", .Type = ReportParameterType.Boolean, .Visible = True})
        Me.Items.AddRange(New ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptComisionParaRevendedor"
    End Sub
End Class
