''' <summary>Subreport: the lines a payment order pays (rptPagoProveedores).</summary>
Public Class rptLstResumen
    Inherits Telerik.Reporting.Report
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents lbl1 As Telerik.Reporting.TextBox
    Friend WithEvents lbl2 As Telerik.Reporting.TextBox
    Friend WithEvents txt1 As Telerik.Reporting.TextBox
    Friend WithEvents txt2 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.lbl1 = New Telerik.Reporting.TextBox()
        Me.lbl2 = New Telerik.Reporting.TextBox()
        Me.txt1 = New Telerik.Reporting.TextBox()
        Me.txt2 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lbl1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.3R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lbl1.Style.Font.Bold = True
        Me.lbl1.Value = "Comprobante"
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.3R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lbl2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.3R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lbl2.Style.Font.Bold = True
        Me.lbl2.Value = "Importe"
        Me.txt1.Name = "txt1"
        Me.txt1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txt1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.3R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txt1.Value = "=nroComprobante"
        Me.txt2.Name = "txt2"
        Me.txt2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.3R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txt2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.3R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txt2.Value = "=importe"
        Me.ReportHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lbl1, Me.lbl2})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt1, Me.txt2})
        Me.detail.Name = "detail"
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.detail})
        Me.Name = "rptLstResumen"
        Me.Width = New Telerik.Reporting.Drawing.Unit(6.6R, Telerik.Reporting.Drawing.UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub CargarDatos(ByVal lst As List(Of modEntities.orden_pago_linea))
        Me.DataSource = lst
    End Sub
End Class
