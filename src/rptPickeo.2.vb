' Telerik report whose session-taking constructor also publishes the given session to the shared
' ClsVariablesSesion.Instancia.
Imports modEntities

Partial Public Class rptPickeo
    Inherits Telerik.Reporting.Report

    Dim lstProdLote As New List(Of producto_lote)


    Public Sub New()

        ' Esta llamada es exigida por el diseñador.
        InitializeComponent()
    End Sub


    Public Sub New(variableSesion As modEntities.ClsVariablesSesion)
        InitializeComponent()
        ' Overwrites the shared instance, so later readers see this session.
        modEntities.ClsVariablesSesion.Instancia = variableSesion
    End Sub


End Class
