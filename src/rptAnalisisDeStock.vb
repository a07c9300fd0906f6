Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities

Partial Public Class rptAnalisisDeStock
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets methods in this class attach to these controls with Handles clauses, so
    ''' turning one into a plain field breaks any such handler.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' The detail section repeats for each data row, and InitializeComponent puts only Crosstab1 in
    ''' it, so the crosstab is the whole report body.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' This section prints at the bottom of every page, and InitializeComponent places only
    ''' txtImpresion in it.
    ''' </summary>
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' InitializeComponent places this in the page header next to the title, branch and warehouse
    ''' boxes. It gets a name there but no image.
    ''' </summary>
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' InitializeComponent sets this header title to the fixed text "Análisis de Stock", and no
    ''' expression ties it to data, so it reads the same on every page.
    ''' </summary>
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' InitializeComponent creates this footer text box without a Value, so it prints empty until a
    ''' value is assigned to it.
    ''' </summary>
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents txtFaltantes As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' InitializeComponent adds this crosstab to the detail section but gives it no data source,
    ''' row groups or column groups.
    ''' </summary>
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' InitializeComponent creates this and txtDeposito in the page header without a Value, so both
    ''' show blank until text is assigned.
    ''' </summary>
    Friend WithEvents txtSucursal As Telerik.Reporting.TextBox
    Friend WithEvents txtDeposito As Telerik.Reporting.TextBox

    ''' <summary>
    ''' These Integer ids start at 0 until assigned, so 0 cannot be told apart from an unset value.
    ''' </summary>
    Dim sucursal_id As Integer
    Dim deposito_id As Integer
    ''' <summary>
    ''' A Const is fixed at compile time and cannot be assigned at run time.
    ''' </summary>
    Private Const NombreBase As String = "rptAnalisisDeStock"
    ''' <summary>
    ''' This is a reference-type field, so it holds Nothing until assigned, and reading any of its
    ''' members before then throws NullReferenceException.
    ''' </summary>
    Dim fconf As formulario_configuracion
    ''' <summary>
    ''' Starts at 0 until assigned, so code that branches on this value sees 0 until then.
    ''' </summary>
    Dim formaCalculoStockFaltante As Integer

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.TextBox77 = New Telerik.Reporting.TextBox With {.Name = "TextBox77", .Value = "Análisis de Stock"}
        Me.txtSucursal = New Telerik.Reporting.TextBox With {.Name = "txtSucursal"}
        Me.txtDeposito = New Telerik.Reporting.TextBox With {.Name = "txtDeposito"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.Crosstab1 = New Telerik.Reporting.Crosstab With {.Name = "Crosstab1"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox77, Me.txtSucursal, Me.txtDeposito})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Crosstab1})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parStockMin", .Text = "Stock mínimo", .Type = Telerik.Reporting.ReportParameterType.Boolean, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parStockMax", .Text = "Stock máximo", .Type = Telerik.Reporting.ReportParameterType.Boolean, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parMostrarFaltantes", .Text = "Faltantes", .Type = Telerik.Reporting.ReportParameterType.Boolean, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parMostrarExcedentes", .Text = "Excedentes", .Type = Telerik.Reporting.ReportParameterType.Boolean, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parProveedor", .Text = "Proveedor", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = True, .Visible = True})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptAnalisisDeStock"
    End Sub

End Class
