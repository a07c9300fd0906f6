Partial Class rptControlesDepositos
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents ctbConteos As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents txtColapsarDeposito As Telerik.Reporting.TextBox
    Friend WithEvents txtTitGrupo3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitGrupo2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.TextBox1 = New Telerik.Reporting.TextBox With {.Name = "TextBox1", .Value = "Controles Diarios de Depósitos"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.txtColapsarDeposito = New Telerik.Reporting.TextBox With {.Name = "txtColapsarDeposito", .Value = "Depósito"}
        Me.ctbConteos = New Telerik.Reporting.Crosstab With {.Name = "ctbConteos"}
        Dim grupoAgrupa As New Telerik.Reporting.TableGroup With {.Name = "grupoAgrupa"}
        Dim grupoTipo As New Telerik.Reporting.TableGroup With {.Name = "grupoTipo"}
        grupoTipo.ChildGroups.AddRange({New Telerik.Reporting.TableGroup With {.Name = "grupoFecha"}, New Telerik.Reporting.TableGroup With {.Name = "grupoDeposito"}})
        grupoAgrupa.ChildGroups.AddRange({New Telerik.Reporting.TableGroup With {.Name = "grupoTotal"}, grupoTipo})
        Me.ctbConteos.RowGroups.Add(grupoAgrupa)
        Me.ctbConteos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtColapsarDeposito})
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox1, Me.txtFechas})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbConteos})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parGrupo", .Text = "Grupo", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parUsuario", .Text = "Usuario", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parAgruparPorGrupo", .Text = "Agrupar por", .Type = Telerik.Reporting.ReportParameterType.Boolean, .MultiValue = False, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parDetalle", .Text = "Detalle por depósito", .Type = Telerik.Reporting.ReportParameterType.Boolean, .MultiValue = False, .Visible = True})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptControlesDepositos"
    End Sub

End Class
