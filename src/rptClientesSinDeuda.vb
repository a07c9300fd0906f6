' Declares the field side of a Telerik report class: the section and control references its layout
' uses, plus constants and a lookup table for the rest of the partial class. The sections form a
' report header, a page header and footer, two group header and footer pairs, and a detail band.
' The lookup table maps a pair of grouping choices to the pivot dimensions those groupings leave
' over.
Imports modEntities
Imports modFunciones
Imports modEstilos

Partial Public Class rptClientesSinDeuda
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents on each control lets handler methods in any part of this partial class subscribe
    ''' with Handles clauses. The two group header and footer pairs give two grouping levels around
    ''' the detail band.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents reportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtBloque As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents txtPivot1Fila As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents txtPivotFila2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The two pivot titles line up with the two name slots of each entry in the pivot table below.
    ''' </summary>
    Friend WithEvents txtTituloPivot1 As Telerik.Reporting.TextBox
    Friend WithEvents txtTituloPivot2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents txtPivot1 As Telerik.Reporting.TextBox
    Friend WithEvents txtPivot2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox

    Private Const PASOS As Integer = 4
    Private Const TAMANIO_LOTE As Integer = 2000
    ''' <summary>
    ''' A block of 10000 rows is exactly five batches of 2000, so when both are counted from zero, a
    ''' block boundary always falls on a batch boundary.
    ''' </summary>
    Private Const FILAS_POR_BLOQUE As Integer = 10000
    ''' <summary>
    ''' The text says a group is partial and its rest is in another block. The two leading spaces
    ''' separate it from any text it is appended to.
    ''' </summary>
    Private Const TEXTO_GRUPO_PARCIAL As String = "  (parcial: el resto esta en otro bloque)"

    ''' <summary>
    ''' Each key is the first grouping id, a pipe, then the second. All 16 pairs of idVendedor,
    ''' idLocalidad, idConvenio and idNinguna are listed. Each value holds two pivot dimensions that
    ''' never appear in its key. For idVendedor|idLocalidad only convenio is left, so the second
    ''' slot is an empty string. A repeated grouping or idNinguna leaves two names, as in
    ''' idVendedor|idVendedor giving localidad and convenio. Keys compare ordinally and
    ''' case-sensitively, and an unlisted key makes the indexer throw KeyNotFoundException. Shared
    ''' means every report instance reads this one table.
    ''' </summary>
    Private Shared ReadOnly PIVOTS_POR_AGRUPACION As New Dictionary(Of String, String()) From {
        {"idVendedor|idVendedor",    {"localidad", "convenio"}},
        {"idVendedor|idLocalidad",   {"convenio", ""}},
        {"idVendedor|idConvenio",    {"localidad", ""}},
        {"idVendedor|idNinguna",     {"convenio", "localidad"}},
        {"idLocalidad|idVendedor",   {"convenio", ""}},
        {"idLocalidad|idConvenio",   {"vendedor", ""}},
        {"idLocalidad|idLocalidad",  {"vendedor", "convenio"}},
        {"idLocalidad|idNinguna",    {"convenio", "vendedor"}},
        {"idConvenio|idVendedor",    {"localidad", ""}},
        {"idConvenio|idLocalidad",   {"vendedor", ""}},
        {"idConvenio|idConvenio",    {"localidad", "vendedor"}},
        {"idConvenio|idNinguna",     {"vendedor", "localidad"}},
        {"idNinguna|idVendedor",     {"localidad", "convenio"}},
        {"idNinguna|idLocalidad",    {"vendedor", "convenio"}},
        {"idNinguna|idConvenio",     {"localidad", "vendedor"}},
        {"idNinguna|idNinguna",      {"vendedor", "localidad"}}
    }

End Class
