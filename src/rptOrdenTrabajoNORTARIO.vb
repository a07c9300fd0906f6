' Builds a work order report whose left subreport always shows the order. A right vehicle-state
' subreport is added in landscape when the order's vehicle state id is positive and parVueltaAuto
' is true. CargarDatos must run before rendering: it stores the order, fills the Yes/No parameter
' and loads the left subreport. At data binding, the parameter and stored order choose a 29.7 cm
' two-subreport layout or a 21 cm single-subreport layout.
Imports modEntities
Imports modFunciones

Partial Public Class rptOrdenTrabajoNORTARIO
    Private O As orden
    Public Sub New(ByVal ClsVarSesion As ClsVariablesSesion)
        Me.InitializeComponent()
        ' Publishes the given session in the shared instance that CargarDatos passes to the left
        ' subreport.
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub
    Public Sub CargarDatos(Orden As orden, Optional vueltaAuto As Boolean = False)
        O = Orden
        ' AdecuarParametros reads O, so the order must be assigned first.
        AdecuarParametros()

        Dim srI As New subReporteOrdenTrabajoNORTARIO(ClsVariablesSesion.Instancia)
        srI.CargarDatos(O)
        srIzq.ReportSource = srI

        ' Replaces the default set in AdecuarParametros, so False hides the right side even when a
        ' vehicle state exists.
        Me.ReportParameters("parVueltaAuto").Value = vueltaAuto
    End Sub
    Private Sub AdecuarParametros()
        Dim parVueltaAuto = Me.ReportParameters("parVueltaAuto")

        parVueltaAuto.AvailableValues.ValueMember = "id"
        parVueltaAuto.AvailableValues.DisplayMember = "valor"

        Dim listaBool As New List(Of FuncUtiles.datoBooleano)
        listaBool.Add(New FuncUtiles.datoBooleano(True, "Sí"))
        listaBool.Add(New FuncUtiles.datoBooleano(False, "No"))

        parVueltaAuto.AvailableValues.DataSource = listaBool

        ' The parameter is visible and defaults to Yes only for a positive vehicle state id.
        If O.vVehiculoEstado.id > 0 Then
            parVueltaAuto.Visible = True
            parVueltaAuto.Value = True
        Else
            parVueltaAuto.Visible = False
            parVueltaAuto.Value = False
        End If
    End Sub
    Private Sub rptPresupuesto_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        ' The parameter is read from the processing report passed as sender, and the id is checked
        ' again, so True alone cannot add the right side.
        If CBool(DirectCast(sender, Telerik.Reporting.Processing.Report).Parameters("parVueltaAuto").Value) AndAlso O.vVehiculoEstado.id > 0 Then
            tbxSeparador.Visible = True

            PageSettings.Landscape = True

            Dim srD As New rptVueltaAuto
            srD.CargarDatos(O.vVehiculoEstado)
            srDer.ReportSource = srD
            srDer.Visible = True

            ' 16.7 cm plus the 0.4 cm left offset spreads both subreports across the 29.7 cm
            ' landscape width.
            srDer.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.7), Telerik.Reporting.Drawing.Unit.Cm(0))
            srIzq.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4), Telerik.Reporting.Drawing.Unit.Cm(0))

            Me.Width = Telerik.Reporting.Drawing.Unit.Cm(29.7)
        Else
            ' Portrait fallback clears the right subreport and moves the left one to 2 cm on a 21
            ' cm width.
            srDer.ReportSource = Nothing
            srDer.Visible = False
            tbxSeparador.Visible = False

            PageSettings.Landscape = False

            Me.Width = Telerik.Reporting.Drawing.Unit.Cm(21)
            srIzq.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2), Telerik.Reporting.Drawing.Unit.Cm(0))
        End If
    End Sub


End Class
