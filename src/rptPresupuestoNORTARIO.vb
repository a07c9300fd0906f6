' Builds a Telerik quote report with the quote on a left subreport and, optionally, a
' vehicle-state report on a right subreport. CargarDatos stores the quote, names the output PDF,
' prepares the yes/no parameter, loads the left subreport with the chosen VAT mode, then sets the
' parameter from the caller. At data binding, the handler reads that parameter and chooses between
' a landscape two-panel layout and a portrait single-panel layout. CargarDatos must run before
' binding, because the later steps read the stored quote.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones



Partial Public Class rptPresupuestoNORTARIO
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Quote shared by all three handlers; only CargarDatos assigns it.
    ''' </summary>
    Dim Presup As modEntities.presupuesto

#Region " CONSTRUCTOR "
    Public Sub New()
        MyBase.New()
        InitializeComponent()


    End Sub
    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        MyBase.New()
        InitializeComponent()

        ' Replaces the shared session instance, so this affects all code that reads
        ' ClsVariablesSesion.Instancia.
        ClsVariablesSesion.Instancia = ClsVarSesion

    End Sub
#End Region

#Region " HANDLERS "

    Public Sub CargarDatos(Presupuesto As presupuesto _
                           , Optional vueltaAuto As Boolean = False _
                           , Optional tipoReporte As String = "IVA INCLUIDO")

        ' Must be assigned before AdecuarParametros, which reads the quote's vehicle state.
        Presup = Presupuesto
        ' Commas in the client name become dots, so a name "A, B" on quote 15 gives "PRES 15 A.
        ' B.pdf".
        Me.Name = $"PRES {Presupuesto.nro_presupuesto} {CType(Presupuesto.Cliente, entidad).v_fullName.Replace(",", ".")}.pdf"

        'Cargo reporte izquierdo
        AdecuarParametros()

        Dim rIzq As New subReportePresupuestoNORTARIO()
        With rIzq
            Select Case tipoReporte
                Case "IVA DISCRIMINADO"
                    .CargarDatos(Presup, subReportePresupuestoNORTARIO.TIPO_IVA.DISCRIMINADO)
                Case "IVA INCLUIDO"
                    .CargarDatos(Presup, subReportePresupuestoNORTARIO.TIPO_IVA.INCLUIDO)
                Case "SIN IVA"
                    .CargarDatos(Presup, subReportePresupuestoNORTARIO.TIPO_IVA.SIN)
                ' Any unrecognized text falls back to VAT included, the same as the default.
                Case Else
                    .CargarDatos(Presup, subReportePresupuestoNORTARIO.TIPO_IVA.INCLUIDO)
            End Select
        End With
        srIzq.ReportSource = rIzq

        'Cargo reporte derecho
        ReportParameters("parVueltaAuto").Value = vueltaAuto
    End Sub

    ''' <summary>
    ''' Shows the parameter and defaults it to True only when a vehicle-state record is linked
    ''' (presupuesto_id &gt; 0). Otherwise it hides the parameter as False. CargarDatos then
    ''' overwrites the value with vueltaAuto.
    ''' </summary>
    Private Sub AdecuarParametros()

        With ReportParameters("parVueltaAuto")
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "valor"
            Dim lista As New List(Of FuncUtiles.datoBooleano)
            lista.Add(New FuncUtiles.datoBooleano(True, "Sí"))
            lista.Add(New FuncUtiles.datoBooleano(False, "No"))
            .AvailableValues.DataSource = lista

            If Presup.VehiculoEstadoPresupuesto.presupuesto_id > 0 Then
                .Visible = True
                .Value = True
            Else
                .Visible = False
                .Value = False
            End If
        End With
    End Sub

    Private Sub rptPresupuesto_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding

        ' Both conditions are needed, so a quote with no linked vehicle state stays portrait even
        ' if the parameter is True.
        If CType(DirectCast(sender, Telerik.Reporting.Processing.Report).Parameters("parVueltaAuto").Value, Boolean) AndAlso Presup.VehiculoEstadoPresupuesto.presupuesto_id > 0 Then
            Dim rDer As New rptVueltaAuto()
            rDer.CargarDatos(Presup.VehiculoEstadoPresupuesto.Vehiculo_estado)
            srDer.ReportSource = rDer

            srDer.Visible = True
            tbxSeparador.Visible = True

            ' A landscape A4 page is 29.7 cm wide, and the left subreport moves to 0.4 cm to leave
            ' room for the right panel.
            Me.PageSettings.Landscape = True
            srIzq.Location = New PointU(New Unit(0.4, UnitType.Cm), New Unit(0, UnitType.Cm))
            Me.Width = New Unit(29.7, UnitType.Cm)

        Else
            ' Clears the source so a right report from an earlier binding is not shown again.
            srDer.ReportSource = Nothing
            srDer.Visible = False
            tbxSeparador.Visible = False

            ' Portrait A4 is 21 cm wide, with the single subreport indented 2 cm.
            Me.PageSettings.Landscape = False
            Me.Width = New Unit(21, UnitType.Cm)
            srIzq.Location = New PointU(New Unit(2, UnitType.Cm), New Unit(0, UnitType.Cm))

        End If

    End Sub

#End Region

End Class
