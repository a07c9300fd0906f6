Option Strict Off
Partial Class rptEtiquetaOT
    '''<summary>
    ''' Required method for telerik Reporting designer support - 
    ''' do not modify with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptEtiquetaOT))
        Me.txtNroOT = New Telerik.Reporting.TextBox()
        Me.txtfechaOT = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtCliente = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'txtNroOT
        '
        Me.txtNroOT.CanGrow = False
        Me.txtNroOT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtNroOT.Name = "txtNroOT"
        Me.txtNroOT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtNroOT.Style.Font.Bold = False
        Me.txtNroOT.Style.Font.Italic = False
        Me.txtNroOT.Style.Font.Name = "Arial Narrow"
        Me.txtNroOT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9)
        Me.txtNroOT.Style.Font.Underline = False
        Me.txtNroOT.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0)
        Me.txtNroOT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNroOT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroOT.Value = "OT1234-56789112"
        '
        'txtfechaOT
        '
        Me.txtfechaOT.CanGrow = False
        Me.txtfechaOT.Format = "{0:d}"
        Me.txtfechaOT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtfechaOT.Name = "txtfechaOT"
        Me.txtfechaOT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtfechaOT.Style.Font.Bold = False
        Me.txtfechaOT.Style.Font.Italic = False
        Me.txtfechaOT.Style.Font.Name = "Arial Narrow"
        Me.txtfechaOT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9)
        Me.txtfechaOT.Style.Font.Underline = False
        Me.txtfechaOT.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0)
        Me.txtfechaOT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtfechaOT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtfechaOT.Value = "28/01/2021  99:99"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(17R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtfechaOT, Me.txtNroOT, Me.txtCliente, Me.PictureBox1})
        Me.detail.Name = "detail"
        '
        'txtCliente
        '
        Me.txtCliente.CanGrow = False
        Me.txtCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.txtCliente.Style.Font.Bold = True
        Me.txtCliente.Style.Font.Italic = False
        Me.txtCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtCliente.Style.Font.Underline = False
        Me.txtCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0)
        Me.txtCliente.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05R)
        Me.txtCliente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtCliente.Value = "Juan Perez de la Cruz García sanchez Gonzalez ppppgy"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(3), Telerik.Reporting.Drawing.Unit.Mm(1))
        Me.PictureBox1.MimeType = "image/png"
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12), Telerik.Reporting.Drawing.Unit.Mm(8))
        Me.PictureBox1.Value = CType(resources.GetObject("PictureBox1.Value"), Object)
        '
        'rptEtiquetaOT
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "rptEtiquetaOT"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(1), Telerik.Reporting.Drawing.Unit.Mm(1), Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(0))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17), Telerik.Reporting.Drawing.Unit.Mm(54))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Mm
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(52R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtNroOT As Telerik.Reporting.TextBox
    Friend WithEvents txtfechaOT As Telerik.Reporting.TextBox
    Friend WithEvents txtCliente As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
End Class
