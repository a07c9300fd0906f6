Imports modEntities

''' <summary>
''' Lays out a legal portrait page with two 19 cm wide subreport slots, one above the other, and
''' fills both with separate report instances built from one currency operation. The constructor
''' only builds the layout. CargarDatos must run before rendering, or both slots have no source.
''' </summary>
Public Class rptPreimpresoOpMonZenriLin
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Detail is 34.4 cm tall, holding two 17.2 cm copies stacked, the second starting at 17.2 cm,
    ''' within the legal page.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' SubReport1 is the top copy at the page origin, and SubReport2 starts just below its 17.2 cm
    ''' height.
    ''' </summary>
    Friend WithEvents SubReport1 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport2 As Telerik.Reporting.SubReport

    'Required by the Telerik Reporting Designer

    Private Sub InitializeComponent()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.SubReport1 = New Telerik.Reporting.SubReport()
        Me.SubReport2 = New Telerik.Reporting.SubReport()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(34.39999771118164R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubReport1, Me.SubReport2})
        Me.detail.Name = "detail"
        '
        'SubReport1
        '
        Me.SubReport1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.999599456787109R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(17.199699401855469R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'SubReport2
        '
        Me.SubReport2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(17.199998855590821R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.SubReport2.Name = "SubReport2"
        Me.SubReport2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.999599456787109R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(17.200000762939453R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'rptPreimpresoOpMonZenriLin
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Legal
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(18.999799728393555R, Telerik.Reporting.Drawing.UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Telerik Reporting Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Each copy gets its own report instance loaded from the same operation, so both halves print
    ''' identical data.
    ''' </summary>
    Public Sub CargarDatos(OM As operacion_moneda)
        ' If the session company's razonsocial is Nothing, the ToUpper call throws before either
        ' slot is filled.
        Me.Name = "Pre Impreso Compra de Bienes Usados " & ClsVariablesSesion.Instancia.Empresa.razonsocial.ToUpper()
        Dim reporteOriginal As New rptPreimpresoOperacionMonedaGarsania
        reporteOriginal.CargarDatos(OM)
        Me.SubReport1.ReportSource = reporteOriginal

        Dim reporteDuplicado As New rptPreimpresoOperacionMonedaGarsania
        reporteDuplicado.CargarDatos(OM)
        Me.SubReport2.ReportSource = reporteDuplicado

    End Sub
End Class
