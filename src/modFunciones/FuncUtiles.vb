Imports System.Globalization
Imports System.IO
Imports System.Text

Namespace Global.modFunciones

    ''' <summary>Utility functions shared by the ERP's modules: conversions, text helpers, progress forms, key shortcuts and grid export.</summary>
    Public Module FuncUtiles

        ''' <summary>A text id with its shown value, for lists bound to combos and checked lists.</summary>
        Public Structure datoCadena
            Public Property id As String
            Public Property valor As String

            Public Sub New(id As String, valor As String)
                Me.id = id
                Me.valor = valor
            End Sub

            ''' <summary>
            ''' Returning valor lets a combo or list without a DisplayMember show the text instead
            ''' of the structure's name.
            ''' </summary>
            Public Overrides Function ToString() As String
                Return valor
            End Function
        End Structure

        ''' <summary>A boolean id with its shown value (Sí / No).</summary>
        Public Structure datoBooleano
            Public Property id As Boolean
            Public Property valor As String

            Public Sub New(id As Boolean, valor As String)
                Me.id = id
                Me.valor = valor
            End Sub

            ''' <summary>
            ''' Returns valor, so a bound control shows "Sí" or "No" rather than True or False.
            ''' </summary>
            Public Overrides Function ToString() As String
                Return valor
            End Function
        End Structure

        ''' <summary>An integer id with its shown value.</summary>
        Public Structure datoEntero
            Public Property id As Integer
            Public Property valor As String

            Public Sub New(id As Integer, valor As String)
                Me.id = id
                Me.valor = valor
            End Sub

            Public Overrides Function ToString() As String
                Return valor
            End Function
        End Structure

        ''' <summary>
        ''' Holds the last keys pressed, up to 8, without modifier keys. It is shared by every
        ''' PresionoTeclas call in the process and is how multi-key shortcuts such as ALT+M+O are
        ''' matched across separate key events.
        ''' </summary>
        Private ReadOnly teclasPrevias As New List(Of Keys)

        Public Function Bytes2Image(bytes As Byte()) As Image
            If bytes Is Nothing OrElse bytes.Length = 0 Then Return Nothing
            Using ms As New MemoryStream(bytes)
                ' The image is copied into a new Bitmap before the stream is disposed, because an
                ' Image read from a stream needs that stream open for its lifetime.
                Using img = Image.FromStream(ms)
                    Return New Bitmap(img)
                End Using
            End Using
        End Function

        Public Function Bytes2Icon(bytes As Byte()) As Icon
            If bytes Is Nothing OrElse bytes.Length = 0 Then Return Nothing
            Try
                Using ms As New MemoryStream(bytes)
                    Return New Icon(ms)
                End Using
            Catch ex As ArgumentException
                Using bmp = CType(Bytes2Image(bytes), Bitmap)
                    Return Icon.FromHandle(bmp.GetHicon())
                End Using
            End Try
        End Function

        ''' <summary>Pads valor with caracter up to largo: on the left when izquierda, else on the right. Longer values are kept whole.</summary>
        <Runtime.CompilerServices.Extension>
        Public Function CerosAIzq(valor As String, largo As Integer, Optional caracter As String = "0", Optional izquierda As Boolean = True) As String
            If valor Is Nothing Then valor = ""
            ' Only the first character of caracter is used, and an empty one falls back to "0".
            ' For example, CerosAIzq("42", 5) gives "00042", while "12345678" with largo 5 is kept
            ' whole.
            Dim c As Char = If(String.IsNullOrEmpty(caracter), "0"c, caracter(0))
            Return If(izquierda, valor.PadLeft(largo, c), valor.PadRight(largo, c))
        End Function

        ''' <summary>
        ''' Returns midnight at the start of the day, used as the lower bound of a date range.
        ''' </summary>
        Public Function FechaHoraDesdeInicio(fecha As Date) As Date
            Return fecha.Date
        End Function

        Public Function FechaHoraHastaFin(fecha As Date) As Date
            ' Returns 23:59:59 of the same day. A time with a fraction of a second after that,
            ' such as 23:59:59.5, falls outside a range that ends here.
            Return fecha.Date.AddDays(1).AddSeconds(-1)
        End Function

        Public Function DesdeHastaToLongDateString(desde As Date, hasta As Date) As String
            ' Always formats in Argentine Spanish, whatever the machine's culture. A range within
            ' one date, at any times, prints just that date.
            Dim cultura = CultureInfo.GetCultureInfo("es-AR")
            If desde.Date = hasta.Date Then Return desde.ToString("D", cultura)
            Return "Desde el " & desde.ToString("D", cultura) & " hasta el " & hasta.ToString("D", cultura)
        End Function

        ''' <summary>The items of a list joined by commas, as an SQL IN list of ids.</summary>
        Public Function ListaToString(lista As IEnumerable) As String
            ' Each item's ToString is joined without quotes, so this suits numeric ids; an empty
            ' list gives "".
            Return String.Join(",", lista.Cast(Of Object))
        End Function

        Public Function SinCaracteresInvalidos(texto As String, invalidos As String) As String
            If texto Is Nothing Then Return ""
            ' Drops every character found in invalidos and keeps the rest in order; a Nothing text
            ' gives "".
            Return New String(texto.Where(Function(c) invalidos.IndexOf(c) < 0).ToArray)
        End Function

        ''' <summary>The text without accents, keeping only letters, digits and underscores.</summary>
        Public Function SinCaracteresEspeciales(texto As String) As String
            If texto Is Nothing Then Return ""
            Dim sb As New StringBuilder
            ' FormD splits an accented letter into its base letter and a combining mark above 127,
            ' which is dropped. So "Año_1" gives "Ano_1", and spaces and punctuation vanish.
            For Each c In texto.Normalize(NormalizationForm.FormD)
                If c = "_"c OrElse (c < ChrW(128) AndAlso Char.IsLetterOrDigit(c)) Then sb.Append(c)
            Next
            Return sb.ToString
        End Function

        Public Function TruncarTexto(texto As String, largo As Integer, sufijo As String) As String
            ' Nothing, and texts no longer than largo, come back unchanged and without the suffix.
            ' A cut text can reach largo plus the suffix's length.
            If texto Is Nothing OrElse texto.Length <= largo Then Return texto
            Return texto.Substring(0, largo) & sufijo
        End Function

        ''' <summary>The number written in a text, skipping every other character ("21%" gives 21).</summary>
        Public Function SoloNumeros(texto As Object) As Decimal
            ' Keeps digits, points and commas, turning commas into points. "21%" gives 21 and
            ' "$1,50" gives 1.50, but the minus sign is dropped, so "-5" gives 5, and "1.234,5"
            ' becomes "1.234.5", which Parse rejects with an exception.
            Dim s = New String(CStr(texto).Where(Function(c) Char.IsDigit(c) OrElse c = "."c OrElse c = ","c).ToArray).Replace(",", ".")
            If s.Length = 0 Then Return 0D
            Return Decimal.Parse(s, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>Checks the length and the check digit of an Argentine CUIT/CUIL (dashes and spaces allowed).</summary>
        Public Function CuitValido(cuit As String) As Boolean
            If cuit Is Nothing Then Return False
            Dim d = cuit.Replace("-", "").Replace(" ", "").Trim
            If d.Length <> 11 OrElse Not d.All(Function(c) Char.IsDigit(c)) Then Return False
            ' The first ten digits are weighted and summed; the check digit is 11 minus the sum
            ' mod 11, where 11 means 0 and 10 is never valid. For 20-12345678:
            ' 10+0+3+4+21+24+25+24+21+16 = 148, 148 mod 11 = 5, and 11 - 5 = 6, so 20123456786
            ' passes.
            Dim pesos = {5, 4, 3, 2, 7, 6, 5, 4, 3, 2}
            Dim suma = 0
            For i = 0 To 9
                ' AscW(c) - 48 turns a digit character into its value.
                suma += (AscW(d(i)) - 48) * pesos(i)
            Next
            Dim verificador = 11 - suma Mod 11
            If verificador = 11 Then verificador = 0
            If verificador = 10 Then Return False
            Return verificador = AscW(d(10)) - 48
        End Function

        ''' <summary>The cost written in the shop's code: each digit shifted three letters (0 is D, 1 is E, ...), other characters kept.</summary>
        Public Function codJulioCesar(valor As Decimal) As String
            Dim sb As New StringBuilder
            For Each c In valor.ToString("0.00", CultureInfo.InvariantCulture)
                ' Each digit's value is added to "D", so 1234.5, formatted as "1234.50", becomes
                ' "EFGH.ID". The point and any minus sign are kept.
                sb.Append(If(Char.IsDigit(c), ChrW(AscW("D"c) + AscW(c) - 48), c))
            Next
            Return sb.ToString
        End Function

        ''' <summary>The number in Spanish words; a fraction is added as "con NN/100".</summary>
        Public Function Numero2Letras(numero As String) As String
            ' Commas become points, the text is parsed invariantly, the sign is dropped and the
            ' value is rounded to cents with Math.Round's default to-even rule. For example,
            ' "1234,5" gives "mil doscientos treinta y cuatro con 50/100".
            Dim valor = Math.Round(Math.Abs(Decimal.Parse(numero.Replace(",", "."), CultureInfo.InvariantCulture)), 2)
            Dim entero = Decimal.Truncate(valor)
            Dim centavos = CInt((valor - entero) * 100)
            Dim texto = EnteroALetras(entero)
            If centavos > 0 Then texto &= " con " & centavos.ToString("00") & "/100"
            Return texto
        End Function

        Public Function Numero2LetrasPesosYCentavos(importe As Decimal) As String
            Dim valor = Math.Round(Math.Abs(importe), 2)
            Dim entero = Decimal.Truncate(valor)
            Dim centavos = CInt((valor - entero) * 100)
            ' Apocope turns a trailing "uno" into "un" before the noun: 21 gives "veintiún pesos",
            ' 1.01 gives "un peso con un centavo", and 0 gives "cero pesos".
            Dim texto = Apocope(EnteroALetras(entero)) & If(entero = 1, " peso", " pesos")
            If centavos > 0 Then texto &= " con " & Apocope(EnteroALetras(centavos)) & If(centavos = 1, " centavo", " centavos")
            Return texto
        End Function

        Private Function EnteroALetras(n As Decimal) As String
            Dim unidades = {"cero", "uno", "dos", "tres", "cuatro", "cinco", "seis", "siete", "ocho", "nueve", "diez",
                "once", "doce", "trece", "catorce", "quince", "dieciséis", "diecisiete", "dieciocho", "diecinueve", "veinte",
                "veintiuno", "veintidós", "veintitrés", "veinticuatro", "veinticinco", "veintiséis", "veintisiete", "veintiocho", "veintinueve"}
            Dim decenas = {"", "", "", "treinta", "cuarenta", "cincuenta", "sesenta", "setenta", "ochenta", "noventa"}
            Dim centenas = {"", "ciento", "doscientos", "trescientos", "cuatrocientos", "quinientos", "seiscientos", "setecientos", "ochocientos", "novecientos"}
            ' Below 30 the table holds each number's word, since Spanish writes up to twenty-nine
            ' as single words.
            If n < 30 Then Return unidades(CInt(n))
            If n < 100 Then
                ' For example, 45 gives d = 4 and u = 5, which becomes "cuarenta y cinco".
                Dim d = CInt(Decimal.Truncate(n / 10)), u = CInt(n Mod 10)
                Return decenas(d) & If(u > 0, " y " & unidades(u), "")
            End If
            ' Exactly 100 is "cien"; 101 to 199 take "ciento" from the table.
            If n = 100 Then Return "cien"
            If n < 1000 Then
                Dim r = n Mod 100
                Return centenas(CInt(Decimal.Truncate(n / 100))) & If(r > 0, " " & EnteroALetras(r), "")
            End If
            If n < 1000000 Then
                Dim miles = Decimal.Truncate(n / 1000), r = n Mod 1000
                ' Thousands above one take the apocope, so 21000 gives "veintiún mil", while 1000
                ' gives just "mil".
                Return If(miles = 1, "mil", Apocope(EnteroALetras(miles)) & " mil") & If(r > 0, " " & EnteroALetras(r), "")
            End If
            Dim millones = Decimal.Truncate(n / 1000000), resto = n Mod 1000000
            ' Millions recurse on their count: 2500000 gives "dos millones quinientos mil", and
            ' 1000000 gives "un millón".
            Return If(millones = 1, "un millón", Apocope(EnteroALetras(millones)) & " millones") & If(resto > 0, " " & EnteroALetras(resto), "")
        End Function

        ''' <summary>"uno" shortened before a noun: "veintiún mil", "un peso".</summary>
        Private Function Apocope(texto As String) As String
            ' This is checked before the general "uno" case, which would give "veintiun" without
            ' the accent.
            If texto.EndsWith("veintiuno") Then Return texto.Substring(0, texto.Length - 9) & "veintiún"
            If texto.EndsWith("uno") Then Return texto.Substring(0, texto.Length - 3) & "un"
            Return texto
        End Function

        ''' <summary>A small form holding the given progress bar and label, not shown yet.</summary>
        Public Function FormularioProgreso(barra As ProgressBar, etiqueta As Label) As Form
            ' Builds a fixed-size form without a control box or taskbar entry. The caller shows it
            ' and must close it, for example through CerrarBarraDeProgreso.
            Dim frm As New Form With {.FormBorderStyle = FormBorderStyle.FixedToolWindow, .StartPosition = FormStartPosition.CenterScreen,
                .ClientSize = New Size(320, 70), .ControlBox = False, .ShowInTaskbar = False, .Text = ""}
            etiqueta.SetBounds(10, 8, 300, 20)
            barra.SetBounds(10, 34, 300, 24)
            frm.Controls.Add(etiqueta)
            frm.Controls.Add(barra)
            Return frm
        End Function

        ''' <summary>Shows a marquee progress form with the message and returns it; CerrarBarraDeProgreso closes it.</summary>
        Public Function CargarBarraDeProgreso(Optional mensaje As String = "Procesando...") As Form
            Dim frm = FormularioProgreso(New ProgressBar With {.Style = ProgressBarStyle.Marquee, .MarqueeAnimationSpeed = 30}, New Label With {.Text = mensaje})
            frm.TopMost = True
            frm.Show()
            ' Refresh paints the form at once, because a long task that follows on the UI thread
            ' would otherwise keep it from painting.
            frm.Refresh()
            Return frm
        End Function

        Public Sub CerrarBarraDeProgreso(frm As Form)
            If frm Is Nothing OrElse frm.IsDisposed Then Exit Sub
            ' When called from another thread, the close is marshalled to the form's own thread by
            ' invoking this same method there.
            If frm.InvokeRequired Then
                frm.Invoke(New Action(Of Form)(AddressOf CerrarBarraDeProgreso), frm)
                Exit Sub
            End If
            frm.Close()
            ' After Dispose, a second call with the same form returns at the IsDisposed check.
            frm.Dispose()
        End Sub

        ''' <summary>Widens the combo's drop-down list to its longest item.</summary>
        Public Sub cbxAjustaAncho(cbx As ComboBox)
            ' Starts at the combo's width, so the list is never narrower than the box. The
            ' scroll-bar width is added to each item in case the list scrolls.
            Dim ancho = cbx.Width
            Using g = cbx.CreateGraphics
                For Each item In cbx.Items
                    ancho = Math.Max(ancho, CInt(g.MeasureString(cbx.GetItemText(item), cbx.Font).Width) + SystemInformation.VerticalScrollBarWidth)
                Next
            End Using
            cbx.DropDownWidth = ancho
        End Sub

        ''' <summary>Lets the list scroll sideways up to its longest item.</summary>
        Public Sub cbxAjustaAnchoLista(lista As ListBox)
            Dim ancho = 0
            Using g = lista.CreateGraphics
                For Each item In lista.Items
                    ancho = Math.Max(ancho, CInt(g.MeasureString(lista.GetItemText(item), lista.Font).Width))
                Next
            End Using
            ' HorizontalExtent, the scrollable width in pixels, takes effect only with
            ' HorizontalScrollbar on.
            lista.HorizontalScrollbar = True
            lista.HorizontalExtent = ancho
        End Sub

        ''' <summary>
        ''' True when the key event completes the shortcut written in atajo, such as "Esc", "CTRL+P" or "ALT+M+O":
        ''' ALT, CTRL and SHIFT must be held as written, and the other keys pressed in their order, the last one now.
        ''' </summary>
        Public Function PresionoTeclas(e As KeyEventArgs, atajo As String) As Boolean
            Dim teclas As New List(Of Keys)
            Dim alt = False, ctrl = False, shift = False
            ' Parts are trimmed and upper-cased, and empty parts from "++" or a trailing "+" are
            ' ignored. Any unknown key name makes the shortcut never match.
            For Each parte In (If(atajo, "")).Split("+"c).Select(Function(p) p.Trim.ToUpperInvariant).Where(Function(p) p.Length > 0)
                Select Case parte
                    Case "ALT" : alt = True
                    Case "CTRL", "CONTROL" : ctrl = True
                    Case "SHIFT", "MAYUS" : shift = True
                    Case Else
                        Dim tecla = LeerTecla(parte)
                        If tecla = Keys.None Then Return False
                        teclas.Add(tecla)
                End Select
            Next
            Dim actual = e.KeyCode
            ' Every non-modifier key is recorded before the shortcut is checked, so every call
            ' feeds the shared history, even one that returns False; only the last 8 keys are
            ' kept.
            If actual <> Keys.Menu AndAlso actual <> Keys.ControlKey AndAlso actual <> Keys.ShiftKey Then
                teclasPrevias.Add(actual)
                If teclasPrevias.Count > 8 Then teclasPrevias.RemoveAt(0)
            End If
            ' Modifiers must match exactly, so CTRL+P does not fire while SHIFT is also held. A
            ' shortcut made only of modifiers never matches.
            If teclas.Count = 0 OrElse e.Alt <> alt OrElse e.Control <> ctrl OrElse e.Shift <> shift Then Return False
            If teclasPrevias.Count < teclas.Count Then Return False
            Dim ultimas = teclasPrevias.Skip(teclasPrevias.Count - teclas.Count).ToList
            ' The last keys pressed must equal the shortcut's keys in order, with the current key
            ' last. For ALT+M+O that means M, then O pressed with ALT held.
            If Not ultimas.SequenceEqual(teclas) OrElse actual <> teclas.Last Then Return False
            ' Clearing the history stops the same earlier keys from completing the shortcut again;
            ' for example, a lone O after ALT+M+O finds only one key and fails.
            teclasPrevias.Clear()
            Return True
        End Function

        ''' <summary>True when the key event completes the test shortcut (CTRL+SHIFT+P), which shows or hides the hidden filters.</summary>
        Public Function PresionoPrueba(e As KeyEventArgs) As Boolean
            Return PresionoTeclas(e, "CTRL+SHIFT+P")
        End Function

        Private Function LeerTecla(nombre As String) As Keys
            Select Case nombre
                Case "ESC" : Return Keys.Escape
                Case "ENTER", "INTRO" : Return Keys.Enter
                Case "SUPR", "DEL" : Return Keys.Delete
                Case "ESPACIO" : Return Keys.Space
            End Select
            ' A single digit becomes the Keys name D0 to D9 of the top-row digit. Other names are
            ' parsed as Keys members ignoring case, such as "F5" or "P".
            If nombre.Length = 1 AndAlso Char.IsDigit(nombre(0)) Then nombre = "D" & nombre
            Dim tecla As Keys
            If [Enum].TryParse(nombre, True, tecla) Then Return tecla
            Return Keys.None
        End Function

        ''' <summary>
        ''' Writes the grid's visible columns and rows as an Excel (SpreadsheetML) workbook. Without a file name it
        ''' asks for one; the file is then opened.
        ''' </summary>
        Public Sub DataGridView2Excel(dgv As DataGridView, Optional archivo As String = Nothing)
            ' The file is opened afterwards only when the user picked it in the dialog; a file
            ' name passed in is written without opening it.
            Dim preguntar = String.IsNullOrEmpty(archivo)
            If preguntar Then
                Using dlg As New SaveFileDialog With {.Filter = "Excel (*.xls)|*.xls", .FileName = "Exportacion.xls"}
                    If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
                    archivo = dlg.FileName
                End Using
            End If
            ' Columns are taken in the order the user sees them, with hidden ones left out.
            Dim columnas = dgv.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList
            Dim celda = Function(valor As Object) As XElement
                            Dim ss As XNamespace = "urn:schemas-microsoft-com:office:spreadsheet"
                            ' Numbers are written with invariant formatting and type Number, so
                            ' Excel reads 1234.5 whatever the locale. Everything else, dates
                            ' included, becomes String text in the current culture, and Nothing
                            ' becomes "".
                            Dim esNumero = TypeOf valor Is Decimal OrElse TypeOf valor Is Double OrElse TypeOf valor Is Single OrElse TypeOf valor Is Integer OrElse TypeOf valor Is Long OrElse TypeOf valor Is Short
                            Dim texto = If(esNumero, Convert.ToString(valor, CultureInfo.InvariantCulture), Convert.ToString(valor))
                            Return New XElement(ss + "Cell", New XElement(ss + "Data", New XAttribute(ss + "Type", If(esNumero, "Number", "String")), texto))
                        End Function
            Dim ns As XNamespace = "urn:schemas-microsoft-com:office:spreadsheet"
            ' The first row holds each column's HeaderText.
            Dim tabla As New XElement(ns + "Table", New XElement(ns + "Row", columnas.Select(Function(c) celda(c.HeaderText))))
            For Each fila As DataGridViewRow In dgv.Rows
                ' Skips the grid's blank row for entering new records.
                If fila.IsNewRow Then Continue For
                tabla.Add(New XElement(ns + "Row", columnas.Select(Function(c) celda(fila.Cells(c.Index).Value))))
            Next
            ' The mso-application instruction marks the XML as an Excel workbook.
            Dim libro As New XDocument(New XProcessingInstruction("mso-application", "progid=""Excel.Sheet"""),
                New XElement(ns + "Workbook", New XAttribute(XNamespace.Xmlns + "ss", ns.NamespaceName),
                    New XElement(ns + "Worksheet", New XAttribute(ns + "Name", "Hoja1"), tabla)))
            ' Save overwrites any existing file with the same name.
            libro.Save(archivo)
            If preguntar Then Process.Start(archivo)
        End Sub

    End Module

End Namespace
