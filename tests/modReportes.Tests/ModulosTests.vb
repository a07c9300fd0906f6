Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports modFunciones

Public Class ModulosTests

    ' Report logos and form icons come from the branch's stored image bytes.
    <Fact>
    Public Sub Bytes2ImageDevuelveLaImagenGuardada()
        ' A real PNG is built in memory with one red pixel at a known spot, so the check proves
        ' that pixels survive the conversion, not only the size.
        Dim bytes As Byte()
        Using bmp As New Bitmap(3, 2)
            bmp.SetPixel(1, 1, Color.Red)
            Using ms As New MemoryStream
                bmp.Save(ms, Imaging.ImageFormat.Png)
                bytes = ms.ToArray
            End Using
        End Using
        ' The result is cast to Bitmap, so the decoded image must come back as a bitmap for the
        ' pixel checks below.
        Dim img = CType(FuncUtiles.Bytes2Image(bytes), Bitmap)
        Assert.Equal(New Size(3, 2), img.Size)
        Assert.Equal(Color.Red.ToArgb, img.GetPixel(1, 1).ToArgb)
        ' Nothing in gives Nothing back rather than an exception, so a branch with no stored image
        ' yields no image.
        Assert.Null(FuncUtiles.Bytes2Image(Nothing))
    End Sub

    ' FrmConsultaReports closes on the shortcut of the parameter "ATAJO CANCELAR".
    <Fact>
    Public Sub PresionoTeclasSigueElAtajoEscrito()
        Assert.True(FuncUtiles.PresionoTeclas(New KeyEventArgs(Keys.Escape), "Esc"))
        ' Without Ctrl held, the same P key does not match "CTRL+P": a modifier named in the text
        ' must be present in the event.
        Assert.False(FuncUtiles.PresionoTeclas(New KeyEventArgs(Keys.P), "CTRL+P"))
        Assert.True(FuncUtiles.PresionoTeclas(New KeyEventArgs(Keys.P Or Keys.Control), "CTRL+P"))
        ' These three Alt presses are one sequence, and their order matters. Alt+O before any
        ' Alt+M is no match. Alt+M alone only starts the chord. The same Alt+O after it completes
        ' "ALT+M+O". So the function keeps what was pressed between calls.
        Assert.False(FuncUtiles.PresionoTeclas(New KeyEventArgs(Keys.O Or Keys.Alt), "ALT+M+O"))
        Assert.False(FuncUtiles.PresionoTeclas(New KeyEventArgs(Keys.M Or Keys.Alt), "ALT+M+O"))
        Assert.True(FuncUtiles.PresionoTeclas(New KeyEventArgs(Keys.O Or Keys.Alt), "ALT+M+O"))
    End Sub

    ' Invoices print "CUIT:" or "DNI:" by this check.
    <Fact>
    Public Sub CuitValidoCompruebaElDigitoVerificador()
        ' The usual weights 5,4,3,2,7,6,5,4,3,2 applied to 2012345678 give products summing to
        ' 148. 148 mod 11 is 5, and 11 − 5 gives 6, so only a final 6 passes. A bare eight-digit
        ' number is rejected outright.
        Assert.True(FuncUtiles.CuitValido("20-12345678-6"))
        Assert.False(FuncUtiles.CuitValido("20-12345678-5"))
        Assert.False(FuncUtiles.CuitValido("12345678"))
    End Sub

    ' Pagarés and receipts print amounts in words.
    <Fact>
    Public Sub Numero2LetrasEscribeElImporte()
        ' Cents are written as a fraction over 100, so .5 becomes 50/100. The pesos-and-cents
        ' variant spells them in words instead, using "veintiún" before "mil" and the singular
        ' "centavo" for one.
        Assert.Equal("mil doscientos treinta y cuatro con 50/100", FuncUtiles.Numero2Letras("1234.5"))
        Assert.Equal("veintiún mil pesos con un centavo", FuncUtiles.Numero2LetrasPesosYCentavos(21000.01D))
    End Sub

    ' Fixed-width pre-printed invoices pad each column.
    <Fact>
    Public Sub CerosAIzqRellenaAlLadoPedido()
        ' With True the value is padded on the left with the given character up to the width; with
        ' False it is padded on the right.
        Assert.Equal("00000042", FuncUtiles.CerosAIzq("42", 8, "0", True))
        Assert.Equal("ab   ", FuncUtiles.CerosAIzq("ab", 5, " ", False))
    End Sub

    <Fact>
    Public Sub DataGridView2ExcelEscribeLasFilasVisibles()
        ' AllowUserToAddRows is off, so the grid holds only the added row and no empty new-row
        ' line can reach the file.
        Dim dgv As New DataGridView With {.AllowUserToAddRows = False}
        dgv.Columns.Add("cliente", "Cliente")
        dgv.Columns.Add("oculta", "Oculta")
        dgv.Columns.Add("total", "Total")
        dgv.Columns(1).Visible = False
        dgv.Rows.Add("Pérez", "x", 12.5D)
        ' GetTempFileName already creates an empty file at that path; the export writes there and
        ' the file is deleted at the end.
        Dim archivo = Path.GetTempFileName
        FuncUtiles.DataGridView2Excel(dgv, archivo)
        ' The output must load as XML, and its Data cells are taken in document order: headers
        ' first, then the row's values. The hidden column is missing from both, and 12.5 is
        ' written with a dot.
        Dim celdas = XDocument.Load(archivo).Descendants.Where(Function(e) e.Name.LocalName = "Data").Select(Function(e) e.Value).ToList
        Assert.Equal({"Cliente", "Total", "Pérez", "12.5"}, celdas)
        File.Delete(archivo)
    End Sub

    ''' <summary>
    ''' Its property names are the strings handed to DlgArbol below for key, text, parent, order and
    ''' the removed flag.
    ''' </summary>
    Public Class Categoria
        Public Property id As Integer
        Public Property padre_id As Integer
        Public Property descripcion As String
        Public Property orden As Integer
        Public Property baja As Boolean
    End Class

    ' MonitoreoDeOperaciones picks log categories in this tree and reads the checked ones from Tag.
    <Fact>
    Public Sub DlgArbolDevuelveLasCategoriasMarcadas()
        Dim cats As New List(Of Categoria) From {
            New Categoria With {.id = 1, .descripcion = "Ventas", .orden = 1},
            New Categoria With {.id = 2, .padre_id = 1, .descripcion = "Facturas", .orden = 2},
            New Categoria With {.id = 3, .padre_id = 1, .descripcion = "Anulada", .orden = 3, .baja = True}}
        ' Category 3 is flagged baja and never reaches the tree. The list holding cats(1) is what
        ' the dialog hands back as checked when it is accepted untouched.
        Dim dlg As New DlgArbol("Seleccionar Categoría", cats, "id", "descripcion", "padre_id", "Padre", "orden", "baja", New List(Of Categoria) From {cats(1)}, False, Nothing, Nothing)
        Dim arbol = dlg.Controls.OfType(Of TreeView).Single
        Assert.Equal(1, arbol.Nodes.Count)
        Assert.Equal({"Facturas"}, arbol.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
        ' The form is shown first because Button.PerformClick does nothing on a button that cannot
        ' be selected, and a button on a never-shown form cannot be.
        dlg.Show()
        CType(dlg.AcceptButton, Button).PerformClick()
        Assert.Equal(DialogResult.OK, dlg.DialogResult)
        Dim marcadas As New List(Of Categoria)
        ' Tag holds the checked items as a sequence, read here late-bound into a typed list.
        marcadas.AddRange(dlg.Tag)
        Assert.Equal({2}, marcadas.Select(Function(c) c.id))
        dlg.Close()
    End Sub

    <Fact>
    Public Sub FeTablasDaLetraYOperacion()
        ' Voucher type 8 is expected to give letter B and the operation NOTA DE CREDITO, with
        ' Nothing as the first argument.
        Assert.Equal("B", modFiscal.FeTablas.GetLetraTipoComprobante(Nothing, 8))
        Assert.Equal("NOTA DE CREDITO", modFiscal.FeTablas.GetOperacionTipoComprobante(Nothing, 8))
    End Sub

End Class
