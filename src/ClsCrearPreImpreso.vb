' Prints invoices (factura) and delivery notes (remito) onto pre-printed paper as fixed-width ANSI
' text sent raw to a Windows print queue. Each public entry point first picks a printer into the
' impresora property. It then prints directly, or it splits the item list into chunks of
' CANTIDAD_DE_LINEAS_POR_HOJA and prints each chunk as its own sheet, with a higher document
' number, carry-over legends and totals only on the last sheet. Each layout helper builds one row
' in the shared cadena field and sends it as its own print job. Field positions depend on the
' exact number of rows emitted, so changing how many rows a helper writes shifts everything
' printed after it. Option Compare Text makes = on strings case-insensitive, so tipo = "a" also
' matches.
Option Compare Text

Imports modEntities
Imports modFunciones
Imports System.Runtime.InteropServices

Public Class ClsCrearPreImpreso
    ''' <summary>
    ''' Right edge for Fecha and NroComprobante: they pad with spaces so the text ends at column 80.
    ''' </summary>
    Private Const COLUMNAMAX As Integer = 80
    ''' <summary>
    ''' Width limit for the name and address columns and the pad width of the "HOJA NUMERO" legends.
    ''' </summary>
    Private Const FILAMAX As Integer = 50
    ''' <summary>
    ''' Read once per instance, default 20. It is both the line count above which a document is
    ''' split into sheets and the number of body rows every sheet reserves, so footers always land
    ''' on the same row. A value of zero would make the \ and Mod in the split methods throw
    ''' DivideByZeroException for any non-empty list.
    ''' </summary>
    Private CANTIDAD_DE_LINEAS_POR_HOJA As Integer = parametro.GetValor("CANTIDAD DE LINEAS EN PRE IMPRESO", 20, "Especifica la cantidad de lineas que se pueden imprimir en el papel pre impreso")
    ''' <summary>
    ''' Shared row buffer: each row helper overwrites it before sending, so its value never carries
    ''' from one row to the next.
    ''' </summary>
    Private cadena As String = ""
    ''' <summary>
    ''' Scratch fields for the truncation helpers. LeyendaNumeroDeHojaYSubTotal and
    ''' FacturaLineaFinal declare locals with the same names that hide these fields.
    ''' </summary>
    Private parte1 As String
    Private parte2 As String
    Private _impresora As String
    ''' <summary>
    ''' Scratch values: max holds a string length and cort the number of characters to remove beyond
    ''' a column limit.
    ''' </summary>
    Private max, cort As Integer

    ''' <summary>
    ''' Stores the session in the shared ClsVariablesSesion.Instancia, which printer selection,
    ''' parameter lookups by Sucursal.id and the database reload in the invoice split all read.
    ''' </summary>
    Public Sub New(ByVal variableSesion As ClsVariablesSesion)
        ClsVariablesSesion.Instancia = variableSesion
    End Sub

    ''' <summary>
    ''' Leaves ClsVariablesSesion.Instancia as it is, so it must already hold a session before
    ''' anything is printed.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Queue name that every SendStringToPrinter call in this class uses.
    ''' SeleccionarImpresoraFactura and SeleccionarImpresoraRemito set it before printing starts.
    ''' </summary>
    Public Property impresora() As String
        Get
            Return _impresora
        End Get
        Set(value As String)
            _impresora = value
        End Set
    End Property

    ''' <summary>
    ''' Exactly CANTIDAD_DE_LINEAS_POR_HOJA lines still fit on one sheet. The single-sheet call
    ''' passes the same invoice as chunk and original and uses Imprimir's defaults: sheet 0, last
    ''' sheet, 2 copies.
    ''' </summary>
    Public Sub ImprimirFactura(ByVal Factura As factura)
        SeleccionarImpresoraFactura(Factura)
        If Factura.lst_FacturaLinea.Count > CANTIDAD_DE_LINEAS_POR_HOJA Then
            TratarFacturaConVariasHojasPreImpresas(Factura)
        Else ''factura de una sola hoja
            Imprimir(Factura, Factura)
        End If

    End Sub
    ''' <summary>
    ''' Starts from the system default printer, which a new PrinterSettings reports. It then
    ''' replaces it with the installed printer whose name matches the configured name for the
    ''' invoice kind, ignoring case. Reconciled type A and type B invoices use their own parameters,
    ''' and any unreconciled invoice uses the X parameter. With no matching printer, or a reconciled
    ''' invoice of another type, the default printer stays selected.
    ''' </summary>
    Private Sub SeleccionarImpresoraFactura(Factura As factura)
        Dim printerSettings As New System.Drawing.Printing.PrinterSettings()
        Dim impresoraFacturaA As String = parametro.GetValor("NOMBRE_IMPRESORA_FACTURA_A", "Impresora A", "Nombre de la impresora instalada donde se imprimen las facturas tipo A", ClsVariablesSesion.Instancia.Sucursal.id)
        Dim impresoraFacturaB As String = parametro.GetValor("NOMBRE_IMPRESORA_FACTURA_B", "Impresora B", "Nombre de la impresora instalada donde se imprimen las facturas tipo B", ClsVariablesSesion.Instancia.Sucursal.id)
        Dim impresoraFacturaX As String = parametro.GetValor("NOMBRE_IMRPESORA_FACTURA_X", "Impresora X", "Nombre de la impresora instalada donde se imprimen las facturas X", ClsVariablesSesion.Instancia.Sucursal.id)
        impresora = printerSettings.PrinterName
        If Factura.tipo = "A" And Factura.conciliado Then
            For Each strPrinter As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters()
                If strPrinter.ToUpper = impresoraFacturaA.ToUpper Then
                    Me.impresora = strPrinter
                End If
            Next
        ElseIf Factura.tipo = "B" And Factura.conciliado Then
            For Each strPrinter As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters()
                If strPrinter.ToUpper = impresoraFacturaB.ToUpper Then
                    Me.impresora = strPrinter
                End If
            Next
        ElseIf Not Factura.conciliado Then
            '' ES UNA FACTURA X
            For Each strPrinter As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters()
                If strPrinter.ToUpper = impresoraFacturaX.ToUpper Then
                    Me.impresora = strPrinter
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Sheet count is the ceiling of lines / per-sheet. With 45 lines and 20 per sheet: quotient 2
    ''' and remainder 5 give 3 sheets, and their ranges are (0,20), (20,20) and (40,5). With 40
    ''' lines the remainder is 0, so there are 2 full sheets.
    ''' </summary>
    Private Sub TratarFacturaConVariasHojasPreImpresas(ByVal Factura As factura)
        Dim cantidadDeHojas As Integer = 1
        Dim renglonesASobreEscribir As Integer = Factura.lst_FacturaLinea.Count
        Dim cocienteAUX As Integer = Factura.lst_FacturaLinea.Count \ CANTIDAD_DE_LINEAS_POR_HOJA
        renglonesASobreEscribir = Factura.lst_FacturaLinea.Count Mod CANTIDAD_DE_LINEAS_POR_HOJA
        cantidadDeHojas = cocienteAUX
        If renglonesASobreEscribir > 0 Then cantidadDeHojas += 1


        ' Reloaded from the database by id and passed to every sheet as facturaOriginal. Totals,
        ' the surcharge split and the average IVA rate are then taken from the whole invoice,
        ' while each clone only carries its own slice of lines.
        Dim fFULL As factura = New factura()
        fFULL.FillByfactura(Factura.id, ClsVariablesSesion.Instancia.getConn)


        For i As Integer = 0 To cantidadDeHojas - 1
            Dim FacturaDePreImpreso As factura
            ' The clone keeps header data such as number, customer, type and observations. Its
            ' line list is then replaced by this sheet's slice.
            FacturaDePreImpreso = Factura.Clone()

            If (i = (cantidadDeHojas - 1) And renglonesASobreEscribir > 0) Then
                FacturaDePreImpreso.lst_FacturaLinea = Factura.lst_FacturaLinea.GetRange(i * CANTIDAD_DE_LINEAS_POR_HOJA, renglonesASobreEscribir)
            Else
                FacturaDePreImpreso.lst_FacturaLinea = Factura.lst_FacturaLinea.GetRange(i * CANTIDAD_DE_LINEAS_POR_HOJA, CANTIDAD_DE_LINEAS_POR_HOJA)
            End If
            Dim ultimaHoja As Boolean = False
            If (i = (cantidadDeHojas - 1)) Then
                ultimaHoja = True
            End If
            ' The sheet index is added to the document number inside Imprimir, so consecutive
            ' sheets use consecutive pre-printed numbers.
            Imprimir(FacturaDePreImpreso, fFULL, i, ultimaHoja)
        Next

    End Sub

    ''' <summary>
    ''' Index is zero-based. Because + binds tighter than &amp;, hojaActual 0 prints "HOJA NUMERO:
    ''' 1". The subtotal is currency-formatted in the current culture and padded to 10 columns ahead
    ''' of the padded page legend.
    ''' </summary>
    Private Sub LeyendaNumeroDeHojaYSubTotal(ByVal hojaActual As Integer, ByVal subTotal As Decimal)
        Dim parte1 As String = ""
        Dim parte2 As String = FuncUtiles.CerosAIzq("HOJA NUMERO: " & hojaActual + 1, FILAMAX, " ", True)
        cadena = ""

        parte1 = FuncUtiles.CerosAIzq(String.Format("{0:c}", subTotal), 10, " ", False)
        cadena = "SUB TOTAL: " & parte1 & parte2
        cadena += vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)

    End Sub
    Private Sub TransporteHojaPosterior(ByVal numeroHojaActual As Integer)
        cadena = ""
        ' For zero-based index 0 this prints "TRANSPORTE A LA HOJA NUMERO: 2", the next sheet's
        ' 1-based number.
        cadena = "TRANSPORTE A LA HOJA NUMERO: " & numeroHojaActual + 2
        cadena += vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)
    End Sub
    Private Sub TransporteHojaAnterior(ByVal numeroHojaActual As Integer)
        cadena = ""
        ' The current zero-based index equals the previous sheet's 1-based number: index 1 prints
        ' "DE LA HOJA NUMERO: 1".
        cadena = "TRANSPORTE DE LA HOJA NUMERO: " & numeroHojaActual
        cadena += vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)
    End Sub
    ''' <summary>
    ''' Prints cantidadDeCopias identical forms back to back, each with the same fixed sequence of
    ''' rows. Factura is the chunk for this sheet, and facturaOriginal is the whole invoice (the
    ''' same object when there is one sheet).
    ''' </summary>
    Private Sub Imprimir(ByVal Factura As factura, ByVal facturaOriginal As factura, Optional ByVal numeroDeHoja As Integer = 0, Optional ByVal ultimaHoja As Boolean = True, Optional ByVal cantidadDeCopias As Integer = 2)

        For i As Integer = 0 To cantidadDeCopias - 1
            ' The last 8 characters must parse as an integer, or CInt throws. The first 5
            ' characters are kept as the prefix and the sheet index is added to the number. For
            ' example, "0001-00001234" on sheet index 2 prints "0001-00001236".
            Dim nCompAUX As Integer = CInt(Right(Factura.nro_factura, 8)) '' el nro_comprobante sin el prefijo

            ''esta es una funcion para cuando la factura ocupa varias hojs de preimpreso
            Dim auxFactura As String = Left(Factura.nro_factura, 5) + FuncUtiles.CerosAIzq(nCompAUX + numeroDeHoja, 8, "0", True)
            NroComprobante(auxFactura)
            SaltarRenglones(2)


            ' Date only, converted with the current culture's short date format.
            Fecha(CStr(Factura.fecha.Date))
            SaltarRenglones(2)

            ApellidoYNombre(Factura.Entidad.ApeyNom)
            DomicilioYNroCliente(Factura.Entidad.domicilio, Factura.Cliente.legajo)
            ' Both values come from Cliente cast to entidad, which throws InvalidCastException if
            ' Cliente is another type.
            IvaYCuit(DirectCast(Factura.Cliente, entidad).iva, DirectCast(Factura.Cliente, entidad).cuil)

            SaltarRenglones(2)

            ' Non-sale kinds append tipo_factura after the payment detail, and the comparison
            ' ignores case.
            If Not Factura.tipo_factura = "VENTA" Then
                DetalleEncabezado(Factura.vDetalleFormaPago & "          " & Factura.tipo_factura)
            Else
                DetalleEncabezado(Factura.vDetalleFormaPago)
            End If

            SaltarRenglones(2)

            Dim lineasImpresas As Integer = 0
            ' Both branches take one row: a blank row on the first sheet and the "carried from"
            ' legend on later ones.
            If numeroDeHoja = 0 Then
                SaltarRenglones(1)
            Else
                TransporteHojaAnterior(numeroDeHoja)
            End If
            ' Lines are sorted by description within this sheet only, because the split happened
            ' before. Type A amount: (v_Subtotal − v_montoIvaPeso + v_iva_bonificacion) rounded to
            ' 2 places. For example, 121 − 21 + 0 = 100.00, and with cantidad 2 the unit price is
            ' 50.00. A zero cantidad makes the Decimal division throw.
            If Factura.tipo = "A" Then '' si es una factura tipo A se imprimen las lineas SIN iva
                For Each l As factura_linea In From ln As factura_linea In Factura.lst_FacturaLinea Order By ln.descripcion
                    Dim importe, precioUnitario As Decimal
                    importe = Math.Round((l.v_Subtotal - l.v_montoIvaPeso) + l.v_iva_bonificacion, 2)
                    precioUnitario = Math.Round(importe / l.cantidad, 2)
                    FacturaAgregarLinea(l.cantidad, l.descripcion, precioUnitario, importe)
                    lineasImpresas += 1
                Next
            Else '' si es una factura tipo B se imprimen las lineas CON iva
                For Each l As factura_linea In From ln As factura_linea In Factura.lst_FacturaLinea Order By ln.descripcion
                    Dim precioUnitario As Decimal
                    ' Type B prints the gross subtotal and derives the unit price from it. For
                    ' example, 121 / 2 gives 60.50.
                    precioUnitario = Math.Round(l.v_Subtotal / l.cantidad, 2)
                    FacturaAgregarLinea(l.cantidad, l.descripcion, precioUnitario, l.v_Subtotal)
                    lineasImpresas += 1
                Next
            End If

            '' Saltar los renglones entre el final de la lista y la linea donde termina la hoja
            Dim renglones As Integer = CANTIDAD_DE_LINEAS_POR_HOJA - lineasImpresas
            ' Fills the body to a fixed height. Five printed lines out of 20 leave 15 blank rows,
            ' so the footer rows always start at the same place.
            If renglones > 0 Then
                SaltarRenglones(renglones)
            End If

            SaltarRenglones(1)

            '' esto imprime la leyenda entre "TRANSPORTE" y "SUB TOTAL"
            If ultimaHoja Then
                ' Last sheet gets the fixed legend and other sheets the "carried to" legend, one
                ' row either way.
                FacturaLeyendaFija()
            Else
                TransporteHojaPosterior(numeroDeHoja)
            End If

            '' imprimir los renglones antes del subtotal o del total
            If Not (ultimaHoja And numeroDeHoja = 0) Then '' no imprimir subtotal si es la primer hoja y solo hay una sola hoja de preimpreso
                ' Both branches make the same call, with the subtotal taken from the chunk, not
                ' from facturaOriginal. The legend is skipped only for a single-sheet invoice,
                ' where a blank row keeps the layout.
                If Factura.tipo = "A" Then
                    LeyendaNumeroDeHojaYSubTotal(numeroDeHoja, Factura.v_SubTotalPreImpreso)
                Else
                    LeyendaNumeroDeHojaYSubTotal(numeroDeHoja, Factura.v_SubTotalPreImpreso)
                End If
            Else
                SaltarRenglones(1)
            End If

            '' imprimir el expediente y observaciones, total en letras, el total y recargos e impuestos
            If ultimaHoja Then
                ' On the last sheet the written total comes from facturaOriginal, so it covers
                ' every sheet. Expediente and observations come from the cloned header.
                FacturaTotalEnLetras(facturaOriginal.v_TotalFactura)
                FacturaExpediente(Factura.ticket_proforma)
                FacturaObservaciones(Factura.observacion)
                ' The sign of the chunk's v_TotalImpuestos picks the label, and the amount printed
                ' is facturaOriginal's. Each path writes 4 rows (total in words, expediente,
                ' observation, surcharge row or blank), matching the 4 blank rows on earlier
                ' sheets.
                If Factura.v_TotalImpuestos > 0 Then
                    FacturaObservaciones("Recargo: $" & Math.Round(facturaOriginal.v_TotalImpuestos, 2).ToString())
                ElseIf Factura.v_TotalImpuestos < 0 Then
                    FacturaObservaciones("Bonif: $" & Math.Round(facturaOriginal.v_TotalImpuestos, 2).ToString())
                Else
                    SaltarRenglones(1)
                End If
            Else
                SaltarRenglones(4)
            End If

            ''imprimir la linea  con el total y los impuestos
            SaltarRenglones(2)
            If (facturaOriginal.tipo = "A") Then
                ' Unweighted mean of the lines' IVA rates. Rates 21 and 10.5 give 15.75. An empty
                ' line list makes this Decimal division throw.
                Dim IVAPromedio As Decimal = facturaOriginal.lst_FacturaLinea.Select(Of Decimal)(Function(fl As factura_linea) fl.iva).Sum / facturaOriginal.lst_FacturaLinea.Count
                ' Treats the surcharge as including IVA at the average rate. For example, 15.75 ×
                ' 115.75 / 115.75 = 15.75 goes to the IVA column, and the surcharge column gets
                ' 115.75 − 15.75 = 100.
                Dim impuestoSinIva As Decimal = IVAPromedio * facturaOriginal.v_TotalImpuestos / (IVAPromedio + 100)
                Dim sobranteDelSubtotal As Decimal = Math.Round(facturaOriginal.v_TotalFactura - (facturaOriginal.v_TotalIva + facturaOriginal.v_TotalIvaBonificacion + impuestoSinIva), 2)
                ' Columns in order: remaining subtotal, net surcharge, neto (0), IVA plus IVA
                ' bonification plus the surcharge's IVA part, two zero columns, and the total.
                FacturaLineaFinal(facturaOriginal.v_TotalFactura, sobranteDelSubtotal, facturaOriginal.v_TotalImpuestos - impuestoSinIva, 0, facturaOriginal.v_TotalIva + facturaOriginal.v_TotalIvaBonificacion + impuestoSinIva, 0, 0)
            Else
                ' Type B omits the breakdown, so only the total prints, right-aligned.
                FacturaLineaFinal(facturaOriginal.v_TotalFactura)
            End If

            ' Every copy has the same height, so the next copy starts at the same offset on the
            ' following form.
            SaltarRenglones(6) '(8 - 2)
        Next
    End Sub

    ''' <summary>
    ''' When every breakdown amount is zero, the total alone is padded to 78 columns, so a type A
    ''' invoice with an all-zero breakdown prints like type B. Otherwise six 10-wide columns plus
    ''' the 12-wide total, with six separating spaces, also make 78 columns. Amounts use the current
    ''' culture's currency format.
    ''' </summary>
    Private Sub FacturaLineaFinal(ByVal TotalFactura As Decimal, Optional ByVal subTotal As Decimal = 0, Optional ByVal impuestos As Decimal = 0, Optional ByVal netoGrabado As Decimal = 0, Optional ByVal iva As Decimal = 0, Optional ByVal iva2daCol As Decimal = 0, Optional ByVal columnaVacia As Decimal = 0)
        cadena = ""
        Dim parte1 As String
        Dim parte2 As String = FuncUtiles.CerosAIzq(String.Format("{0:c}", subTotal), 10, " ", False)
        Dim parte3 As String = FuncUtiles.CerosAIzq(String.Format("{0:c}", impuestos), 10, " ", False)
        Dim parte4 As String = FuncUtiles.CerosAIzq(String.Format("{0:c}", netoGrabado), 10, " ", False)
        Dim parte5 As String = FuncUtiles.CerosAIzq(String.Format("{0:c}", iva), 10, " ", False)
        Dim parte6 As String = FuncUtiles.CerosAIzq(String.Format("{0:c}", iva2daCol), 10, " ", False)
        Dim parte7 As String = FuncUtiles.CerosAIzq(String.Format("{0:c}", columnaVacia), 10, " ", False)

        parte1 = FuncUtiles.CerosAIzq(String.Format("{0:c}", TotalFactura), 12, " ", False)

        If subTotal = 0 And impuestos = 0 And netoGrabado = 0 And iva = 0 And iva2daCol = 0 And columnaVacia = 0 Then
            cadena = FuncUtiles.CerosAIzq(String.Format("{0:c}", TotalFactura), 78, " ", True)
        Else
            cadena = parte2 & " " & parte3 & " " & parte4 & " " & parte5 & " " & parte6 & " " & parte7 & " " & parte1
        End If

        cadena += vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)
    End Sub
    ''' <summary>
    ''' Text over 75 characters is cut to its first 74, and a text of exactly 75 prints whole. A
    ''' null value throws on Length.
    ''' </summary>
    Private Sub FacturaObservaciones(ByVal observaciones As String)
        cadena = ""
        If observaciones.Length > 75 Then
            cadena = observaciones.Substring(0, 74)
        Else
            cadena = observaciones
        End If
        cadena += vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)
    End Sub
    ''' <summary>
    ''' The leading space means an empty expediente still sends a row, which keeps the footer's row
    ''' count.
    ''' </summary>
    Private Sub FacturaExpediente(ByVal expediente As String)
        cadena = " "
        If expediente.Length > 0 Then
            cadena += "EXPEDIENTE Nº: " & expediente
        End If
        cadena += vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)
    End Sub
    ''' <summary>
    ''' The amount is passed as text from Decimal.ToString, so its decimal separator follows the
    ''' current culture.
    ''' </summary>
    Private Sub FacturaTotalEnLetras(ByVal total As Decimal)
        cadena = " "
        cadena += "TOTAL: PESOS " & FuncUtiles.Numero2Letras(total.ToString()).ToUpper()
        cadena += vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)
    End Sub
    Private Sub FacturaLeyendaFija()
        ' Read from the branch's parameters on each call, with the same 75/74 truncation as the
        ' observations.
        Dim leyendaFija As String = parametro.GetValor("LEYENDA_FACTURA", "NO SE ACEPTAN CAMBIOS NI DEVOLUCIONES SIN EXCEPCION.RECLAMOS:555-0100", "Leyenda que va ubicada en el pie de pagina de la factura", ClsVariablesSesion.Instancia.Sucursal.id)
        cadena = ""
        If leyendaFija.Length > 75 Then
            cadena = leyendaFija.Substring(0, 74)
        Else
            cadena = leyendaFija
        End If
        cadena += vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)
    End Sub
    ''' <summary>
    ''' Columns of 7, 7, 40, 10 and 12 characters joined by four spaces span 80 columns. Imprimir
    ''' never passes codigo, so the first 7 columns stay blank for invoices.
    ''' </summary>
    Private Sub FacturaAgregarLinea(ByVal cantidad As Decimal, ByVal descripcion As String, ByVal precioUnitario As Decimal, ByVal importe As Decimal, Optional ByVal codigo As String = "")
        cadena = ""
        Dim parte0 As String = FuncUtiles.CerosAIzq(codigo, 7, " ", False)
        Dim parte1 As String
        Dim parte2 As String
        Dim parte3 As String
        parte1 = FuncUtiles.CerosAIzq(cantidad, 7, " ", False)
        parte2 = FuncUtiles.CerosAIzq(descripcion, 40, " ", False)
        parte3 = FuncUtiles.CerosAIzq(String.Format("{0:c}", precioUnitario), 10, " ", False)
        Dim parte4 As String = FuncUtiles.CerosAIzq(String.Format("{0:c}", importe), 12, " ", False)
        cadena = parte0 & " " & parte1 & " " & parte2 & " " & parte3 & " " & parte4
        cadena += vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)
    End Sub
    ''' <summary>
    ''' Same sheet logic as the invoice version, with 3 copies by default. The empty iva argument
    ''' leaves the IVA column blank, and there is one more blank row after the date than on
    ''' invoices.
    ''' </summary>
    Private Sub Imprimir(ByVal Remito As remito, Optional ByVal numeroDeHoja As Integer = 0, Optional ByVal ultimaHoja As Boolean = True, Optional ByVal cantidadDeCopias As Integer = 3)
        For i As Integer = 0 To cantidadDeCopias - 1
            Dim nCompAUX As Integer = CInt(Right(Remito.num_remito, 8)) '' el nro_comprobante sin el prefijo

            Dim auxRemito As String = Left(Remito.num_remito, 5) & FuncUtiles.CerosAIzq(nCompAUX + numeroDeHoja, 8, "0", True)
            NroComprobante(auxRemito)
            SaltarRenglones(2)

            Fecha(Remito.v_fecha)
            SaltarRenglones(3)

            ApellidoYNombre(Remito.v_EntidadDestino_AyN)
            DomicilioYNroCliente(Remito.EntidadDestino.domicilio, Remito.EntidadDestino.Cliente.legajo)
            IvaYCuit("", DirectCast(Remito.EntidadDestino.Cliente, entidad).cuil)

            SaltarRenglones(2)

            Dim strNroOrdenEntrega As String = "Ord.Entrega Nro.: " & Remito.v_NroOrdenEntrega
            Dim ConBarra As String = ""
            ' AndAlso evaluates First() only when an invoice number exists. The number is shown
            ' only if the invoice reached through the first line's order chain is reconciled.
            If Remito.v_FacturaNro.Length > 0 AndAlso Remito.lst_RemitoLinea.First().OrdenEntregaRetiroLinea.Orden_entrega_linea.Factura_linea.Factura.conciliado Then
                ConBarra = "  -  Factura Nro: " & Remito.v_FacturaNro
            End If
            DetalleEncabezado(strNroOrdenEntrega & ConBarra)

            SaltarRenglones(2)
            ' Same one-row choice as the invoice: blank on the first sheet, carried-from legend on
            ' later ones.
            If numeroDeHoja = 0 Then
                SaltarRenglones(1)
            Else
                TransporteHojaAnterior(numeroDeHoja)
            End If
            Dim lineasImpresas As Integer = 0
            ' Sorted by description within this sheet's slice.
            For Each l As remito_linea In From ln As remito_linea In Remito.lst_RemitoLinea Order By ln.descripcion
                RemitoAgregarLinea(l.v_CodigoBarra, l.cantidad, l.descripcion)
                lineasImpresas += 1
            Next
            '' Saltar los renglones entre el final de la lista y la linea donde termina la hoja
            Dim renglones As Integer = CANTIDAD_DE_LINEAS_POR_HOJA - lineasImpresas
            ' Pads the body to CANTIDAD_DE_LINEAS_POR_HOJA rows so the destination row stays
            ' fixed.
            If renglones > 0 Then
                SaltarRenglones(renglones)
            End If

            SaltarRenglones(1)
            ' The destination prints on every sheet, not only the last.
            DestinoCompleto(Remito)
            If ultimaHoja Then
                TelefonosYHorarios(Remito)
                ' On the last sheet this branch emits two full rows, the same as the other
                ' branch. Observaciones closes its own row with a line break, as other
                ' sheets do here.
                Observaciones(Remito)
            Else
                TransporteHojaPosterior(numeroDeHoja)
                SaltarRenglones(1)
            End If

            ' These blank rows appear on every sheet before the page-number row.
            SaltarRenglones(4)
            ' Single-sheet notes get a blank row instead of the legend, keeping the same height.
            If Not (ultimaHoja And numeroDeHoja = 0) Then '' no imprimir el numero de hoja si es la primer hoja y solo hay una sola hoja de preimpreso
                LeyendaNumeroDeHoja(numeroDeHoja)
            Else
                SaltarRenglones(1)
            End If

            SaltarRenglones(6) ' (8 - 2)
        Next
    End Sub
    ''' <summary>
    ''' Same matching as the invoice printer: default printer first, replaced by the installed
    ''' printer whose name equals the configured remito printer, ignoring case.
    ''' </summary>
    Private Sub SeleccionarImpresoraRemito()
        Dim printerSettings As New System.Drawing.Printing.PrinterSettings()
        Dim impresoraRemito As String = parametro.GetValor("NOMBRE_IMPRESORA_REMITO", "Impresora Remitos", "Nombre de la impresora instalada donde se imprimen los remitos", ClsVariablesSesion.Instancia.Sucursal.id)
        Me.impresora = printerSettings.PrinterName
        For Each strPrinter As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters()
            If strPrinter.ToUpper = impresoraRemito.ToUpper Then
                Me.impresora = strPrinter
            End If
        Next


    End Sub
    ''' <summary>
    ''' Three copies are passed explicitly, the same as Imprimir's default.
    ''' </summary>
    Public Sub ImprimirRemito(ByVal Remito As remito)
        SeleccionarImpresoraRemito()
        If Remito.lst_RemitoLinea.Count > CANTIDAD_DE_LINEAS_POR_HOJA Then
            TratarRemitoConVariasHojasPreImpresas(Remito)
        Else
            Imprimir(Remito, , , 3)
        End If

    End Sub
    ''' <summary>
    ''' Same ceiling split as the invoice version. No full reload is needed, because remito sheets
    ''' print no totals.
    ''' </summary>
    Private Sub TratarRemitoConVariasHojasPreImpresas(ByVal Remito As remito)
        Dim cantidadDeHojas As Integer = 1
        Dim renglonesASobreEscribir As Integer = Remito.lst_RemitoLinea.Count
        Dim cocienteAUX As Integer = Remito.lst_RemitoLinea.Count \ CANTIDAD_DE_LINEAS_POR_HOJA
        renglonesASobreEscribir = Remito.lst_RemitoLinea.Count Mod CANTIDAD_DE_LINEAS_POR_HOJA
        cantidadDeHojas = cocienteAUX
        If renglonesASobreEscribir > 0 Then cantidadDeHojas += 1

        For i As Integer = 0 To cantidadDeHojas - 1
            Dim RemitoDePreImpreso As remito
            RemitoDePreImpreso = Remito.Clone()

            If (i = (cantidadDeHojas - 1) And renglonesASobreEscribir > 0) Then
                RemitoDePreImpreso.lst_RemitoLinea = Remito.lst_RemitoLinea.GetRange(i * CANTIDAD_DE_LINEAS_POR_HOJA, renglonesASobreEscribir)
            Else
                RemitoDePreImpreso.lst_RemitoLinea = Remito.lst_RemitoLinea.GetRange(i * CANTIDAD_DE_LINEAS_POR_HOJA, CANTIDAD_DE_LINEAS_POR_HOJA)
            End If
            Dim ultimaHoja As Boolean = False
            If (i = (cantidadDeHojas - 1)) Then
                ultimaHoja = True
            End If
            ' The sheet index offsets the printed number, and only the final index gets the
            ' telephone and observation rows.
            Imprimir(RemitoDePreImpreso, i, ultimaHoja)
        Next
    End Sub
    'imprime la leyenda
    Private Sub LeyendaNumeroDeHoja(ByVal hojaActual As Integer)
        cadena = ""

        ' Index 0 prints "HOJA NUMERO: 1", padded to 50 columns.
        cadena = FuncUtiles.CerosAIzq("HOJA NUMERO: " & hojaActual + 1, FILAMAX, " ", True)
        cadena += vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)

    End Sub
    ''' <summary>
    ''' Falls back to the destination's address when the branch text is empty, then applies the
    ''' 75/74 truncation.
    ''' </summary>
    Private Sub DestinoCompleto(R As remito)
        Dim destinoCompleto As String = R.v_ClienteSucursal
        If destinoCompleto.Length = 0 Then destinoCompleto = R.EntidadDestino.domicilio
        cadena = ""
        If destinoCompleto.Length > 75 Then
            cadena = destinoCompleto.Substring(0, 74)
        Else
            cadena = destinoCompleto
        End If
        cadena += vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)
    End Sub
    ''' <summary>
    ''' A text needs at least two characters, so a single character prints "Sin Observaciones".
    ''' Unlike the other text rows, it is not truncated.
    ''' </summary>
    Private Sub Observaciones(R As remito)
        Dim aux As String = ""
        aux = R.observaciones

        If aux.Length > 1 Then
            cadena = aux
        Else
            cadena = "Sin Observaciones"
        End If
        cadena += vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)
    End Sub
    ''' <summary>
    ''' The delivery hours come from the first line's order chain, and First() throws on an empty
    ''' line list. A telephone needs more than one character to print. The combined text follows the
    ''' 75/74 truncation rule.
    ''' </summary>
    Private Sub TelefonosYHorarios(R As remito)
        Dim aux As String = ""
        cadena = ""

        If R.lst_RemitoLinea.First().OrdenEntregaRetiroLinea.Orden_entrega_linea.Orden_entrega.horario.Length > 0 Then
            aux = "Horarios: " & R.lst_RemitoLinea.First().OrdenEntregaRetiroLinea.Orden_entrega_linea.Orden_entrega.horario
        Else
            aux = "Sin horarios "
        End If
        aux += "  -  " 'separador de telefono y horarios
        If R.EntidadDestino.v_telefonosLinea.Length > 1 Then
            aux += "Telefono: " & R.EntidadDestino.v_telefonosLinea
        Else
            aux += "Sin Telefono"
        End If
        If aux.Length > 75 Then
            cadena = aux.Substring(0, 74)
        Else
            cadena = aux
        End If

        cadena += vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)
    End Sub

    ''' <summary>
    ''' The code and quantity columns (7 each) are joined with no space, then the description is
    ''' padded to 55, for 70 columns in all.
    ''' </summary>
    Private Sub RemitoAgregarLinea(ByVal codigo As String, ByVal cantidad As Decimal, ByVal descripcion As String)
        cadena = ""
        Dim parte0 As String = FuncUtiles.CerosAIzq(codigo, 7, " ", False)
        Dim parte1 As String
        Dim parte2 As String
        parte1 = FuncUtiles.CerosAIzq(cantidad, 7, " ", False)
        parte2 = FuncUtiles.CerosAIzq(descripcion, 55, " ", False)
        cadena = parte0 & parte1 & " " & parte2
        cadena += vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)
    End Sub
    ''' <summary>
    ''' A leading space plus at most 70 characters. Remove(70, cort) keeps the first 70, the same as
    ''' Substring(0, 70).
    ''' </summary>
    Private Sub DetalleEncabezado(ByVal par1 As String)
        Me.cadena = " "
        max = par1.Length
        If max > 70 Then
            cort = max - 70
            parte1 = par1.Remove(70, cort)
        Else
            parte1 = par1
        End If
        Me.cadena += parte1 & vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, Me.cadena)
    End Sub
    ''' <summary>
    ''' Seven spaces indent the IVA condition, which is cut or padded to 40 characters. The row is
    ''' then brought to 45 with CerosAIzq, and the CUIT, cut to 20 characters, follows.
    ''' </summary>
    Private Sub IvaYCuit(ByVal iva As String, ByVal cuit As String)
        cadena = ""
        Dim f1l1c1max As Integer = 40
        Dim f1l1c2max As Integer = 20
        max = iva.Length
        parte1 = "       "
        If max > f1l1c1max Then
            cort = max - f1l1c1max
            parte1 += iva.Remove(f1l1c1max, cort)
        Else
            parte1 += FuncUtiles.CerosAIzq(iva, 40, " ", False)
        End If
        cadena = parte1
        max = cuit.Length
        If max > f1l1c2max Then
            cort = max - f1l1c2max
            parte2 = cuit.Remove(f1l1c2max, cort)
        Else
            parte2 = cuit
        End If
        cadena = FuncUtiles.CerosAIzq(cadena, 45, " ", False)
        cadena += parte2 & vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)
    End Sub
    ''' <summary>
    ''' Ten spaces, the address cut or padded to 50, then 9 spaces. When the address fills its 50
    ''' columns, the customer number (at most 10 characters) starts at column 70.
    ''' </summary>
    Private Sub DomicilioYNroCliente(ByVal domicilio As String, ByVal nroCliente As String)
        Dim f1l2c1max As Integer = FILAMAX
        Dim f1l2c2max As Integer = 10

        max = domicilio.Length
        parte1 = ""
        If max > f1l2c1max Then
            cort = max - f1l2c1max
            parte1 += domicilio.Remove(f1l2c1max, cort)
        Else
            parte1 += FuncUtiles.CerosAIzq(domicilio, FILAMAX, " ", False)
        End If

        parte1 = "          " & parte1

        cadena = parte1

        max = nroCliente.Length
        If max > f1l2c2max Then
            cort = max - f1l2c2max
            parte2 = nroCliente.Remove(f1l2c2max, cort)
        Else
            parte2 = nroCliente
        End If
        For i As Integer = 0 To 8

            cadena += " "
        Next
        cadena += parte2 & vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)
    End Sub
    ''' <summary>
    ''' Ten spaces, then the name cut to 50 characters. It is not padded, because nothing follows on
    ''' the row.
    ''' </summary>
    Private Sub ApellidoYNombre(ByVal par1 As String)
        Dim f2l1c1max As Integer = FILAMAX
        cadena = "          "
        max = par1.Length
        If max > f2l1c1max Then
            cort = max - f2l1c1max
            parte1 = par1.Remove(f2l1c1max, cort)
        Else
            parte1 = par1
        End If
        cadena += parte1 & vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)
    End Sub
    ''' <summary>
    ''' Right-aligns to column 80: a 10-character date gets 70 leading spaces. Text longer than 80
    ''' makes max negative, so the loop adds no spaces and the text is cut to 80.
    ''' </summary>
    Private Sub Fecha(ByVal par1 As String)
        cadena = ""
        Dim f3l1c1max As Integer = COLUMNAMAX

        max = par1.Length
        If max > f3l1c1max Then
            cort = max - f3l1c1max
            parte1 = par1.Remove(f3l1c1max, cort)
        Else
            parte1 = par1
        End If

        max = f3l1c1max - par1.Length
        For i As Integer = 0 To max - 1

            cadena += " "
        Next
        cadena += parte1 & vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)
    End Sub
    ''' <summary>
    ''' Same right alignment as Fecha: a 13-character number gets 67 leading spaces.
    ''' </summary>
    Private Sub NroComprobante(ByVal par1 As String)
        cadena = ""
        Dim f4l1c1max As Integer = COLUMNAMAX

        max = par1.Length
        If max > f4l1c1max Then
            cort = max - f4l1c1max
            parte1 = par1.Remove(f4l1c1max, cort)
        Else
            parte1 = par1
        End If

        max = f4l1c1max - par1.Length
        For i As Integer = 0 To max - 1

            cadena += " "
        Next
        cadena += parte1 & vbNewLine
        ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, cadena)
    End Sub

    ''' <summary>
    ''' Each newline is its own print job. Zero or a negative count sends nothing.
    ''' </summary>
    Private Sub SaltarRenglones(ByVal renglones As Integer)
        For i As Integer = 1 To renglones
            ClsCrearPreImpreso.RawPrinterHelper.SendStringToPrinter(Me.impresora, vbNewLine)
        Next
    End Sub

    ''' <summary>
    ''' Win32 spooler calls from winspool.Drv used to submit raw bytes to a named queue.
    ''' </summary>
    Private Class RawPrinterHelper

        ''' <summary>
        ''' Sequential layout with ANSI string pointers, matching the DOC_INFO_1 structure that
        ''' StartDocPrinter expects at level 1.
        ''' </summary>
        <StructLayout(LayoutKind.Sequential)>
        Public Class DOCINFOA
            <MarshalAs(UnmanagedType.LPStr)> Public pDocName As String
            <MarshalAs(UnmanagedType.LPStr)> Public pOutputFile As String
            <MarshalAs(UnmanagedType.LPStr)> Public pDataType As String
        End Class

        ''' <summary>
        ''' The ANSI entry point is used, so the printer name is marshalled as a single-byte string.
        ''' hPrinter receives the handle that later calls use.
        ''' </summary>
        <DllImport("winspool.Drv", EntryPoint:="OpenPrinterA", SetLastError:=True, CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)>
        Public Shared Function OpenPrinter(
         <MarshalAs(UnmanagedType.LPStr)> szPrinter As String,
         ByRef hPrinter As IntPtr,
         pd As IntPtr
        ) As Boolean
        End Function

        <DllImport("winspool.Drv", EntryPoint:="ClosePrinter", SetLastError:=True, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)>
        Public Shared Function ClosePrinter(hPrinter As IntPtr) As Boolean
        End Function

        ''' <summary>
        ''' Level 1 tells the spooler that di is a DOC_INFO_1 structure.
        ''' </summary>
        <DllImport("winspool.Drv", EntryPoint:="StartDocPrinterA", SetLastError:=True, CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)>
        Public Shared Function StartDocPrinter(
         hPrinter As IntPtr,
         level As Integer,
         <[In](), MarshalAs(UnmanagedType.LPStruct)> di As DOCINFOA
        ) As Boolean
        End Function

        <DllImport("winspool.Drv", EntryPoint:="EndDocPrinter", SetLastError:=True, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)>
        Public Shared Function EndDocPrinter(hPrinter As IntPtr) As Boolean
        End Function

        <DllImport("winspool.Drv", EntryPoint:="StartPagePrinter", SetLastError:=True, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)>
        Public Shared Function StartPagePrinter(hPrinter As IntPtr) As Boolean
        End Function

        <DllImport("winspool.Drv", EntryPoint:="EndPagePrinter", SetLastError:=True, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)>
        Public Shared Function EndPagePrinter(hPrinter As IntPtr) As Boolean
        End Function

        ''' <summary>
        ''' dwCount is a byte count, and dwWritten receives how many bytes the spooler accepted.
        ''' </summary>
        <DllImport("winspool.Drv", EntryPoint:="WritePrinter", SetLastError:=True, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)>
        Public Shared Function WritePrinter(
                                      hPrinter As IntPtr,
                                      pBytes As IntPtr,
                                      dwCount As Integer,
                                      ByRef dwWritten As Integer
                                      ) As Boolean
        End Function

        ' SendBytesToPrinter()

        ' When the function is given a printer name and an unmanaged array of 
        ' bytes, the function sends those bytes to the print queue.
        ' Returns True on success or False on failure.
        Public Shared Function SendBytesToPrinter(
                                      szPrinterName As String,
                                      pBytes As IntPtr,
                                      dwCount As Integer
                                      ) As Boolean
            Dim dwWritten As Integer = 0
            Dim hPrinter As IntPtr = New IntPtr(0)

            ' pOutputFile stays Nothing, so output goes to the printer rather than to a file.
            Dim di As DOCINFOA = New DOCINFOA()
            Dim bSuccess As [Boolean] = False ' Assume failure unless you specifically succeed.

            di.pDocName = "My C#.NET RAW Document"
            ' The RAW data type makes the spooler pass the bytes to the device unchanged, which is
            ' why plain text lines and newlines control the layout.
            di.pDataType = "RAW"

            ' Open the printer.
            If OpenPrinter(szPrinterName.Normalize(), hPrinter, IntPtr.Zero) Then
                ' Start a document.
                If StartDocPrinter(hPrinter, 1, di) Then
                    ' Start a page.
                    If StartPagePrinter(hPrinter) Then
                        ' Write your printer-specific bytes to the printer.
                        bSuccess = WritePrinter(hPrinter, pBytes, dwCount, dwWritten)
                        ' Ends the page whether or not the write succeeded. The nesting closes
                        ' only what was opened: the page if it started, the document if it
                        ' started, and the handle if it opened.
                        EndPagePrinter(hPrinter)
                    End If

                    EndDocPrinter(hPrinter)
                End If

                ClosePrinter(hPrinter)
            End If

            ' If you did not succeed, GetLastError may give more information
            ' about why not.
            If bSuccess = False Then
                Marshal.GetLastWin32Error()
            End If

            Return bSuccess
        End Function

        ' SendStringToPrinter()

        ' When the function is given a string and a printer name,
        ' the function sends the string to the printer as raw bytes.
        Public Shared Function SendStringToPrinter(
                                      szPrinterName As String,
                                      szString As String
                                      ) As Boolean

            ' The character count is used as the byte count. This matches the ANSI buffer when
            ' every character maps to one byte, as in single-byte Windows code pages, where "Nº"
            ' is 2 bytes.
            Dim pBytes As IntPtr
            Dim dwCount As Integer
            ' How many characters are in the string?
            dwCount = szString.Length()
            ' Assume that the printer is expecting ANSI text, and then convert
            ' the string to ANSI text.
            pBytes = Marshal.StringToCoTaskMemAnsi(szString)
            ' Send the converted ANSI string to the printer.

            Dim bSuccess As Boolean = SendBytesToPrinter(szPrinterName, pBytes, dwCount)
            ' Frees the buffer that StringToCoTaskMemAnsi allocated, only after SendBytesToPrinter
            ' has finished reading from it.
            Marshal.FreeCoTaskMem(pBytes)
            Return bSuccess
        End Function

    End Class
End Class
