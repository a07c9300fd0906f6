' Declares the fields of a Telerik report class: its detail, page footer and report header
' sections, many text boxes, a picture box, an object data source and a crosstab, all as Friend
' WithEvents, plus two private fields. Friend makes each control reachable from any code in the
' same assembly. WithEvents lets methods of this class handle the controls' events through Handles
' clauses.
Imports modEntities
Imports modFunciones
Imports modRecursos
Imports MySql.Data.MySqlClient
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rptListadoRecibos
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' A WithEvents field is Nothing until it is assigned, and any Handles clause tied to it is
    ''' moved to each new object assigned to it, so replacing a control keeps its handlers attached.
    ''' </summary>
    Friend WithEvents DetailSection1 As Telerik.Reporting.DetailSection
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtReporte As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    ''' <summary>
    ''' An ObjectDataSource supplies report data from an object's members instead of from a direct
    ''' database query.
    ''' </summary>
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    ''' <summary>
    ''' A Telerik Crosstab lays out its data in row and column groups with totals, so its cells
    ''' change size with the data.
    ''' </summary>
    Friend WithEvents ctbRecibos As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox

    '-- VARIABLES GLOBALES 

    '--FACTURAS
    '--ENTIDADES (EMPRESAS)
    '--CLIENTES O PROVEEDORES
    '--COBROS/PAGOS
    '--RECIBOS

    Private frmBP As Form
    ''' <summary>
    ''' This Boolean field holds False, its default value, until code in the class sets it.
    ''' </summary>
    Private mostrarDetalles As Boolean

End Class
