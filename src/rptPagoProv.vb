' Builds a report that shows one payment order twice, filling two subreports from separate
' rptOrdenPagoProv instances loaded with the same data.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptPagoProv
    Inherits Telerik.Reporting.Report
    Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ClsVarSes As modEntities.ClsVariablesSesion)
        InitializeComponent()
        modEntities.ClsVariablesSesion.Instancia = ClsVarSes
    End Sub

    Public Sub CargarDatos(Orden_Pago As modEntities.orden_pago)
        Dim rpt1 As New rptOrdenPagoProv
        rpt1.CargarDatos(Orden_Pago)
        Me.srpPagos1.ReportSource = rpt1

        Dim rpt2 As New rptOrdenPagoProv
        ' The "Copia" suffix gives the second instance a name distinct from the first.
        rpt2.Name = rpt2.Name & "Copia"
        rpt2.CargarDatos(Orden_Pago)
        Me.srpPagos2.ReportSource = rpt2
    End Sub

End Class
