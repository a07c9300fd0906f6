' Fills a pre-printed invoice report from a factura. CargarDatos picks a print currency, falling
' back to the first listed currency, and fills the header boxes through a modFiscal.ClsFiscal
' helper. It then asks linea.CargarLista for the detail rows, which are converted to that
' currency, merged where they are refinancing lines, and padded to a configured row count. After
' that it writes the totals and the payment forms and binds the rows as the data source. Option
' Compare Text makes every string comparison here case-insensitive, including the tipo checks.
Option Compare Text
Imports modEntities
Partial Public Class rptFacturaPreImpresoBelvitix
    Inherits Telerik.Reporting.Report

#Region "Clases"
    Private Class linea
        ''' <summary>
        ''' The target number of printed rows for CargarLista. It is evaluated again for every linea
        ''' created, including the blank padding rows.
        ''' </summary>
        Public CantLineasFc As Integer = parametro.GetValor("Cantidad_Lineas_Preimpreso_Conciliado", "10", "Cantidad de lineas de la factura que nos permite colocar en el papel preimpreso")
        Property codigo As String = ""
        Property cantidad As Double = 0
        Property descripcion As String = ""
        Property neto As Decimal = 0
        Property subtotal As Decimal = 0
        Property iva As Decimal = 0
        Property suntuario As Decimal = 0
        Property Factura As factura
        Public ReadOnly Property vCantidad() As String
            Get
                ' A zero quantity prints blank, so padding rows show no numbers.
                If cantidad = 0 Then
                    Return ""
                Else
                    Return Math.Round(cantidad, 2)
                End If
            End Get
        End Property

        ''' <summary>
        ''' Quantity times unit price, e.g. 3 × 12.50 = 37.50. It is blank for zero quantity or when
        ''' vPrecio is blank because no Factura is set.
        ''' </summary>
        Public ReadOnly Property vSubtotal() As String
            Get
                If cantidad = 0 Then
                    Return ""
                ElseIf IsNumeric(vPrecio) Then
                    Return Math.Round(cantidad * vPrecio, 2)
                Else
                    Return ""
                End If
            End Get
        End Property
        ''' <summary>
        ''' Type A invoices print the net price. Other types add the IVA and suntuario percentages,
        ''' e.g. neto 100 with iva 21 and suntuario 0 gives 121.
        ''' </summary>
        Public ReadOnly Property vPrecio() As String
            Get
                If Factura Is Nothing Then Return ""
                Dim Tot As Decimal
                If Factura.tipo = "A" Then
                    Tot = neto
                Else
                    Tot = neto
                    Tot += neto * (iva / 100)
                    Tot += neto * (suntuario / 100)
                End If
                Return Math.Round(Tot, 2)
            End Get
        End Property
        ''' <summary>
        ''' Prints the rate in parentheses, e.g. 21 becomes "(21.00)", and blank when the rate is
        ''' zero.
        ''' </summary>
        Public ReadOnly Property vIva() As String
            Get
                If Not iva = 0 Then
                    Return "(" & iva.ToString("0.00") & ")"
                Else
                    Return ""
                End If
            End Get
        End Property
        ''' <summary>
        ''' lst is late-bound, so each item's members are resolved at run time. Factura is stored on
        ''' this instance and copied to every line, so the price getters can read the invoice type.
        ''' </summary>
        Public Function CargarLista(lst As Object, F As factura, monedaImpresion As modEntities.moneda) As List(Of linea)
            Factura = F
            Dim lres As New List(Of linea)
            Dim lRefinanc As New List(Of linea)

            For Each acur In lst
                Dim lin As New linea
                With lin
                    .codigo = acur.v_CodigoBarra
                    .cantidad = acur.cantidad
                    .descripcion = acur.descripcion
                    .neto = acur.ImporteNeto

                    ' A negative discounted price flips the net amount's sign, so those lines
                    ' print as deductions.
                    If acur.v_PrecioBonificado < 0 Then
                        .neto *= -1
                    End If
                    .iva = acur.iva
                    .suntuario = acur.suntuario
                    .Factura = Factura

                    ' Conversion happens after the sign flip. The amount goes from pesos into the
                    ' print currency.
                    .neto = monedaImpresion.CotizarDePeso(.neto)

                End With

                ' Only lines with a positive servicio_id whose service exists and has tipo
                ' REFINANCIACION are set aside. All others print individually.
                If acur.servicio_id > 0 AndAlso ClsEnumerados.Instancia.lstServicio.Find(Function(x) x.id = acur.servicio_id) IsNot Nothing AndAlso ClsEnumerados.Instancia.lstServicio.Find(Function(x) x.id = acur.servicio_id).tipo = "REFINANCIACION" Then
                    lRefinanc.Add(lin)
                Else
                    lres.Add(lin)
                End If
            Next
            ' All refinancing lines print as one line. It reuses the first line's code and tax
            ' rates; its quantity is one and its net the sum of each line's quantity times net,
            ' e.g. 100 + 50 = 150.
            If lRefinanc.Count > 0 Then
                Dim lineaR As New linea
                ' The first refinancing line object itself is relabelled and reused, and the new
                ' instance is discarded.
                lineaR = lRefinanc.First
                lineaR.descripcion = "REFINANCIACION"
                ' The sum must run before cantidad is set to 1, so it still uses the first line's
                ' real quantity.
                lineaR.neto = lRefinanc.Sum(Function(x) x.cantidad * x.neto)
                lineaR.cantidad = 1
                lres.Add(lineaR)
            End If
            ' Pads with blank lines up to CantLineasFc, e.g. 3 lines and 10 rows gives 7 blanks.
            ' With more lines than that the loop does not run and nothing is cut.
            Dim cantLin As Integer = lres.Count
            For i As Integer = 1 To CantLineasFc - cantLin
                lres.Add(New linea)
            Next
            Return lres
        End Function

    End Class
