Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Barcodes
Imports modEntities.ClsMain
Imports modFunciones.FuncUtiles

''' <summary>
''' The report lays out two labels per row on a 10 cm wide, 100 × 27 mm page with zero margins. The
''' left label spans roughly 0.1–4.8 cm and the right label starts at about 5.2 cm.
''' </summary>
Public Class rptEtiquetaCodBar
    Inherits Telerik.Reporting.Report

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtDescripcion1 As Telerik.Reporting.TextBox
    Friend WithEvents txtCodebar1 As Telerik.Reporting.Barcode
    Friend WithEvents txtCodebar2 As Telerik.Reporting.Barcode
    Friend WithEvents txtDescripcion2 As Telerik.Reporting.TextBox
    Friend WithEvents txtPrecio1 As Telerik.Reporting.TextBox
    Friend WithEvents txtPrecio2 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitializeComponent()
        Dim Code128Encoder2 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Dim Code128Encoder1 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Me.txtDescripcion1 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtCodebar1 = New Telerik.Reporting.Barcode()
        Me.txtCodebar2 = New Telerik.Reporting.Barcode()
        Me.txtDescripcion2 = New Telerik.Reporting.TextBox()
        Me.txtPrecio1 = New Telerik.Reporting.TextBox()
        Me.txtPrecio2 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'txtDescripcion1
        '
        Me.txtDescripcion1.CanGrow = False
        Me.txtDescripcion1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09899999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.39899999999999997R))
        Me.txtDescripcion1.Multiline = False
        Me.txtDescripcion1.Name = "txtDescripcion1"
        Me.txtDescripcion1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.699R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtDescripcion1.Style.Font.Bold = False
        Me.txtDescripcion1.Style.Font.Italic = False
        Me.txtDescripcion1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDescripcion1.Style.Font.Underline = False
        Me.txtDescripcion1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtDescripcion1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDescripcion1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcion1.Value = "00000000"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(2.699R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCodebar1, Me.txtDescripcion1, Me.txtCodebar2, Me.txtDescripcion2, Me.txtPrecio1, Me.txtPrecio2})
        Me.detail.Name = "detail"
        '
        'txtCodebar1
        '
        Me.txtCodebar1.Encoder = Code128Encoder2
        Me.txtCodebar1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19899999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.699R))
        Me.txtCodebar1.Module = Telerik.Reporting.Drawing.Unit.Point(0.69R)
        Me.txtCodebar1.Name = "txtCodebar1"
        Me.txtCodebar1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(1.599R))
        Me.txtCodebar1.Stretch = True
        Me.txtCodebar1.Style.Font.Bold = False
        Me.txtCodebar1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCodebar1.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.txtCodebar1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtCodebar1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtCodebar1.Value = "*12345678*"
        '
        'txtCodebar2
        '
        Me.txtCodebar2.Encoder = Code128Encoder1
        Me.txtCodebar2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.398999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.699R))
        Me.txtCodebar2.Module = Telerik.Reporting.Drawing.Unit.Point(0.69R)
        Me.txtCodebar2.Name = "txtCodebar2"
        Me.txtCodebar2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.199R), Telerik.Reporting.Drawing.Unit.Cm(1.599R))
        Me.txtCodebar2.Stretch = True
        Me.txtCodebar2.Style.Font.Bold = False
        Me.txtCodebar2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCodebar2.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.txtCodebar2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtCodebar2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtCodebar2.Value = "505 T100 AVE"
        '
        'txtDescripcion2
        '
        Me.txtDescripcion2.CanGrow = False
        Me.txtDescripcion2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.199R), Telerik.Reporting.Drawing.Unit.Cm(0.39899999999999997R))
        Me.txtDescripcion2.Multiline = False
        Me.txtDescripcion2.Name = "txtDescripcion2"
        Me.txtDescripcion2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.598999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtDescripcion2.Style.Font.Bold = False
        Me.txtDescripcion2.Style.Font.Italic = False
        Me.txtDescripcion2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDescripcion2.Style.Font.Underline = False
        Me.txtDescripcion2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.149R)
        Me.txtDescripcion2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDescripcion2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcion2.Value = "00000000"
        '
        'txtPrecio1
        '
        Me.txtPrecio1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09899999999999999R), Telerik.Reporting.Drawing.Unit.Cm(2.299R))
        Me.txtPrecio1.Name = "txtPrecio1"
        Me.txtPrecio1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.699R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtPrecio1.Style.Font.Bold = False
        Me.txtPrecio1.Style.Font.Italic = False
        Me.txtPrecio1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPrecio1.Style.Font.Underline = False
        Me.txtPrecio1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtPrecio1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrecio1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecio1.Value = "00000000"
        '
        'txtPrecio2
        '
        Me.txtPrecio2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.199R), Telerik.Reporting.Drawing.Unit.Cm(2.299R))
        Me.txtPrecio2.Name = "txtPrecio2"
        Me.txtPrecio2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.598999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.txtPrecio2.Style.Font.Bold = False
        Me.txtPrecio2.Style.Font.Italic = False
        Me.txtPrecio2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPrecio2.Style.Font.Underline = False
        Me.txtPrecio2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtPrecio2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrecio2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecio2.Value = "00000000"
        '
        'rptEtiquetaCompra
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "rptEtiquetaCompra"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(100.0R), Telerik.Reporting.Drawing.Unit.Mm(27.0R))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(10.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Public Sub New()
        ' Required by the Telerik Report Designer
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The layout is fixed here, before any data is loaded. Pass True when the label will be filled
    ''' from a stock-item list.
    ''' </summary>
    Public Sub New(ByVal prodStock As Boolean)
        ' Required by the Telerik Report Designer
        InitializeComponent()

        ' Stock labels use a 5 pt description, a larger 4.7 × 1.9 cm barcode and no price line, so
        ' the barcode can use the space the price line would take.
        If prodStock Then
            ' Both descriptions end up at 5 pt because the right one copies the left one's size
            ' instead of calling PtFontSize again.
            Me.txtDescripcion1.Style.Font.Size = PtFontSize(5.0)
            Me.txtDescripcion2.Style.Font.Size = Me.txtDescripcion1.Style.Font.Size
            ' The taller barcode starts at 0.699 cm and now ends at 0.699 + 1.9 = 2.599 cm, which
            ' runs into the price row (2.299–2.598 cm) but stays inside the 2.699 cm detail
            ' height.
            Me.txtCodebar1.Size = CmSize(4.7, 1.9)
            Me.txtCodebar2.Size = Me.txtCodebar1.Size
            ' The right barcode moves left from 5.399 cm to the right description's 5.199 cm, so
            ' with its new 4.7 cm width it ends at 9.899 cm, inside the 10 cm report width.
            Me.txtCodebar2.Location = New Telerik.Reporting.Drawing.PointU(Me.txtDescripcion2.Location.X, Me.txtCodebar2.Location.Y)
            Me.txtPrecio1.Visible = False
            ' Copying the left label's visibility keeps the two price boxes hidden or shown
            ' together.
            Me.txtPrecio2.Visible = Me.txtPrecio1.Visible
        End If
    End Sub

    ''' <summary>
    ''' Fills a row with two identical labels for one product. The designer's Code128 encoder is
    ''' swapped for Code128A, chosen by name through CrearEncoderPorNombre.
    ''' </summary>
    Public Sub CargarDatos(ByVal prod As modEntities.producto)
        Try
            Dim tipo As String = "Code128A"
            Dim encoder = CrearEncoderPorNombre(tipo)
            ' Both barcodes share one encoder instance, and it replaces the encoder set by the
            ' designer.
            Me.txtCodebar1.Encoder = encoder
            Me.txtCodebar2.Encoder = encoder

            ' With no product, both sides keep the designer placeholder values, but the encoder
            ' has already been replaced.
            If prod Is Nothing = False Then
                ' Each right-side box copies the value already written to its left-side box, so
                ' both labels show exactly the same text and barcode.
                Me.txtDescripcion1.Value = prod.descripcion
                Me.txtDescripcion2.Value = Me.txtDescripcion1.Value
                Me.txtCodebar1.Value = prod.cod_bar
                Me.txtCodebar2.Value = Me.txtCodebar1.Value
                ' For example, a price of 12.5 gives "$12.5 - " followed by today's date. Both
                ' CStr calls format with the current culture.
                Me.txtPrecio1.Value = "$" & CStr(prod.vPrecioVta) & " - " & CStr(FechaHoy)
                Me.txtPrecio2.Value = Me.txtPrecio1.Value
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Fills a row from a list of stock items, using the Code128 encoder rather than the Code128A
    ''' that the single-product overload uses. A Nothing or empty list leaves the placeholder
    ''' values, although the encoder is still replaced.
    ''' </summary>
    Public Sub CargarDatos(ByVal Lst As List(Of modEntities.producto_stk))
        Try
            Dim tipo As String = "Code128"
            Dim encoder = CrearEncoderPorNombre(tipo)
            Me.txtCodebar1.Encoder = encoder
            Me.txtCodebar2.Encoder = encoder

            ' Only the first and last items are printed, one per side of the row. A single item
            ' fills both labels with the same stock item, and items between the first and last are
            ' ignored.
            If Lst Is Nothing = False AndAlso Lst.Count > 0 Then
                ' For example, a product with description "Tornillo" and barcode "779" gives
                ' "Tornillo(779)", with no space before the parenthesis. A stock item whose
                ' Producto is Nothing makes this line throw, and the Catch below passes the
                ' exception on.
                Me.txtDescripcion1.Value = Lst.First.Producto.descripcion & "(" & Lst.First.Producto.cod_bar & ")"
                ' The barcode carries the stock item id, while the product's own barcode goes into
                ' the description in parentheses.
                Me.txtCodebar1.Value = CStr(Lst.First.id)
                ' Lst.Last is the same element as Lst.First when the list holds one item, which is
                ' how a single item fills both sides.
                Me.txtDescripcion2.Value = Lst.Last.Producto.descripcion & "(" & Lst.Last.Producto.cod_bar & ")"
                Me.txtCodebar2.Value = CStr(Lst.Last.id)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ' Helper function to create Size objects more concisely
    Private Function CmSize(ByVal width As Double, ByVal height As Double) As Telerik.Reporting.Drawing.SizeU
        ' Both values are read as centimetres, so CmSize(4.7, 1.9) gives a box 4.7 cm wide and 1.9
        ' cm tall.
        Return New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(width), Telerik.Reporting.Drawing.Unit.Cm(height))
    End Function
    ' Helper function to create font size more concisely
    Private Function PtFontSize(ByVal tamañoEnPuntos As Double) As Telerik.Reporting.Drawing.Unit
        ' The value is read as typographic points, so PtFontSize(5.0) gives a 5 pt font size.
        Return Telerik.Reporting.Drawing.Unit.Point(tamañoEnPuntos)
    End Function


    ''' <summary>
    ''' Builds a list of encoder names in which both strings of each datoCadena entry hold the same
    ''' text. Every name here matches a Case in CrearEncoderPorNombre, so a name taken from this
    ''' list gets its own encoder rather than the Code128B fallback.
    ''' </summary>
    Private Function CrearListaTiposEncoder() As List(Of datoCadena)
        Dim resultado As New List(Of datoCadena) From
                    {
                        New datoCadena("Code128", "Code128"),
                        New datoCadena("Code128A", "Code128A"),
                        New datoCadena("Code128B", "Code128B"),
                        New datoCadena("Code128C", "Code128C"),
                        New datoCadena("Code128C", "Code128C"),
                        New datoCadena("Code11", "Code11"),
                        New datoCadena("Code25Standard", "Code25Standard"),
                        New datoCadena("Code25Interleaved", "Code25Interleaved"),
                        New datoCadena("Code39", "Code39"),
                        New datoCadena("Code39Extended", "Code39Extended"),
                        New datoCadena("Code93", "Code93"),
                        New datoCadena("Code93Extended", "Code93Extended"),
                        New datoCadena("CodeMSI", "CodeMSI"),
                        New datoCadena("EAN8", "EAN8"),
                        New datoCadena("EAN13", "EAN13"),
                        New datoCadena("EAN128", "EAN128"),
                        New datoCadena("EAN128B", "EAN128B"),
                        New datoCadena("EAN128C", "EAN128C"),
                        New datoCadena("Postnet", "Postnet"),
                        New datoCadena("UPCA", "UPCA"),
                        New datoCadena("UPCE", "UPCE"),
                        New datoCadena("UPCSupplement2", "UPCSupplement2"),
                        New datoCadena("UPCSupplement5", "UPCSupplement5"),
                        New datoCadena("QRCode", "QRCode"),
                        New datoCadena("PDF417", "PDF417")
                        }

        Return resultado
    End Function

    ''' <summary>
    ''' Returns a new encoder instance on every call, typed as Object. Callers assign the result
    ''' straight to a Barcode's Encoder property, so the conversion to the encoder type happens at
    ''' run time.
    ''' </summary>
    Private Function CrearEncoderPorNombre(ByVal nombreEncoder As String) As Object

        ' Option Compare Text makes these string matches case-insensitive, so "code128a" selects
        ' the same encoder as "Code128A".
        Select Case nombreEncoder
            Case "Code11"
                Return New Code11Encoder()
            Case "Code25Standard"
                Return New Code25Encoder()
            Case "Code25Interleaved"
                Return New Code25InterleavedEncoder()
            Case "Code39"
                Return New Code39Encoder()
            Case "Code39Extended"
                Return New Code39ExtendedEncoder()
            Case "Code93"
                Return New Code93Encoder()
            Case "Code93Extended"
                Return New Code93ExtendedEncoder()
            Case "Code128"
                Return New Code128Encoder()
            Case "Code128A"
                Return New Code128AEncoder()
            Case "Code128B"
                Return New Code128BEncoder()
            Case "Code128C"
                Return New Code128CEncoder()
            Case "CodeMSI"
                Return New CodeMSIEncoder()
            Case "EAN8"
                Return New EAN8Encoder()
            Case "EAN13"
                Return New EAN13Encoder()
            Case "EAN128"
                Return New EAN128Encoder()
            Case "EAN128B"
                Return New EAN128BEncoder()
            Case "EAN128C"
                Return New EAN128CEncoder()
            Case "Postnet"
                Return New PostnetEncoder()
            Case "UPCA"
                Return New UPCAEncoder()
            Case "UPCE"
                Return New UPCEEncoder()
            Case "UPCSupplement2"
                Return New UPCSupplement2Encoder()
            Case "UPCSupplement5"
                Return New UPCSupplement5Encoder()
            Case "QRCode"
                Return New QRCodeEncoder()
            Case "PDF417"
                Return New PDF417Encoder()
            ' Any name not listed here falls back to Code128B instead of failing.
            Case Else
                Return New Code128BEncoder() ' Encoder predeterminado
        End Select
    End Function


End Class
