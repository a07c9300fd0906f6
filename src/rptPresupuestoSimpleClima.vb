Imports modEntities
Imports modFunciones.FuncUtiles

Public Class rptPresupuestoSimpleClima
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Holds the quote passed to CargarDatos. Both AdecuarParametros and the ItemDataBinding
    ''' handler read its EquipoEstadoPresupuesto.
    ''' </summary>
    Private Presup As presupuesto

    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Puts the given session object into the shared ClsVariablesSesion.Instancia, so any code that
    ''' reads Instancia while this report is built or rendered sees it.
    ''' </summary>
    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        InitializeComponent()
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    'Required by the Telerik Reporting Designer
    'Do not delete or move it
    Private Sub InitializeComponent()
        Dim FiltroParDatoUsuario1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.srIzq = New Telerik.Reporting.SubReport()
        Me.srDer = New Telerik.Reporting.SubReport()
        Me.tbxSeparador = New Telerik.Reporting.TextBox()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageSettings.ColumnCount = 1
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(2.8999998569488525!, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.srIzq, Me.srDer, Me.tbxSeparador})
        Me.detail.Name = "detail"
        '
        'srIzq
        '
        Me.srIzq.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.39999979734420776!, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(9.992122068069875E-05!, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.srIzq.Name = "srIzq"
        Me.srIzq.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(16.0!, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.8997998237609863!, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.srIzq.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'srDer
        '
        Me.srDer.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.69999885559082!, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666!, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.srDer.Name = "srDer"
        Me.srDer.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(12.600000381469727!, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.8997998237609863!, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'tbxSeparador
        '
        Me.tbxSeparador.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.tbxSeparador.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.567506790161133!, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666!, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxSeparador.Name = "tbxSeparador"
        Me.tbxSeparador.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.13229165971279144!, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.8997998237609863!, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.tbxSeparador.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.tbxSeparador.Value = "TextBox1"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(0.800000011920929!, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0.800000011920929!, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(0.4000000059604645!, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0.800000011920929!, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'rptPresupuesto
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.PageHeaderSection1, Me.PageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.PageNumberingStyle = Telerik.Reporting.PageNumberingStyle.ResetNumberingAndCount
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(0.0!, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0.0!, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(0.0!, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(0.0!, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        FiltroParDatoUsuario1.AllowBlank = False
        FiltroParDatoUsuario1.AutoRefresh = True
        FiltroParDatoUsuario1.Name = "parEquipoEstado"
        FiltroParDatoUsuario1.Text = "Estado del Equipo"
        FiltroParDatoUsuario1.Type = Telerik.Reporting.ReportParameterType.[Boolean]
        Me.ReportParameters.Add(FiltroParDatoUsuario1)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(29.700000762939453!, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.Name = "rptPresupuestoSimpleClima"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' srIzq shows the quote. srDer and tbxSeparador only appear when the unit-state panel is
    ''' shown.
    ''' </summary>
    Friend WithEvents srIzq As Telerik.Reporting.SubReport
    Friend WithEvents srDer As Telerik.Reporting.SubReport
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents tbxSeparador As Telerik.Reporting.TextBox

    ''' <summary>
    ''' MostrarImportes goes only to the left subreport. The unit-state panel does not depend on it.
    ''' </summary>
    Public Sub CargarDatos(Presupuesto As presupuesto, Optional MostrarImportes As Boolean = False)
        ' Set before AdecuarParametros, which reads it; ItemDataBinding reads it too, so this must
        ' run before rendering.
        Presup = Presupuesto

        AdecuarParametros()

        ' The left subreport is built once here. The right one is built in ItemDataBinding,
        ' because it depends on the parameter value at render time.
        Dim rep As New subReportePresupuestoSimpleClima
        rep.CargarDatos(Presup, MostrarImportes)
        Me.srIzq.ReportSource = rep
    End Sub

    Private Sub AdecuarParametros()
        ' "parEquipoEstado" is the Boolean parameter declared in InitializeComponent, with
        ' AllowBlank off and AutoRefresh on.
        With DirectCast(Me.ReportParameters("parEquipoEstado"), Telerik.Reporting.ReportParameter)
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "valor"

            ' The offered list pairs True with "Sí" and False with "No", bound through the id and
            ' valor members set above.
            Dim col As New List(Of datoBooleano)
            col.Add(New datoBooleano(True, "Sí"))
            col.Add(New datoBooleano(False, "No"))
            .AvailableValues.DataSource = col

            ' A presupuesto_id above zero means a unit state was recorded; only then is the choice
            ' offered and defaulted on.
            If Presup.EquipoEstadoPresupuesto.presupuesto_id > 0 Then
                .Visible = True
                .Value = True
            Else
                .Visible = False
                .Value = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' The value comes from the processing report passed as sender, so the user's current choice is
    ''' used rather than the value set in AdecuarParametros.
    ''' </summary>
    Private Sub rptPresupuesto_ItemDataBinding(sender As Object, e As System.EventArgs) Handles Me.ItemDataBinding
        ' The parameter alone is not enough: without a recorded unit state the right panel is
        ' never shown, whatever the parameter holds.
        If DirectCast(sender, Telerik.Reporting.Processing.Report).Parameters("parEquipoEstado").Value AndAlso Presup.EquipoEstadoPresupuesto.presupuesto_id > 0 Then
            ' A new state subreport is made on each binding from Equipo_estado, so a re-render
            ' never reuses an older one.
            Dim rep As New rptEstadoEquipo
            rep.CargarDatos(Presup.EquipoEstadoPresupuesto.Equipo_estado)
            Me.srDer.ReportSource = rep
            Me.srDer.Visible = True
            Me.tbxSeparador.Visible = True
            Me.PageSettings.Landscape = True
            ' Landscape layout on the 29.7 cm page: quote 0.4 to 16.4 cm, separator near 16.57 cm,
            ' state panel 16.7 to 29.3 cm.
            Me.srIzq.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.4, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.Width = New Telerik.Reporting.Drawing.Unit(29.7, Telerik.Reporting.Drawing.UnitType.Cm)

        Else
            ' Every property set by the other branch is reset here, because AutoRefresh renders
            ' again when the user toggles the parameter.
            Me.srDer.ReportSource = Nothing
            Me.srDer.Visible = False
            Me.tbxSeparador.Visible = False
            ' Portrait is restored here so the layout follows the parameter each time it is
            ' toggled.
            Me.PageSettings.Landscape = False
            Me.Width = New Telerik.Reporting.Drawing.Unit(21, Telerik.Reporting.Drawing.UnitType.Cm)
            ' Portrait A4 is 21 cm wide with zero margins, so the 16 cm quote placed at 2 cm ends
            ' at 18 cm.
            Me.srIzq.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0, Telerik.Reporting.Drawing.UnitType.Cm))
        End If

    End Sub
End Class
