' Declares the text boxes of a Telerik report and a shorter CargarDatos overload that turns a text
' filter for conciliados into a nullable Boolean before loading data. A caller builds the report,
' whose constructor runs InitializeComponent, then calls CargarDatos with a date range and
' options. That overload does no work of its own: it maps conciliados, fills the last two
' arguments, and forwards everything to the eight-argument CargarDatos of the same class.
Imports modEntities
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptResumenComprobantesCross
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Each text box is Friend WithEvents, so code in the same assembly can reach it and methods
    ''' with a Handles clause can bind to its events. The numbers in the names are not in sequence,
    ''' so find a box by its name rather than by its place in this list.
    ''' </summary>
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox105 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox106 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox107 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox108 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox116 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox117 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox118 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox119 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox120 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox100 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox101 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox109 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox110 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox112 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox113 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox114 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox115 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox121 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox122 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox128 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox129 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox130 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox131 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox132 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox123 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox124 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox125 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox126 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox127 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox136 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox137 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox138 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox139 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox140 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox133 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox134 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox135 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox145 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox141 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox142 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox143 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox144 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Running InitializeComponent in the constructor means the designer setup is done before any
    ''' caller can reach CargarDatos on the new instance.
    ''' </summary>
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' The inner If uses New Boolean? as its third operand so the whole expression is typed
    ''' Boolean?. With a bare Nothing there it would be typed Boolean, and "AMBOS" would turn into
    ''' False instead of no filter. The test is VB string equality, so under the default binary
    ''' comparison "si" maps to Nothing. A Nothing conciliados equals neither "SI" nor "NO" and also
    ''' maps to Nothing. Example: CargarDatos(d1, d2, True, "NO") forwards d1, d2, True, False,
    ''' Nothing, Nothing, False, 0.
    ''' </summary>
    Public Sub CargarDatos(desde As Date, hasta As Date, mostrarCostosRemitos As Boolean, Optional conciliados As String = "AMBOS", Optional regReal As Boolean? = Nothing, Optional SucursalSeleccionada As sucursal = Nothing)
        ' The last two arguments are always False and 0 through this overload. Callers that need
        ' other values must call the full overload directly. Arguments are passed by position, so
        ' a reordering of the full overload's parameters must be matched here. conciliados "SI" is
        ' True, "NO" False, any other value such as "AMBOS" Nothing.
        CargarDatos(desde, hasta, mostrarCostosRemitos, If(conciliados = "SI", True, If(conciliados = "NO", False, New Boolean?)), regReal, SucursalSeleccionada, False, 0)
    End Sub
End Class
