''' <summary>
''' Lays out a narrow, marginless report listing bill serial numbers and denominations under one
''' header per currency; callers construct it, then pass the rows to CargarDatos.
''' </summary>
Public Class rptLstBilletes
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtSerie As Telerik.Reporting.TextBox
    Friend WithEvents txtMonedaNom As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shows the denomination beside the serial number in each detail row.
    ''' </summary>
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Groups on moneda_id, not on the shown name.
    ''' </summary>
    Friend WithEvents moneda As Telerik.Reporting.Group
    ''' <summary>
    ''' Empty footer, about 1.3 mm tall, that only adds space after each currency's rows.
    ''' </summary>
    Friend WithEvents GroupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents GroupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Private Sub InitializeComponent()
        Me.txtMonedaNom = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtSerie = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.moneda = New Telerik.Reporting.Group()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'txtMonedaNom
        '
        Me.txtMonedaNom.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.09989982843399048R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMonedaNom.Name = "txtMonedaNom"
        Me.txtMonedaNom.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.899899482727051R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000008344650269R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMonedaNom.Style.Font.Bold = True
        Me.txtMonedaNom.Style.Font.Name = "Courier New"
        Me.txtMonedaNom.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtMonedaNom.Value = "=v_monedaNombre"
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.70000004768371582R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtSerie, Me.TextBox3})
        Me.detail.Name = "detail"
        '
        'txtSerie
        '
        Me.txtSerie.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.0000998973846436R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000008344650269R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSerie.Style.Font.Name = "Courier New"
        Me.txtSerie.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtSerie.Value = "=nro_serie"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.0004003047943115R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8995997905731201R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000008344650269R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Style.Font.Name = "Courier New"
        Me.TextBox3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox3.Value = "=denominacion"
        '
        'moneda
        '
        Me.moneda.GroupFooter = Me.GroupFooterSection1
        Me.moneda.GroupHeader = Me.GroupHeaderSection1
        Me.moneda.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=moneda_id")})
        Me.moneda.Name = "moneda"
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(0.69999986886978149R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMonedaNom})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0.13229165971279144R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        '
        'rptLstBilletes
        '
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Me.moneda})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.GroupHeaderSection1, Me.GroupFooterSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.69999998807907104R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(4.9998998641967773R, Telerik.Reporting.Drawing.UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Public Sub New()

        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Items must expose moneda_id, v_monedaNombre, nro_serie and denominacion, the names the
    ''' report's field expressions bind to.
    ''' </summary>
    Public Sub CargarDatos(lst As List(Of modEntities.billete))
        ' The field expressions and the moneda_id grouping are evaluated against these items when
        ' the report renders.
        Me.DataSource = lst
    End Sub
End Class
