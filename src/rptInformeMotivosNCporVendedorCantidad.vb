Imports modEntities

Partial Public Class rptInformeMotivosNCporVendedorCantidad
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

    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox

    Friend WithEvents ctCantidades As Telerik.Reporting.Crosstab

    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox

    Friend WithEvents txtAEntregar As Telerik.Reporting.TextBox

    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox

    Friend WithEvents txtEntregado As Telerik.Reporting.TextBox

    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox

    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection

    ''' <summary>
    ''' This crosstab sits in the report footer, so it renders once after all detail rows.
    ''' </summary>
    Friend WithEvents ctPromedios As Telerik.Reporting.Crosstab

    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox

    Dim Cls As ClsParametroOrdenamiento

    ''' <summary>
    ''' Both fields are Date; until set they hold Date's default value, not an empty range.
    ''' </summary>
    Dim _Desde, _Hasta As Date
    ''' <summary>
    ''' These lists are Shared, so one copy serves every instance of this report, and whatever one
    ''' run stores stays visible to the next run and to any report built at the same time unless it
    ''' is replaced or cleared.
    ''' </summary>
    Public Shared lstDevoluciones As New List(Of devolucion)
    Public Shared lstF As New List(Of factura)
    Public Shared lstHRC As New List(Of hoja_ruta_comprobante)
    Public Shared lstHR As New List(Of hoja_ruta)
    ''' <summary>
    ''' Unlike the other lists this one has no New, so it stays Nothing until something assigns it;
    ''' reading it before that throws.
    ''' </summary>
    Public Shared lstClienteSucursal As List(Of cliente_sucursal)
    Public Shared lstCZ As New List(Of chofer_zona)

End Class
