Partial Class rptEntidadCaracteristica
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents ctbCaracteristicas As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox101 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.ctbCaracteristicas = New Telerik.Reporting.Crosstab With {.Name = "ctbCaracteristicas"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        ' Entity by characteristic: a row an entity, a column a type, the entity's characteristic of that type in the cell.
        Me.TextBox1 = New Telerik.Reporting.TextBox With {.Name = "TextBox1", .Value = "Entidad"}
        Me.TextBox2 = New Telerik.Reporting.TextBox With {.Name = "TextBox2", .Value = "=Fields.Entidad"}
        Me.TextBox3 = New Telerik.Reporting.TextBox With {.Name = "TextBox3", .Value = "=Fields.Tipo"}
        Me.TextBox4 = New Telerik.Reporting.TextBox With {.Name = "TextBox4", .Value = "=Fields.Caracteristica"}
        Dim Filas As New Telerik.Reporting.TableGroup With {.Name = "Entidad", .ReportItem = Me.TextBox2}
        Filas.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Entidad"))
        Dim Columnas As New Telerik.Reporting.TableGroup With {.Name = "Tipo", .ReportItem = Me.TextBox3}
        Columnas.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Tipo"))
        Me.ctbCaracteristicas.RowGroups.Add(Filas)
        Me.ctbCaracteristicas.ColumnGroups.Add(Columnas)
        Me.ctbCaracteristicas.Corner.SetCellContent(0, 0, Me.TextBox1)
        Me.ctbCaracteristicas.Body.SetCellContent(0, 0, Me.TextBox4)
        Me.ctbCaracteristicas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4})
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbCaracteristicas})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptEntidadCaracteristica"
    End Sub
End Class