#End Region

    Dim MonedaImpresion As New moneda
    Dim ClienteCatMayorista As New cliente_cliente_cat

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub CargarDatos(Fc As factura)
        ' Takes the first client category that is wholesale itself or has a wholesale parent.
        ClienteCatMayorista = Fc.Cliente.lst_ClienteClienteCat.Find(Function(x) x.Cliente_categoria.vEsMayoristaAdic OrElse x.Cliente_categoria.vLstPadres.Exists(Function(y) y.vEsMayoristaAdic))
        ' The string length is used as a condition, so any non-empty currency id selects a
        ' currency.
        If ClienteCatMayorista IsNot Nothing AndAlso ClienteCatMayorista.Cliente_categoria.vMonedaImpresionAdic.Length Then
            MonedaImpresion = ClsEnumerados.Instancia.lst_Moneda.Find(Function(x) x.id = ClienteCatMayorista.Cliente_categoria.vMonedaImpresionAdic)
        End If
        ' Covers both a failed Find and a default currency with no id.
        If MonedaImpresion Is Nothing OrElse MonedaImpresion.id = Nothing Then MonedaImpresion = ClsEnumerados.Instancia.lst_Moneda.First

        Dim Cfc As New modFiscal.ClsFiscal
        Cfc.setFactura = Fc
        Me.txtFecha.Value = Fc.fecha
        Me.txtCliente.Value = Cfc.getRazonSocial
        ' Braces are stripped from the name and address before printing.
        Me.txtCliente.Value = Me.txtCliente.Value.Replace("{", "").Replace("}", "")
        Me.txtDomicilio.Value = Cfc.getDomicilio & " " & Cfc.getLocProv
        Me.txtDomicilio.Value = Me.txtDomicilio.Value.Replace("{", "").Replace("}", "")
        If String.IsNullOrEmpty(Fc.Cliente.iva) Then
            Me.txtIva.Value = "CONSUMIDOR FINAL"
        Else
            Me.txtIva.Value = Fc.Cliente.iva.ToUpper
        End If
        ' Only credit and debit notes get the document-type label.
        If Fc.tipo_factura = "NOTA DE CREDITO" Or Fc.tipo_factura = "NOTA DE DEBITO" Then
            Me.txtNotaCredito.Value = Fc.tipo_factura
        Else
            Me.txtNotaCredito.Value = ""
        End If
        Me.txtNroFactura.Value = Fc.nro_factura
        Me.txtCuit.Value = Cfc.getDocumento
        Dim l As New linea
        Dim lstLin As New List(Of linea)
        ' A throwaway linea instance is used only to run CargarLista.
        lstLin = l.CargarLista(Cfc.lstLineasFactura, Fc, MonedaImpresion)

        Me.txtImporteTotal.Value = String.Format("{0:N2}", MonedaImpresion.CotizarDePeso(Fc.v_TotalFactura))
        If Fc.tipo = "A" Then
            ' The printed IVA is net of the IVA on discounts, in the print currency.
            Me.txtImpIva.Value = "IVA:" & Math.Round(MonedaImpresion.CotizarDePeso(Fc.v_TotalIva - Fc.v_TotalIvaBonificacion), 2)
        End If
        Dim SumaFP As Decimal
        For Each fp In Cfc.lstFormaPagoInfoCuotas(MonedaImpresion)
            txtFormaPago.Value &= fp.descripcion & " " & String.Format("{0:N2}", fp.total) & vbNewLine & fp.pago_cuotas & vbNewLine
            SumaFP += fp.total
        Next
        ' Abs lets negative totals, such as credit notes, compare correctly. Any unpaid remainder
        ' prints as current account, e.g. total 1000 and payments 600 give CTA CTE 400.00.
        If Math.Abs(SumaFP) < Math.Abs(MonedaImpresion.CotizarDePeso(Fc.v_TotalFactura)) Then
            txtFormaPago.Value &= "CTA CTE " & String.Format("{0:N2}", Math.Round(MonedaImpresion.CotizarDePeso(Fc.v_TotalFactura) - SumaFP, 2)) & vbNewLine
        End If
        If Fc.tipo = "A" Then
            ' Padding rows add zero, and the merged refinancing row counts its summed net once,
            ' since its quantity is 1.
            txtSubtotalNeto.Value = "Subtot. " & String.Format("{0:N2}", lstLin.Sum(Function(li) li.cantidad * li.neto))
        End If

        ' The rows are bound last, after every header value has been set.
        Me.DataSource = lstLin
    End Sub
End Class
