Option Compare Text

Imports modEntities
Imports modEntities.cfg_Configuracion
Imports Telerik.Reporting
Partial Public Class rptFacturaElectronica
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Valida si el alto calculado en el reporte es correcto en funcion de la
    ''' cantidad de lineas, y su descripcion. Si el alto de la fila es mas pequeño
    ''' del esperado, entonces el cuadro de texto que contiene la descripcion
    ''' corta el texto por la mitad de la misma, porque se pasa del alto asignado.
    ''' </summary>
    ''' <param name="cantAlicuotas">Cantidad de alicuotas discriminadas en el pie</param>
    Private Sub AjustarAltoDetalle(descripciones As List(Of String), cantAlicuotas As Integer, esSubReporte As Boolean)
        Dim maxAlto As Drawing.Unit = Drawing.Unit.Cm(29.7)
        Dim anchoEncabezado As Drawing.Unit = Drawing.Unit.Cm(7.506)
        Dim margenFila As Drawing.Unit = Drawing.Unit.Cm(0.5)
        Dim margenTitulo As Drawing.Unit = Drawing.Unit.Cm(0.1)
        Dim separacionDeFilas As Drawing.Unit = Drawing.Unit.Cm(0.599)
        Dim filaExtraPorAlicuota As Drawing.Unit = Drawing.Unit.Cm(0.499) 'cada alicuota agrega una fila extra al Pie del reporte
        Dim SeparacionTitulosDetalle As Drawing.Unit = Drawing.Unit.Cm(0.2)

        ' Only the subreport path resizes. Otherwise detail.Height is left as designed.
        If esSubReporte Then
            If descripciones Is Nothing OrElse descripciones.Count = 0 Then Return

            'Defino cual es el crosstab y el texto a usar (nuevo o anterior)
            Dim crt As Crosstab = Nothing
            Dim txt As TextBox = Nothing
            ' If both crosstabs are visible, crtLineasNueva wins.
            If crtLineasNueva.Visible Then
                crt = crtLineasNueva : txt = txtDescripcionFacANueva
            ElseIf crtLineasFac.Visible Then
                crt = crtLineasFac : txt = txtDescripcionFac
            End If
            If crt Is Nothing Then Return


            ' A hidden date panel frees its height for the detail.
            If Not pnlFechas.Visible Then anchoEncabezado -= pnlFechas.Height

            Dim AltoPieFactura As Drawing.Unit = ReportFooterSection1.Height
            'En el pie se imprime una linea por cada alicuota discriminada, aumentando el alto del sector
            If crtTotalesFacADiscr.Visible AndAlso cantAlicuotas > 1 Then
                ' The footer height already includes one rate row. With 3 rates, 2 × 0.499 = 0.998
                ' cm is added.
                AltoPieFactura += filaExtraPorAlicuota * (cantAlicuotas - 1)
            End If

            Dim margenHoja = Param_MARGENES_MM_FE
            ' Sheet height minus top and bottom margins, header, row and title margins, footer and
            ' title gap. Param_MARGENES_MM_FE is in millimetres.
            Dim altoDisponible As Drawing.Unit = maxAlto - Drawing.Unit.Mm(CDbl(margenHoja.Superior)) - Drawing.Unit.Mm(CDbl(margenHoja.Inferior)) - anchoEncabezado - margenFila - margenTitulo - AltoPieFactura - SeparacionTitulosDetalle

            '1) Cuantos renglones ocupa cada detalle
            Dim renglonesLineasFac As Integer = 0
            For Each descripcion In descripciones
                renglonesLineasFac += RenglonesQueOcupa(descripcion, txt)
            Next
            'Pribevex linea no es un renglon de mas
            Dim renglonesDeMas As Integer = renglonesLineasFac - descripciones.Count

            '2) Altura del renglon, cuando el crosstab expande si ocupa dos renglones
            Dim altoPorFila As Drawing.Unit = Drawing.Unit.Point(TamanioFuente(txt))
            ' Each description after the first adds 0.499 cm, and each extra wrapped line adds one
            ' font size in points. Example: 3 descriptions, 5 lines, 8 pt: 0.998 cm + 16 pt
            ' (≈0.564 cm) ≈ 1.562 cm.
            Dim alturaExtraPorCrecimiento As Drawing.Unit = filaExtraPorAlicuota * (descripciones.Count - 1) + altoPorFila * renglonesDeMas
            Dim ALTO_FINAL As Drawing.Unit = altoDisponible - alturaExtraPorCrecimiento
            ' Floor used when the computed height is zero, negative or too small: crosstab top
            ' plus one row and one extra row.
            Dim ALTO_MINIMO As Drawing.Unit = crt.Top + separacionDeFilas + filaExtraPorAlicuota

            ' Diagnostics overwrite the due-date legend with the computed heights.
            If DiagnosticoAltosActivo() Then
                txtLeyendaVencimiento.Value = $"[diag] lineas={descripciones.Count} renglones={renglonesLineasFac} alicuotas={cantAlicuotas} " &
                $"encabezadoPadre={anchoEncabezado} pieReporte={AltoPieFactura} " &
                $"disponible={altoDisponible} renglonesDeMas={renglonesDeMas} crecimiento={alturaExtraPorCrecimiento} " &
                $"altoFinal={ALTO_FINAL} minimo={ALTO_MINIMO} detailActual={detail.Height}"
            End If
            'Validar, si el algoritmo da negativo o cero fuerzo al minimo, si da un valor positivo: usar ese
            If ALTO_FINAL < ALTO_MINIMO Then ALTO_FINAL = ALTO_MINIMO

            'Asigno el alto final
            detail.Height = ALTO_FINAL
        End If
    End Sub

    Private Function DiagnosticoAltosActivo() As Boolean
        ' Only the value "1" turns diagnostics on. The default is "0".
        Return "1" = parametro.GetValor("DIAGNOSTICO ALTOS FACTURA ELECTRONICA", "0", "1=Imprime en el comprobante de Factura Electronica los altos calculados para ajustar el largo de la hoja. Es solo para diagnosticar problemas de paginado. 0=No imprime nada, es lo normal.", ClsEnumerados.Acceso.Sistema, "REPORTES")
    End Function

    ''' <summary>
    ''' Esta funcion estetica agrupa elementos que hacen referencia al Pago, los ubica en el pie de pagina y les ajusta tamaño.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AcomodarPie()

        'Guardo las medidas antes de moverlas
        Dim separacionPieLinea = txtLineaPie.Top - (pnlTotales.Top + pnlTotales.Height)
        ' Both gaps are measured before anything moves, because the steps below change these tops.
        Dim SeparacionPieAPie = PanelFooter.Top - (txtPieFactura.Top + txtPieFactura.Height)

        'Si no hay reglones ocultos
        If String.IsNullOrWhiteSpace(txtLeyendaClienteCtaCte.Value) Then
            pnlLeyendaCtaCte.Visible = False
        End If
        ' The diagnostic text is written into txtLeyendaVencimiento, so the box stays visible
        ' while diagnostics are on.
        If String.IsNullOrWhiteSpace(txtLeyendaVencimiento.Value) AndAlso Not DiagnosticoAltosActivo() Then
            txtLeyendaVencimiento.Visible = False
        End If
        If String.IsNullOrWhiteSpace(txtPieFactura.Value) Then
            txtPieFactura.Visible = False
        End If

        '1) Apilar contenidos en "textos grandes"
        Dim topTxt As Drawing.Unit = pnlLeyendaCtaCte.Top
        ' Order is cta-cte legend, due-date legend, invoice footer text. Hidden ones are skipped
        ' and leave no gap.
        For Each txt As ReportItem In New ReportItem() { _
                pnlLeyendaCtaCte, txtLeyendaVencimiento, txtPieFactura}
            If txt.Visible Then
                txt.Top = topTxt
                topTxt = txt.Top + txt.Height
            End If
        Next
        ' PanelFooter follows the last visible text and keeps the gap it had in the layout.
        PanelFooter.Top = topTxt + SeparacionPieAPie

        '2) Acomodar totales de margen derecho y extras de pie de pagina dentro del recuadro de totales.
        Dim topPieFondo As Drawing.Unit = pnlTotales.Top

        ' 2.1) Muevo cosas del pie de factura al recuadro de totales
        For Each w As ReportItem In New ReportItem() {codigoBarra, txtPagos, _
                txtCuentaBancaria, imgFirma,
                txtNAclaracion, TextBox22, PictureBox1, TextBox4, TextBox24, TextBox15, txtPieCAE, TextBox43,
                txtPieVtoCAE}
            ' Item positions are converted into pnlTotales coordinates. The Parent check stops a
            ' second run from removing the item again and subtracting the offsets twice.
            If w.Parent IsNot pnlTotales Then
                PanelFooter.Items.Remove(w)
                w.Top -= topPieFondo
                w.Left -= pnlTotales.Left
                pnlTotales.Items.Add(w)
            End If
        Next

        '2.2) Controlo, si no hay para mostrar en el pie, que no muestre
        If String.IsNullOrWhiteSpace(txtPagos.Value) Then
            txtPagos.Visible = False
        End If
        If String.IsNullOrWhiteSpace(txtCuentaBancaria.Value) Then
            txtCuentaBancaria.Visible = False
        End If
        If imgFirma.Value Is Nothing Then
            imgFirma.Visible = False
        End If
        If String.IsNullOrWhiteSpace(txtNAclaracion.Value) Then
            txtNAclaracion.Visible = False
        End If

        '2.3) Busco lo más a la izquierda de los totales de la derecha para no superponer el pie
        Dim items As ReportItem() = {crtTotalesFacADiscr, crtTotalesFac, crtTotalesFacA}
        ' When no totals crosstab is visible, the limit is the right edge of pnlTotales.
        Dim leftMinimo As Drawing.Unit = items.Where(Function(t) t.Visible) _
            .Select(Function(t) t.Left) _
            .DefaultIfEmpty(pnlTotales.Width) _
            .Min

        ' 2.4) Si los pagos superan este tope, cuido que no se superpongan
        If txtPagos.Left + txtPagos.Width > leftMinimo - SeparacionPie Then
            txtPagos.Width = leftMinimo - SeparacionPie - txtPagos.Left
        End If

        ' 2.5) Acomodo del QR
        codigoBarra.Stretch = True
        ' Forces a square QR of side LadoQR.
        codigoBarra.Size = New Drawing.SizeU(LadoQR, LadoQR)

        ' 2.6) Apilo los textos del centro
        Dim topTextoCentro As Drawing.Unit = TextBox22.Top
        ' Visibility is not checked here, so a hidden item still takes its height plus
        ' SeparacionTextosPie.
        For Each textoCentro As ReportItem In New ReportItem() {TextBox22, PictureBox1, TextBox4, TextBox24}
            textoCentro.Top = topTextoCentro
            topTextoCentro = textoCentro.Top + textoCentro.Height + SeparacionTextosPie
        Next

        '3) Apilar contenidos en Pie por columnas
        Dim medidas = New Dictionary(Of ColumnaPie, Drawing.Unit) From {
            {ColumnaPie.QR, Drawing.Unit.Cm(0)},
            {ColumnaPie.Centro, Drawing.Unit.Cm(0)},
            {ColumnaPie.Firma, Drawing.Unit.Cm(0)},
            {ColumnaPie.Cuenta, Drawing.Unit.Cm(0)}}

        '3.1) Acomodo de la izquierda
        ApilarBloquePie(medidas, ColumnaPie.Izquierda, crtOtrosTributos)
        'Solo entrara en el bloque si hay totales visibles
        ApilarBloquePie(medidas, ColumnaPie.Derecha, items)
        ' Call order matters, because each call starts from the column bottoms left by earlier
        ' calls.
        ApilarBloquePie(medidas, ColumnaPie.Izquierda, txtPagos)

        '3.2) Acomodo del centro
        ApilarBloquePie(medidas, ColumnaPie.Centro, txtLeyendaFacAMonotributo)
        ApilarBloquePie(medidas, ColumnaPie.QR, codigoBarra)
        ApilarBloquePie(medidas, ColumnaPie.Centro, txtLeyendaArca)
        ApilarBloquePie(medidas, ColumnaPie.Centro, TextBox22, PictureBox1, TextBox4, TextBox24)

        '3.3) Firma
        ApilarBloquePie(medidas, ColumnaPie.Cuenta, txtCuentaBancaria)
        ApilarBloquePie(medidas, ColumnaPie.Firma, imgFirma, txtNAclaracion)

        '3.4) Acomodo a la derecha
        ApilarBloquePie(medidas, ColumnaPie.Derecha, TextBox15, txtPieCAE, TextBox43, txtPieVtoCAE)
        '3.5) Ajusto el recuadro de totales al contenido
        pnlTotales.Height = medidas.Values.Max + MargenRecuadroPie

        '4) traslado de Pie de Pagina junto a la Linea debajo del panel recuadro
        topPieFondo = pnlTotales.Top + pnlTotales.Height + separacionPieLinea

        If txtLineaPie.Visible Then
            ' Keeps the page text at the same offset below the line.
            Dim DiferenciaTopPieDePagina As Drawing.Unit = txtPieDePagina.Top - txtLineaPie.Top
            txtLineaPie.Top = topPieFondo
            txtPieDePagina.Top = topPieFondo + DiferenciaTopPieDePagina
            ' The footer bottom is whichever of the two ends lower.
            topPieFondo = Drawing.Unit.Max(txtLineaPie.Top + txtLineaPie.Height, txtPieDePagina.Top + txtPieDePagina.Height)
        Else
            ' With the line hidden, the page text is hidden too, and the footer ends at the totals
            ' panel plus its gap.
            txtPieDePagina.Visible = False
        End If
        PanelFooter.Height = topPieFondo
        ' The footer section grows to contain the moved PanelFooter.
        ReportFooterSection1.Height = PanelFooter.Top + PanelFooter.Height
    End Sub

    ''' <summary>
    ''' Apila los items visibles del bloque debajo del contenido mas bajo de las columnas que abarca,
    ''' y registra el nuevo fondo de esas columnas.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ApilarBloquePie(fondoColumna As Dictionary(Of ColumnaPie, Drawing.Unit), columnas As ColumnaPie, ParamArray items As ReportItem())
        Dim pieItem As List(Of ReportItem) = items.Where(Function(x) x.Visible).ToList
        ' With no visible items the column bottoms stay unchanged, so hidden blocks leave no gap.
        If pieItem.Count Then
            ' A key joins the block only when all its bits are inside columnas. Only dictionary
            ' keys count, so a value matching none gives an empty list and the block starts at
            ' MargenRecuadroPie.
            Dim columnasBloque As List(Of ColumnaPie) = fondoColumna.Keys.Where(Function(t) t = (t And columnas)).ToList

            'Determino cuanto miden todas las columnas que abarca este bloque, me quedo con la que mas necesita
            Dim nuevoTopBody As Drawing.Unit = MargenRecuadroPie
            For Each columna In columnasBloque
                nuevoTopBody = Drawing.Unit.Max(nuevoTopBody, fondoColumna(columna) + SeparacionPie)
            Next

            'Desplazo todos los items del bloque manteniendo su posicion relativa
            Dim deltaItems As Drawing.Unit = nuevoTopBody - pieItem.Min(Function(x) x.Top)
            For Each item In pieItem
                item.Top += deltaItems
            Next

            'Cuanto es lo Maximo que necesita este bloque, teniendo desplazado todos los elementos
            Dim maxBloque = pieItem.Max(Function(x) x.Top + x.Height)

            'Establezco este valor en TODAS las columnas involucradas en el bloque (si quien mas abajo termina es el QR, la descripcion
            'se alineara con el tambien a ese valor.
            For Each columna In columnasBloque
                ' Every spanned column gets the same bottom, so a later block in any of them
                ' starts below the tallest item here, even if that item sits in another column.
                fondoColumna(columna) = maxBloque
            Next

        End If
    End Sub

    ''' <summary>
    ''' Trae del tamaño del texto especificado como origen del valor default. Si es > 0 lo toma, sino 8d
    ''' </summary>
    ''' <param name="celda"></param>
    ''' <returns></returns>
    Private Function TamanioFuente(celda As TextBox) As Double
        ' Falls back to 8 pt when there is no cell or no positive size.
        If celda Is Nothing OrElse celda.Style.Font.Size.Value <= 0 Then
            Return 8.0
        Else
            Return celda.Style.Font.Size.Value
        End If
    End Function

    ''' <summary>
    ''' Dado el texto del renglon, mide cuantos renglones ocuparia en el ancho util de la celda (entre 1 y 3).
    ''' </summary>
    ''' <param name="texto"></param>
    ''' <param name="celda"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function RenglonesQueOcupa(texto As String, celda As TextBox) As Integer
        ' Blank text or a missing cell counts as one line.
        If String.IsNullOrWhiteSpace(texto) OrElse celda Is Nothing Then Return 1

        Try
            'Ancho util del renglon, (descontando los margenes internos agregados por Reporting)
            Dim anchoUtil As Double = celda.Width.Value - 0.1411111111111111
            If anchoUtil <= 0 Then Return 1

            Using bmp As New System.Drawing.Bitmap(1, 1)
                Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(bmp)
                    Dim nombreFuente As String = "Arial"
                    If Not String.IsNullOrWhiteSpace(celda.Style.Font.Name) Then
                        nombreFuente = celda.Style.Font.Name
                    End If
                    Using fuente As New System.Drawing.Font(nombreFuente, CSng(TamanioFuente(celda)))
                        Using formato As New System.Drawing.StringFormat(System.Drawing.StringFormat.GenericTypographic)
                            ' Clears the flags GenericTypographic sets, so only the width limits
                            ' the wrapping.
                            formato.FormatFlags = CType(0, System.Drawing.StringFormatFlags)

                            'Convierto cm de ancho a pixeles usando 96 pixeles por pulgada
                            Dim anchoUtilPixeles As Single = CSng(anchoUtil / 2.54 * 96.0)

                            Dim caracteresAjustados As Integer = 0
                            Dim renglonesMedidos As Integer = 0
                            ' The 10000 px height is effectively unbounded, so renglonesMedidos
                            ' reflects wrapping by width alone.
                            g.MeasureString(texto, fuente, New System.Drawing.SizeF(anchoUtilPixeles, 10000.0F),
                                              formato, caracteresAjustados, renglonesMedidos)

                            ' Capped at 3, so a longer description is still counted as 3 lines.
                            Return Math.Min(3, Math.Max(1, renglonesMedidos))
                        End Using
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any measuring failure counts as a single line.
            Return 1
        End Try

    End Function

End Class
