Partial Class rptStockMinimoPropiedades
    Inherits Telerik.Reporting.Report

    'Required by the Telerik Reporting Designer
    Public Sub New()
        MyBase.New()

        'The InitializeComponent() call is required for Telerik Reporting Designer support.
        Me.InitializeComponent()

    End Sub

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents ctbStock As Telerik.Reporting.Crosstab
    Friend WithEvents txtTitRubro As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitCodPropio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitCodProv As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitActual As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitStockMin As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitFaltante As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitSobrante As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitDesc As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitPropiedad As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitImagen As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents pbxImagen As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.TextBox77 = New Telerik.Reporting.TextBox With {.Name = "TextBox77", .Value = "Stock Mínimo"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.txtTitRubro = New Telerik.Reporting.TextBox With {.Name = "txtTitRubro", .Value = "Rubro", .Width = Telerik.Reporting.Drawing.Unit.Cm(3R)}
        Me.txtTitCodPropio = New Telerik.Reporting.TextBox With {.Name = "txtTitCodPropio", .Value = "Cód Propio", .Width = Telerik.Reporting.Drawing.Unit.Cm(2R)}
        Me.txtTitCodProv = New Telerik.Reporting.TextBox With {.Name = "txtTitCodProv", .Value = "Cód Prov", .Width = Telerik.Reporting.Drawing.Unit.Cm(2R)}
        Me.txtTitDesc = New Telerik.Reporting.TextBox With {.Name = "txtTitDesc", .Value = "Descripción", .Width = Telerik.Reporting.Drawing.Unit.Cm(5R)}
        Me.txtTitActual = New Telerik.Reporting.TextBox With {.Name = "txtTitActual", .Value = "Stock Actual", .Width = Telerik.Reporting.Drawing.Unit.Cm(1.5R)}
        Me.txtTitStockMin = New Telerik.Reporting.TextBox With {.Name = "txtTitStockMin", .Value = "Stock Mínimo", .Width = Telerik.Reporting.Drawing.Unit.Cm(1.5R)}
        Me.txtTitFaltante = New Telerik.Reporting.TextBox With {.Name = "txtTitFaltante", .Value = "Faltante", .Width = Telerik.Reporting.Drawing.Unit.Cm(1.5R)}
        Me.txtTitSobrante = New Telerik.Reporting.TextBox With {.Name = "txtTitSobrante", .Value = "Sobrante", .Width = Telerik.Reporting.Drawing.Unit.Cm(1.5R)}
        Me.txtTitImagen = New Telerik.Reporting.TextBox With {.Name = "txtTitImagen", .Value = "Imagen", .Width = Telerik.Reporting.Drawing.Unit.Cm(2R)}
        Me.txtTitPropiedad = New Telerik.Reporting.TextBox With {.Name = "txtTitPropiedad", .Value = "Propiedad", .Width = Telerik.Reporting.Drawing.Unit.Cm(2R)}
        Me.ctbStock = New Telerik.Reporting.Crosstab With {.Name = "ctbStock"}
        Me.ctbStock.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitRubro, Me.txtTitCodPropio, Me.txtTitCodProv, Me.txtTitDesc, Me.txtTitActual, Me.txtTitStockMin, Me.txtTitFaltante, Me.txtTitSobrante, Me.txtTitImagen, Me.txtTitPropiedad})
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox77, Me.txtFechas})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbStock})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion})
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(210), Telerik.Reporting.Drawing.Unit.Mm(297))
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parProveedor", .Text = "Proveedor", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parStockMin", .Text = "Stock Mínimo", .Type = Telerik.Reporting.ReportParameterType.Boolean, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parFaltante", .Text = "Faltante", .Type = Telerik.Reporting.ReportParameterType.Boolean, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parSobrante", .Text = "Sobrante", .Type = Telerik.Reporting.ReportParameterType.Boolean, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parPropiedadesMostrar", .Text = "Propiedades", .Type = Telerik.Reporting.ReportParameterType.String, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parOrdenar", .Text = "Ordenar", .Type = Telerik.Reporting.ReportParameterType.String, .MultiValue = False, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parMostrar", .Text = "Mostrar", .Type = Telerik.Reporting.ReportParameterType.String, .MultiValue = True, .Visible = True})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptStockMinimoPropiedades"
    End Sub

End Class
