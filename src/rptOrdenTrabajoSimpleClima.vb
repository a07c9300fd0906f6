' Builds a printable work order in which a left subreport always shows the order, and a right
' subreport with the equipment state is added only when a parameter asks for it. CargarDatos must
' run before rendering because it sets the shared order O and the parameter value. The
' ItemDataBinding handler then reads both to choose a landscape 29.7 cm layout with two columns or
' a portrait 21 cm one.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.WinControls.UI
Imports modFunciones.FuncUtiles
Partial Public Class rptOrdenTrabajoSimpleClima
    Inherits Telerik.Reporting.Report


    Private O As modEntities.orden

    Public Sub New(ByVal ClsVarSesion As modEntities.ClsVariablesSesion)
        InitializeComponent()
        ' Stored in the shared instance so the subreport built in CargarDatos can take it back
        ' from there.
        modEntities.ClsVariablesSesion.Instancia = ClsVarSesion

    End Sub
    Sub CargarDatos(Orden As modEntities.orden, Optional EstadoEquipo As Boolean = False)
        ' Must be set before AdecuarParametros, which reads O.
        O = Orden

        AdecuarParametros()
        Dim ClsPres As New subReporteOrdenTrabajoSimpleClima(modEntities.ClsVariablesSesion.Instancia)
        ClsPres.CargarDatos(O)
        srIzq.ReportSource = ClsPres

        ' Runs after AdecuarParametros, so the caller's flag replaces the default value chosen
        ' there, while the visibility chosen there stays.
        ReportParameters("parEstadoEquipo").Value = EstadoEquipo

    End Sub

    Private Sub AdecuarParametros()
        With ReportParameters("parEstadoEquipo")
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "valor"
            Dim Listado As New List(Of datoBooleano)
            Listado.Add(New datoBooleano(True, "Sí"))
            Listado.Add(New datoBooleano(False, "No"))
            .AvailableValues.DataSource = Listado
            'hay que dar posibilidad a imprimirlo aunque haya estado
            If O.vEquipoEstadoOrden IsNot Nothing Then
                .Visible = True
                .Value = True
            Else
                .Visible = False
                .Value = False
            End If
        End With
    End Sub

    Private Sub rptPresupuesto_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        If DirectCast(sender, Telerik.Reporting.Processing.Report).Parameters("parEstadoEquipo").Value AndAlso O.vEquipoEstado IsNot Nothing Then
            tbxSeparador.Visible = True

            PageSettings.Landscape = True

            ' Built here, at binding time, so it only exists when both the parameter and
            ' O.vEquipoEstado allow it.
            Dim ClsPres As New rptEstadoEquipo
            ClsPres.CargarDatos(O.vEquipoEstado)

            srDer.ReportSource = ClsPres
            srDer.Visible = True

            srDer.Location = New PointU(New Unit(16.7, UnitType.Cm), New Unit(0, UnitType.Cm))
            srIzq.Location = New PointU(New Unit(0.4, UnitType.Cm), New Unit(0, UnitType.Cm))

            Width = New Unit(29.7, UnitType.Cm)
        Else
            ' Undoes every setting the other branch changes, so a later render with the flag off
            ' returns to the portrait single-column layout.
            srDer.ReportSource = Nothing
            srDer.Visible = False
            tbxSeparador.Visible = False
            PageSettings.Landscape = False
            Width = New Unit(21, UnitType.Cm)
            srIzq.Location = New PointU(New Unit(2, UnitType.Cm), New Unit(0, UnitType.Cm))
        End If
    End Sub
End Class
