Imports modFunciones

''' <summary>
''' Builds an A4 portrait Telerik report with 3 cm header and footer bands and a detail band holding
''' three full-width text boxes stacked top to bottom. The top and bottom boxes take fixed text from
''' resources. CargarDatos fills the middle box with a debit request giving the month, the operation
''' count in words and digits, and the total. The detail band forces a page break after itself.
''' </summary>
Public Class SubRptSolicitudNBCHDebitoAutomatico
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sits between the two resource boxes, from 5.0 cm to about 6.6 cm down the detail band.
    ''' </summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SubRptSolicitudNBCHDebitoAutomatico))
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(3.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(11.199800491333008R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TextBox1, Me.TextBox3})
        Me.detail.Name = "detail"
        Me.detail.PageBreak = Telerik.Reporting.PageBreak.After
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.30000025033950806R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.399999618530273R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.9999003410339355R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Value = resources.GetString("TextBox4.Value")
        '
        'TextBox1
        '
        Me.TextBox1.Format = ""
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.3000010550022125R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.000100612640381R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.399999618530273R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.5997989177703857R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Value = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.3000010550022125R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(6.799999713897705R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.399999618530273R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.399800777435303R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Value = resources.GetString("TextBox3.Value")
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(3.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'SubRptSolicitudNBCHDebitoAutomatico
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(18.99989891052246R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.Name = "SubRptSolicitudNBCHDebitoAutomatico"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Replaces the line-break placeholder in TextBox1; call before rendering or the letter body
    ''' stays blank.
    ''' </summary>
    Public Sub CargarDatos(fecha As Date, cantidad As Integer, montoTotal As Decimal)
        ' The count is turned into a string before conversion, so words come from its plain
        ' digits.
        Dim cantidadText As String = FuncUtiles.Numero2Letras(cantidad.ToString())
        ' Month and currency follow the current culture, and Math.Round uses banker's rounding, so
        ' 10.125 shows as 10.12.
        TextBox1.Value = "Me  dirijo a  usted, a efectos de solicitarle, la realización de los debitos correspondientes al mes de " & String.Format("{0:Y}", fecha) & ", la cantidad de operaciones son " & cantidadText & " (" & cantidad & "), y la suma total es de " & FuncUtiles.Numero2LetrasPesosYCentavos(montoTotal) & " (" & String.Format("{0:c}", Math.Round(montoTotal, 2)) & "). Así mismo le hago llegar el listado de clientes detallado a debitar."
    End Sub
End Class
