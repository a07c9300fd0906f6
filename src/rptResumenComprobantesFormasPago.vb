Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Data
Imports modEntities

Partial Public Class rptResumenComprobantesFormasPago
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Declared WithEvents so that event handlers can attach to these text boxes through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Like TextBox86 above, each field here holds only a reference that stays Nothing until
    ''' something assigns it, so code reading a property such as Value through one of these names
    ''' must run after that assignment or it throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox105 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox106 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox107 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox116 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox117 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox118 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox119 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Because the fields are Friend, any code in the same assembly can read them or assign a
    ''' different TextBox. With WithEvents, the compiler routes that assignment through a property
    ''' that unhooks the Handles-based handlers in this class from the old object and hooks them to
    ''' the new one. Assigning Nothing leaves those handlers attached to no object.
    ''' </summary>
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
    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox114 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox115 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox121 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox128 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox129 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox130 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox131 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A Handles clause names the field itself, for example TextBox48.ItemDataBound, so renaming or
    ''' deleting one of these declarations stops any such handler from compiling until the clause is
    ''' changed to match.
    ''' </summary>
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
    Friend WithEvents TextBox133 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox134 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox135 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox145 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox141 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox142 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox143 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox144 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The numbers in these names do not follow the order of the list. The order of declarations
    ''' has no effect on its own, since the fields have no initializers, and a box's place on the
    ''' page comes from the item's own position settings, not from where its field sits here.
    ''' </summary>
    Friend WithEvents TextBox200 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox201 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox202 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox203 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox204 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox205 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox206 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox207 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox208 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox209 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox210 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox211 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox212 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A field alone puts nothing on the page: the TextBox it refers to renders only once it
    ''' belongs to the Items collection of a section of this report.
    ''' </summary>
    Friend WithEvents TextBox213 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Builds the report layout. Call CargarDatos on the new instance to load the figures for a
    ''' date range.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Shorter overload for callers that only choose the date range, delivery-note costs,
    ''' reconciliation, real-record filter and branch. It always passes False and 0 for the two
    ''' remaining settings of the full CargarDatos.
    ''' </summary>
    Public Sub CargarDatos(desde As Date, hasta As Date, mostrarCostosRemitos As Boolean, Optional conciliados As String = "AMBOS", Optional regReal As Boolean? = Nothing, Optional ByVal SucursalSeleccionada As sucursal = Nothing)
        ' The date range, the cost flag, the real-record filter and the branch pass through
        ' unchanged. Only conciliados is converted: "SI" to True, "NO" to False, any other value
        ' such as "AMBOS" to Nothing.
        CargarDatos(desde, hasta, mostrarCostosRemitos, If(conciliados = "SI", True, If(conciliados = "NO", False, New Boolean?)), regReal, SucursalSeleccionada, False, 0)
    End Sub

End Class
