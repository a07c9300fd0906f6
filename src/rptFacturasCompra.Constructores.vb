Imports Telerik.Reporting
Imports modEntities

Partial Public Class rptFacturasCompra
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Each list starts as an empty list rather than Nothing, so the report holds an empty
    ''' collection until one is filled.
    ''' </summary>
    Private lstF As New List(Of factura)
    Private lstP As New List(Of proceso)
    Private lstE As New List(Of entidad)
    Private lstFI As New List(Of factura_impuesto)
    Private lstFE As New List(Of factura_extra)

    ''' <summary>
    ''' This constructor leaves ClsVariablesSesion.Instancia as it was, so the report reads whatever
    ''' session was set before it was built.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Instancia is reached through the class name, so it is a shared member. Assigning it here
    ''' replaces the session for every reader in the process, not only for this report. A later
    ''' report built with another session overwrites it again.
    ''' </summary>
    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        MyBase.New()

        ' Call the InitializeComponent() method that
        ' is required to support the report designer.
        InitializeComponent()

        'Initialize ClsVariablesSesion
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub
End Class
