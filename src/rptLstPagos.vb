''' <summary>Subreport: the payments of a payment order by payment form (rptPagoProveedores).</summary>
Public Class rptLstPagos
    Inherits Telerik.Reporting.Report
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents lbl1 As Telerik.Reporting.TextBox
    Friend WithEvents lbl2 As Telerik.Reporting.TextBox
    Friend WithEvents lbl3 As Telerik.Reporting.TextBox
    Friend WithEvents txt1 As Telerik.Reporting.TextBox
    Friend WithEvents txt2 As Telerik.Reporting.TextBox
    Friend WithEvents txt3 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.lbl1 = New Telerik.Reporting.TextBox()
        Me.lbl2 = New Telerik.Reporting.TextBox()
        Me.lbl3 = New Telerik.Reporting.TextBox()
        Me.txt1 = New Telerik.Reporting.TextBox()
        Me.txt2 = New Telerik.Reporting.TextBox()
        Me.txt3 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lbl1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.3R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lbl1.Style.Font.Bold = True
        Me.lbl1.Value = "Forma de pago"
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.3R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lbl2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.3R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lbl2.Style.Font.Bold = True
        Me.lbl2.Value = "Detalle"
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.6R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lbl3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.3R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lbl3.Style.Font.Bold = True
        Me.lbl3.Value = "Importe"
        Me.txt1.Name = "txt1"
        Me.txt1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txt1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.3R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txt1.Value = "=Forma_pago.nombre"
        Me.txt2.Name = "txt2"
        Me.txt2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.3R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txt2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.3R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txt2.Value = "=detalle"
        Me.txt3.Name = "txt3"
        Me.txt3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.6R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txt3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.3R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txt3.Value = "=importe"
        Me.ReportHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lbl1, Me.lbl2, Me.lbl3})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt1, Me.txt2, Me.txt3})
        Me.detail.Name = "detail"
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.detail})
        Me.Name = "rptLstPagos"
        Me.Width = New Telerik.Reporting.Drawing.Unit(9.9R, Telerik.Reporting.Drawing.UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub CargarDatos(ByVal lst As List(Of modEntities.pago_prov))
        Me.DataSource = lst
    End Sub
End Class
