Partial Public Class rptVentasPorRubros

    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Private mostrarProp As Boolean

    Public Sub New()
        InitializeComponent()
        lstPS = New List(Of modEntities.producto_stk)
        clsPP = New ClsPropiedadProducto
    End Sub

    ''' <summary>The header, the crosstab of sales by category, and the parameters CrearParametros fills.</summary>
    Private Sub InitializeComponent()
        Dim pageHeaderSection1 As New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Dim detail As New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Dim pageFooterSection1 As New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtPropiedades = New Telerik.Reporting.TextBox With {.Name = "txtPropiedades"}
        Me.ctbVentasRub = New Telerik.Reporting.Crosstab With {.Name = "ctbVentasRub"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.txtFechas, Me.txtPropiedades})
        detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbVentasRub})
        pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion})
        For Each Nombre In {"parSucursales", "parProveedor", "parMarca"}
            Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = Nombre, .Text = Nombre.Substring(3), .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = True, .Visible = True})
        Next
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parMostrar", .Text = "Mostrar", .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parOrden", .Text = "Ordenar", .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parImpuesto", .Text = "Con impuestos", .Type = Telerik.Reporting.ReportParameterType.Boolean, .Visible = True})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {pageHeaderSection1, detail, pageFooterSection1})
        Me.Name = "rptVentasPorRubros"
    End Sub

End Class
