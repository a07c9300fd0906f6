Partial Class rptHojaComprobantes
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ClsVarSesion As modEntities.ClsVariablesSesion)
        InitializeComponent()
        modEntities.ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub
End Class
