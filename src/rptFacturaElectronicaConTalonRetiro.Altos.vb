Option Compare Text

Imports System.Drawing
Imports modEntities

Partial Public Class rptFacturaElectronicaConTalonRetiro
    Inherits Telerik.Reporting.Report

    ' Panel que contiene el talón de retiro inferior

    ' Calcula el alto que debe tener el detalle de items para que el pie (total, QR, leyendas)
    ' quede pegado al talon de retiro inferior. Como la hoja tiene altura fija, el elemento
    ' que absorbe el espacio extra o insuficiente es el detalle de items.
    ' Solo corre cuando el reporte se usa como subreporte.
    ' La leyenda puede ocupar mas de un renglon (por ej. varias referencias o una descripcion
    ' larga), asi que se mide el alto real que toma segun el ancho y el tamanio de fuente de la
    ' celda, en vez de contar renglones de forma fija.
    Private Sub AjustarAltoDetalle(descripciones As List(Of String), cantAlicuotas As Integer, esSubReporte As Boolean)
        ' These cm values describe the parent layout and have to follow it if that layout changes.
        Dim altoHoja = Telerik.Reporting.Drawing.Unit.Cm(29.7)                   ' A4 vertical
        Dim altoEncabezado = Telerik.Reporting.Drawing.Unit.Cm(7.506)            ' encabezado del reporte padre (a su vez la parte superior del recuadro)
        Dim espacioFinRecuadro = Telerik.Reporting.Drawing.Unit.Cm(0.5)          ' parte inferior del recuadro del Destino
        Dim margenRecuadro = Telerik.Reporting.Drawing.Unit.Cm(0.1)              ' parte inferior del recuadro de la Razon social
        Dim margenPlanRetencion = Telerik.Reporting.Drawing.Unit.Cm(0.599)           ' parte inferior del plan de relvevamiento
        Dim crecimientoCrosstabCantAli = Telerik.Reporting.Drawing.Unit.Cm(0.499)    ' crecimiento del ReportFooter si hay mas de una alicuota
        Dim alisarHeightCrosstabPlus = Telerik.Reporting.Drawing.Unit.Cm(0.2)        ' margen que se le agrega al crosstab de plan de relevamiento
        Dim crosstab As Telerik.Reporting.Crosstab = Nothing
        Dim celdaReferencia As Telerik.Reporting.TextBox = Nothing
        Dim altoPie As Telerik.Reporting.Drawing.Unit
        Dim margenHoja As cfg_Configuracion.MargenesHoja
        Dim espacioDisponible As Telerik.Reporting.Drawing.Unit
        Dim totalRenglones As Integer
        Dim renglonesDeMas As Integer
        Dim crecimiento As Telerik.Reporting.Drawing.Unit
        Dim altoFinal As Telerik.Reporting.Drawing.Unit
        Dim altoMinimoCrosstab As Telerik.Reporting.Drawing.Unit
        ' As a subreport with no descriptions, or when not a subreport, the detail keeps its
        ' design height.
        If esSubReporte AndAlso descripciones IsNot Nothing AndAlso descripciones.Count <> 0 Then

            ' ubicar el crosstab de plan de relevamiento visible y su celda de referencia
            If crtLineasNueva.Visible Then
                crosstab = crtLineasNueva
                celdaReferencia = txtDescripcionFacANueva
            ElseIf crtLineasFac.Visible Then
                crosstab = crtLineasFac
                celdaReferencia = txtDescripcionFac
            End If

            ' When neither items crosstab is visible, nothing is changed.
            If crosstab IsNot Nothing Then

                ' si no hay linea de fechas, el encabezado padre sube hasta el crosstab
                If Not pnlFechas.Visible Then
                    altoEncabezado -= pnlFechas.Height
                End If

                ' alto del chasis del pie del reporte
                altoPie = ReportFooterSection1.Height

                ' si el pie crece por tener mas de una alicuota IVA, sumarlo
                If crtTotalesFacADiscr.Visible AndAlso cantAlicuotas > 1 Then
                    ' Each aliquot after the first adds 0.499 cm. For example, 3 aliquots add
                    ' 0.998 cm.
                    altoPie += crecimientoCrosstabCantAli * (cantAlicuotas - 1)
                End If

                margenHoja = cfg_Configuracion.Param_MARGENES_MM_FE

                ' espacio vertical que queda entre el encabezado padre, el pie del reporte
                ' y los margenes inferior y superior de la hoja
                espacioDisponible = altoHoja - Telerik.Reporting.Drawing.Unit.Mm(margenHoja.Superior) - Telerik.Reporting.Drawing.Unit.Mm(margenHoja.Inferior) -
                                    altoEncabezado - espacioFinRecuadro - margenRecuadro - altoPie - alisarHeightCrosstabPlus

                ' total de renglones que ocupa la descripcion, tomando el ancho real de la celda
                totalRenglones = 0
                For Each descripcion In descripciones
                    totalRenglones += RenglonesQueOcupa(descripcion, celdaReferencia)
                Next

                ' renglones que demandan de mas por encima del renglon base de cada linea
                renglonesDeMas = totalRenglones - descripciones.Count
                ' One extra row is taken as one font size with no leading, so 8 pt ≈ 0.282 cm. For
                ' example, 4 lines using 7 rows give 3 extra rows.
                Dim alturaRenglon = Telerik.Reporting.Drawing.Unit.Point(TamanioFuente(celdaReferencia))

                ' crece a medida que aumenta la cantidad de lineas y de renglones de la descripcion
                crecimiento = (crecimientoCrosstabCantAli * (descripciones.Count - 1)) + (alturaRenglon * renglonesDeMas)

                ' For example, 3 lines with 2 extra rows at 8 pt grow by 0.499 * 2 + 0.282 * 2 ≈
                ' 1.56 cm.
                altoFinal = espacioDisponible - crecimiento
                altoMinimoCrosstab = crosstab.Top + margenPlanRetencion + crecimientoCrosstabCantAli

                ' diagnostico: muestra los altos usados para calcular el alto del detalle
                If DiagnosticoAltosActivo() Then
                    ' This overwrites the due-date legend, so while the diagnostic is on the real
                    ' legend is not printed.
                    txtLeyendaVencimiento.Value = $"[diag] lineas={descripciones.Count} renglones={totalRenglones} alicuotas={cantAlicuotas} " &
                                                  $"encabezadoPadre={altoEncabezado} pieReporte={altoPie} " &
                                                  $"disponible={espacioDisponible} renglonesDeMas={renglonesDeMas} crecimiento={crecimiento} " &
                                                  $"altoFinal={altoFinal} minimo={altoMinimoCrosstab} detailActual={detail.Height}"
                End If

                ' Clamps so a long list never leaves the detail shorter than the crosstab needs
                ' for its first line.
                If altoFinal < altoMinimoCrosstab Then altoFinal = altoMinimoCrosstab
                detail.Height = altoFinal
            End If
        End If
    End Sub

    ' Indica si se debe imprimir el diagnostico de altos en la leyenda vencimiento.
    ' Se activa con el parametro DIAGNOSTICO ALTOS FACTURA ELECTRONICA.
    Private Function DiagnosticoAltosActivo() As Boolean
        ' Only the exact value "1" turns the diagnostic on. The default is "0".
        Return ("1" = parametro.GetValor("DIAGNOSTICO ALTOS FACTURA ELECTRONICA", "0",
                                   "1=Imprime en el comprobante de Factura Electronica los altos calculados para ajustar el largo de la hoja. Es solo para diagnosticar problemas de paginado. 0=No imprime nada, es lo normal.",
                                   ClsEnumerados.Acceso.SOLO_DESARROLLO, "REPORTES"))
    End Function

    ' Acomoda el pie del reporte segun el contenido de los items que lo integran.
    Private Sub AcomodarPie()

        ' Espacio entre el panel de totales y la linea de pie
        Dim altoCrosstab = txtLineaPie.Top - (pnlTotales.Top + pnlTotales.Height)
        ' Both gaps are taken from the design positions before anything moves, and they are
        ' reapplied further down.
        Dim margenTalonRetiro = pnlTalonRetiro.Top - (PanelFooter.Top + PanelFooter.Height)

        ' Oculta las leyendas que no tienen contenido y acomoda las visibles una debajo de la otra
        If String.IsNullOrWhiteSpace(txtLeyendaVencimiento.Value) AndAlso Not DiagnosticoAltosActivo() Then txtLeyendaVencimiento.Visible = False
        If String.IsNullOrWhiteSpace(txtPieFactura.Value) Then txtPieFactura.Visible = False

        Dim topLeyenda = txtLeyendaVencimiento.Top
        ' Hidden legends take no space, and the visible ones are stacked starting from the first
        ' legend's design top.
        For Each leyenda In {txtLeyendaVencimiento, txtPieFactura}
            If leyenda.Visible Then
                leyenda.Top = topLeyenda
                topLeyenda = leyenda.Top + leyenda.Height
            End If
        Next

        ' Desplaza el panel de totales debajo de las leyendas
        Dim topTotales = pnlTotales.Top
        pnlTotales.Top = topLeyenda

        ' Pasa al panel de totales los elementos que todavia estan en el pie, conservando su posicion
        For Each cntrl In New Telerik.Reporting.ReportItem() {codigoBarra,
                           txtPagos, txtCuentaBancaria, imgFirma,
                           txtNAclaracion, TextBox22, PictureBox1,
                           TextBox4, TextBox24, TextBox15,
                           txtPieCAE, TextBox43, txtPieVtoCAE}
            ' Items already in the panel are skipped, so a second call does not offset them twice.
            If Not cntrl.Parent Is pnlTotales Then
                PanelFooter.Items.Remove(cntrl)
                ' Turns footer coordinates into panel coordinates using the panel's top before it
                ' moved. For example, an item at 3.0 cm with the panel at 2.5 cm ends at 0.5 cm.
                cntrl.Top = cntrl.Top - topTotales
                cntrl.Left = cntrl.Left - pnlTotales.Left
                pnlTotales.Items.Add(cntrl)
            End If
        Next

        ' Oculta los elementos del pie que no tienen contenido
        If String.IsNullOrWhiteSpace(txtPagos.Value) Then txtPagos.Visible = False
        If String.IsNullOrWhiteSpace(txtCuentaBancaria.Value) Then txtCuentaBancaria.Visible = False
        If imgFirma.Value Is Nothing Then imgFirma.Visible = False
        If String.IsNullOrWhiteSpace(txtNAclaracion.Value) Then txtNAclaracion.Visible = False

        Dim crtTotales = New Telerik.Reporting.ReportItem() {crtTotalesFacADiscr, crtTotalesFac, crtTotalesFacA}
        ' Takes the leftmost visible totals crosstab. If none is visible, the panel width is used,
        ' so txtPagos is only limited by the panel edge.
        Dim offsetXTotales = crtTotales.Where(Function(t) t.Visible).Select(Function(t) t.Left).DefaultIfEmpty(pnlTotales.Width).Min

        ' Narrows txtPagos so it keeps SeparacionPie clear of the totals.
        If txtPagos.Left + txtPagos.Width > offsetXTotales - SeparacionPie Then txtPagos.Width = offsetXTotales - SeparacionPie - txtPagos.Left

        codigoBarra.Stretch = True
        codigoBarra.Size = New Telerik.Reporting.Drawing.SizeU(LadoQR, LadoQR)

        ' Coloca los textos del pie uno debajo del otro
        Dim top = TextBox22.Top
        ' These four are stacked without checking visibility, so a hidden one still takes up its
        ' height.
        For Each txt In New Telerik.Reporting.ReportItem() {TextBox22, PictureBox1, TextBox4, TextBox24}
            txt.Top = top
            top = txt.Top + txt.Height + SeparacionTextosPie
        Next

        ' ColumnaPie is used as flags. Izquierda and Derecha reach whichever of these four keys
        ' share a bit with them. Every column starts at 0.
        Dim fondoColumna = New Dictionary(Of ColumnaPie, Telerik.Reporting.Drawing.Unit) From {
           {ColumnaPie.QR, Telerik.Reporting.Drawing.Unit.Cm(0)},
           {ColumnaPie.Centro, Telerik.Reporting.Drawing.Unit.Cm(0)},
           {ColumnaPie.Firma, Telerik.Reporting.Drawing.Unit.Cm(0)},
           {ColumnaPie.Cuenta, Telerik.Reporting.Drawing.Unit.Cm(0)}
        }

        ' Order matters here. Each block goes below what earlier calls left in its columns, so
        ' moving a call changes the vertical position of its block.
        ApilarBloquePie(fondoColumna, ColumnaPie.Izquierda, crtOtrosTributos)
        ApilarBloquePie(fondoColumna, ColumnaPie.Derecha, crtTotales)
        ApilarBloquePie(fondoColumna, ColumnaPie.Izquierda, txtPagos)
        ApilarBloquePie(fondoColumna, ColumnaPie.Centro, txtLeyendaFacAMonotributo)
        ApilarBloquePie(fondoColumna, ColumnaPie.QR, codigoBarra)
        ApilarBloquePie(fondoColumna, ColumnaPie.Centro, txtLeyendaArca)
        ApilarBloquePie(fondoColumna, ColumnaPie.Centro, TextBox22, PictureBox1, TextBox4, TextBox24)
        ApilarBloquePie(fondoColumna, ColumnaPie.Cuenta, txtCuentaBancaria)
        ApilarBloquePie(fondoColumna, ColumnaPie.Firma, imgFirma, txtNAclaracion)
        ApilarBloquePie(fondoColumna, ColumnaPie.Derecha, TextBox15, txtPieCAE, TextBox43, txtPieVtoCAE)

        ' Recalcula el alto del pie en función de la columna más alta (suma el margen del recuadro al final)
        pnlTotales.Height = fondoColumna.Values.Max + MargenRecuadroPie

        ' Acomoda los elementos del pie con margen
        topTotales = pnlTotales.Top + pnlTotales.Height + altoCrosstab
        If txtLineaPie.Visible Then
            ' Keeps the design distance between the line and the page-foot text.
            Dim separacionDP = txtPieDePagina.Top - txtLineaPie.Top
            txtLineaPie.Top = topTotales
            txtPieDePagina.Top = topTotales + separacionDP

            ' Establece el nuevo alto del pie
            topTotales = Telerik.Reporting.Drawing.Unit.Max(txtLineaPie.Top + txtLineaPie.Height, txtPieDePagina.Top + txtPieDePagina.Height)
        Else
            ' The page-foot text is shown only together with its line.
            txtPieDePagina.Visible = False
        End If

        ' Ajusta el alto del pie y del reporte
        PanelFooter.Height = topTotales
        ' The stub follows the footer and keeps its design gap, and the section then ends at the
        ' bottom of the stub.
        pnlTalonRetiro.Top = PanelFooter.Top + PanelFooter.Height + margenTalonRetiro
        ReportFooterSection1.Height = pnlTalonRetiro.Top + pnlTalonRetiro.Height

    End Sub

    ''' <summary>
    ''' Places a block's visible items below the deepest bottom among the columns it spans, plus
    ''' SeparacionPie, keeping their offsets to each other. If a block has no visible item, the
    ''' columns are left unchanged.
    ''' </summary>
    Private Sub ApilarBloquePie(fondoColumna As Dictionary(Of ColumnaPie, Telerik.Reporting.Drawing.Unit), columnas As ColumnaPie, ParamArray items As Telerik.Reporting.ReportItem())

        ' Filtra sólo los visibles
        Dim visibles = items.Where(Function(x) x.Visible).ToList()
        If visibles.Count = 0 Then Exit Sub

        ' Obtiene las columnas del diccionario
        Dim columnasFondo = fondoColumna.Keys.Where(Function(x) (x And columnas) <> 0).ToList()

        ' Obtiene el alto máximo
        Dim altoMax = MargenRecuadroPie
        ' Never starts above MargenRecuadroPie. For example, column bottoms of 1.2 and 2.0 with a
        ' 0.2 separation place the block at 2.2.
        For Each columna In columnasFondo
            altoMax = Telerik.Reporting.Drawing.Unit.Max(altoMax, fondoColumna(columna) + SeparacionPie)
        Next

        ' Apila los elementos
        Dim deltaY = altoMax - visibles.Min(Function(x) x.Top)
        For Each item In visibles
            item.Top += deltaY
        Next

        ' Nuevos altos del fondo de las columnas
        Dim nuevoAlto = visibles.Max(Function(x) x.Top + x.Height)
        ' The new bottom is always at least the old one plus the separation, so a column's bottom
        ' only moves down.
        For Each columna In columnasFondo
            fondoColumna(columna) = nuevoAlto
        Next

    End Sub

    ' Devuelve el tamanio de fuente (en puntos) de la celda de referencia
    Private Function TamanioFuente(celda As Telerik.Reporting.TextBox) As Double
        ' A missing cell or a size that is not positive falls back to 8 pt, so the row height is
        ' never zero.
        If celda Is Nothing OrElse celda.Style.Font.Size.Value <= 0 Then
            Return 8
        End If
        Return celda.Style.Font.Size.Value
    End Function

    ' Calcula cuantos renglones demanda un texto, considerando el ancho util de la celda y su fuente.
    ' El calculo se hace con el modo tipografico. Como maximo se cuentan 3 renglones.
    Private Function RenglonesQueOcupa(texto As String, celda As Telerik.Reporting.TextBox) As Integer

        ' Empty text or a missing cell counts as the single base row that every line has.
        If String.IsNullOrWhiteSpace(texto) OrElse celda Is Nothing Then Return 1

        Try
            ' Width.Value is read as centimetres, so the cell width must be set in cm. 0.1411 cm
            ' equals 4 pt, and that is taken off the width before measuring.
            Dim anchoCm As Double = celda.Width.Value - 0.1411111111111111
            If anchoCm <= 0 Then Return 1

            Using bmp As New Bitmap(1, 1)
                Using g As Graphics = Graphics.FromImage(bmp)
                    Dim nombreFuente As String = "Arial"
                    If Not String.IsNullOrWhiteSpace(celda.Style.Font.Name) Then nombreFuente = celda.Style.Font.Name

                    Using fuente As New Font(nombreFuente, CSng(TamanioFuente(celda)))

                        Using formato As New StringFormat(StringFormat.GenericTypographic)
                            ' Clearing the flags keeps the typographic spacing, and because NoWrap
                            ' is not set the text wraps, so the rows filled are counted.
                            formato.FormatFlags = 0
                            ' Converts cm to pixels at 96 per inch, matching the measuring bitmap.
                            ' For example, 5 cm gives 5 / 2.54 * 96 ≈ 189 px.
                            Dim anchoTexto = CSng(anchoCm / 2.54 * 96)
                            Dim caracteres As Integer = 0
                            Dim renglones As Integer = 0
                            ' The 10000 height keeps the text from being cut vertically, so every
                            ' wrapped row is counted.
                            g.MeasureString(texto, fuente, New SizeF(anchoTexto, 10000), formato, caracteres, renglones)
                            ' A measure of 0 rows still counts as the base row, and anything above
                            ' 3 counts as 3.
                            Return Math.Min(3, Math.Max(1, renglones))
                        End Using
                    End Using
                End Using
            End Using
        Catch
            ' Any failure while building the font or measuring counts as a single row, so the
            ' detail falls back to its base height.
            Return 1
        End Try
    End Function

End Class
