Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities.ClsVariablesSesion

Partial Public Class rptMorososDistribuidoraBelvitix
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' These are the rows of the report. The list starts empty for each new instance, so one report
    ''' never sees another report's rows.
    ''' </summary>
    Private lstFilas As New List(Of FilaReporte)
    ''' <summary>
    ''' This is the first grouping level. Its groups are built at run time instead of being fixed in
    ''' the designer.
    ''' </summary>
    Private lstAgrupacion1 As New List(Of Orden) 'Lista para almacena los grupos dinamicamente
    ''' <summary>
    ''' This is the second grouping level, kept separate from the first so each level has its own
    ''' group list.
    ''' </summary>
    Private lstAgrupacion2 As New List(Of Orden) 'Lista para alamcenar los grupos dinamicamente
    ''' <summary>
    ''' The progress window, bar and label are created with each report instance, because field
    ''' initializers run before the constructor body.
    ''' </summary>
    Private Frm As New System.Windows.Forms.Form
    Private Pro As New System.Windows.Forms.ProgressBar
    Private lbl As New System.Windows.Forms.Label

    ''' <summary>
    ''' A session is required to build the report, since this part declares no parameterless
    ''' constructor.
    ''' </summary>
    Public Sub New(varSesion As ClsVariablesSesion)
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' This runs after InitializeComponent, so any designer code that reads Instancia sees the
        ' value held before this call, not varSesion.
        Instancia = varSesion
        'Agregar cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
End Class
