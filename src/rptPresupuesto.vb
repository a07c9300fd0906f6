' Lays out a budget report in the Telerik report engine, filled through its left subreport.
' CargarDatos stores the budget and chooses which subreport class fills srIzq. The data-binding
' handler then fixes the page to a single-column portrait layout.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modFunciones
Imports modEntities

Partial Public Class rptPresupuesto
    Inherits Telerik.Reporting.Report

    Private Presup As presupuesto

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        InitializeComponent()
        ' Assigns the shared ClsVariablesSesion.Instancia, so later code that reads it sees this
        ' session.
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    Public Sub CargarDatos(Presupuesto As presupuesto, Optional brivilix As Boolean = False)
        Presup = Presupuesto
        AdecuarParametros()
        ' The default, False, uses subReportePresupuesto; True uses the Brivilix variant. Both
        ' receive the same stored budget.
        If brivilix = False Then
            Dim srPresup As New subReportePresupuesto
            srPresup.CargarDatos(Presup)
            srIzq.ReportSource = srPresup
        Else
            Dim srPresup As New subReportePresupuestoBrivilix
            srPresup.CargarDatos(Presup)
            srIzq.ReportSource = srPresup
        End If
    End Sub

    Private Sub AdecuarParametros()
    End Sub

    ''' <summary>
    ''' Runs at each binding and overrides the designer layout: the right subreport and separator
    ''' are hidden, the page is 21 cm wide, and srIzq sits 1 cm from the left.
    ''' </summary>
    Private Sub rptPresupuesto_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        srDer.ReportSource = Nothing
        srDer.Visible = False
        tbxSeparador.Visible = False
        Me.PageSettings.Landscape = False
        Me.Width = New Unit(21, UnitType.Cm)
        srIzq.Location = New PointU(New Unit(1, UnitType.Cm), New Unit(0, UnitType.Cm))
    End Sub

End Class
