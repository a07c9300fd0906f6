''' <summary>
''' Telerik report whose single docked HTML text box shows HTML kept in resources, replaced by
''' CargarDatos when given non-blank text.
''' </summary>
Public Class rptHtml
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtHtml As Telerik.Reporting.HtmlTextBox

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptHtml))
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtHtml = New Telerik.Reporting.HtmlTextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(12.591R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtHtml})
        Me.detail.Name = "detail"
        '
        'txtHtml
        '
        Me.txtHtml.CanShrink = True
        Me.txtHtml.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtHtml.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHtml.Name = "txtHtml"
        Me.txtHtml.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12R), Telerik.Reporting.Drawing.Unit.Cm(12.591R))
        Me.txtHtml.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.txtHtml.Value = resources.GetString("txtHtml.Value")
        '
        'rptHtml
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "rptHtml"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(20R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(20R), Telerik.Reporting.Drawing.Unit.Mm(10R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(150R), Telerik.Reporting.Drawing.Unit.Mm(297R))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(12R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub CargarDatos(Optional ByRef htmlAyuda As String = "")
        ' Null, empty or whitespace-only input leaves the resource HTML in place.
        If Not String.IsNullOrWhiteSpace(htmlAyuda) Then
            txtHtml.Value = htmlAyuda
        End If
    End Sub
End Class
