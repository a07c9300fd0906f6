Imports modEntities
Imports modFunciones
Partial Public Class rptPreVentasYProductosSinRefinanciacion
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Every control field is declared WithEvents, so handlers bound through Handles clauses move
    ''' with the field: assigning a different control detaches them from the old one and attaches
    ''' them to the new one. Changing a field to a plain declaration breaks any Handles clause that
    ''' names it.
    ''' </summary>
    Friend WithEvents DetailSection1 As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' Created with txtFecha as its only item; a page footer prints at the bottom of each page, so
    ''' txtFecha repeats on every page, unlike the items in the report header.
    ''' </summary>
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Holds the fixed heading "Reporte de Pre Ventas", set through its Value at construction. It
    ''' sits in ReportHeaderSection1 between the logo and txtFechas.
    ''' </summary>
    Friend WithEvents txtReporte As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Receives three items in this order: picLogoEmpresa, txtReporte and txtFechas. A report
    ''' header prints once, at the start of the report, so none of these repeat on later pages.
    ''' </summary>
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' Its only placement is PageFooterSection1, and InitializeComponent gives it a Name but no
    ''' Value, so it prints nothing unless a value is assigned to it.
    ''' </summary>
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    ''' <summary>
    ''' First item of the report header; only its Name is set at construction, so it shows no image
    ''' until one is given to it.
    ''' </summary>
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' First of three crosstabs added to DetailSection1, in the order Crosstab1, Crosstab2,
    ''' CrosstabProductos. The detail section holds no other items, so these crosstabs make up the
    ''' whole report body.
    ''' </summary>
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Second crosstab of the detail section; InitializeComponent defines no rows, columns or data
    ''' source for it.
    ''' </summary>
    Friend WithEvents Crosstab2 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Last crosstab of the detail section, created like the others with only a Name.
    ''' InitializeComponent also registers four visible report parameters: the multi-value integers
    ''' movil, parCategoria and parFormaPago, and the Boolean visualizaImportes, which defaults to
    ''' True.
    ''' </summary>
    Friend WithEvents CrosstabProductos As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This is a separate field from txtFecha and the two names differ by one letter, so edits must
    ''' use the intended one.
    ''' </summary>
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Private Sub InitializeComponent()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection With {.Name = "ReportHeaderSection1"}
        Me.DetailSection1 = New Telerik.Reporting.DetailSection With {.Name = "DetailSection1"}
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "PageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.txtReporte = New Telerik.Reporting.TextBox With {.Name = "txtReporte", .Value = "Reporte de Pre Ventas"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtFecha = New Telerik.Reporting.TextBox With {.Name = "txtFecha"}
        Me.Crosstab1 = New Telerik.Reporting.Crosstab With {.Name = "Crosstab1"}
        Me.Crosstab2 = New Telerik.Reporting.Crosstab With {.Name = "Crosstab2"}
        Me.CrosstabProductos = New Telerik.Reporting.Crosstab With {.Name = "CrosstabProductos"}
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.txtReporte, Me.txtFechas})
        Me.DetailSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Crosstab1, Me.Crosstab2, Me.CrosstabProductos})
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFecha})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "movil", .Text = "Móvil", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parCategoria", .Text = "Categoría", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parFormaPago", .Text = "Forma de Pago", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "visualizaImportes", .Text = "Visualiza Importes", .Type = Telerik.Reporting.ReportParameterType.Boolean, .Value = True, .Visible = True})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.DetailSection1, Me.PageFooterSection1})
        Me.Name = "rptPreVentasYProductosSinRefinanciacion"
    End Sub
End Class
