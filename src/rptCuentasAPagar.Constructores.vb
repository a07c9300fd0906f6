' Holds the report's working lists, all created empty for each new report, plus a ClsReglas
' object; both constructors build the designer layout, and the second also hands the given session
' to ClsVariablesSesion.
Imports modEntities

Partial Public Class rptCuentasAPagar
    Inherits Telerik.Reporting.Report

#Region " Atributos "

    Dim lst As New List(Of libro_diario)
    Dim lstTodos As New List(Of libro_diario)
    Dim lstEntidadTodas As New List(Of entidad)
    Dim lstEntidadValidas As New List(Of entidad)
    Dim lstOP As New List(Of orden_pago)
    Dim lstOPOrig As New List(Of orden_pago)
    Dim lstPP As New List(Of pago_prov)
    Dim lstOPR As New List(Of orden_pago_retencion)
    Dim lstPPP As New List(Of pago_prov_proceso)
    Dim lstAnt As New List(Of libro_diario)
    Dim lstAntTodos As New List(Of libro_diario)

    Dim CatRestrict As New List(Of proveedor_categoria)

    Dim ClsRegl As New ClsReglas

#End Region

#Region " Constructores "

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub
    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)

        ' This call is required by the designer.
        InitializeComponent()

        ' Instancia is set through the class itself, so this session is what every later reader of
        ' ClsVariablesSesion.Instancia gets.
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

#End Region

End Class
