Imports modEntities

Partial Class rptReciboDetallado
    Inherits Telerik.Reporting.Report

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub


    Public Sub New(ByVal ClsVarSes As ClsVariablesSesion)
        MyBase.New()
        ClsVariablesSesion.Instancia = ClsVarSes
        Me.InitializeComponent()
    End Sub

End Class
