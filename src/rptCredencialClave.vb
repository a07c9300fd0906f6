Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Barcodes
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones.FuncUtiles

''' <summary>
''' Prints the parClave parameter twice as identical barcodes, each inside a solid-bordered 8 x 4 cm
''' panel, side by side on an A4 page.
''' </summary>
Public Class rptCredencialClave
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents Barcode2 As Telerik.Reporting.Barcode
    ''' <summary>
    ''' Holds the one encoder that ConfigurarCodigoBarra creates and gives to both barcodes. It
    ''' stays Nothing until that method runs, and the Encoder property of the barcodes is not set
    ''' anywhere else in this class.
    ''' </summary>
    Private _objEncoder As Object = Nothing
    ''' <summary>
    ''' Set only when the entered module size is greater than zero. It keeps the same Unit that was
    ''' applied to both barcodes.
    ''' </summary>
    Private _unitModule As Unit
    ''' <summary>
    ''' Becomes True together with the assignment of _unitModule. It stays False when the size
    ''' dialog is cancelled or a value of zero or less is entered.
    ''' </summary>
    Private _tieneModule As Boolean = False

    'Required by the Telerik Reporting designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim parClave As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.Barcode1 = New Telerik.Reporting.Barcode()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.Barcode2 = New Telerik.Reporting.Barcode()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(8.3000001907348633, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.Panel2})
        Me.detail.Name = "detail"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Barcode1})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.8968755006790161R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Barcode1
        '
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.40000000596046448R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000000596046448R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.ShowText = False
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.0999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Barcode1.Value = "= Parameters.parClave.Value"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Barcode2})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.000200271606445R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.8968758583068848R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Barcode2
        '
        Me.Barcode2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.44979164004325867R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3968749940395355R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Barcode2.Name = "Barcode2"
        Me.Barcode2.ShowText = False
        Me.Barcode2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.0999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Barcode2.Value = "= Parameters.parClave.Value"
        '
        'rptCredencialClave
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        parClave.Name = "parClave"
        parClave.Text = "Ingrese su Clave"
        parClave.Value = "prueba"
        parClave.Visible = True
        Me.ReportParameters.Add(parClave)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(21.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.Name = "rptCredencialClave"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Builds the whole layout and the parClave parameter, whose default value is "prueba". Barcode
    ''' symbology and module size keep their designer values until ConfigurarCodigoBarra runs.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        Me.InitializeComponent()
    End Sub
    Public Sub CargarDatos(Cli As cliente)
    End Sub
    ''' <summary>
    ''' Shows two modal dialogs in a fixed order: first the module size, then the encoding. Each
    ''' result is written to Barcode1 and Barcode2 alike, so the two panels always print the same
    ''' image.
    ''' </summary>
    Private Sub ConfigurarCodigoBarra()
        Try
            Dim modulo As Decimal
            modulo = 0
            Dim frmTipo As New modFunciones.FrmIngresar("Ingrese el tamaño del pto para el cod. barra", "Tam pt.", 0.7, "D"c, 100, True, False)
            If frmTipo.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' The entered value comes back through the form's Tag. CDec throws if Tag cannot
                ' be converted, and that exception leaves through the Catch below.
                modulo = CDec(frmTipo.Tag)
            End If
            ' Tag has already been read at this point, so the form can be released before its
            ' value is used.
            frmTipo.Dispose()
            ' On cancel or a value of zero or less, both barcodes keep their default module size.
            If modulo > 0 Then
                ' The entered value is in points, so 0.7 gives a 0.7 pt module.
                _unitModule = Unit.Point(modulo)
                _tieneModule = True
                ' Both barcodes get the same Unit, so bar widths match between the two panels.
                Me.Barcode1.Module = _unitModule
                Me.Barcode2.Module = _unitModule
            End If
            ' Each entry's id and valor are the same string. Those two field names are passed to
            ' the dialog as its id and display members.
            Dim lista = CrearListaTiposEncoder()
            Dim frm As New modFunciones.FrmIngresar("Seleccione el tipo de Codificación", "Tipo", lista, "id", "valor", "")
            ' Used when the encoding dialog is cancelled.
            Dim sEncoder = "Code128A"
            If frm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' The chosen entry's valor is the name later matched by CrearEncoderPorNombre. For
                ' example, choosing "EAN13" yields an EAN13Encoder.
                Dim dato = CType(frm.Tag, datoCadena)
                sEncoder = dato.valor
            End If
            frm.Dispose()
            ' One encoder instance is shared by both barcodes, so both cards always use the same
            ' symbology.
            Me._objEncoder = CrearEncoderPorNombre(sEncoder)
            Me.Barcode1.Encoder = _objEncoder
            Me.Barcode2.Encoder = _objEncoder
            ' Both barcodes already have ShowText False in the designer, and it is set again here
            ' after the encoder changes.
            Me.Barcode1.ShowText = False
            Me.Barcode2.ShowText = False
        Catch ex As Exception
            ' Any failure reaches the caller. Nothing is undone, so a module size already applied
            ' to the barcodes stays in place even if the encoding step fails.
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Each value here must have a matching Case in CrearEncoderPorNombre, or it silently becomes
    ''' Code128B.
    ''' </summary>
    Private Function CrearListaTiposEncoder() As List(Of datoCadena)
        ' The order of this list is the order of the options shown in the selection dialog.
        Dim lista As New List(Of datoCadena) From {
           New datoCadena("Code128", "Code128"),
            New datoCadena("Code128A", "Code128A"),
            New datoCadena("Code128B", "Code128B"),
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

        Return lista
    End Function

    ''' <summary>
    ''' Returns Object, and the result is assigned straight to each barcode's Encoder. A new
    ''' instance is created on every call. For example, a name with a space such as "Code 128"
    ''' matches no Case and gives Code128B.
    ''' </summary>
    Private Function CrearEncoderPorNombre(nombreEncoder As String) As Object

        ' Option Compare Text makes these Case matches case-insensitive, so "qrcode" selects the
        ' QR encoder too.
        Select Case nombreEncoder
            Case "Code11" : Return New Code11Encoder()
            Case "Code25Standard" : Return New Code25Encoder()
            Case "Code25Interleaved" : Return New Code25InterleavedEncoder()
            Case "Code39" : Return New Code39Encoder()
            Case "Code39Extended" : Return New Code39ExtendedEncoder()
            Case "Code93" : Return New Code93Encoder()
            Case "Code93Extended" : Return New Code93ExtendedEncoder()
            Case "Code128" : Return New Code128Encoder()
            Case "Code128A" : Return New Code128AEncoder()
            Case "Code128B" : Return New Code128BEncoder()
            Case "Code128C" : Return New Code128CEncoder()
            Case "CodeMSI" : Return New CodeMSIEncoder()
            Case "EAN8" : Return New EAN8Encoder()
            Case "EAN13" : Return New EAN13Encoder()
            Case "EAN128" : Return New EAN128Encoder()
            Case "EAN128B" : Return New EAN128BEncoder()
            Case "EAN128C" : Return New EAN128CEncoder()
            Case "Postnet" : Return New PostnetEncoder()
            Case "UPCA" : Return New UPCAEncoder()
            Case "UPCE" : Return New UPCEEncoder()
            Case "UPCSupplement2" : Return New UPCSupplement2Encoder()
            Case "UPCSupplement5" : Return New UPCSupplement5Encoder()
            Case "QRCode" : Return New QRCodeEncoder()
            Case "PDF417" : Return New PDF417Encoder()
            ' Names not listed above fall back to Code128B, not to the Code128A default used when
            ' the dialog is cancelled.
            Case Else
                Return New Code128BEncoder()
        End Select
    End Function
End Class
