Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Windows.Forms

Imports Newtonsoft.Json
Imports MySql.Data.MySqlClient

Partial Public Class rptMorososDistribuidoraBelvitix
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Every control below is declared Friend WithEvents, so code in the same assembly can reach
    ''' it, and handlers in any part of this partial class can attach with a Handles clause. The
    ''' detail section repeats once for each record in the bound data.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' Telerik renders the page footer at the bottom of every page, so content placed here repeats
    ''' per page rather than per record or group.
    ''' </summary>
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Two group headers and two group footers are declared. In Telerik each header and footer pair
    ''' belongs to one report group, so these provide two grouping levels, the same number of levels
    ''' as the two-part keys in PIVOTS_POR_AGRUPACION.
    ''' </summary>
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' A group footer prints after the last record of its group, so aggregates placed in it are
    ''' computed over that group's rows only.
    ''' </summary>
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents txtBloque As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents txtPivot1Fila As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents txtPivotFila2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The report header prints once at the start of the report, not on every page like the page
    ''' footer.
    ''' </summary>
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents txtTituloPivot1 As Telerik.Reporting.TextBox
    Friend WithEvents txtPivot1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents txtTituloPivot2 As Telerik.Reporting.TextBox
    Friend WithEvents txtPivot2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Maps each two-level grouping, keyed as "first|second", to the two pivot columns shown for
    ''' it. No pivot repeats a field already used as a grouping level. When the two levels use two
    ''' different fields, only the third field is left, so the second entry is an empty string. A
    ''' new grouping option needs a row for every pairing with the existing ones, because a pairing
    ''' without a row has no pivots defined.
    ''' </summary>
    Private Shared ReadOnly PIVOTS_POR_AGRUPACION As New Dictionary(Of String, String()) From {
        {"idVendedor|idVendedor", {"localidad", "convenio"}},
        {"idVendedor|idLocalidad", {"convenio", ""}},
        {"idVendedor|idConvenio", {"localidad", ""}},
        {"idVendedor|idNinguna", {"convenio", "localidad"}},
        {"idLocalidad|idVendedor", {"convenio", ""}},
        {"idLocalidad|idConvenio", {"vendedor", ""}},
        {"idLocalidad|idLocalidad", {"vendedor", "convenio"}},
        {"idLocalidad|idNinguna", {"convenio", "vendedor"}},
        {"idConvenio|idVendedor", {"localidad", ""}},
        {"idConvenio|idLocalidad", {"vendedor", ""}},
        {"idConvenio|idConvenio", {"localidad", "vendedor"}},
        {"idConvenio|idNinguna", {"vendedor", "localidad"}},
        {"idNinguna|idVendedor", {"localidad", "convenio"}},
        {"idNinguna|idLocalidad", {"vendedor", "convenio"}},
        {"idNinguna|idConvenio", {"localidad", "vendedor"}},
        {"idNinguna|idNinguna", {"vendedor", "localidad"}}}

    Private Const PASOS As Integer = 4

    ''' <summary>
    ''' Rows read per batch.
    ''' </summary>
    Private Const TAMANIO_LOTE As Integer = 2000

    ''' <summary>
    ''' Rows per page block. One full block takes five batches of 2000. For example, 25,000 rows
    ''' give blocks of 10,000, 10,000 and 5,000.
    ''' </summary>
    Private Const FILAS_POR_BLOQUE As Integer = 10000

    ''' <summary>
    ''' Marks a group whose rows continue in another block.
    ''' </summary>
    Private Const TEXTO_GRUPO_PARCIAL As String = "  (parcial: el resto esta en otro bloque)"

End Class
